' Stand-in for DevExpress XtraGrid, written for CyveNia (not DevExpress's code).
' A GridControl is a DataGridView showing its DataSource through its MainView's columns, or all the
' source's columns when the view defines none.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Text
Imports System.Xml.Linq
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' All rows are shown through this Windows Forms DataGridView, so there is no sorting,
        ''' grouping or filtering panel of the kind DevExpress's GridControl draws for its views.
        ''' </summary>
        Friend ReadOnly Grid As New DataGridView
        Private ReadOnly _viewCollection As New ViewCollection
        Private _dataSource As Object
        Private _mainView As BaseView
        Private initializing As Boolean
        Private formatSignature As String = ""
        Private boundProperties As String = ""

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            ' Cells can't be edited in this stub, whereas a DevExpress GridView lets the user edit
            ' cells unless its OptionsBehavior turns editing off.
            Grid.ReadOnly = True
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            ' Row headers are hidden, whereas a DevExpress GridView shows its row indicator column
            ' unless OptionsView.ShowIndicator is turned off.
            Grid.RowHeadersVisible = False
            Grid.AutoGenerateColumns = False
            Controls.Add(Grid)
            AddHandler Grid.CellFormatting, AddressOf Grid_CellFormatting
            AddHandler Grid.ColumnHeaderMouseClick, AddressOf Grid_ColumnHeaderMouseClick
        End Sub

        ' The column chooser (right click on a column header): moves or hides the clicked column, and shows a hidden
        ' column of the view again.
        Private Sub Grid_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            Dim view = TryCast(_mainView, GridView)
            If e.Button <> MouseButtons.Right OrElse view Is Nothing OrElse view.Columns.Count = 0 OrElse e.ColumnIndex < 0 Then Return
            Dim clicked = TryCast(Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            Dim shown = view.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex)).ToList()
            ' This menu offers only moving, hiding and showing columns, whereas DevExpress's
            ' column header menu also offers sorting, grouping, best fit and a column chooser
            ' form.
            Dim menu As New ContextMenuStrip
            For Each direction In {-1, 1}
                Dim entry As New ToolStripMenuItem(If(direction < 0, "Move left", "Move right")) With {.Enabled = clicked IsNot Nothing}
                AddHandler entry.Click,
                    Sub()
                        Dim i = shown.IndexOf(clicked)
                        If i + direction < 0 OrElse i + direction >= shown.Count Then Return
                        shown.RemoveAt(i)
                        shown.Insert(i + direction, clicked)
                        view.ArrangeColumns(shown)
                    End Sub
                menu.Items.Add(entry)
            Next
            Dim hide As New ToolStripMenuItem("Hide column") With {.Enabled = clicked IsNot Nothing}
            AddHandler hide.Click,
                Sub()
                    shown.Remove(clicked)
                    view.ArrangeColumns(shown)
                End Sub
            menu.Items.Add(hide)
            Dim showAgain As New ToolStripMenuItem("Show column")
            For Each column In view.Columns.Where(Function(c) Not c.Visible)
                Dim entry As New ToolStripMenuItem(If(column.Caption = "", column.FieldName, column.Caption))
                AddHandler entry.Click,
                    Sub()
                        shown.Add(column)
                        view.ArrangeColumns(shown)
                    End Sub
                showAgain.DropDownItems.Add(entry)
            Next
            showAgain.Enabled = showAgain.DropDownItems.Count > 0
            menu.Items.Add(showAgain)
            If Grid.ContextMenuStrip IsNot Nothing Then Grid.ContextMenuStrip.Dispose()
            Grid.ContextMenuStrip = menu
            menu.Show(Grid, e.Location + New Size(Grid.GetColumnDisplayRectangle(e.ColumnIndex, False).Location))
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                Dim oldList = TryCast(_dataSource, IBindingList)
                If oldList IsNot Nothing Then RemoveHandler oldList.ListChanged, AddressOf Source_ListChanged
                _dataSource = value
                Dim newList = TryCast(_dataSource, IBindingList)
                If newList IsNot Nothing Then AddHandler newList.ListChanged, AddressOf Source_ListChanged
                RefreshDataSource()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value IsNot Nothing Then
                    If value.GridControl IsNot Me Then value.GridControl = Me
                    If Not _viewCollection.Contains(value) Then _viewCollection.Add(value)
                End If
                BuildColumns()
            End Set
        End Property

        Public ReadOnly Property ViewCollection As ViewCollection
            Get
                Return _viewCollection
            End Get
        End Property

        ' Binds the grid again to its source when the source does not tell its changes or the columns changed.
        Public Sub RefreshDataSource()
            If initializing Then Return
            If Grid.DataSource IsNot _dataSource OrElse TypeOf _dataSource IsNot IBindingList OrElse Not ColumnsMatch() Then Rebind()
        End Sub

        ' Writes the shown columns, in their order, with their captions and number formats.
        Public Sub ExportToXlsx(fileName As String, Optional options As DevExpress.XtraPrinting.XlsxExportOptionsEx = Nothing)
            ' The options argument is never read, so the file is written the same way whatever
            ' ExportType it holds, while DevExpress picks data-aware or WYSIWYG export from it.
            Dim list = TryCast(ListBindingHelper.GetList(_dataSource), IList)
            Dim props = ListBindingHelper.GetListItemProperties(_dataSource)
            Dim shown = Grid.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim columnProps = shown.Select(Function(c) props.Find(c.DataPropertyName, True)).ToList()
            Dim formats = shown.Select(Function(c) ColumnFormat(TryCast(c.Tag, GridColumn))).ToList()
            Dim rows As New List(Of Object())
            If list IsNot Nothing Then
                For Each item As Object In list
                    rows.Add(columnProps.Select(Function(p) If(p Is Nothing, Nothing, p.GetValue(item))).ToArray())
                Next
            End If
            DevExpress.XtraPrinting.XlsxWriter.Save(fileName, shown.Select(Function(c) c.HeaderText).ToList(), rows, formats)
        End Sub

        Private Shared Function ColumnFormat(column As GridColumn) As String
            If column Is Nothing OrElse column.DisplayFormat.FormatType = FormatType.None Then Return ""
            Return column.DisplayFormat.FormatString
        End Function

        Friend Sub BuildColumns()
            If Not initializing AndAlso Not ColumnsMatch() Then Rebind()
        End Sub

        ' The columns to show: the view's visible columns by VisibleIndex, or every property of the source's rows.
        Private Function WantedColumns() As List(Of DataGridViewColumn)
            Dim wanted As New List(Of DataGridViewColumn)
            Dim view = TryCast(_mainView, GridView)
            If view IsNot Nothing AndAlso view.Columns.Count > 0 Then
                For Each column In view.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex))
                    wanted.Add(NewColumn(column.FieldName, If(String.IsNullOrEmpty(column.Caption), column.FieldName, column.Caption), column))
                Next
            ElseIf _dataSource IsNot Nothing Then
                For Each prop As PropertyDescriptor In ListBindingHelper.GetListItemProperties(_dataSource)
                    wanted.Add(NewColumn(prop.Name, prop.DisplayName, Nothing))
                Next
            End If
            Return wanted
        End Function

        Private Shared Function NewColumn(fieldName As String, caption As String, column As GridColumn) As DataGridViewColumn
            Dim gridColumn As New DataGridViewTextBoxColumn
            gridColumn.DataPropertyName = fieldName
            gridColumn.HeaderText = caption
            gridColumn.Name = fieldName
            gridColumn.Tag = column
            Return gridColumn
        End Function

        Private Function ColumnsMatch() As Boolean
            Dim wanted = WantedColumns()
            If wanted.Count <> Grid.Columns.Count Then Return False
            For i = 0 To wanted.Count - 1
                If wanted(i).DataPropertyName <> Grid.Columns(i).DataPropertyName OrElse wanted(i).HeaderText <> Grid.Columns(i).HeaderText OrElse
                   wanted(i).Tag IsNot Grid.Columns(i).Tag Then Return False
            Next
            Return True
        End Function

        ' Columns are changed on the unbound grid: changing them on a bound one costs a pass over every row.
        Private Sub Rebind()
            Grid.DataSource = Nothing
            Grid.Columns.Clear()
            Grid.Columns.AddRange(WantedColumns().ToArray())
            boundProperties = SourcePropertyNames()
            Grid.DataSource = _dataSource
        End Sub

        Private Function SourcePropertyNames() As String
            If _dataSource Is Nothing Then Return ""
            Return String.Join("|", ListBindingHelper.GetListItemProperties(_dataSource).Cast(Of PropertyDescriptor).Select(Function(p) p.Name))
        End Function

        ' A source whose rows now have other properties (a binding source given another table) is bound again,
        ' since the grid's columns keep the properties they were bound to.
        Private Sub Source_ListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse
               e.ListChangedType = ListChangedType.PropertyDescriptorDeleted OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                If Not initializing AndAlso SourcePropertyNames() <> boundProperties Then Rebind() Else BuildColumns()
            End If
        End Sub

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim column = TryCast(Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            If column Is Nothing OrElse column.DisplayFormat.FormatType = FormatType.None Then Return
            e.Value = column.DisplayFormat.GetDisplayText(e.Value)
            e.FormattingApplied = True
        End Sub

        ' A column's DisplayFormat can change at any time: the grid is repainted when the formats differ
        ' from those last seen.
        Private Sub Application_Idle(sender As Object, e As EventArgs)
            Dim view = TryCast(_mainView, GridView)
            If view Is Nothing Then Return
            Dim signature = String.Join("|", view.Columns.Select(Function(c) c.DisplayFormat.FormatType & c.DisplayFormat.FormatString))
            If signature <> formatSignature Then
                formatSignature = signature
                Grid.Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            AddHandler Application.Idle, AddressOf Application_Idle
        End Sub

        Protected Overrides Sub OnHandleDestroyed(e As EventArgs)
            RemoveHandler Application.Idle, AddressOf Application_Idle
            MyBase.OnHandleDestroyed(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            RefreshDataSource()
        End Sub
    End Class

    Public Class ViewCollection
        Inherits Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each view In views
                If Not Contains(view) Then Add(view)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _gridControl As GridControl
        Protected initializing As Boolean

        Public Property Name As String = ""

        Public Property GridControl As GridControl
            Get
                Return _gridControl
            End Get
            Set(value As GridControl)
                _gridControl = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            ColumnsChanged()
        End Sub

        ' Rebuilds the grid's columns when this view is its main view.
        Friend Sub ColumnsChanged()
            If Not initializing AndAlso _gridControl IsNot Nothing AndAlso _gridControl.MainView Is Me Then _gridControl.BuildColumns()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridView
        Inherits BaseView

        Private ReadOnly _columns As GridColumnCollection

        Public Sub New()
            _columns = New GridColumnCollection(Me)
        End Sub

        Public Sub New(grid As GridControl)
            Me.New()
            GridControl = grid
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public Sub SelectAll()
            If GridControl IsNot Nothing Then GridControl.Grid.SelectAll()
        End Sub

        ' Copies the selected cells as shown, one line per row and a tab between cells, under the column captions.
        Public Sub CopyToClipboard()
            If GridControl Is Nothing Then Return
            Dim grid = GridControl.Grid
            Dim selected = grid.SelectedCells.Cast(Of DataGridViewCell).ToList()
            If selected.Count = 0 Then Return
            Dim columns = selected.Select(Function(c) grid.Columns(c.ColumnIndex)).Distinct().OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim text As New StringBuilder(String.Join(vbTab, columns.Select(Function(c) c.HeaderText)))
            For Each row In selected.GroupBy(Function(c) c.RowIndex).OrderBy(Function(g) g.Key)
                Dim cells = row.ToDictionary(Function(c) c.ColumnIndex)
                text.Append(vbCrLf).Append(String.Join(vbTab, columns.Select(Function(c) If(cells.ContainsKey(c.Index), Convert.ToString(cells(c.Index).FormattedValue), ""))))
            Next
            Clipboard.SetText(text.ToString())
        End Sub

        ' Shows the given columns in that order and hides the others.
        Friend Sub ArrangeColumns(shown As List(Of GridColumn))
            initializing = True
            For Each column In _columns
                Dim i = shown.IndexOf(column)
                column.Visible = i >= 0
                column.VisibleIndex = i
            Next
            initializing = False
            ColumnsChanged()
        End Sub

        ' <GridLayout><Column Name FieldName Caption Visible VisibleIndex FormatType FormatString/>...</GridLayout>
        Public Sub SaveLayoutToXml(fileName As String)
            ' The XML written here is this stub's own GridLayout format, not the layout format
            ' that DevExpress's SaveLayoutToXml writes, so layout files from one can't be read by
            ' the other.
            Dim root As New XElement("GridLayout")
            For Each column In _columns
                root.Add(New XElement("Column",
                    New XAttribute("Name", column.Name), New XAttribute("FieldName", column.FieldName),
                    New XAttribute("Caption", column.Caption), New XAttribute("Visible", column.Visible),
                    New XAttribute("VisibleIndex", column.VisibleIndex),
                    New XAttribute("FormatType", column.DisplayFormat.FormatType), New XAttribute("FormatString", column.DisplayFormat.FormatString)))
            Next
            If _columns.Count = 0 AndAlso GridControl IsNot Nothing Then
                For Each shown As DataGridViewColumn In GridControl.Grid.Columns
                    root.Add(New XElement("Column", New XAttribute("Name", ""), New XAttribute("FieldName", shown.DataPropertyName),
                        New XAttribute("Caption", shown.HeaderText), New XAttribute("Visible", True), New XAttribute("VisibleIndex", shown.DisplayIndex)))
                Next
            End If
            root.Save(fileName)
        End Sub

        ' Columns are matched by Name, else by FieldName; new ones are added; those the layout does not list are hidden.
        Public Sub RestoreLayoutFromXml(fileName As String)
            Dim listed As New List(Of GridColumn)
            Dim added As New List(Of GridColumn)
            For Each element In XElement.Load(fileName).Elements("Column")
                Dim name = CStr(element.Attribute("Name"))
                Dim fieldName = CStr(element.Attribute("FieldName"))
                Dim column = _columns.FirstOrDefault(Function(c) Not listed.Contains(c) AndAlso Not String.IsNullOrEmpty(name) AndAlso c.Name = name)
                If column Is Nothing Then column = _columns.FirstOrDefault(Function(c) Not listed.Contains(c) AndAlso c.FieldName = fieldName)
                If column Is Nothing Then
                    column = New GridColumn
                    added.Add(column)
                End If
                column.SetLayout(name, fieldName, CStr(element.Attribute("Caption")), CBool(If(element.Attribute("Visible")?.Value, "True")),
                                 CInt(If(element.Attribute("VisibleIndex")?.Value, "-1")),
                                 CType([Enum].Parse(GetType(FormatType), If(element.Attribute("FormatType")?.Value, "None")), FormatType),
                                 If(element.Attribute("FormatString")?.Value, ""))
                listed.Add(column)
            Next
            For Each column In _columns
                If Not listed.Contains(column) Then column.SetLayout(column.Name, column.FieldName, column.Caption, False, -1, column.DisplayFormat.FormatType, column.DisplayFormat.FormatString)
            Next
            For Each column In added
                _columns.Add(column)
            Next
            ColumnsChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _visibleIndex As Integer = -1
        Friend View As BaseView

        Public Property Name As String = ""
        Public ReadOnly Property DisplayFormat As New FormatInfo

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                Changed()
            End Set
        End Property

        Friend Sub SetLayout(name As String, fieldName As String, caption As String, visible As Boolean, visibleIndex As Integer, formatType As FormatType, formatString As String)
            Me.Name = If(name, "")
            _fieldName = If(fieldName, "")
            _caption = If(caption, "")
            _visible = visible
            _visibleIndex = visibleIndex
            DisplayFormat.FormatType = formatType
            DisplayFormat.FormatString = formatString
        End Sub

        Private Sub Changed()
            If View IsNot Nothing Then View.ColumnsChanged()
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly view As BaseView

        Friend Sub New(view As BaseView)
            Me.view = view
        End Sub

        Public Sub AddRange(columns As GridColumn())
            For Each column In columns
                column.View = view
                Items.Add(column)
            Next
            view.ColumnsChanged()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.View = view
            MyBase.InsertItem(index, item)
            view.ColumnsChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As GridColumn)
            item.View = view
            MyBase.SetItem(index, item)
            view.ColumnsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Items(index).View = Nothing
            MyBase.RemoveItem(index)
            view.ColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each column In Items
                column.View = Nothing
            Next
            MyBase.ClearItems()
            view.ColumnsChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridColumn
        Inherits GridColumn
    End Class

End Namespace
