' Stand-in for DevExpress.XtraEditors.Repository (editor settings shared by bar edit items), written for CyveNia:
' not DevExpress's code.

Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    ' Settings of an editor. A bar edit item asks it for an editor control (CreateEditor) and to show a value in
    ' it (ShowValue); the editor hands back what the user enters. Changed tells the editors to show the settings again.
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _readOnly As Boolean

        Friend Event Changed As EventHandler

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(ByVal value As Boolean)
                _readOnly = value
                OnChanged()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnChanged()
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ' A text box; what the user types is handed on when the box is left or Enter is pressed.
        Friend Overridable Function CreateEditor(ByVal changed As Action(Of Object)) As Control
            Dim box As New TextBox
            CommitOnLeave(box, Sub() changed(box.Text))
            Return box
        End Function

        Friend Overridable Sub ShowValue(ByVal editor As Control, ByVal value As Object)
            Dim text As String = Convert.ToString(value)
            If editor.Text <> text Then editor.Text = text
            DirectCast(editor, TextBox).ReadOnly = [ReadOnly]
        End Sub

        Friend Shared Sub CommitOnLeave(ByVal editor As Control, ByVal commit As Action)
            AddHandler editor.Validated, Sub() commit()
            AddHandler editor.KeyDown, Sub(sender As Object, e As KeyEventArgs) If e.KeyCode = Keys.Enter Then commit()
        End Sub

        ' The value of a list entry: the entry itself, or its property (or column) named by member.
        Friend Shared Function MemberValue(ByVal entry As Object, ByVal member As String) As Object
            If entry Is Nothing OrElse String.IsNullOrEmpty(member) Then Return entry
            Dim prop As PropertyDescriptor = TypeDescriptor.GetProperties(entry).Find(member, True)
            Return If(prop Is Nothing, entry, prop.GetValue(entry))
        End Function

        Friend Shared Function IndexOf(ByVal box As ComboBox, ByVal value As Object, ByVal member As String) As Integer
            If value Is Nothing Then Return -1
            For i As Integer = 0 To box.Items.Count - 1
                Dim v As Object = MemberValue(box.Items(i), member)
                If Object.Equals(v, value) OrElse Convert.ToString(v) = Convert.ToString(value) Then Return i
            Next
            Return -1
        End Function

        ' Puts the entries in the box, unless it holds them already.
        Friend Shared Sub Fill(ByVal box As ComboBox, ByVal entries As IList)
            If box.Items.Count = entries.Count AndAlso Enumerable.Range(0, entries.Count).All(Function(i) Object.Equals(box.Items(i), entries(i))) Then Return
            box.BeginUpdate()
            box.Items.Clear()
            For Each entry In entries
                box.Items.Add(entry)
            Next
            box.EndUpdate()
        End Sub

        Friend Shared Function AsBoolean(ByVal value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            Try
                Return CBool(value)
            Catch ex As InvalidCastException
                Return False
            End Try
        End Function
    End Class

    ''' <summary>
    ''' Appearance, BorderStyle, DisplayFormat, EditFormat and Mask are only stored in this stub.
    ''' The inherited plain text box shows the value through Convert.ToString and ignores them.
    ''' DevExpress's text editor formats the shown text with DisplayFormat and restricts input with
    ''' Mask.
    ''' </summary>
    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public ReadOnly Property Mask As New Global.DevExpress.XtraEditors.Mask.MaskProperties
    End Class

    ' A combo box over Items; a pick is handed on at once, typed text when the box is left.
    Public Class RepositoryItemComboBox
        Inherits RepositoryItem

        Public Sub New()
            Items = New ItemCollection(Of Object)(AddressOf OnChanged)
        End Sub

        Public ReadOnly Property Items As ItemCollection(Of Object)

        Friend Overrides Function CreateEditor(ByVal changed As Action(Of Object)) As Control
            Dim box As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDown}
            AddHandler box.SelectionChangeCommitted, Sub() changed(box.SelectedItem)
            CommitOnLeave(box, Sub() changed(If(box.SelectedIndex >= 0 AndAlso box.GetItemText(box.SelectedItem) = box.Text, box.SelectedItem, box.Text)))
            Return box
        End Function

        Friend Overrides Sub ShowValue(ByVal editor As Control, ByVal value As Object)
            Dim box As ComboBox = DirectCast(editor, ComboBox)
            Fill(box, Items)
            ' Read-only disables the whole box in this stub, so it is greyed out and its text
            ' cannot be selected; DevExpress keeps a read-only editor enabled and only blocks
            ' edits.
            box.Enabled = Not [ReadOnly]
            box.SelectedIndex = IndexOf(box, value, "")
            If box.SelectedIndex < 0 Then box.Text = Convert.ToString(value)
        End Sub
    End Class

    ' A drop-down list of the rows of DataSource, showing DisplayMember; the value is the row's ValueMember.
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItem

        Private _dataSource As Object

        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
        ''' <summary>
        ''' NullText is stored but never shown in this stub; DevExpress's lookup editor shows it
        ''' when the edit value is null.
        ''' </summary>
        Public Property NullText As String = ""

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                OnChanged()
            End Set
        End Property

        Friend Overrides Function CreateEditor(ByVal changed As Action(Of Object)) As Control
            Dim box As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
            AddHandler box.SelectionChangeCommitted, Sub() changed(MemberValue(box.SelectedItem, ValueMember))
            Return box
        End Function

        Friend Overrides Sub ShowValue(ByVal editor As Control, ByVal value As Object)
            Dim box As ComboBox = DirectCast(editor, ComboBox)
            Dim rows As New List(Of Object)
            Dim source As Object = If(TypeOf _dataSource Is IListSource, DirectCast(_dataSource, IListSource).GetList(), _dataSource)
            If TypeOf source Is IEnumerable AndAlso Not TypeOf source Is String Then rows.AddRange(DirectCast(source, IEnumerable).Cast(Of Object)())
            box.DisplayMember = DisplayMember
            Fill(box, rows)
            box.Enabled = Not [ReadOnly]
            box.SelectedIndex = IndexOf(box, value, ValueMember)
        End Sub
    End Class

    ' A button that drops down Items with check marks; the value is the checked items joined with ", ".
    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItem

        Public Sub New()
            Items = New ItemCollection(Of Object)(AddressOf OnChanged)
        End Sub

        Public ReadOnly Property Items As ItemCollection(Of Object)

        Friend Overrides Function CreateEditor(ByVal changed As Action(Of Object)) As Control
            Dim button As New Button With {.TextAlign = ContentAlignment.MiddleLeft}
            AddHandler button.Click,
                Sub()
                    Dim menu As New ContextMenuStrip
                    Dim chosen As String() = button.Text.Split(","c).Select(Function(s) s.Trim()).ToArray()
                    For Each item In Items
                        Dim entry As New ToolStripMenuItem(Convert.ToString(item)) With {.CheckOnClick = True}
                        entry.Checked = chosen.Contains(entry.Text)
                        AddHandler entry.CheckedChanged, Sub() changed(String.Join(", ", From e In menu.Items.OfType(Of ToolStripMenuItem)() Where e.Checked Select e.Text))
                        menu.Items.Add(entry)
                    Next
                    If button.ContextMenuStrip IsNot Nothing Then button.ContextMenuStrip.Dispose()
                    button.ContextMenuStrip = menu
                    menu.Show(button, New Point(0, button.Height))
                End Sub
            Return button
        End Function

        Friend Overrides Sub ShowValue(ByVal editor As Control, ByVal value As Object)
            editor.Text = Convert.ToString(value)
            editor.Enabled = Not [ReadOnly]
        End Sub
    End Class

    ' A check box; the value is Boolean.
    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Public Property Caption As String = ""

        Friend Overrides Function CreateEditor(ByVal changed As Action(Of Object)) As Control
            Dim box As New CheckBox With {.AutoSize = True}
            AddHandler box.CheckedChanged, Sub() changed(box.Checked)
            Return box
        End Function

        Friend Overrides Sub ShowValue(ByVal editor As Control, ByVal value As Object)
            Dim box As CheckBox = DirectCast(editor, CheckBox)
            box.Text = Caption
            box.AutoCheck = Not [ReadOnly]
            box.Checked = AsBoolean(value)
        End Sub
    End Class

    ' An up-down number box; the value is Decimal once the user changes it.
    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItem

        Friend Overrides Function CreateEditor(ByVal changed As Action(Of Object)) As Control
            ' The range is fixed at minus to plus one billion in this stub, and ShowValue clamps
            ' values into it. DevExpress's spin editor takes its limits from its MinValue and
            ' MaxValue settings.
            Dim box As New NumericUpDown With {.Minimum = -1000000000D, .Maximum = 1000000000D}
            AddHandler box.ValueChanged, Sub() changed(box.Value)
            Return box
        End Function

        Friend Overrides Sub ShowValue(ByVal editor As Control, ByVal value As Object)
            Dim box As NumericUpDown = DirectCast(editor, NumericUpDown)
            box.ReadOnly = [ReadOnly]
            If IsNumeric(value) Then box.Value = Math.Max(box.Minimum, Math.Min(box.Maximum, CDec(value))) Else box.Text = ""
        End Sub
    End Class

    ' Option buttons for Items; the value is the chosen item's Value.
    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public Sub New()
            Items = New ItemCollection(Of RadioGroupItem)(AddressOf OnChanged)
        End Sub

        Public ReadOnly Property Items As ItemCollection(Of RadioGroupItem)

        Friend Overrides Function CreateEditor(ByVal changed As Action(Of Object)) As Control
            Dim group As New RadioGroup(Me) With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False}
            AddHandler group.EditValueChanged, Sub() changed(group.EditValue)
            Return group
        End Function

        Friend Overrides Sub ShowValue(ByVal editor As Control, ByVal value As Object)
            DirectCast(editor, RadioGroup).EditValue = value
        End Sub
    End Class

    ''' <summary>
    ''' These two classes add nothing, so in this stub they get the inherited text box editor.
    ''' DevExpress's font editor offers a font picker, and its popup gallery editor a gallery
    ''' drop-down.
    ''' </summary>
    Public Class RepositoryItemFontEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemPopupGalleryEdit
        Inherits RepositoryItem
    End Class

End Namespace
