' Stand-in for DevExpress.XtraEditors (forms, labels, buttons, text and option editors, panels, message box),
' written for CyveNia: not DevExpress's code.

Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum SplitPanelVisibility
        Both
        Panel1
        Panel2
    End Enum

    ''' <summary>
    ''' A plain Windows Forms form: unlike DevExpress's XtraForm, it applies no DevExpress skin to
    ''' its title bar or border.
    ''' </summary>
    Public Class XtraForm
        Inherits Form
    End Class

    ''' <summary>
    ''' Each Show overload hands its arguments straight to the standard Windows Forms MessageBox, so
    ''' the user sees the system dialog and not the skinned dialog that DevExpress's XtraMessageBox
    ''' draws.
    ''' </summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        Public Shared Function Show(ByVal text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

        Public Shared Function Show(ByVal owner As IWin32Window, ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    ' A label that sizes itself to its text unless AutoSizeMode is None.
    Public Class LabelControl
        Inherits Label

        Private _borderStyle As BorderStyles = BorderStyles.Default
        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        Public Sub New()
            AutoSize = True
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(ByVal value As BorderStyles)
                _borderStyle = value
                Select Case value
                    Case BorderStyles.Style3D
                        MyBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    Case BorderStyles.Simple
                        MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                    Case Else
                        MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None
                End Select
            End Set
        End Property

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = value <> LabelAutoSizeMode.None
            End Set
        End Property
    End Class

    ' A text box whose EditValue is what was set, or the text the user typed; every change raises EditValueChanged.
    Public Class TextEdit
        Inherits TextBox

        Private _editValue As Object
        Private showing As Boolean

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            AddHandler Properties.Changed, AddressOf ApplyProperties
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemTextEdit

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Object.Equals(value, _editValue) Then Return
                _editValue = value
                showing = True
                Try
                    Text = Convert.ToString(value)
                Finally
                    showing = False
                End Try
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If Not showing Then EditValue = Text
        End Sub

        Private Sub ApplyProperties(ByVal sender As Object, ByVal e As EventArgs)
            [ReadOnly] = Properties.ReadOnly
            If Properties.Appearance.Options.UseBackColor AndAlso Not Properties.Appearance.BackColor.IsEmpty Then BackColor = Properties.Appearance.BackColor
            If Properties.Appearance.Options.UseTextOptions Then
                Select Case Properties.Appearance.TextOptions.HAlignment
                    Case HorzAlignment.Center
                        TextAlign = HorizontalAlignment.Center
                    Case HorzAlignment.Far
                        TextAlign = HorizontalAlignment.Right
                    Case Else
                        TextAlign = HorizontalAlignment.Left
                End Select
            End If
        End Sub
    End Class

    Public Class ButtonEdit
        Inherits TextEdit
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Two panels with a splitter. Horizontal puts the panels side by side; PanelVisibility shows one or both.
    Public Class SplitContainerControl
        Inherits SplitContainer

        Private _panelVisibility As SplitPanelVisibility = SplitPanelVisibility.Both
        Private position As Integer = -1

        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(ByVal value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return If(position >= 0, position, SplitterDistance)
            End Get
            Set(ByVal value As Integer)
                position = value
                ApplyPosition()
            End Set
        End Property

        Public Property PanelVisibility As SplitPanelVisibility
            Get
                Return _panelVisibility
            End Get
            Set(ByVal value As SplitPanelVisibility)
                _panelVisibility = value
                Panel1Collapsed = value = SplitPanelVisibility.Panel2
                Panel2Collapsed = value = SplitPanelVisibility.Panel1
            End Set
        End Property

        ' The splitter goes where it was asked once the control is big enough to hold it there.
        Private Sub ApplyPosition()
            Dim extent As Integer = If(Orientation = Orientation.Vertical, Width, Height)
            If position >= Panel1MinSize AndAlso position <= extent - Panel2MinSize - SplitterWidth Then
                SplitterDistance = position
                position = -1
            End If
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            If position >= 0 Then ApplyPosition()
        End Sub
    End Class

    ' Option buttons for Properties.Items; EditValue is the chosen item's Value.
    Public Class RadioGroup
        Inherits FlowLayoutPanel

        Private _editValue As Object
        Private showing As Boolean

        Public Event EditValueChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemRadioGroup)
        End Sub

        Friend Sub New(ByVal properties As RepositoryItemRadioGroup)
            Me.Properties = properties
            AddHandler properties.Changed, Sub() ShowItems()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Object.Equals(value, _editValue) Then Return
                Dim oldIndex As Integer = SelectedIndex
                _editValue = value
                ShowItems()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                If SelectedIndex <> oldIndex Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                For i As Integer = 0 To Properties.Items.Count - 1
                    If Object.Equals(Properties.Items(i).Value, _editValue) Then Return i
                Next
                Return -1
            End Get
            Set(ByVal value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value).Value, Nothing)
            End Set
        End Property

        Private Sub ShowItems()
            showing = True
            SuspendLayout()
            If Controls.Count <> Properties.Items.Count Then
                Controls.Clear()
                For i As Integer = 0 To Properties.Items.Count - 1
                    Dim index As Integer = i
                    Dim button As New RadioButton With {.AutoSize = True}
                    AddHandler button.CheckedChanged, Sub() If button.Checked AndAlso Not showing Then SelectedIndex = index
                    Controls.Add(button)
                Next
            End If
            Dim selected As Integer = SelectedIndex
            For i As Integer = 0 To Properties.Items.Count - 1
                Dim button As RadioButton = DirectCast(Controls(i), RadioButton)
                button.Text = Properties.Items(i).Description
                button.AutoCheck = Not Properties.ReadOnly
                button.Checked = i = selected
            Next
            ResumeLayout()
            showing = False
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Style3D
    End Enum

    Public Class RadioGroupItem
        Public Sub New()
        End Sub

        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String = ""
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        Numeric
    End Enum

    Public Class MaskProperties
        Public Property MaskType As MaskType = MaskType.None
    End Class

End Namespace
