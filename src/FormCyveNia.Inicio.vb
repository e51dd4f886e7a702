' Initializes the main simulation form in two stages. The constructor detects the Windows user and
' DNS domain, picks a user mode, builds the controls and the helper managers, and leaves the run
' and result commands disabled. The Load handler then registers the text callback, clears DsTOT,
' loads configuration into its PARAM table, and points the file readers at the configured
' directory. Load depends on the AdministradorArchivos instance that the constructor creates.
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts

Partial Public Class FormCyveNia
    Dim PVDTXs As New Dictionary(Of String, rtotxs)
    Dim CallMargo As New callmargo
    Dim ModoPE As Boolean = False

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'enlazado del callback
        punteroAFuncion = New WriteDelegate(AddressOf TextoDesdeFortran)
        SetearCallbackParaWrites(punteroAFuncion)
        LimpiarDsTOT()
        ' LimpiarDsTOT runs first so that config fills a cleared PARAM table. The XML is read
        ' before PARAM is loaded.
        config = New config(DsTOT.PARAM)
        config.LeeConfigXML()
        config.CargaPARAM()
        config.ActualizaCurdir(config.curDir)
        siInfo.Caption = config.curDir
        Me.LeeArchivos = New LeeArchivos(siInfo.Caption)
        BarPE1.EditValue = 15
        BarPE2.EditValue = 85
        ' This relies on AdministradorArchivos having been created in New.
        Me.AdministradorArchivos.SEMEs = New AdministradorArchivos.semmes(config.xPlanDir)

        If RunAnonimo Then
            XtraTabPageAnalisisR21.PageVisible = False
            XtraTabPageGV21.PageVisible = False
        End If
    End Sub

    Public Sub New()
        Dim tipoUsuario As ModoTipoUsuario
        Dim domainName As String
        Dim userName As String = "------------"
        domainName = "----.----------.---"
        Try
            userName = Environment.UserName
            ' If USERDNSDOMAIN is not set, the result is Nothing and the placeholder is lost. The
            ' placeholders remain only if an exception is thrown.
            domainName = Environment.GetEnvironmentVariable("USERDNSDOMAIN")
        Catch ex As Exception
        End Try

        smMain = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(SplashScreenStartUp), False, True)

        InitSkins()
        ' The mode is computed before InitializeComponent and is passed to AdministradorDeModos
        ' below.
        tipoUsuario = SetearModoUsuarioSegun(userName, domainName)
        InitializeComponent()
        InitSkinGallery()

        'Inicializaciones varias
        FuncionesGenerales.CrearBorrarDirectorioCorrida()
        Consola.InicializarConsola(RichTextBox1)
        AdministradorDeCulture.SetearCulture()
        AdministradorDeGrillas.Inicializar(Me)
        AdministradorDeRibbon.InicializarConFormulario(Me) 'Ribbon localizacion para staticos del tipo de currentRibbon y ribbonControl1
        AdministradorDeModos.Inicializar(Me, New ModoSimulacion, tipoUsuario)
        AdministradorDeRibbon.DeshabilitarCorrer()
        AdministradorDeRibbon.DeshabilitarResultados()
        AdministradorDeRibbon.DeshabilitarResultadosPE()
        Me.AdministradorArchivos = New AdministradorArchivos(Me)
        ' This runs last, once every control and manager exists.
        DeterminarControlsSegunModoUsuario(userName, domainName)
    End Sub
End Class
