' Stand-in for DevExpress XtraSpreadsheet, written for CyveNia (not DevExpress's code).
' A SpreadsheetControl is a grid of text cells; its document is loaded from and saved to CSV.
Imports System.IO
Imports System.Text
Imports DevExpress.Spreadsheet

Namespace DevExpress.Spreadsheet

    ''' <summary>
    ''' Csv is the only member, unlike the DevExpress enum, which also names other workbook formats.
    ''' </summary>
    Public Enum DocumentFormat
        Csv
    End Enum

    Public Interface IWorkbook
        Sub CreateNewDocument()
        Sub LoadDocument(fileName As String, format As DocumentFormat)
        Sub SaveDocument(fileName As String, format As DocumentFormat)
    End Interface

End Namespace

Namespace DevExpress.XtraSpreadsheet

    ''' <summary>
    ''' A DataGridView of text cells stands in for the DevExpress spreadsheet model, so there is one
    ''' sheet and no formulas, number formats or styles.
    ''' </summary>
    Public Class SpreadsheetControl
        Inherits Control

        Private ReadOnly grid As New DataGridView
        Private ReadOnly _document As Workbook

        Public Sub New()
            grid.Dock = DockStyle.Fill
            grid.AllowUserToAddRows = True
            grid.SelectionMode = DataGridViewSelectionMode.CellSelect
            Controls.Add(grid)
            _document = New Workbook(grid)
            _document.CreateNewDocument()
        End Sub

        Public ReadOnly Property Document As IWorkbook
            Get
                Return _document
            End Get
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return grid.ReadOnly
            End Get
            Set(value As Boolean)
                grid.ReadOnly = value
                grid.AllowUserToAddRows = Not value
            End Set
        End Property
    End Class

    Friend Class Workbook
        Implements IWorkbook

        ''' <summary>
        ''' Every new or loaded sheet starts with at least 26 columns (A to Z), far fewer than a
        ''' DevExpress worksheet holds.
        ''' </summary>
        Private Const NewColumns As Integer = 26
        Private ReadOnly grid As DataGridView

        Friend Sub New(grid As DataGridView)
            Me.grid = grid
        End Sub

        Public Sub CreateNewDocument() Implements IWorkbook.CreateNewDocument
            Fill(New List(Of List(Of String)))
        End Sub

        ''' <summary>
        ''' The format argument is ignored, and the file is always parsed as comma-separated UTF-8
        ''' text, one file line per row, whereas DevExpress reads the format it is given.
        ''' </summary>
        Public Sub LoadDocument(fileName As String, format As Spreadsheet.DocumentFormat) Implements IWorkbook.LoadDocument
            Dim rows As New List(Of List(Of String))
            For Each line In File.ReadAllLines(fileName, Encoding.UTF8)
                rows.Add(SplitCsvLine(line))
            Next
            Fill(rows)
        End Sub

        ' Each row is written up to its last non-empty cell, or up to the cells it was loaded with.
        Public Sub SaveDocument(fileName As String, format As Spreadsheet.DocumentFormat) Implements IWorkbook.SaveDocument
            ' The format argument is ignored, and the file is always written as comma-separated
            ' lines ended by LF, in UTF-8 without a byte order mark, whereas DevExpress writes the
            ' format it is given.
            grid.EndEdit()
            Dim text As New StringBuilder
            For Each row As DataGridViewRow In grid.Rows
                If row.IsNewRow Then Continue For
                Dim count = If(row.Tag Is Nothing, 0, CInt(row.Tag))
                For c = 0 To grid.ColumnCount - 1
                    If Convert.ToString(row.Cells(c).Value) <> "" Then count = Math.Max(count, c + 1)
                Next
                Dim cells As New List(Of String)
                For c = 0 To count - 1
                    cells.Add(QuoteCsv(Convert.ToString(row.Cells(c).Value)))
                Next
                text.Append(String.Join(",", cells)).Append(vbLf)
            Next
            File.WriteAllText(fileName, text.ToString(), New UTF8Encoding(False))
        End Sub

        Private Sub Fill(rows As List(Of List(Of String)))
            Dim columns = NewColumns
            For Each r In rows
                columns = Math.Max(columns, r.Count)
            Next
            grid.Rows.Clear()
            grid.Columns.Clear()
            For c = 0 To columns - 1
                Dim col = grid.Columns(grid.Columns.Add("C" & c, ColumnName(c)))
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            For Each r In rows
                Dim index = grid.Rows.Add(r.Cast(Of Object).ToArray())
                grid.Rows(index).Tag = r.Count
                grid.Rows(index).HeaderCell.Value = (index + 1).ToString()
            Next
        End Sub

        ' 0 -> A, 25 -> Z, 26 -> AA.
        Private Shared Function ColumnName(index As Integer) As String
            Dim name = ""
            index += 1
            While index > 0
                index -= 1
                name = ChrW(AscW("A"c) + index Mod 26) & name
                index \= 26
            End While
            Return name
        End Function

        Private Shared Function SplitCsvLine(line As String) As List(Of String)
            Dim cells As New List(Of String)
            Dim cell As New StringBuilder
            Dim quoted = False
            Dim i = 0
            While i < line.Length
                Dim ch = line(i)
                If quoted Then
                    If ch = """"c AndAlso i + 1 < line.Length AndAlso line(i + 1) = """"c Then
                        cell.Append(ch)
                        i += 1
                    ElseIf ch = """"c Then
                        quoted = False
                    Else
                        cell.Append(ch)
                    End If
                ElseIf ch = """"c Then
                    quoted = True
                ElseIf ch = ","c Then
                    cells.Add(cell.ToString())
                    cell.Clear()
                Else
                    cell.Append(ch)
                End If
                i += 1
            End While
            cells.Add(cell.ToString())
            Return cells
        End Function

        Private Shared Function QuoteCsv(value As String) As String
            If value.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return value
            Return """" & value.Replace("""", """""") & """"
        End Function
    End Class

End Namespace

' The program imports this namespace but uses no type of it; it holds one type so that the namespace exists.
Namespace DevExpress.XtraSpreadsheet.Commands
    Public NotInheritable Class NamespacePlaceholder
    End Class
End Namespace

' Ribbon pages, groups, items and controllers the program only declares: empty, on the bars' own types.
Namespace DevExpress.XtraSpreadsheet.UI

    ''' <summary>
    ''' Each of these items has an empty body and is bound to no command, so clicking it does
    ''' nothing, unlike DevExpress, where a bar controller links such items to spreadsheet commands.
    ''' </summary>
    Public Class AlignmentRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class CellsRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ChangeBorderLineColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeBorderLineStyleItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeCellFillColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFontColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFontNameItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFontSizeItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeNumberFormatItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeSheetTabColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ClipboardRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class EditingRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class FontRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GalleryChangeStyleItem : Inherits DevExpress.XtraBars.RibbonGalleryBarItem : End Class
    Public Class GalleryFormatAsTableItem : Inherits DevExpress.XtraBars.RibbonGalleryBarItem : End Class
    Public Class HomeRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class NumberRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class SpreadsheetBarController : Inherits System.ComponentModel.Component : End Class
    Public Class SpreadsheetCommandBarButtonGalleryDropDownItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SpreadsheetCommandBarButtonItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SpreadsheetCommandBarCheckItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class SpreadsheetCommandBarSubItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class StylesRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class

End Namespace

Namespace DevExpress.XtraSpreadsheet.Design

    Public Class RepositoryItemSpreadsheetFontSizeEdit : Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox : End Class

End Namespace
