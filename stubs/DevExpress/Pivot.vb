' Stand-in for DevExpress XtraPivotGrid, written for CyveNia (not DevExpress's code).
' A PivotGridControl groups the rows of its DataSource by its row-area fields (one header column each,
' in AreaIndex order) and by the values of its column-area fields (one data column per value combination
' and data field), summarizes each data field per cell, and shows the result in a DataGridView, with a
' grand-total row and, when there are column fields, grand-total columns.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Text.RegularExpressions
Imports System.Globalization
Imports System.Xml.Linq
Imports DevExpress.Data.PivotGrid
Imports DevExpress.Utils

Namespace DevExpress.Data.PivotGrid

    ''' <summary>
    ''' Fewer members than DevExpress's PivotSummaryType, which also has StdDev, StdDevp, Var and
    ''' Varp, so code that names those summaries does not compile against this stub.
    ''' </summary>
    Public Enum PivotSummaryType
        Count
        Sum
        Min
        Max
        Average
        Custom
    End Enum

End Namespace

Namespace DevExpress.XtraPivotGrid

    Public Enum PivotArea
        RowArea
        ColumnArea
        FilterArea
        DataArea
    End Enum

    Public Delegate Sub PivotCellEventHandler(sender As Object, e As PivotCellEventArgs)
    Public Delegate Sub PivotGridCustomSummaryEventHandler(sender As Object, e As PivotGridCustomSummaryEventArgs)

    Public Class PivotCellEventArgs
        Inherits EventArgs

        Private ReadOnly drillDown As PivotDrillDownDataSource

        Friend Sub New(dataField As PivotGridField, value As Object, drillDown As PivotDrillDownDataSource)
            Me.DataField = dataField
            Me.Value = value
            Me.drillDown = drillDown
        End Sub

        Public ReadOnly Property DataField As PivotGridField
        Public ReadOnly Property Value As Object

        ' The source rows summarized in the cell.
        Public Function CreateDrillDownDataSource() As PivotDrillDownDataSource
            Return drillDown
        End Function
    End Class

    Public Class PivotGridCustomSummaryEventArgs
        Inherits EventArgs

        Private ReadOnly drillDown As PivotDrillDownDataSource

        Friend Sub New(dataField As PivotGridField, customValue As Object, drillDown As PivotDrillDownDataSource)
            Me.DataField = dataField
            Me.CustomValue = customValue
            Me.drillDown = drillDown
        End Sub

        Public ReadOnly Property DataField As PivotGridField

        ' The cell's value; it holds the field's sum until the handler sets it.
        Public Property CustomValue As Object

        Public Function CreateDrillDownDataSource() As PivotDrillDownDataSource
            Return drillDown
        End Function
    End Class

    ' The source rows behind a cell, as a read-only list that binds with the source's columns.
    Public Class PivotDrillDownDataSource
        Inherits ReadOnlyCollection(Of PivotDrillDownDataRow)
        Implements ITypedList

        Private ReadOnly properties As PropertyDescriptorCollection

        Friend Sub New(rows As IList(Of PivotDrillDownDataRow), properties As PropertyDescriptorCollection)
            MyBase.New(rows)
            Me.properties = properties
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return Count
            End Get
        End Property

        Public Function GetItemProperties(listAccessors As PropertyDescriptor()) As PropertyDescriptorCollection Implements ITypedList.GetItemProperties
            Return New PropertyDescriptorCollection(properties.Cast(Of PropertyDescriptor).Select(Function(p) New DrillDownProperty(p)).ToArray())
        End Function

        Public Function GetListName(listAccessors As PropertyDescriptor()) As String Implements ITypedList.GetListName
            Return ""
        End Function

        Private Class DrillDownProperty
            Inherits PropertyDescriptor

            Private ReadOnly inner As PropertyDescriptor

            Public Sub New(inner As PropertyDescriptor)
                MyBase.New(inner.Name, Nothing)
                Me.inner = inner
            End Sub

            Public Overrides ReadOnly Property ComponentType As Type
                Get
                    Return GetType(PivotDrillDownDataRow)
                End Get
            End Property

            Public Overrides ReadOnly Property IsReadOnly As Boolean
                Get
                    Return True
                End Get
            End Property

            Public Overrides ReadOnly Property PropertyType As Type
                Get
                    Return inner.PropertyType
                End Get
            End Property

            Public Overrides Function GetValue(component As Object) As Object
                Return inner.GetValue(DirectCast(component, PivotDrillDownDataRow).Source)
            End Function

            Public Overrides Function CanResetValue(component As Object) As Boolean
                Return False
            End Function

            Public Overrides Sub ResetValue(component As Object)
            End Sub

            Public Overrides Sub SetValue(component As Object, value As Object)
            End Sub

            Public Overrides Function ShouldSerializeValue(component As Object) As Boolean
                Return False
            End Function
        End Class
    End Class

    Public Class PivotDrillDownDataRow
        Private ReadOnly owner As PivotGridControl
        Private ReadOnly properties As PropertyDescriptorCollection
        Friend ReadOnly Source As Object

        Friend Sub New(owner As PivotGridControl, properties As PropertyDescriptorCollection, source As Object)
            Me.owner = owner
            Me.properties = properties
            Me.Source = source
        End Sub

        ' A value by source column name, field Name or field caption.
        Default Public ReadOnly Property Item(fieldName As String) As Object
            Get
                Dim prop = owner.FindProperty(properties, fieldName)
                If prop Is Nothing Then Throw New ArgumentException("No field " & fieldName)
                Return prop.GetValue(Source)
            End Get
        End Property

        Default Public ReadOnly Property Item(field As PivotGridField) As Object
            Get
                Return Item(field.FieldName)
            End Get
        End Property

        Public Function GetFieldValue(fieldName As String) As Object
            Return Item(fieldName)
        End Function

        Public Function GetFieldValue(field As PivotGridField) As Object
            Return Item(field.FieldName)
        End Function
    End Class

    Public Class PivotGridField
        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _area As PivotArea = PivotArea.FilterArea
        Private _areaIndex As Integer = -1
        Private _summaryType As PivotSummaryType = PivotSummaryType.Sum
        Private _visible As Boolean = True
        Friend Owner As PivotGridControl

        Public Sub New()
        End Sub

        Public Sub New(fieldName As String, area As PivotArea)
            _fieldName = If(fieldName, "")
            _area = area
        End Sub

        Public Property Name As String = ""
        Public ReadOnly Property CellFormat As New FormatInfo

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

        Public Property Area As PivotArea
            Get
                Return _area
            End Get
            Set(value As PivotArea)
                _area = value
                Changed()
            End Set
        End Property

        Public Property AreaIndex As Integer
            Get
                Return _areaIndex
            End Get
            Set(value As Integer)
                _areaIndex = value
                Changed()
            End Set
        End Property

        Public Property SummaryType As PivotSummaryType
            Get
                Return _summaryType
            End Get
            Set(value As PivotSummaryType)
                _summaryType = value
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

        Friend ReadOnly Property DisplayCaption As String
            Get
                Return If(_caption = "", _fieldName, _caption)
            End Get
        End Property

        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.Changed()
        End Sub
    End Class

    Public Class PivotGridFieldCollection
        Inherits Collection(Of PivotGridField)

        Private ReadOnly owner As PivotGridControl

        Friend Sub New(owner As PivotGridControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(fields As PivotGridField())
            For Each field In fields
                Add(field)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As PivotGridField)
            item.Owner = owner
            MyBase.InsertItem(index, item)
            owner.Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As PivotGridField)
            item.Owner = owner
            MyBase.SetItem(index, item)
            owner.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Items(index).Owner = Nothing
            MyBase.RemoveItem(index)
            owner.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each field In Items
                field.Owner = Nothing
            Next
            MyBase.ClearItems()
            owner.Changed()
        End Sub
    End Class

    ' Keeps the source rows whose fields equal the values: "[field] = 'value'" or "[field] = number",
    ' several joined by And (field: a field's Name, FieldName or caption, or a source column; '' in
    ' a text value stands for '). Empty: no filter.
    Public Class Prefilter
        Private ReadOnly owner As PivotGridControl
        Private _criteriaString As String = ""
        Friend Terms As New List(Of KeyValuePair(Of String, Object))

        Friend Sub New(owner As PivotGridControl)
            Me.owner = owner
        End Sub

        Public Property CriteriaString As String
            Get
                Return _criteriaString
            End Get
            Set(value As String)
                ' Only bracketed-field equality terms joined by And are accepted here, and
                ' anything else throws FormatException. DevExpress instead parses its full
                ' criteria language, including Or, comparisons, functions and more.
                value = If(value, "").Trim()
                Dim parsed As New List(Of KeyValuePair(Of String, Object))
                Dim last = 0
                For Each m As Match In Regex.Matches(value, "\G(?:^|\s+And\s+)\[([^\]]+)\]\s*=\s*(?:'((?:[^']|'')*)'|(-?\d+(?:\.\d+)?))", RegexOptions.IgnoreCase)
                    Dim v As Object = If(m.Groups(3).Success, CObj(Double.Parse(m.Groups(3).Value, CultureInfo.InvariantCulture)), m.Groups(2).Value.Replace("''", "'"))
                    parsed.Add(New KeyValuePair(Of String, Object)(m.Groups(1).Value, v))
                    last = m.Index + m.Length
                Next
                If last <> value.Length Then Throw New FormatException("Unsupported criteria: " & value)
                Terms = parsed
                _criteriaString = value
                owner.Changed()
            End Set
        End Property

        ' The test of an item against every term, with the terms' fields found once in the source's
        ' properties; a field that the source lacks does not filter.
        Friend Function Matcher(properties As PropertyDescriptorCollection) As Func(Of Object, Boolean)
            Dim resolved = Terms.Select(Function(t) New KeyValuePair(Of PropertyDescriptor, Object)(owner.FindProperty(properties, t.Key), t.Value)).
                                 Where(Function(t) t.Key IsNot Nothing).ToList()
            Return Function(item) resolved.All(Function(t) Matches(t.Key.GetValue(item), t.Value))
        End Function

        Private Shared Function Matches(itemValue As Object, value As Object) As Boolean
            If TypeOf value Is Double Then
                Return Not (IsDBNull(itemValue) OrElse itemValue Is Nothing) AndAlso Convert.ToDouble(itemValue) = CDbl(value)
            End If
            Return Convert.ToString(itemValue) = CStr(value)
        End Function

        Public Sub Clear()
            CriteriaString = ""
        End Sub
    End Class

    Public Class PivotGridControl
        Inherits Control
        Implements ISupportInitialize

        Private Const GrandTotal As String = "Grand Total"
        Private Const TotalKey As String = ChrW(2)
        Private ReadOnly grid As New DataGridView
        Private ReadOnly _fields As PivotGridFieldCollection
        Private ReadOnly _prefilter As Prefilter
        Private _dataSource As Object
        Private initializing As Boolean
        Private dirty As Boolean = True
        Private pending As Boolean

        ' The last result: header texts, rows of values, and the rows summarized in each data cell.
        Private resultHeaders As New List(Of String)
        Private resultFields As New List(Of PivotGridField)
        Private resultRows As New List(Of Object())
        Private resultCells As New List(Of List(Of Object)())
        Friend SeriesNames As New List(Of String)
        Friend Event ResultChanged As EventHandler

        Public Event CustomSummary As PivotGridCustomSummaryEventHandler
        Public Event CellDoubleClick As PivotCellEventHandler

        Public Sub New()
            _fields = New PivotGridFieldCollection(Me)
            _prefilter = New Prefilter(Me)
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.RowHeadersVisible = False
            grid.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            Controls.Add(grid)
            AddHandler grid.CellFormatting, AddressOf Grid_CellFormatting
            AddHandler grid.CellDoubleClick, AddressOf Grid_CellDoubleClick
            grid.ContextMenuStrip = New ContextMenuStrip
            AddHandler grid.ContextMenuStrip.Opening, AddressOf FieldList_Opening
        End Sub

        ' The field list (right click on the pivot): each field can be put at the end of an area, or hidden.
        Private Sub FieldList_Opening(sender As Object, e As CancelEventArgs)
            Dim menu = DirectCast(sender, ContextMenuStrip)
            menu.Items.Clear()
            For Each field In _fields
                Dim entry As New ToolStripMenuItem(If(field.Name = "", field.DisplayCaption, field.DisplayCaption & " (" & field.Name & ")"))
                For Each area As PivotArea In [Enum].GetValues(GetType(PivotArea))
                    Dim choice As New ToolStripMenuItem(area.ToString()) With {.Checked = field.Visible AndAlso field.Area = area}
                    AddHandler choice.Click, Sub() MoveField(field, area, True)
                    entry.DropDownItems.Add(choice)
                Next
                Dim hide As New ToolStripMenuItem("Hidden") With {.Checked = Not field.Visible}
                AddHandler hide.Click, Sub() MoveField(field, field.Area, False)
                entry.DropDownItems.Add(hide)
                menu.Items.Add(entry)
            Next
            e.Cancel = menu.Items.Count = 0
        End Sub

        Private Sub MoveField(field As PivotGridField, area As PivotArea, visible As Boolean)
            Dim wasInitializing = initializing
            initializing = True
            Dim others = _fields.Where(Function(f) f IsNot field AndAlso f.Visible AndAlso f.Area = field.Area).OrderBy(Function(f) f.AreaIndex).ToList()
            For i = 0 To others.Count - 1
                others(i).AreaIndex = i
            Next
            field.Visible = visible
            field.Area = area
            field.AreaIndex = If(visible, _fields.Where(Function(f) f IsNot field AndAlso f.Visible AndAlso f.Area = area).Count(), -1)
            initializing = wasInitializing
            Changed()
        End Sub

        Public ReadOnly Property Fields As PivotGridFieldCollection
            Get
                Return _fields
            End Get
        End Property

        Public ReadOnly Property Prefilter As Prefilter
            Get
                Return _prefilter
            End Get
        End Property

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
                Changed()
            End Set
        End Property

        Public Sub RefreshData()
            If Not initializing Then Compute()
        End Sub

        ' Replaces the fields by one per column of the source, hidden in the filter area.
        Public Sub RetrieveFields()
            _fields.Clear()
            For Each prop As PropertyDescriptor In SourceProperties()
                _fields.Add(New PivotGridField(prop.Name, PivotArea.FilterArea) With {.Name = "field" & prop.Name, .Visible = False})
            Next
        End Sub

        ' <PivotLayout><Field Name FieldName Caption Area AreaIndex Visible SummaryType FormatType FormatString/>...</PivotLayout>
        Public Sub SaveLayoutToXml(fileName As String)
            ' The XML written here is the stub's own PivotLayout format, not the layout
            ' serialization that DevExpress writes, so layout files saved by one are not read by
            ' the other.
            Dim root As New XElement("PivotLayout")
            For Each field In _fields
                root.Add(New XElement("Field",
                    New XAttribute("Name", field.Name), New XAttribute("FieldName", field.FieldName), New XAttribute("Caption", field.Caption),
                    New XAttribute("Area", field.Area), New XAttribute("AreaIndex", field.AreaIndex), New XAttribute("Visible", field.Visible),
                    New XAttribute("SummaryType", field.SummaryType),
                    New XAttribute("FormatType", field.CellFormat.FormatType), New XAttribute("FormatString", field.CellFormat.FormatString)))
            Next
            root.Save(fileName)
        End Sub

        ' Fields are matched by Name, else by FieldName; new ones are added; those the layout does not list are hidden.
        Public Sub RestoreLayoutFromXml(fileName As String)
            Dim listed As New List(Of PivotGridField)
            Dim wasInitializing = initializing
            initializing = True
            For Each element In XElement.Load(fileName).Elements("Field")
                Dim name = If(element.Attribute("Name")?.Value, "")
                Dim fieldName = If(element.Attribute("FieldName")?.Value, "")
                Dim field = _fields.FirstOrDefault(Function(f) Not listed.Contains(f) AndAlso name <> "" AndAlso f.Name = name)
                If field Is Nothing Then field = _fields.FirstOrDefault(Function(f) Not listed.Contains(f) AndAlso f.FieldName = fieldName)
                If field Is Nothing Then
                    field = New PivotGridField
                    _fields.Add(field)
                End If
                field.Name = name
                field.FieldName = fieldName
                field.Caption = If(element.Attribute("Caption")?.Value, "")
                field.Area = ParseEnum(Of PivotArea)(element.Attribute("Area"), PivotArea.FilterArea)
                field.AreaIndex = CInt(If(element.Attribute("AreaIndex")?.Value, "-1"))
                field.Visible = CBool(If(element.Attribute("Visible")?.Value, "True"))
                field.SummaryType = ParseEnum(Of PivotSummaryType)(element.Attribute("SummaryType"), PivotSummaryType.Sum)
                field.CellFormat.FormatType = ParseEnum(Of FormatType)(element.Attribute("FormatType"), FormatType.None)
                field.CellFormat.FormatString = If(element.Attribute("FormatString")?.Value, "")
                listed.Add(field)
            Next
            For Each field In _fields
                If Not listed.Contains(field) Then field.Visible = False
            Next
            initializing = wasInitializing
            Changed()
        End Sub

        Private Shared Function ParseEnum(Of T As Structure)(attribute As XAttribute, defaultValue As T) As T
            If attribute Is Nothing Then Return defaultValue
            Return CType([Enum].Parse(GetType(T), attribute.Value), T)
        End Function

        ' Value: the cells' values with their number formats; Text: the text the cells show.
        Public Sub ExportToXlsx(fileName As String, Optional mode As DevExpress.XtraPrinting.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value)
            If dirty Then Compute()
            Dim rows As IEnumerable(Of Object()) = resultRows
            Dim formats = resultFields.Select(Function(f) If(f Is Nothing OrElse f.CellFormat.FormatType = FormatType.None, "", f.CellFormat.FormatString)).ToList()
            If mode = DevExpress.XtraPrinting.TextExportMode.Text Then
                rows = resultRows.Select(Function(r) r.Select(Function(v, i) CObj(DisplayText(resultFields(i), v))).ToArray())
            End If
            DevExpress.XtraPrinting.XlsxWriter.Save(fileName, resultHeaders, rows, formats)
        End Sub

        Private Shared Function DisplayText(field As PivotGridField, value As Object) As String
            If field Is Nothing Then Return If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
            Return field.CellFormat.GetDisplayText(value)
        End Function

        ' A source column by name, or the column of the field with that Name or caption.
        Friend Function FindProperty(properties As PropertyDescriptorCollection, name As String) As PropertyDescriptor
            Dim prop = properties.Find(name, True)
            If prop IsNot Nothing Then Return prop
            Dim field = _fields.FirstOrDefault(Function(f) f.Name = name)
            If field Is Nothing Then field = _fields.FirstOrDefault(Function(f) f.Caption = name)
            If field Is Nothing Then Return Nothing
            Return properties.Find(field.FieldName, True)
        End Function

        Private Function SourceProperties() As PropertyDescriptorCollection
            If _dataSource Is Nothing Then Return New PropertyDescriptorCollection(Nothing)
            Return ListBindingHelper.GetListItemProperties(_dataSource)
        End Function

        ' Any change is computed once the pending messages are handled.
        Friend Sub Changed()
            dirty = True
            If initializing OrElse pending OrElse Not IsHandleCreated Then Return
            pending = True
            BeginInvoke(New MethodInvoker(AddressOf ComputeIfDirty))
        End Sub

        Private Sub ComputeIfDirty()
            pending = False
            If dirty AndAlso Not initializing Then Compute()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If dirty Then Changed()
        End Sub

        Private Sub Source_ListChanged(sender As Object, e As ListChangedEventArgs)
            Changed()
        End Sub

        Private Function AreaFields(area As PivotArea, properties As PropertyDescriptorCollection) As List(Of PivotGridField)
            Return _fields.Where(Function(f) f.Visible AndAlso f.Area = area AndAlso properties.Find(f.FieldName, True) IsNot Nothing).
                           OrderBy(Function(f) If(f.AreaIndex < 0, Integer.MaxValue, f.AreaIndex)).ToList()
        End Function

        Private Sub Compute()
            dirty = False
            Dim properties = SourceProperties()
            Dim list = If(_dataSource Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(_dataSource), IList))
            Dim rowFields = AreaFields(PivotArea.RowArea, properties)
            Dim columnFields = AreaFields(PivotArea.ColumnArea, properties)
            Dim dataFields = AreaFields(PivotArea.DataArea, properties)
            Dim rowProps = rowFields.Select(Function(f) properties.Find(f.FieldName, True)).ToList()
            Dim columnProps = columnFields.Select(Function(f) properties.Find(f.FieldName, True)).ToList()

            ' Group the rows: the items of each (row key, column key) cell, with totals under TotalKey.
            Dim rowKeys As New Dictionary(Of String, Object())
            Dim columnKeys As New Dictionary(Of String, Object())
            Dim cells As New Dictionary(Of String, List(Of Object))
            Dim passes = _prefilter.Matcher(properties)
            If list IsNot Nothing Then
                For Each item As Object In list
                    If Not passes(item) Then Continue For
                    Dim rowValues = rowProps.Select(Function(p) p.GetValue(item)).ToArray()
                    Dim columnValues = columnProps.Select(Function(p) p.GetValue(item)).ToArray()
                    Dim rowKey = KeyOf(rowValues)
                    Dim columnKey = KeyOf(columnValues)
                    If Not rowKeys.ContainsKey(rowKey) Then rowKeys.Add(rowKey, rowValues)
                    If Not columnKeys.ContainsKey(columnKey) Then columnKeys.Add(columnKey, columnValues)
                    For Each cellKey In {rowKey & TotalKey & columnKey, rowKey & TotalKey & TotalKey, TotalKey & TotalKey & columnKey, TotalKey & TotalKey & TotalKey}
                        Dim items As List(Of Object) = Nothing
                        If Not cells.TryGetValue(cellKey, items) Then
                            items = New List(Of Object)
                            cells.Add(cellKey, items)
                        End If
                        items.Add(item)
                    Next
                Next
            End If

            ' The data columns: each column key (sorted) by each data field, then the totals.
            Dim headerCount = Math.Max(1, rowFields.Count)
            Dim headers As New List(Of String)
            Dim fieldsOfColumns As New List(Of PivotGridField)
            For i = 0 To headerCount - 1
                headers.Add(If(i < rowFields.Count, rowFields(i).DisplayCaption, ""))
                fieldsOfColumns.Add(Nothing)
            Next
            Dim dataColumnKeys As New List(Of String)
            Dim sortedColumnKeys = If(columnFields.Count = 0, New List(Of String), SortedKeys(columnKeys))
            SeriesNames = New List(Of String)
            For Each columnKey In sortedColumnKeys
                Dim name = String.Join(" | ", columnKeys(columnKey).Select(Function(v) Convert.ToString(v)))
                SeriesNames.Add(name)
                For Each field In dataFields
                    headers.Add(If(dataFields.Count > 1, name & " - " & field.DisplayCaption, name))
                    fieldsOfColumns.Add(field)
                    dataColumnKeys.Add(columnKey)
                Next
            Next
            For Each field In dataFields
                headers.Add(If(columnFields.Count = 0, field.DisplayCaption, GrandTotal & If(dataFields.Count > 1, " - " & field.DisplayCaption, "")))
                fieldsOfColumns.Add(field)
                dataColumnKeys.Add(TotalKey)
                If columnFields.Count = 0 Then SeriesNames.Add(field.DisplayCaption)
            Next

            ' The rows: each row key (sorted), then the grand total.
            Dim rows As New List(Of Object())
            Dim rowCells As New List(Of List(Of Object)())
            Dim sortedRowKeys = If(rowFields.Count = 0, New List(Of String), SortedKeys(rowKeys))
            sortedRowKeys.Add(TotalKey)
            For Each rowKey In sortedRowKeys
                Dim values(headers.Count - 1) As Object
                Dim cellItems(headers.Count - 1) As List(Of Object)
                If rowKey = TotalKey Then
                    values(0) = GrandTotal
                Else
                    rowKeys(rowKey).CopyTo(values, 0)
                End If
                For c = headerCount To headers.Count - 1
                    Dim items As List(Of Object) = Nothing
                    If cells.TryGetValue(rowKey & TotalKey & dataColumnKeys(c - headerCount), items) Then
                        cellItems(c) = items
                        values(c) = Summarize(fieldsOfColumns(c), items, properties)
                    End If
                Next
                rows.Add(values)
                rowCells.Add(cellItems)
            Next

            resultHeaders = headers
            resultFields = fieldsOfColumns
            resultRows = rows
            resultCells = rowCells
            ShowResult()
            RaiseEvent ResultChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub ShowResult()
            grid.SuspendLayout()
            grid.Rows.Clear()
            grid.Columns.Clear()
            For c = 0 To resultHeaders.Count - 1
                Dim column As New DataGridViewTextBoxColumn
                column.HeaderText = resultHeaders(c)
                column.SortMode = DataGridViewColumnSortMode.NotSortable
                column.Tag = resultFields(c)
                If resultFields(c) IsNot Nothing Then column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                grid.Columns.Add(column)
            Next
            For Each values In resultRows
                grid.Rows.Add(values)
            Next
            grid.ResumeLayout()
        End Sub

        Private Shared Function KeyOf(values As Object()) As String
            Return String.Join(ChrW(1), values.Select(Function(v) Convert.ToString(v)))
        End Function

        Private Shared Function SortedKeys(keys As Dictionary(Of String, Object())) As List(Of String)
            Dim sorted = keys.Keys.ToList()
            sorted.Sort(Function(a, b)
                            Dim x = keys(a), y = keys(b)
                            For i = 0 To x.Length - 1
                                Dim result = CompareValues(x(i), y(i))
                                If result <> 0 Then Return result
                            Next
                            Return 0
                        End Function)
            Return sorted
        End Function

        Private Shared Function CompareValues(x As Object, y As Object) As Integer
            Dim xNull = x Is Nothing OrElse TypeOf x Is DBNull
            Dim yNull = y Is Nothing OrElse TypeOf y Is DBNull
            If xNull OrElse yNull Then Return If(xNull, 0, 1) - If(yNull, 0, 1)
            If x.GetType() Is y.GetType() AndAlso TypeOf x Is IComparable Then Return DirectCast(x, IComparable).CompareTo(y)
            Return String.CompareOrdinal(x.ToString(), y.ToString())
        End Function

        ' The field's summary of the items; for a Custom field, what the CustomSummary handler makes of it.
        Private Function Summarize(field As PivotGridField, items As List(Of Object), properties As PropertyDescriptorCollection) As Object
            Dim prop = properties.Find(field.FieldName, True)
            Dim values = items.Select(Function(item) prop.GetValue(item)).Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).ToList()
            Dim numbers = values.Where(Function(v) TypeOf v IsNot String AndAlso IsNumeric(v)).ToList()
            Select Case field.SummaryType
                Case PivotSummaryType.Count
                    Return values.Count
                Case PivotSummaryType.Min, PivotSummaryType.Max
                    If values.Count = 0 Then Return Nothing
                    Dim best = values(0)
                    For Each v In values
                        Dim result = CompareValues(v, best)
                        If If(field.SummaryType = PivotSummaryType.Min, result < 0, result > 0) Then best = v
                    Next
                    Return best
                Case PivotSummaryType.Average
                    If numbers.Count = 0 Then Return Nothing
                    Return Total(numbers) / numbers.Count
                Case PivotSummaryType.Custom
                    Dim e As New PivotGridCustomSummaryEventArgs(field, Total(numbers),
                        New PivotDrillDownDataSource(items.Select(Function(item) New PivotDrillDownDataRow(Me, properties, item)).ToList(), properties))
                    RaiseEvent CustomSummary(Me, e)
                    Return e.CustomValue
                Case Else
                    Return Total(numbers)
            End Select
        End Function

        ' The sum as a Decimal (so that Single values add up without binary noise), or a Double when too large.
        Private Shared Function Total(numbers As List(Of Object)) As Object
            Try
                Dim sum As Decimal = 0
                For Each v In numbers
                    sum += Convert.ToDecimal(v)
                Next
                Return sum
            Catch ex As OverflowException
                Return numbers.Sum(Function(v) Convert.ToDouble(v))
            End Try
        End Function

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim field = TryCast(grid.Columns(e.ColumnIndex).Tag, PivotGridField)
            If field Is Nothing OrElse field.CellFormat.FormatType = FormatType.None Then Return
            e.Value = field.CellFormat.GetDisplayText(e.Value)
            e.FormattingApplied = True
        End Sub

        Private Sub Grid_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.RowIndex >= resultCells.Count Then Return
            Dim items = resultCells(e.RowIndex)(e.ColumnIndex)
            If items Is Nothing Then Return
            Dim properties = SourceProperties()
            RaiseEvent CellDoubleClick(Me, New PivotCellEventArgs(resultFields(e.ColumnIndex), resultRows(e.RowIndex)(e.ColumnIndex),
                New PivotDrillDownDataSource(items.Select(Function(item) New PivotDrillDownDataRow(Me, properties, item)).ToList(), properties)))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            Changed()
        End Sub
    End Class

End Namespace

' The program imports these namespaces but uses no type of them; each holds one type so that the namespace exists.
Namespace DevExpress.XtraPivotGrid.Data
    Public NotInheritable Class NamespacePlaceholder
    End Class
End Namespace

Namespace DevExpress.XtraPivotGrid.Customization
    Public NotInheritable Class NamespacePlaceholder
    End Class
End Namespace
