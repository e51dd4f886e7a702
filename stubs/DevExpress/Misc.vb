' Stand-in for DevExpress look-and-feel, skins, splash/wait forms and layout types, written for CyveNia:
' not DevExpress's code. The stand-in has no skins and shows no wait forms: these calls do nothing.

Imports System.ComponentModel

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel

        Public Sub SetSkinStyle(ByVal skinName As String)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Skins

    Public Class SkinManager
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    Public Class SplashScreenManager
        Inherits Component

        Public Sub New(ByVal parentForm As Form, ByVal splashFormType As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean)
        End Sub

        Public Shared Sub ShowDefaultWaitForm(Optional ByVal caption As String = Nothing, Optional ByVal description As String = Nothing)
        End Sub

        Public Shared Sub CloseDefaultWaitForm()
        End Sub

        Public Shared Sub CloseDefaultSplashScreen()
        End Sub

        Public Shared Sub CloseForm(ByVal throwExceptionIfAlreadyClosed As Boolean)
        End Sub

        Public Sub CloseWaitForm()
        End Sub
    End Class

    ' Base of a start-up splash form (such as SplashScreenStartUp); the manager above never shows it.
    Public Class SplashScreen
        Inherits XtraEditors.XtraForm
    End Class

End Namespace

Namespace DevExpress.XtraLayout

    Public Class LayoutControl
        Inherits Panel
    End Class

    Public Class LayoutControlGroup
        Inherits Component
    End Class

    Public Class LayoutControlItem
        Inherits Component
    End Class

    Public Class SplitterItem
        Inherits Component
    End Class

End Namespace
