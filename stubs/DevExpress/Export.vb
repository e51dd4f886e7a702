' Stand-in for DevExpress export options and data-access types, written for CyveNia (not DevExpress's code).
' The xlsx files are written with ClosedXML.
Imports System.Globalization
Imports ClosedXML.Excel

Namespace DevExpress.Export

    Public Enum ExportType
        [Default]
        WYSIWYG
    End Enum

End Namespace

Namespace DevExpress.XtraPrinting

    ' Value writes the cells' values, Text their display text.
    Public Enum TextExportMode
        Value
        Text
    End Enum

    Public Class XlsxExportOptionsEx
        Public Property ExportType As DevExpress.Export.ExportType
    End Class

    ' Writes one sheet: a header row, then the rows; formats(i) is the .NET number format of column i (or "").
    Friend Module XlsxWriter

        Friend Sub Save(fileName As String, headers As IList(Of String), rows As IEnumerable(Of Object()), formats As IList(Of String))
            Using book As New XLWorkbook()
                Dim sheet = book.Worksheets.Add("Sheet1")
                For c = 0 To headers.Count - 1
                    sheet.Cell(1, c + 1).SetValue(Of String)(headers(c))
                    sheet.Cell(1, c + 1).Style.Font.Bold = True
                Next
                Dim r = 2
                For Each values In rows
                    For c = 0 To values.Length - 1
                        SetCell(sheet.Cell(r, c + 1), values(c), If(c < formats.Count, formats(c), ""))
                    Next
                    r += 1
                Next
                sheet.Columns().AdjustToContents()
                book.SaveAs(fileName)
            End Using
        End Sub

        Private Sub SetCell(cell As IXLCell, value As Object, format As String)
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return
            If TypeOf value Is String Then
                cell.SetValue(Of String)(DirectCast(value, String))
            ElseIf TypeOf value Is Boolean Then
                cell.SetValue(Of Boolean)(DirectCast(value, Boolean))
            ElseIf TypeOf value Is Date Then
                cell.SetValue(Of Date)(DirectCast(value, Date))
            ElseIf TypeOf value Is Single Then
                ' Through its shortest text, so that 2.1F is written as 2.1 and not as 2.0999999046.
                cell.SetValue(Of Double)(Double.Parse(DirectCast(value, Single).ToString("R", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture))
                SetFormat(cell, format)
            ElseIf TypeOf value Is IConvertible AndAlso IsNumeric(value) Then
                cell.SetValue(Of Double)(Convert.ToDouble(value))
                SetFormat(cell, format)
            Else
                cell.SetValue(Of String)(value.ToString())
            End If
        End Sub

        Private Sub SetFormat(cell As IXLCell, format As String)
            Dim excelFormat = ToExcelFormat(format)
            If excelFormat <> "" Then cell.Style.NumberFormat.Format = excelFormat
        End Sub

        ' "n2" -> "#,##0.00", "f1" -> "0.0", "p0" -> "0%"; anything else is taken as a custom format.
        Private Function ToExcelFormat(format As String) As String
            If String.IsNullOrEmpty(format) Then Return ""
            Dim kind = Char.ToLowerInvariant(format(0))
            Dim digits As Integer
            If "nfp".IndexOf(kind) < 0 OrElse Not (format.Length = 1 OrElse Integer.TryParse(format.Substring(1), digits)) Then Return format
            If format.Length = 1 Then digits = 2
            Dim decimals = If(digits > 0, "." & New String("0"c, digits), "")
            Select Case kind
                Case "n" : Return "#,##0" & decimals
                Case "f" : Return "0" & decimals
                Case Else : Return "0" & decimals & "%"
            End Select
        End Function

    End Module

End Namespace

Namespace DevExpress.DataAccess.Excel

    Public Class ExcelDataSource
        Inherits System.ComponentModel.Component
    End Class

End Namespace

' The program imports these namespaces but uses no type of them; each holds one type so that the namespace exists.
Namespace DevExpress.DataAccess.Native
    Public NotInheritable Class NamespacePlaceholder
    End Class
End Namespace

Namespace DevExpress.Office.Utils
    Public NotInheritable Class NamespacePlaceholder
    End Class
End Namespace
