' Stand-in for DevExpress.XtraBars (bar items shown as WinForms controls), written for CyveNia: not DevExpress's code.

Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    ' A command of the ribbon or status bar. Each place that links the item shows it as a control of its own
    ' (Views); the item keeps them in step with Caption, Enabled and Visibility.
    Public Class BarItem
        Inherits System.ComponentModel.Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Friend ReadOnly Views As New List(Of Control)

        Public Event ItemClick As ItemClickEventHandler

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Hint As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                RefreshViews()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                RefreshViews()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(ByVal value As BarItemVisibility)
                _visibility = value
                RefreshViews()
            End Set
        End Property

        ' What a click on the item does: raises ItemClick, unless the item is disabled.
        Public Overridable Sub PerformClick()
            If Enabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Friend Function NewView() As Control
            Dim view As Control = CreateView()
            Views.Add(view)
            UpdateView(view)
            Return view
        End Function

        Friend Sub DropView(ByVal view As Control)
            Views.Remove(view)
            view.Dispose()
        End Sub

        Friend Overridable Function CreateView() As Control
            Dim button As New Button With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Margin = New Padding(2)}
            AddHandler button.Click, Sub() PerformClick()
            Return button
        End Function

        Friend Overridable Sub UpdateView(ByVal view As Control)
            view.Text = Caption
            view.Enabled = Enabled
            view.Visible = Visibility <> BarItemVisibility.Never AndAlso Visibility <> BarItemVisibility.OnlyInCustomizing
        End Sub

        Friend Sub RefreshViews()
            For Each view In Views
                UpdateView(view)
            Next
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    ' Shown as a toggle button; a click flips Checked, and every change of Checked raises CheckedChanged.
    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                If value = _checked Then Return
                _checked = value
                RefreshViews()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me))
            End Set
        End Property

        Public Overrides Sub PerformClick()
            If Not Enabled Then Return
            Checked = Not Checked
            MyBase.PerformClick()
        End Sub

        Friend Overrides Function CreateView() As Control
            Dim box As New CheckBox With {.Appearance = Appearance.Button, .AutoCheck = False, .AutoSize = True, .Margin = New Padding(2)}
            AddHandler box.Click, Sub() PerformClick()
            Return box
        End Function

        Friend Overrides Sub UpdateView(ByVal view As Control)
            MyBase.UpdateView(view)
            DirectCast(view, CheckBox).Checked = Checked
        End Sub
    End Class

    ' Shown as a label with its caption.
    Public Class BarStaticItem
        Inherits BarItem

        Friend Overrides Function CreateView() As Control
            Dim label As New Label With {.AutoSize = True, .Margin = New Padding(4, 6, 8, 2)}
            AddHandler label.Click, Sub() PerformClick()
            Return label
        End Function
    End Class

    Public Class BarHeaderItem
        Inherits BarStaticItem
    End Class

    ' Shown as its caption and an editor made by its repository item (Edit). Changing the value in the editor,
    ' or EditValue from code, raises EditValueChanged with the item as sender.
    Public Class BarEditItem
        Inherits BarItem

        Private _edit As RepositoryItem
        Private _editValue As Object
        Private _editWidth As Integer = 100
        Private showing As Boolean

        Public Event EditValueChanged As EventHandler

        Public Property Edit As RepositoryItem
            Get
                Return _edit
            End Get
            Set(ByVal value As RepositoryItem)
                If _edit IsNot Nothing Then RemoveHandler _edit.Changed, AddressOf EditChanged
                _edit = value
                If _edit IsNot Nothing Then AddHandler _edit.Changed, AddressOf EditChanged
                For Each view In Views
                    view.Controls(1).Dispose()
                    view.Controls.Add(NewEditor())
                    UpdateView(view)
                Next
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Object.Equals(value, _editValue) Then Return
                _editValue = value
                RefreshViews()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditWidth As Integer
            Get
                Return _editWidth
            End Get
            Set(ByVal value As Integer)
                _editWidth = value
                RefreshViews()
            End Set
        End Property

        Private Sub EditChanged(ByVal sender As Object, ByVal e As EventArgs)
            RefreshViews()
        End Sub

        Private Function NewEditor() As Control
            Dim item As RepositoryItem = If(_edit, New RepositoryItemTextEdit)
            Return item.CreateEditor(Sub(value) If Not showing AndAlso Convert.ToString(value) <> Convert.ToString(EditValue) Then EditValue = value)
        End Function

        Friend Overrides Function CreateView() As Control
            Dim view As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .Margin = New Padding(2)}
            view.Controls.Add(New Label With {.AutoSize = True, .Margin = New Padding(0, 6, 2, 0)})
            view.Controls.Add(NewEditor())
            Return view
        End Function

        Friend Overrides Sub UpdateView(ByVal view As Control)
            Dim label As Control = view.Controls(0), editor As Control = view.Controls(1)
            label.Text = Caption
            label.Visible = Caption <> ""
            view.Enabled = Enabled
            view.Visible = Visibility <> BarItemVisibility.Never AndAlso Visibility <> BarItemVisibility.OnlyInCustomizing
            If EditWidth > 0 Then editor.Width = EditWidth
            showing = True
            Try
                Dim item As RepositoryItem = If(_edit, New RepositoryItemTextEdit)
                item.ShowValue(editor, EditValue)
            Finally
                showing = False
            End Try
        End Sub
    End Class

    ' Shown as a button that drops down its items.
    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property ItemLinks As New Utils.ItemCollection(Of BarItem)

        Public Sub AddItem(ByVal item As BarItem)
            ItemLinks.Add(item)
        End Sub

        Public Overrides Sub PerformClick()
            MyBase.PerformClick()
            If Not Enabled Then Return
            For Each view In Views
                If Not view.Visible OrElse Not view.IsHandleCreated Then Continue For
                Dim menu As New ContextMenuStrip
                For Each item In ItemLinks
                    Dim entry As New ToolStripMenuItem(item.Caption) With {.Enabled = item.Enabled}
                    AddHandler entry.Click, Sub() item.PerformClick()
                    menu.Items.Add(entry)
                Next
                If view.ContextMenuStrip IsNot Nothing Then view.ContextMenuStrip.Dispose()
                view.ContextMenuStrip = menu
                menu.Show(view, New Point(0, view.Height))
                Exit For
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Holds no items in this stub and shows as a plain button, while DevExpress's BarButtonGroup
    ''' shows the items it contains as one group.
    ''' </summary>
    Public Class BarButtonGroup
        Inherits BarItem
    End Class

    ''' <summary>
    ''' Has no gallery in this stub and shows as a plain button, while DevExpress's gallery item
    ''' shows a gallery of choices.
    ''' </summary>
    Public Class RibbonGalleryBarItem
        Inherits BarItem
    End Class

    ''' <summary>
    ''' Sets no look and feel in this stub, while DevExpress's controller sets the appearance of the
    ''' bars and docking panels that use it.
    ''' </summary>
    Public Class BarAndDockingController
        Inherits System.ComponentModel.Component
    End Class

    Public Class PopupControlContainer
        Inherits Panel
    End Class

    ' Shows the items of a group or status bar in a host control: one control per item, in link order.
    Friend Module ItemViews
        Friend Sub Show(ByVal host As Control, ByVal links As IEnumerable(Of BarItem), ByVal shown As Dictionary(Of BarItem, Control))
            Dim keep As New Dictionary(Of BarItem, Control), order As New List(Of BarItem)
            For Each item In links
                If item Is Nothing OrElse keep.ContainsKey(item) Then Continue For
                Dim view As Control = Nothing
                If Not shown.TryGetValue(item, view) Then view = item.NewView()
                keep.Add(item, view)
                order.Add(item)
            Next
            host.SuspendLayout()
            host.Controls.Clear()
            For Each pair In shown
                If Not keep.ContainsKey(pair.Key) Then pair.Key.DropView(pair.Value)
            Next
            shown.Clear()
            For Each item In order
                shown.Add(item, keep(item))
                host.Controls.Add(keep(item))
            Next
            host.ResumeLayout()
        End Sub
    End Module

End Namespace

Namespace DevExpress.XtraBars.Helpers

    Public Class SkinHelper
        ' The stand-in has no skins: the gallery stays as it is.
        Public Shared Sub InitSkinGallery(ByVal galleryItem As RibbonGalleryBarItem, ByVal useDefaultCustomization As Boolean)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Commands

    Public Class CommandBarGalleryDropDown
        Inherits System.ComponentModel.Component
    End Class

End Namespace
