' Handles user-mode setup, model runs, result reloads and pivot views for the main ribbon form. At
' startup, SetearModoUsuarioSegun sets RunAnonimo, and DeterminarControlsSegunModoUsuario then
' reads it to choose which ribbon pages are visible. BarButtonRunMARGOALL and BarButtonRTOT fill
' the shared DsTOT dataset through LeeArchivos and AdministradorArchivos. They then rebuild
' Reportes and the analysis tree. Tree double-clicks and several buttons build pivot sources
' through rtotxs and store them in the PVDTXs dictionary under a string key, so a later request
' with the same key reuses the stored table. Relative paths such as logs/log.log resolve against
' the process current directory, which the run and folder-picker handlers change.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraRichEdit
Imports System.Data.EnumerableRowCollectionExtensions
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports System.IO

Partial Public Class FormCyveNia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Shows the user in the status bar and sets the ribbon pages for the login mode. It reads
    ''' RunAnonimo, so SetearModoUsuarioSegun must run first. For users outside the Pelvavan domain,
    ''' the anonymous check is forced to True and hidden, giving the same page layout as anonymous
    ''' mode.
    ''' </summary>
    Private Sub DeterminarControlsSegunModoUsuario(ByVal unUserName As String, ByVal unUserDomain As String)
        Dim EnModoInterno As Boolean

        ' EnModoInterno is fixed at True, so the second Case matches when RunAnonimo is True
        ' (anonymous), and Case False covers the internal user who declined anonymous mode.
        EnModoInterno = True
        ' STATUS BAR
        BarStaticUserName.Caption = unUserName
        BarStaticUserDominio.Caption = unUserDomain

        'Edito los valores dependiendo si el usuario logueado es de pelvavan o no
        If (FuncionesGenerales.UsuarioDePelvavan(unUserDomain)) Then
            ' The check mirrors the mode chosen at login but is read-only, so the mode cannot be
            ' toggled from the ribbon afterwards.
            BarEditCheckModoAnonimo.EditValue = RunAnonimo
            BarEditCheckModoAnonimo.Edit.ReadOnly = True
            BarEditCheckModoAnonimo.Visibility = BarItemVisibility.Always

            Select Case RunAnonimo
                Case False

                    ' Internal, non-anonymous mode: the Corre page is shown and selected, the
                    ' MargoR21 page is hidden, and the base-case option is available.
                    RibbonPageMargoR21.Visible = False
                    RibbonPageCorre.Visible = True
                    Ribbon.SelectedPage = RibbonPageCorre
                    BarCheckItemCasoBase.Enabled = True

                    RibbonPageHerramientas.Visible = True
                Case EnModoInterno
                    ' Anonymous mode is the reverse: only MargoR21 is shown and selected, and the
                    ' base-case option is disabled.
                    RibbonPageMargoR21.Visible = True
                    RibbonPageCorre.Visible = False
                    Ribbon.SelectedPage = RibbonPageMargoR21
                    BarCheckItemCasoBase.Enabled = False
            End Select


        Else
            ' El usuario logueado no es de PELVAVAN
            BarEditCheckModoAnonimo.EditValue = True
            BarEditCheckModoAnonimo.Edit.ReadOnly = True
            BarEditCheckModoAnonimo.Visibility = BarItemVisibility.Never
            RibbonPageMargoR21.Visible = True
            RibbonPageCorre.Visible = False
            BarCheckItemCasoBase.Enabled = False
            Ribbon.SelectedPage = RibbonPageMargoR21
        End If
    End Sub

    Private Function SetearModoUsuarioSegun(ByVal unUserName As String, ByVal unUserDomain As String) As ModoTipoUsuario
        ' Every user starts anonymous. Only a user from the Pelvavan domain who answers No leaves
        ' anonymous mode.
        RunAnonimo = True 'Valor pensado especialmente para los no PELVAVAN
        ' Assigning to the function name sets the return value. The anonymous instance is returned
        ' unless the No branch below replaces it. For example, a Pelvavan user who answers Yes
        ' keeps RunAnonimo True and gets ModoUsuarioAnonimo.
        SetearModoUsuarioSegun = New ModoUsuarioAnonimo()

        If (FuncionesGenerales.UsuarioDePelvavan(unUserDomain)) Then
            Dim resultado As DialogResult
            Dim msg_string As String
            Dim titl_string As String

            msg_string = unUserDomain + "\" + unUserName + vbCrLf + vbCrLf + "Ejecuta en modo anónimo ?"
            titl_string = "CyveNia Inicio sesión"
            resultado = DevExpress.XtraEditors.XtraMessageBox.Show(msg_string, titl_string, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If (resultado = System.Windows.Forms.DialogResult.No) Then
                RunAnonimo = False
                SetearModoUsuarioSegun = New ModoUsuarioInternoPelvavan()
            End If
        End If

    End Function

    '**************************************
    ' Para escribir en la consola
    '************************************
    Public Sub TextoDesdeFortran(ByVal texto As Text.StringBuilder)
        ' DoEvents pumps pending window messages so the appended text is painted even while the
        ' caller keeps the UI thread busy. It also lets other queued UI events run before this
        ' returns.
        RichTextBox1.AppendText(texto.ToString)
        Application.DoEvents()

    End Sub

    '**************************************
    ' Para darle skins a la aplicacion
    '************************************
    Public Sub InitSkins()
        ' Form skins are enabled and bonus skins registered before the style is set, so those skin
        ' names can be used by SetSkinStyle and the skin gallery.
        SkinManager.EnableFormSkins()

        DevExpress.UserSkins.BonusSkins.Register()
        UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
    End Sub
    Private Sub InitSkinGallery()
        ' Fills the rgbiSkins gallery with the registered skins so the user can switch them at run
        ' time.
        DevExpress.XtraBars.Helpers.SkinHelper.InitSkinGallery(rgbiSkins, True)
    End Sub

    '**************************************
    ' TEST
    '************************************

    Private Sub BarButtonItemLeeArchivoSE_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemLeeArchivoSE.ItemClick
        Dim r As New StreamReader("C:\Margo\c1\report\C001_2016rSE.csv")
        r.Close()


    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

    End Sub

    Private Sub BarButtonItemLeeTOT_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemLeeTOT.ItemClick

    End Sub

    Private Sub BarEditItemPE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BarButtonItemBalanceMWtot_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemBalanceMWtot.ItemClick

    End Sub

    Private Sub BarButtonItemArmaPE_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemArmaPE.ItemClick

    End Sub

    ''' <summary>
    ''' Runs the model and reloads its results. With BarCheckRunMargoFiles unchecked (database
    ''' mode), it needs the VMdb data in DsTOT and works in config.corridaDir. Checked, it uses the
    ''' current folder setup and reads results from config.curDir. Results are reloaded only when
    ''' the returned status is 0, while the log is read after any completed call.
    ''' </summary>
    Private Sub BarButtonRunMARGOALL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonRunMARGOALL.ItemClick
        Dim casobase As Integer
        ' One-element array passed to LlamarMARGO to receive the run status in estado(0).
        Dim estado(0) As Double

        ' The console tab is selected before the call so output appended during the run is
        ' visible.
        XtraTabControl1.SelectedTabPage = XtraTabPageConsola
        BarButtonRTOT.Enabled = False
        SplitContainerAnalisis.PanelVisibility = SplitPanelVisibility.Both

        ' LeeArchivos.path is saved so it can be put back after the run. In database mode it is
        ' pointed at config.corridaDir in the meantime.
        Dim pathOriginal As String = LeeArchivos.path

        If (Not BarCheckRunMargoFiles.Checked) Then
            ' Fewer than 30 DATOS rows is taken to mean no database is open. For example, 29 rows
            ' shows the message and exits. This happens before LeeArchivos.path is changed and
            ' outside the Try, so there is nothing to restore.
            If (DsTOT.DATOS.Count < 30) Then
                MsgBox("Abra base de datos VMdb", vbCritical)
                Exit Sub
            Else
                ' Makes sure the temp folder and the run folder exist before the current directory
                ' is moved to the run folder.
                If (Not FileIO.FileSystem.DirectoryExists(IO.Path.GetTempPath())) Then
                    System.IO.Directory.CreateDirectory(IO.Path.GetTempPath())
                End If
                If (Not FileIO.FileSystem.DirectoryExists(config.corridaDir)) Then
                    System.IO.Directory.CreateDirectory(config.corridaDir)
                End If

                ' Besides being the model's working folder, this current directory is where
                ' CargarLog looks for logs/log.log after the run.
                My.Computer.FileSystem.CurrentDirectory = (config.corridaDir)
                LeeArchivos.path = config.corridaDir
            End If
        End If
        ' Defaults to case 1. If BarEditCaso's value cannot be converted to Integer (for example
        ' non-numeric text), the exception is swallowed and 1 stays.
        casobase = 1
        Try
            casobase = BarEditCaso.EditValue
        Catch ex As Exception
        End Try

        Try
            ' Uses And, not AndAlso, so all three folders are emptied even if an earlier one
            ' fails. The model runs only when every call returns 0. For example, if report returns
            ' nonzero, internos and logs are still emptied, and then the error message is shown.
            If AdministradorArchivos.VaciarDirectorio(config.corridaDir + "/report") = 0 And
             AdministradorArchivos.VaciarDirectorio(config.corridaDir + "/internos") = 0 And
             AdministradorArchivos.VaciarDirectorio(config.corridaDir + "/logs") = 0 Then

                ' estado is a one-element array that receives the run status. A status of 0
                ' (see below) is the only one that triggers a reload.
                CallMargo.LlamarMARGO(casobase, 0, estado)

                '***************************************************
                ' COMIENZO MARGO
                '***************************************************

                RichTextBox1.AppendText("Fin corre Margo status: " & estado(0))
                ' The wait form covers the reload. It is closed in CosasDeFinDeUnaCorrida, or by
                ' CloseForm in the Catch if something throws first.
                SplashScreenManager.ShowDefaultWaitForm(Nothing, Nothing)

                ' The Double status is converted with CInt. A status of 0 triggers the reload, and
                ' any other value skips straight to reading the log.
                If CInt(estado(0)) = 0 Then
                    ' Old results are cleared and memory flushed before the new folder is read, so
                    ' rows from the previous run do not mix with the new ones.
                    LimpiarDsTOT()
                    FreeMemory.FlushMemory()

                    ' The read location follows the run mode: the run folder in database mode,
                    ' config.curDir in file mode.
                    If (Not BarCheckRunMargoFiles.Checked) Then
                        AdministradorArchivos.LeeDatosDesdeCarpeta(DsTOT, config.corridaDir)
                    Else
                        AdministradorArchivos.LeeDatosDesdeCarpeta(DsTOT, config.curDir)
                    End If
                    ' Reportes must be rebuilt after DsTOT is reloaded and before the Bal calls,
                    ' which fill balances from the new data.
                    Reportes = New Reportes(DsTOT.RTOT_REP)

                    CargaRTOT(DsTOT)
                    Reportes.Bal.LlenaBalances(DsTOT)
                    Reportes.Bal.LlenaTabla()
                    ' Binds the main grid to the balance table just built.
                    Me.gc1BindingSource.DataSource = Reportes.Bal.Tabla

                    ArmarTreeListAnalisis(DsTOT)
                    AdministradorDeRibbon.HabilitarResultados()
                End If

                ' Runs for any status, so a failed run still shows its log. If logs/log.log is
                ' missing, ReadAllText throws into the Catch below.
                CosasDeFinDeUnaCorrida()

            Else
                ' Reached when any of the three folders could not be emptied; the model is not
                ' called.
                MsgBox("No puede vaciar directorio Report", vbCritical)
            End If
        Catch ex As Exception
            ' Any exception from the model call, the reload or the log read lands here.
            SplashScreenManager.CloseForm(False)
            MsgBox("Error Correr Margo: " & ex.Message, vbCritical)
        Finally
            ' Restores the path saved at the start, on both success and exception.
            LeeArchivos.path = pathOriginal
        End Try


    End Sub

    ''' <summary>
    ''' The log is read before the wait form closes. If CargarLog throws, the caller's Catch closes
    ''' the form instead.
    ''' </summary>
    Private Sub CosasDeFinDeUnaCorrida()
        CargarLog()
        SplashScreenManager.CloseDefaultWaitForm()
    End Sub
    ''' <summary>
    ''' Builds or reuses the pivot source for the selected izz value. For example, izz 3 gives key
    ''' "TOT3". It is loaded once from DsTOT for periodoActual and stored in PVDTXs, and later
    ''' selections of 3 reuse it.
    ''' </summary>
    Private Sub BarEditItemIZZ_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BarEditItemIZZ.EditValueChanged
        Dim t1 As Single
        Dim izz As Integer
        Dim PVkey As String
        Dim rtotx As rtotxs

        t1 = DateAndTime.Timer
        izz = Me.BarEditItemIZZ.EditValue
        PVkey = "TOT" & izz

        If (Not PVDTXs.ContainsKey(PVkey)) Then
            rtotx = New rtotxs
            rtotx.CargaTOTizz(DsTOT, periodoActual, izz)
            PVDTXs.Add(PVkey, rtotx)
        End If

        Me.pvBindingSource.DataSource = PVDTXs(PVkey).tb
        Me.pv.RefreshData()
        Me.XtraTabControl1.SelectedTabPage = XtraTabPagePV

        ' Timer returns seconds since midnight as a Single. The difference is rounded to one
        ' decimal and then converted with CInt, which rounds halves to even. For example, 2.46 s
        ' becomes 2.5 and prints as 2.
        RichTextBox1.AppendText(vbCrLf & "Carga " & PVkey & ": " & CInt(Math.Round(DateAndTime.Timer - t1, 1)) & " seg")
    End Sub

    ''' <summary>
    ''' Loads a saved pivot layout (.pln) chosen by the user, starting in config.planDir.
    ''' </summary>
    Private Sub BarButtonLeePlantillaPV_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonLeePlantillaPV.ItemClick
        Dim ofd As OpenFileDialog
        Dim resultado As System.Windows.Forms.DialogResult
        Dim plantillaDir As String

        ofd = New OpenFileDialog
        ofd.Title = "Abrir plantilla ..."
        ofd.DefaultExt = "pln"
        plantillaDir = config.planDir
        ofd.Filter = "pln files (*.pln)|*.pln"
        ofd.FilterIndex = 1
        ' RestoreDirectory puts the process current directory back after the dialog, so relative
        ' paths such as logs/log.log still resolve to the run folder.
        ofd.RestoreDirectory = True
        ofd.InitialDirectory = plantillaDir

        resultado = ofd.ShowDialog
        If (resultado = Windows.Forms.DialogResult.OK) Then
            ' Only the pivot layout (fields, areas, filters) is restored; the bound data source
            ' stays as it is.
            Me.pv.RestoreLayoutFromXml(ofd.FileName)
        End If

    End Sub

    Private Sub BarButtonGuardarPlanntillaPV_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonGuardarPlanntillaPV.ItemClick
        Dim sfd As SaveFileDialog
        Dim plantillaDir As String
        Dim resultado As System.Windows.Forms.DialogResult

        plantillaDir = config.planDir
        ' Builds the save dialog through the shared helper with title, filter, starting folder
        ' config.planDir and default extension pln.
        sfd = FuncionesGenerales.CrearSaveFileDialog("Guardar plantilla como ...", "pln files (*.pln)|*.pln", plantillaDir, "pln")
        resultado = sfd.ShowDialog
        If (resultado = Windows.Forms.DialogResult.OK) Then
            ' Writes only the layout as XML, so the same layout can be reapplied to other data by
            ' the load button above.
            Me.pv.SaveLayoutToXml(sfd.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Reloads results already on disk under LeeArchivos.path/report without running the model. It
    ''' follows the same reload order as a successful run: clear, rebuild Reportes, load RTOT, then
    ''' fill balances.
    ''' </summary>
    Private Sub BarButtonRTOT_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonRTOT.ItemClick
        Dim actual_t As Single
        actual_t = DateAndTime.Timer

        ' Without the report folder there is nothing to read, so it exits before DsTOT is cleared
        ' and the current data is kept.
        If Not IO.Directory.Exists(LeeArchivos.path & "/report") Then MsgBox("No encontre directorio " & LeeArchivos.path & "/report") : Exit Sub
        LimpiarDsTOT()
        Reportes = New Reportes(DsTOT.RTOT_REP)
        CargaRTOT(DsTOT)

        ' Both timings are measured from the same start, so the second figure includes the first.
        Consola.EscribirLinea("Carga RTOT: " & CInt(Math.Round(DateAndTime.Timer - actual_t, 1)) & " seg")
        Reportes.Bal.LlenaBalances(DsTOT)
        Reportes.Bal.LlenaTabla()
        Me.gc1BindingSource.DataSource = Reportes.Bal.Tabla

        Consola.EscribirLinea("Carga Reportes.bal: " & CInt(Math.Round(DateAndTime.Timer - actual_t, 1)) & " seg")
        ' The analysis group is both enabled and made visible, since either setting alone would
        ' leave it unusable.
        RibbonPageGroupAnalisis.Enabled = True
        RibbonPageGroupAnalisis.Visible = True

        'LLenarTreeListAnalisis''''''''''''''''''''''''

        ArmarTreeListAnalisis(DsTOT)
        AdministradorDeRibbon.HabilitarResultados()

    End Sub

    ''' <summary>
    ''' Has LeeArchivos fill the nodosTreeListAnalisis table inside the dataset, then binds the tree
    ''' to it. idNodo is the key, idNodoPadre the parent link, and the first column shows nombre.
    ''' TreeListAnalisis_DoubleClick reads these same columns plus haceAccion from the focused node.
    ''' </summary>
    Private Sub ArmarTreeListAnalisis(ByRef unDsTot As ds)
        Me.LeeArchivos.LLenarTreeList(unDsTot)

        Me.TreeListAnalisis.DataMember = "nodosTreeListAnalisis"
        Me.TreeListAnalisis.KeyFieldName = "idNodo"
        Me.TreeListAnalisis.ParentFieldName = "idNodoPadre"
        Me.TreeListAnalisis.Columns.Item(0).FieldName = "nombre"
        Me.TreeListAnalisis.DataSource = unDsTot
        Me.TreeListAnalisis.RefreshDataSource()
    End Sub

    ''' <summary>
    ''' Same binding as ArmarTreeListAnalisis; only the node table is filled by LLenarTreeListPE
    ''' instead of LLenarTreeList.
    ''' </summary>
    Private Sub ArmarTreeListAnalisisPE(ByRef unDsTot As ds)
        Me.LeeArchivos.LLenarTreeListPE(unDsTot)

        Me.TreeListAnalisis.DataMember = "nodosTreeListAnalisis"
        Me.TreeListAnalisis.KeyFieldName = "idNodo"
        Me.TreeListAnalisis.ParentFieldName = "idNodoPadre"
        Me.TreeListAnalisis.Columns.Item(0).FieldName = "nombre"
        Me.TreeListAnalisis.DataSource = unDsTot
        Me.TreeListAnalisis.RefreshDataSource()
    End Sub

#Region "OLD  Save user settings on application exit "

    Private Sub BarButtonItemSAVEdocument_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemSAVEdocument.ItemClick

    End Sub
    ''' <summary>
    ''' Saves the editor text as a plain-text file in the run folder, named after the trimmed tab
    ''' caption. If DATOS has a row with that name, the file is read back as UTF-8 into that row. An
    ''' open Res. 21 base then has its results cleared and is saved. Any failure shows the VB error
    ''' description.
    ''' </summary>
    Private Sub BarButtonSaveTXT_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonSaveTXT.ItemClick
        Dim contenido, nombreArchivo As String
        Dim filaDatos As ds.DATOSRow

        Try

            ' The caption is trimmed for both the file path and the row lookup. For example, "
            ' a.txt " writes and looks up "a.txt".
            RichEditControl1.Document.SaveDocument(config.corridaDir + "/" + Trim(TabEditTXT.Text), DocumentFormat.PlainText)

            nombreArchivo = Trim(TabEditTXT.Text)
            filaDatos = DsTOT.DATOS.FindBynombre(nombreArchivo)

            If Not IsNothing(filaDatos) Then
                ' Reading the file just written makes the row hold exactly the text on disk.
                Dim sr As StreamReader = New StreamReader(config.corridaDir + "/" + Trim(TabEditTXT.Text), System.Text.Encoding.UTF8)
                contenido = sr.ReadToEnd()
                sr.Close()
                filaDatos.nombre = nombreArchivo
                filaDatos.archivo = contenido
                ' AcceptChanges commits the edited row so the dataset no longer reports it as
                ' modified.
                Me.DsTOT.DATOS.AcceptChanges()
                ' With a Res. 21 base open, its stored results are cleared before it is saved,
                ' because one of its input texts has just changed.
                If Not IsNothing(baseR21Actual) Then
                    baseR21Actual.BorrarResultados()
                    baseR21Actual.Guardar()
                End If
            End If
            ' The editor is cleared only after a successful save; on an exception the text stays
            ' for another try.
            RichEditControl1.ResetText()

        Catch ex As Exception
            MsgBox("GUARDAR TXT " + Err.Description)
        End Try
    End Sub

    Private Sub iExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles iExit.ItemClick
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Lets the user pick a folder and makes it the process current directory; config and
    ''' LeeArchivos are not updated here.
    ''' </summary>
    Private Sub BarEditItemPath_ItemDoubleClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim result As DialogResult
        Dim fbd As FolderBrowserDialog
        Dim selectedPath As String

        fbd = New FolderBrowserDialog()
        fbd.Description = "Select the directory that you want to use As the default."
        result = fbd.ShowDialog
        If (result = System.Windows.Forms.DialogResult.OK) Then
            selectedPath = fbd.SelectedPath
            My.Computer.FileSystem.CurrentDirectory = selectedPath
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick the run folder. The folder becomes the current directory and is shown in
    ''' the siInfo caption. config and LeeArchivos are told only if it differs from the previous
    ''' caption.
    ''' </summary>
    Private Sub siInfo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles siInfo.ItemClick
        Dim fbd As FolderBrowserDialog
        Dim selectedPath, directorioAnterior As String
        Dim result As DialogResult

        fbd = New FolderBrowserDialog()
        fbd.Description = "Seleccione el directorio -->>  corre  <<---"
        directorioAnterior = Me.siInfo.Caption
        result = fbd.ShowDialog
        If result = System.Windows.Forms.DialogResult.OK Then
            selectedPath = fbd.SelectedPath

            ' The current directory changes here, which moves where relative paths such as
            ' logs/log.log resolve.
            My.Computer.FileSystem.CurrentDirectory = selectedPath
            Me.siInfo.Caption = selectedPath

            ' Compares the old caption with the new one. Picking the same folder again changes the
            ' current directory but skips the config and LeeArchivos updates.
            If directorioAnterior <> siInfo.Caption Then
                Me.config.ActualizaCurdir(siInfo.Caption)
                Me.LeeArchivos.actualiza(siInfo.Caption)
            End If

        End If
    End Sub


    Private Sub XtraTabPageConsola_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles XtraTabPageConsola.Enter

    End Sub

    Private Sub BarButtonChartEdit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim cd As ChartDesigner
        ' Opens the DevExpress chart designer modally on the pivot chart; edits apply directly to
        ' chartControl.
        cd = New ChartDesigner(Me.chartControl)
        cd.ShowDialog(True)
    End Sub

    Private Sub BarButtonCierraTXT_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonCierraTXT.ItemClick
        Try
            ' Clearing the editor should not disturb the user, so any exception is swallowed.
            RichEditControl1.ResetText()
        Catch ex As Exception

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Runs GENDM with base case 1, wrapped in logger start and end calls. Enables the read button
    ''' only when the expected output file exists.
    ''' </summary>
    Private Sub BarButtonRunGenDM_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonRunGenDM.ItemClick
        Dim casobase, estadoLogger As Integer

        Try
            XtraTabControl1.SelectedTabPage = XtraTabPageConsola

            ' The logger is started before the model call. estadoLogger receives its status by
            ' reference.
            DECLARACIONESDLL.LOGGER_mp_inicializarlogger(estadoLogger)
            casobase = 1
            CallMargo.LlamarAGENDM(casobase)

            '***************************************************
            ' FIN GEN DM
            '***************************************************

            RichTextBox1.AppendText("Fin corre GEnDM ")
            ' Reading the results is enabled only if the run left report/gendm.csv under
            ' config.curDir.
            If (System.IO.File.Exists(config.curDir + "/report/gendm.csv")) Then
                BarButtonLeeGenDM.Enabled = True
            Else
                BarButtonLeeGenDM.Enabled = False
            End If

            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
        Catch ex As Exception
            ' The logger is finalized on the error path too, so each start call gets a matching
            ' end.
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
            MsgBox("Error Correr GENDM: " & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces DsDM with a fresh dataset: the old one is cleared and disposed before CargaGENDM
    ''' fills the new one.
    ''' </summary>
    Private Sub BarButtonLeeGenDM_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonLeeGenDM.ItemClick
        Dim t1 As Single

        t1 = DateAndTime.Timer

        If (Not IsNothing(DsDM)) Then
            DsDM.Clear()
            DsDM.Dispose()
        End If
        DsDM = New ds
        CargaGENDM(DsDM)

        RichTextBox1.AppendText(vbCrLf & "Carga tot: " & CInt(Math.Round(DateAndTime.Timer - t1, 1)) & " seg")

    End Sub

    ''' <summary>
    ''' Loading order matters: SINI for periodoActual comes first, then the RTOT file into the same
    ''' dataset, then the tree, which is built from what was read. The caller is expected to have
    ''' cleared ds first.
    ''' </summary>
    Private Sub CargaRTOT(ByRef ds As ds)
        ' Levanto el ZZZZ.SINI
        Me.LeeArchivos.LeeSINI(periodoActual, ds)
        ' leo el rtot
        Me.LeeArchivos.leearchivo(ds)

        ' armo el treelist
        ArmarTreeListAnalisis(ds)

        XtraTabControl1.SelectedTabPage = XtraTabPageGV
    End Sub
    ''' <summary>
    ''' Reads the SINIdm and GENDM data into ds1.RTOT and shows it in the grid. It then prepares two
    ''' pivot sources, GWhDM and MWDM, from the rows whose UNI matches each key, and enables their
    ''' buttons.
    ''' </summary>
    Private Sub CargaGENDM(ByRef ds1 As ds)
        Dim rtotx As rtotxs
        Dim key As String

        Dim rtotdm As ds.RTOTDataTable
        rtotdm = ds1.RTOT

        ' Cargo el ZZZZ.SINIdm
        Me.LeeArchivos.LeeSINIdm()
        Me.LeeArchivos.leeGENDM(rtotdm)
        Me.gc1BindingSource.DataSource = rtotdm
        Me.gc1.RefreshDataSource()
        XtraTabControl1.SelectedTabPage = XtraTabPageGV

        ' Veo si no cargue antes la tabla dinámica GWh
        key = "GWhDM"
        ' An existing entry is reused as is, so rows from this load are not added to it.
        If PVDTXs.ContainsKey(key) Then
            rtotx = PVDTXs.Item(key)
        Else
            rtotx = New rtotxs
            ' The key minus its last two characters gives the UNI unit. For example, "GWhDM"
            ' becomes "GWh" and "MWDM" becomes "MW"; only rows with that UNI are normalized into
            ' the table.
            Dim r = From rtotRow As ds.RTOTRow In ds1.RTOT _
                Select rtotRow _
                Where rtotRow.UNI = key.Substring(0, key.Length - 2)

            For Each fila In r
                rtotx.Normalizar(fila)
            Next
            rtotx.LlenaTb()
            ' The pivot prefilter is cleared so a filter from another view does not hide rows of
            ' the new table.
            Me.pv.Prefilter.Clear()

            If PVDTXs.ContainsKey(key) Then
                PVDTXs.Remove(key)
            End If
            PVDTXs.Add(key, rtotx)
        End If
        Me.BarButtonGWhDM.Enabled = True

        ' Veo si no cargue antes la tabla dinámica MW
        key = "MWDM"
        If PVDTXs.ContainsKey(key) Then
            rtotx = PVDTXs.Item(key)
        Else
            rtotx = New rtotxs
            Dim r = From rtotRow As ds.RTOTRow In ds1.RTOT _
                Select rtotRow _
                Where rtotRow.UNI = key.Substring(0, key.Length - 2)

            For Each fila In r
                rtotx.Normalizar(fila)
            Next
            rtotx.LlenaTb()
            Me.pv.Prefilter.Clear()

            If PVDTXs.ContainsKey(key) Then
                PVDTXs.Remove(key)
            End If
            PVDTXs.Add(key, rtotx)
        End If
        Me.BarButtonMWDM.Enabled = True
        XtraTabControl1.SelectedTabPage = XtraTabPageGV
    End Sub

    ''' <summary>
    ''' Shows the GWh table prepared by CargaGENDM; if it was never built, the click does nothing.
    ''' </summary>
    Private Sub BarButtonGWhDM_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonGWhDM.ItemClick
        Dim key As String

        key = "GWhDM"
        If PVDTXs.ContainsKey(key) Then
            pvBindingSource.DataSource = PVDTXs(key).tb
            Me.XtraTabControl1.SelectedTabPage = XtraTabPagePV

            label.Text = "Vista : " & key
        End If
    End Sub

    ''' <summary>
    ''' Same as the GWh button, for the MW table.
    ''' </summary>
    Private Sub BarButtonMWDM_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonMWDM.ItemClick
        Dim key As String

        key = "MWDM"
        If PVDTXs.ContainsKey(key) Then
            pvBindingSource.DataSource = PVDTXs(key).tb
            XtraTabControl1.SelectedTabPage = XtraTabPagePV

            label.Text = "Vista : " & key
        End If
    End Sub
    ''' <summary>
    ''' The relative path resolves against the current directory. That is the run folder in database
    ''' mode, or whatever folder siInfo or the path picker last set. It throws if the file is
    ''' missing.
    ''' </summary>
    Private Sub CargarLog()
        RichTextBoxLog.Text = System.IO.File.ReadAllText("logs/log.log")

    End Sub

    Private Sub BarButtonHID_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonHID.ItemClick
        Dim keyPV As String
        Dim t1 As Single
        Dim rtotx As rtotxs
        t1 = DateAndTime.Timer

        ' The key is built from both PE selectors. For example, values a and b give "HIDa|b". The
        ' PE values only form the key; CargaHIDpe receives just DsTOT and periodoActual.
        keyPV = "HID" & Me.BarPE1.EditValue.ToString & "|" & Me.BarPE2.EditValue.ToString()

        If Not PVDTXs.ContainsKey(keyPV) Then
            rtotx = New rtotxs
            rtotx.CargaHIDpe(DsTOT, periodoActual)
            PVDTXs.Add(keyPV, rtotx)
        End If
        ' The prefilter is cleared before rebinding. RetrieveFields then recreates the pivot
        ' fields from the columns of tbhid, whose fields can differ from the other tables bound to
        ' pv.
        Me.pv.Prefilter.Clear()
        Me.pvBindingSource.DataSource = Me.PVDTXs(keyPV).tbhid
        Me.pv.RetrieveFields()
        Me.pv.RefreshData()
        Me.XtraTabControl1.SelectedTabPage = XtraTabPagePV

        RichTextBox1.AppendText(vbCrLf & "Carga " & keyPV & ": " & CInt(Math.Round(DateAndTime.Timer - t1, 1)) & " seg")
        label.Text = "Vista : " & keyPV
    End Sub

    ''' <summary>
    ''' Switches the given chart series to stacked bars.
    ''' </summary>
    Public Sub ToBars(ByVal series As SeriesBase)
        series.ChangeView(ViewType.StackedBar)
    End Sub

    ''' <summary>
    ''' Shows the GWh balance pivot, building it from Reportes.Bal on first use. It applies the
    ''' fixed BalGWh layout, switches the chart to stacked bars and adjusts the year prefilter
    ''' before binding the data.
    ''' </summary>
    Private Sub BarButtonBalance_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonBalance.ItemClick
        Dim keyPV As String
        Dim t1 As Single

        Dim rtotx As rtotxs
        Me.SplitContainerAnalisis.PanelVisibility = SplitPanelVisibility.Panel2

        t1 = DateAndTime.Timer

        keyPV = "Balance GWh"
        If Not PVDTXs.ContainsKey(keyPV) Then
            ' The Reportes check runs only when nothing is cached. Once built, the balance view is
            ' reused even if Reportes was later replaced.
            If IsNothing(Reportes) Then MsgBox("No haya Balances para mostar") : Exit Sub
            rtotx = New rtotxs
            rtotx.CargaGWhBalance(Reportes.Bal, periodoActual)
            PVDTXs.Add(keyPV, rtotx)
        End If

        ' The path is joined without a separator, so config.xPlanDir must end with one. The layout
        ' is restored on every click, undoing user changes to the pivot.
        Me.pv.RestoreLayoutFromXml(config.xPlanDir + "BalGWh.xpln")
        chartControl.SeriesTemplate.ChangeView(ViewType.StackedBar)
        ' AjustaPrefiltroAnio runs after the layout restore, which may carry its own prefilter,
        ' and before the data is bound.
        AjustaPrefiltroAnio()

        Me.pvBindingSource.DataSource = PVDTXs(keyPV).tb
        Me.XtraTabControl1.SelectedTabPage = XtraTabPagePV

        RichTextBox1.AppendText(vbCrLf & "Carga " & keyPV & ": " & CInt(Math.Round(DateAndTime.Timer - t1, 1)) & " seg")
        label.Text = "Vista : " & keyPV
    End Sub

    Private Sub BarEditItemGlobalPE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim t1 As Single
        Dim PVkey As String
        Dim rtotx As rtotxs

        t1 = DateAndTime.Timer
        ' Fixed view of element DSUDCC of entity TER. Its key does not include ModoPE, unlike the
        ' tree double-click key, so the table built first is reused in either mode.
        PVkey = "TER|DSUDCC"
        If Not PVDTXs.ContainsKey(PVkey) Then
            rtotx = New rtotxs
            rtotx.CargaGral(DsTOT, periodoActual, "TER", "DSUDCC", ModoPE)
            PVDTXs.Add(PVkey, rtotx)
            Me.pv.Prefilter.Clear()
        End If

        ' The prefilter is cleared on every click, not only when a new table is built.
        Me.pv.Prefilter.Clear()
        Me.pvBindingSource.DataSource = PVDTXs(PVkey).tb
        Me.pv.RefreshData()
        RichTextBox1.AppendText(vbCrLf & "Carga " & PVkey & ": " & CInt(Math.Round(DateAndTime.Timer - t1, 1)) & " seg")
        label.Text = "Vista : " & PVkey
    End Sub


    'Called when a user double clicks the TreeListAnalisis
    Private Sub TreeListAnalisis_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeListAnalisis.DoubleClick
        Dim nodo As TreeListNode
        Dim keyPV, nombreElement As String
        Dim t1 As Single
        Dim entidad As String
        Dim rtotx As rtotxs

        Try

            nodo = sender.FocusedNode
            ' Only nodes whose haceAccion column is true load a view; grouping nodes are ignored.
            If nodo.Item("haceAccion") Then
                entidad = UCase(Trim(nodo.Item("idNodoPadre")))
                nombreElement = UCase(Trim(nodo.Item("nombre")))
                ' The entity is the parent node id, and the key is the upper-cased node id plus a
                ' suffix in PE mode. For example, node "abc" gives "ABC" normally and "ABC [modo
                ' PE]" in PE mode, so each mode keeps its own table.
                keyPV = UCase(Trim(nodo.Item("idNodo"))) & IIf(ModoPE, " [modo PE]", "")

                t1 = DateAndTime.Timer

                ' The table is built once per key from DsTOT for periodoActual; later
                ' double-clicks on the same node in the same mode reuse it.
                If Not PVDTXs.ContainsKey(keyPV) Then

                    rtotx = New rtotxs
                    rtotx.CargaGral(DsTOT, periodoActual, entidad, nombreElement, ModoPE)
                    PVDTXs.Add(keyPV, rtotx)


                End If

                ' Rebinding the source swaps the pivot data while keeping the current layout and
                ' prefilter.
                Me.pvBindingSource.DataSource = PVDTXs(keyPV).tb

                Me.XtraTabControl1.SelectedTabPage = XtraTabPagePV

                RichTextBox1.AppendText(vbCrLf & "Carga " & keyPV & ": " & CInt(Math.Round(DateAndTime.Timer - t1, 1)) & " seg")
                label.Text = "Vista : " & keyPV
            End If
        Catch EX As Exception

        End Try

    End Sub

End Class
