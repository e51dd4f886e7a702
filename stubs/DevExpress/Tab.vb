' Stand-in for DevExpress.XtraTab (tab control whose pages can be hidden), written for CyveNia: not DevExpress's code.

Imports System.ComponentModel

Namespace DevExpress.XtraTab

    ' A tab control that remembers the order of its pages, so a hidden page comes back in its place.
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly allPages As New List(Of XtraTabPage)

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                If value IsNot Nothing AndAlso TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page As XtraTabPage = TryCast(e.Control, XtraTabPage)
            If page Is Nothing OrElse allPages.Contains(page) Then Return
            page.Owner = Me
            allPages.Add(page)
            If Not page.PageVisible Then TabPages.Remove(page)
        End Sub

        Friend Sub ShowPage(ByVal page As XtraTabPage)
            Dim index As Integer = allPages.TakeWhile(Function(p) p IsNot page).Count(Function(p) TabPages.Contains(p))
            TabPages.Insert(index, page)
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private _pageVisible As Boolean = True
        Friend Owner As XtraTabControl

        ' False takes the page off its tab control; True puts it back where it was.
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(ByVal value As Boolean)
                If value = _pageVisible Then Return
                _pageVisible = value
                If Owner Is Nothing Then Return
                If value Then Owner.ShowPage(Me) Else Owner.TabPages.Remove(Me)
            End Set
        End Property
    End Class

End Namespace
