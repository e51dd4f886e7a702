''' <summary>
''' The start-up splash form handed to the main form's SplashScreenManager.
''' </summary>
Public Class SplashScreenStartUp
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    ''' <summary>
    ''' Makes a borderless 400 by 200 form, centred and kept off the taskbar.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashScreenStartUp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CyveNia"
        Me.ResumeLayout(False)
    End Sub
End Class
