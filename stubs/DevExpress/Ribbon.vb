' Stand-in for DevExpress.XtraBars.Ribbon (ribbon form, ribbon, pages, groups, status bar), written for CyveNia:
' not DevExpress's code.

Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon

    ' A form with a ribbon on top and a status bar below.
    Public Class RibbonForm
        Inherits XtraForm

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            For Each bar As Control In New Control() {Ribbon, StatusBar}
                If bar IsNot Nothing AndAlso bar.Parent Is Nothing Then
                    Controls.Add(bar)
                    bar.SendToBack()
                End If
            Next
            MyBase.OnLoad(e)
        End Sub
    End Class

    ' The ribbon: a tab for each visible page, on it the page's groups, in each group its items' controls.
    ' What is added or changed after creation shows at once.
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Fill}

        Public Sub New()
            Items = New ItemCollection(Of BarItem)
            Pages = New ItemCollection(Of RibbonPage)(AddressOf ShowPages)
            RepositoryItems = New ItemCollection(Of RepositoryItem)
            Dock = DockStyle.Top
            ' The height is fixed at 110 pixels in this stub; DevExpress's ribbon works out its
            ' own height from its pages and groups.
            Height = 110
            Controls.Add(tabs)
        End Sub

        Public ReadOnly Property Items As ItemCollection(Of BarItem)
        Public ReadOnly Property Pages As ItemCollection(Of RibbonPage)
        Public ReadOnly Property RepositoryItems As ItemCollection(Of RepositoryItem)
        Public Property MaxItemId As Integer

        Public Property SelectedPage As RibbonPage
            Get
                Return Pages.FirstOrDefault(Function(p) p.Tab Is tabs.SelectedTab AndAlso tabs.SelectedTab IsNot Nothing)
            End Get
            Set(ByVal value As RibbonPage)
                If value IsNot Nothing AndAlso tabs.TabPages.Contains(value.Tab) Then tabs.SelectedTab = value.Tab
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Puts the tabs of the visible pages in page order, keeping the selected one if it stays. Tabs that stay
        ' are never taken out (a focused editor on them would move the focus while the tab control is half
        ' filled, and Mono's tab control then reads a tab that is gone).
        Friend Sub ShowPages()
            Dim wanted As New List(Of TabPage)
            For Each page In Pages
                page.Ribbon = Me
                If page.Visible Then wanted.Add(page.Tab)
            Next
            If wanted.SequenceEqual(tabs.TabPages.Cast(Of TabPage)()) Then Return
            Dim selected As TabPage = tabs.SelectedTab
            tabs.SuspendLayout()
            If selected IsNot Nothing AndAlso Not wanted.Contains(selected) Then
                Dim staying As TabPage = tabs.TabPages.Cast(Of TabPage)().FirstOrDefault(Function(t) wanted.Contains(t))
                If staying IsNot Nothing Then tabs.SelectedTab = staying
            End If
            For Each shownTab In tabs.TabPages.Cast(Of TabPage)().ToList()
                If Not wanted.Contains(shownTab) Then tabs.TabPages.Remove(shownTab)
            Next
            For i As Integer = 0 To wanted.Count - 1
                If i < tabs.TabPages.Count AndAlso tabs.TabPages(i) Is wanted(i) Then Continue For
                If tabs.TabPages.Contains(wanted(i)) Then tabs.TabPages.Remove(wanted(i))
                tabs.TabPages.Insert(i, wanted(i))
            Next
            If selected IsNot Nothing AndAlso wanted.Contains(selected) Then tabs.SelectedTab = selected
            tabs.ResumeLayout()
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component

        Private _visible As Boolean = True
        Friend Ribbon As RibbonControl
        Friend ReadOnly Tab As New TabPage
        Private ReadOnly flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}

        Public Sub New()
            Groups = New ItemCollection(Of RibbonPageGroup)(AddressOf ShowGroups)
            Tab.Controls.Add(flow)
        End Sub

        Public Sub New(ByVal text As String)
            Me.New()
            Me.Text = text
        End Sub

        Public ReadOnly Property Groups As ItemCollection(Of RibbonPageGroup)
        Public Property Name As String = ""

        Public Property Text As String
            Get
                Return Tab.Text
            End Get
            Set(ByVal value As String)
                Tab.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.ShowPages()
            End Set
        End Property

        Private Sub ShowGroups()
            flow.SuspendLayout()
            flow.Controls.Clear()
            For Each group In Groups
                If group IsNot Nothing Then flow.Controls.Add(group.Box)
            Next
            flow.ResumeLayout()
        End Sub
    End Class

    ' A group box holding the controls of the linked items in a row.
    Public Class RibbonPageGroup
        Inherits Component

        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Friend ReadOnly Box As New GroupBox With {.Margin = New Padding(2, 0, 2, 0)}
        Private ReadOnly row As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .Location = New Point(4, 16)}
        Private ReadOnly shown As New Dictionary(Of BarItem, Control)

        Public Sub New()
            ItemLinks = New ItemCollection(Of BarItem)(Sub() ItemViews.Show(row, ItemLinks, shown))
            Box.Controls.Add(row)
            AddHandler row.SizeChanged, Sub() FitBox()
            FitBox()
        End Sub

        Public Sub New(ByVal text As String)
            Me.New()
            Me.Text = text
        End Sub

        Public ReadOnly Property ItemLinks As ItemCollection(Of BarItem)
        Public Property Name As String = ""

        Public Property Text As String
            Get
                Return Box.Text
            End Get
            Set(ByVal value As String)
                Box.Text = value
                FitBox()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Box.Visible = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                Box.Enabled = value
            End Set
        End Property

        Private Sub FitBox()
            Dim titleWidth As Integer = TextRenderer.MeasureText(Box.Text, Box.Font).Width + 16
            Box.Size = New Size(Math.Max(row.Right + 4, titleWidth), row.Bottom + 6)
        End Sub
    End Class

    ' A bar at the bottom of the form showing its linked items (captions of static items) in a row.
    Public Class RibbonStatusBar
        Inherits FlowLayoutPanel

        Private ReadOnly shown As New Dictionary(Of BarItem, Control)

        Public Sub New()
            ItemLinks = New ItemCollection(Of BarItem)(Sub() ItemViews.Show(Me, ItemLinks, shown))
            Dock = DockStyle.Bottom
            Height = 26
            WrapContents = False
        End Sub

        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As ItemCollection(Of BarItem)
    End Class

    ''' <summary>
    ''' These three are empty components in this stub. In DevExpress the application menu is the
    ''' popup of the ribbon's application button, the mini toolbar is a floating toolbar, and a page
    ''' category is a header grouping contextual pages.
    ''' </summary>
    Public Class ApplicationMenu
        Inherits Component
    End Class

    Public Class RibbonMiniToolbar
        Inherits Component
    End Class

    Public Class RibbonPageCategory
        Inherits Component
    End Class

End Namespace
