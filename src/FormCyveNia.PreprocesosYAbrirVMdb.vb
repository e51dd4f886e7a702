' Handles the main form's ribbon commands and pivot events for loading, viewing and running model
' data. Opening a VMdb file first calls LimpiarDsTOT, then decompresses the file into DsTOT and
' exports it to the run folder. When the data has results, it also builds the analysis tree and
' the Reportes balances. The pivot view buttons turn DsTOT or Reportes.Bal into tables cached in
' PVDTXs by view name and bind them to pv, where CustomSummary computes percentiles of hourly
' averages. The run buttons wrap calls in CallMargo between initialising and finalising the native
' logger, and some of them reload DsTOT afterwards.
Imports DevExpress.XtraBars
Imports System.Threading
Imports System.ComponentModel
Imports DevExpress.LookAndFeel

Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Office.Utils
Imports DevExpress.XtraSplashScreen

Imports CyveNia.Logger
Imports DevExpress.XtraPivotGrid

Imports DevExpress.XtraCharts
Imports DevExpress.Data.PivotGrid
Imports DevExpress.XtraPivotGrid.Customization
Imports DevExpress.XtraPrinting
Imports DevExpress.DataAccess.Excel

Imports System.IO
Imports System.IO.Compression
Imports CyveNia.FuncionesGenerales

Partial Public Class FormCyveNia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'doble click a pivot table 
    Private Sub pv_CellDoubleClick(ByVal sender As Object, ByVal e As PivotCellEventArgs) Handles pv.CellDoubleClick
        ' Shows the records behind the double-clicked cell in a plain modal form holding a
        ' WinForms DataGrid. The form is disposed explicitly because a form shown with ShowDialog
        ' is not disposed when it closes.
        Dim frm As New Form()
        frm.Text = "Records"
        Dim grid As New System.Windows.Forms.DataGrid()
        grid.Parent = frm
        grid.Dock = DockStyle.Fill
        grid.DataSource = e.CreateDrillDownDataSource()
        frm.Bounds = New Rectangle(100, 100, 500, 400)
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' For the three percentile fields, sets the cell value to the p-th percentile of the cell's
    ''' hourly averages, where p is read from the bar edit tied to that field. For any other data
    ''' field, e.CustomValue is left unset. Example with 10 hourly averages and p = 50: CInt(0.5 *
    ''' 10) - 1 = 4, so valores(4), the fifth smallest average, is returned.
    ''' </summary>
    Private Sub pv_CustomSummary(ByVal sender As Object, ByVal e As PivotGridCustomSummaryEventArgs) Handles pv.CustomSummary

        Dim drillDown As PivotDrillDownDataSource
        Dim valores() As Single
        Dim i As Integer
        Dim posicionPercentil As Integer

        Dim FuePctl As Boolean = True
        Dim nombreCampoValores As String
        Try
            drillDown = e.CreateDrillDownDataSource()
            ReDim valores(0 To drillDown.RowCount - 1)
            i = 0

            FuePctl = True
            nombreCampoValores = e.DataField.Name
            ' The data field's name picks which bar edit supplies p, so a new percentile field in
            ' the pivot needs its own case here.
            Select Case nombreCampoValores
                Case "fieldPE"
                    posicionPercentil = CInt(BarPE.EditValue)
                Case "fieldX11"
                    posicionPercentil = CInt(BarPE1.EditValue)
                Case "fieldX12"
                    posicionPercentil = CInt(BarPE2.EditValue)
                Case Else
                    FuePctl = False
            End Select
            If FuePctl Then
                ' Rows are grouped by "Hora" and each hour's values are averaged before sorting,
                ' so the percentile is taken over hourly averages, not over single records.
                ' Cast(Of Single) needs the field values to be boxed Single; any other type throws
                ' and ends in the Catch. The query is deferred, so Count and the loop below each
                ' run it again over drillDown.
                Dim q = From row As PivotDrillDownDataRow In drillDown
                        Group By gClave = (row("Hora")) Into g = Group
                        Let valor = g.Select(Function(x) x.GetFieldValue(nombreCampoValores)).Cast(Of Single).ToList().Average
                        Order By valor
                        Select gClave, valor


                ' If the cell has no records, no hour groups exist and the cell gets no custom
                ' value.
                If q.Count > 0 Then
                    ReDim valores(0 To q.Count - 1)
                    i = 0
                    For Each regdat In q
                        valores(i) = regdat.valor
                        i = i + 1
                    Next
                    'aplico percentil 
                    posicionPercentil = CInt((posicionPercentil / 100) * q.Count) - 1
                    ' The upper clamp keeps the index inside the array when p is above 100. BarPE1
                    ' and BarPE2 have no range check, unlike BarPE. The lower clamp covers small
                    ' p, for example p = 1 over 10 hours gives 0 - 1 = -1, which becomes 0.
                    If posicionPercentil > q.Count - 1 Then posicionPercentil = q.Count - 1
                    If posicionPercentil < 0 Then posicionPercentil = 0
                    e.CustomValue = valores(posicionPercentil)
                End If
            End If

        Catch ex As Exception
            ' Any error, including a field value that is not a Single, reports here and leaves
            ' this cell's custom value unset.
            MsgBox("err en custom total")
        End Try


    End Sub


    ''' <summary>
    ''' RefreshData makes the pivot run CustomSummary again with the new percentile, and the caption
    ''' shows the chosen value, for example "90%".
    ''' </summary>
    Private Sub BarPE1_EditValueChanged(sender As Object, e As EventArgs) Handles BarPE1.EditValueChanged
        pv.RefreshData()
        Me.fieldX11.Caption = BarPE1.EditValue & "%"
    End Sub

    Private Sub BarPE2_EditValueChanged(sender As Object, e As EventArgs) Handles BarPE2.EditValueChanged
        pv.RefreshData()
        Me.fieldX12.Caption = BarPE2.EditValue & "%"
    End Sub


    ''' <summary>
    ''' Binds grid gc1 to the RTOT table and applies the stored gvGenTH layout. Nothing happens
    ''' while no dataset has been loaded.
    ''' </summary>
    Private Sub BarButtonItemLeerGENTH_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemLeerGENTH.ItemClick
        If Not IsNothing(DsTOT) Then
            gc1BindingSource.DataSource = DsTOT.RTOT
            gc1.RefreshDataSource()
            Me.gv1.RestoreLayoutFromXml(config.xPlanDir + "gvGenTH.xpln")
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageGV
        End If
    End Sub

    ''' <summary>
    ''' TextExportMode.Value writes the underlying cell values to the workbook rather than their
    ''' formatted display text.
    ''' </summary>
    Private Sub BarButtonExportaToXLS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonExportaToXLS.ItemClick
        Dim sfd As SaveFileDialog = CrearSaveFileDialog("Guardar vista pivot como ...", "xlsx files (*.xlsx)|*.xlsx", config.planDir, "xlsx")
        Dim res As DialogResult = sfd.ShowDialog()
        If res = Windows.Forms.DialogResult.OK Then
            pv.ExportToXlsx(sfd.FileName, DevExpress.XtraPrinting.TextExportMode.Value)

        End If



    End Sub

    ''' <summary>
    ''' Elapsed seconds come from DateAndTime.Timer, rounded to whole seconds, and are appended to
    ''' the console text box.
    ''' </summary>
    Private Sub BarButtonCVP_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonCVP.ItemClick
        Dim inicio As Single = DateAndTime.Timer
        Dim cad As String = "CVP"
        Me.SplitContainerAnalisis.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
        Dim rt As rtotxs
        ' Tables are built once per view name and cached in PVDTXs; later clicks reuse the cached
        ' table, so it reflects DsTOT and periodoActual as they were when it was first built.
        If Not PVDTXs.ContainsKey(cad) Then

            rt = New rtotxs()
            rt.CargaCVP(DsTOT, periodoActual)
            PVDTXs.Add(cad, rt)
        End If
        pvBindingSource.DataSource = PVDTXs(cad).tb
        pv.RefreshData()
        RichTextBox1.AppendText(vbCrLf & "Carga " & cad & ": " & CInt(Math.Round(DateAndTime.Timer - inicio, 1)) & " seg")
        Me.label.Text = "Vista : " & cad

    End Sub

    ''' <summary>
    ''' Runs Margo with the run number typed in BarEditItemCorreIZZ. An empty or non-numeric entry
    ''' makes CInt throw, and the empty Catch leaves the run number at 0. CosasDeFinDeUnaCorrida
    ''' runs whatever status comes back.
    ''' </summary>
    Private Sub BarButtonRunMARGOallIZZ_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonRunMARGOallIZZ.ItemClick
        Dim estado(0) As Double
        Dim w_corrida As Integer
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageConsola
        Me.BarButtonRTOT.Enabled = False

        w_corrida = 0
        Try
            w_corrida = CInt(BarEditItemCorreIZZ.EditValue)
        Catch ex As Exception
        End Try
        ' estado is a one-element array passed so the call can return its status in estado(0).
        CallMargo.LlamarMARGO(1, w_corrida, estado)
        Consola.EscribirLinea("Fin corre Margo status: " & estado(0))
        ' estado(0) is read after the call and zero is taken as success, which reloads the
        ' results; otherwise the results button, disabled before the run, is turned back on.
        If CInt(estado(0)) = 0 Then
            Me.LimpiarDsTOT()
            CargaRTOT(DsTOT)
        Else
            Me.BarButtonRTOT.Enabled = True
        End If


        CosasDeFinDeUnaCorrida()
    End Sub

    ''' <summary>
    ''' Runs follow one pattern: show the console tab, initialise the native logger, call the
    ''' routine, append an end message and finalise the logger. w_logger is passed as declared,
    ''' which is 0, and is not read afterwards.
    ''' </summary>
    Private Sub BarButtonRunAjugas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonRunAjugas.ItemClick
        Dim w_logger As Integer
        Try
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageConsola
            ' The logger is finalised on both the normal and the exception path.
            DECLARACIONESDLL.LOGGER_mp_inicializarlogger(w_logger)
            Call CallMargo.LlamarAAJGAS()
            Me.RichTextBox1.AppendText("Fin corre Ajugas ")
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
        Catch ex As Exception
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
            MsgBox("Error Correr Ajugas: " & ex.Message, vbCritical)
        End Try

    End Sub

    ''' <summary>
    ''' Same logger-wrapped pattern as the Ajugas run, calling the GENHY routine.
    ''' </summary>
    Private Sub BarButtonRunGenHY_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonRunGenHY.ItemClick
        Dim w_logger As Integer
        Try
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageConsola
            DECLARACIONESDLL.LOGGER_mp_inicializarlogger(w_logger)
            Call CallMargo.LlamarAGENHY()
            Me.RichTextBox1.AppendText("Fin corre GENHY ")
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
        Catch ex As Exception
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
            MsgBox("Error Correr GENHY: " & ex.Message, vbCritical)
        End Try

    End Sub

    ''' <summary>
    ''' Same logger-wrapped pattern, calling the GenEO routine.
    ''' </summary>
    Private Sub BarButtonRunGENEO_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonRunGENEO.ItemClick
        Dim w_logger As Integer
        Try
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageConsola
            DECLARACIONESDLL.LOGGER_mp_inicializarlogger(w_logger)
            Call CallMargo.LlamarAGENEO()
            Me.RichTextBox1.AppendText("Fin corre GenEO ")
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
        Catch ex As Exception
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
            MsgBox("Error Correr GenEO: " & ex.Message, vbCritical)
        End Try

    End Sub


    ''' <summary>
    ''' Unlike the other runs, reloads DsTOT from the results and rebuilds the analysis tree after
    ''' the call. An error while reloading also lands in the Catch and is reported as a Margo error.
    ''' </summary>
    Private Sub BarButtonRunMargo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonRunMargo.ItemClick
        Dim w_logger As Integer
        Try
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageConsola
            DECLARACIONESDLL.LOGGER_mp_inicializarlogger(w_logger)
            Call CallMargo.LlamarAMARGO()
            Me.RichTextBox1.AppendText("Fin corre Rutina Margo ")
            Me.LimpiarDsTOT()
            CargaRTOT(DsTOT)
            ArmarTreeListAnalisis(DsTOT)
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
        Catch ex As Exception
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
            MsgBox("Error Correr Rutina Margo: " & ex.Message, vbCritical)
        End Try
    End Sub


    ''' <summary>
    ''' Same logger-wrapped pattern, calling the GENTH routine.
    ''' </summary>
    Private Sub BarButtonRunGenTH_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonRunGenTH.ItemClick
        Dim w_logger As Integer
        Try
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageConsola
            DECLARACIONESDLL.LOGGER_mp_inicializarlogger(w_logger)
            Call CallMargo.LlamarAGENTH()
            Me.RichTextBox1.AppendText("Fin corre GENTH ")
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
        Catch ex As Exception
            DECLARACIONESDLL.LOGGER_mp_finalizarlogger()
            MsgBox("Error Correr GENTH: " & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Imports each file directly inside the chosen folder as a row in DsTOT.DATOS, holding the
    ''' file name and its full text. A dataset is created if none exists; otherwise earlier DATOS
    ''' rows are replaced.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Dim fbdRead As New FolderBrowserDialog
        Dim ruta As String
        Dim res As DialogResult
        Dim s As String
        fbdRead.Description = "Seleccione el directorio con datos MARGO a importar"
        s = Me.siInfo.Caption
        res = fbdRead.ShowDialog()
        If res = Windows.Forms.DialogResult.OK Then
            ruta = fbdRead.SelectedPath
            If res = Windows.Forms.DialogResult.OK Then
                If IsNothing(DsTOT) Then
                    DsTOT = New ds
                Else
                    DsTOT.DATOS.Clear()
                End If

                For Each nombreArchivo As String In FileIO.FileSystem.GetFiles(ruta)

                    Dim sr As New StreamReader(nombreArchivo)

                    ' Keeps only the file name without its folder.
                    nombreArchivo = IO.Path.GetFileName(nombreArchivo)

                    ' The whole file is read as text, and StreamReader detects the encoding from a
                    ' byte order mark and otherwise uses UTF-8.
                    Dim a As String = sr.ReadToEnd()
                    sr.Close()
                    ' DATOS is keyed by nombre (FindBynombre), so the Clear above prevents
                    ' duplicate-key errors when the same folder is imported twice.
                    Dim dr As ds.DATOSRow = DsTOT.DATOS.NewRow()
                    dr.nombre = nombreArchivo
                    dr.archivo = a
                    DsTOT.DATOS.AddDATOSRow(dr)
                Next
            End If
        End If
    End Sub


    ''' <summary>
    ''' Opens the DATOS row named pmargo in the rich text editor, switching the ribbon to the text
    ''' page and hiding the CSV tab.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Dim s As String

        ' Needs a file named exactly "pmargo" in DATOS.
        Dim pmargo As ds.DATOSRow = DsTOT.DATOS.FindBynombre("pmargo")
        If IsNothing(pmargo) Then
            MsgBox("No se encuentra pmargo", vbCritical)
            Exit Sub
        End If
        s = pmargo.archivo

        Me.RibbonPageTxt.Visible = True
        Me.RibbonPageCSV.Visible = False
        Me.TabEditTXT.PageVisible = True
        Me.TabEdit.SelectedTabPage = Me.TabEditTXT
        Me.ribbonControl.SelectedPage = Me.RibbonPageTxt
        ' Guardar TXT saves under the tab's name.
        Me.TabEditTXT.Text = "pmargo"

        RichEditControl1.ReadOnly = False
        ' BeginUpdate and EndUpdate group the reset and the append into one document update.
        RichEditControl1.Document.BeginUpdate()
        ' The editor is emptied first, so opening it again shows one copy.
        RichEditControl1.ResetText()
        RichEditControl1.Document.AppendText(s)
        RichEditControl1.Document.EndUpdate()
        Me.TabEditCSV.PageVisible = False
    End Sub


    ''' <summary>
    ''' Saves the current gv1 column layout. BarButtonLeePlantillaResultados reads these .pln files
    ''' back.
    ''' </summary>
    Private Sub BarButtonGuardarPlantillaGV_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonGuardarPlantillaGV.ItemClick
        Dim sfd As SaveFileDialog = CrearSaveFileDialog("Guardar plantilla como ...", "pln files (*.pln)|*.pln", config.planDir, "pln")
        Dim res As DialogResult = sfd.ShowDialog()
        If res = Windows.Forms.DialogResult.OK Then
            gv1.SaveLayoutToXml(sfd.FileName)
        End If

    End Sub


    Private Sub BarButtonLeePlantillaResultados_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonLeePlantillaResultados.ItemClick
        Dim ofd As New OpenFileDialog
        ofd.Title = "Abrir plantilla ..."
        ofd.DefaultExt = "pln"
        Dim planDir As String = config.planDir
        ofd.Filter = "pln files (*.pln)|*.pln"

        ofd.FilterIndex = 1
        ' RestoreDirectory puts the process's current directory back after the dialog, so relative
        ' paths used elsewhere still resolve.
        ofd.RestoreDirectory = True
        ofd.InitialDirectory = planDir
        Dim res As DialogResult = ofd.ShowDialog()
        If res = Windows.Forms.DialogResult.OK Then
            gv1.RestoreLayoutFromXml(ofd.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Order matters. The run folder is emptied before exporting so files from an earlier dataset
    ''' do not mix with the new ones, and running is only enabled once the export is done.
    ''' </summary>
    Private Sub BarButtonImportarDatosCorrida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonImportarDatosCorrida.ItemClick
        Me.AdministradorArchivos.ImportarDatos(DsTOT, Me.siInfo.Caption)
        AdministradorArchivos.VaciarDirectorio(config.corridaDir)
        Me.AdministradorArchivos.ExportaDatos(DsTOT, config.corridaDir)
        Call AdministradorDeRibbon.HabilitarCorrer()
    End Sub

    ''' <summary>
    ''' Each stage logs seconds elapsed since the click. Run buttons are enabled after the Try even
    ''' if loading failed. Result buttons are enabled only when the dataset has results.
    ''' </summary>
    Private Sub BarAbrirVMdb_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarAbrirVMdb.ItemClick

        Dim filename As String
        Dim ofd As OpenFileDialog = CrearOpenFileDialogVMdb(config)
        Dim res As DialogResult = ofd.ShowDialog()
        filename = ofd.FileName
        If res.Equals(DialogResult.OK) Then
            Dim inicio As Single = DateAndTime.Timer
            Me.LimpiarDsTOT()
            Try
                SplashScreenManager.ShowDefaultWaitForm()
                filename = ofd.FileName
                Me.BarStaticVMdb.Caption = filename
                ' The one-argument overload fills the form's DsTOT.
                Call CargarDsTOTDeArchivo(filename)
                Consola.EscribirLinea(filename & ": " & "<FIN lectura VMdb>" & CInt(Math.Round(DateAndTime.Timer - inicio, 1)) & " seg")
                AdministradorArchivos.VaciarDirectorio(config.corridaDir)
                Me.AdministradorArchivos.ExportaDatos(DsTOT, config.corridaDir)
                ObtenerTermicasParaLookupEditDesdeTerpal()

                Consola.EscribirLinea(filename & ": " & "<FIN obtener termicas combo-box de terpal>" & CInt(Math.Round(DateAndTime.Timer - inicio, 1)) & " seg")
                ' Reportes is built only here, after a results file is opened. Without results it
                ' stays Nothing after LimpiarDsTOT, and the balance views show their "no balances"
                ' message.
                If DsTOT.TieneResultados Then
                    LeeArchivos.LeeSINIdesdeVMdb(periodoActual, DsTOT)
                    Consola.EscribirLinea(filename & ": " & "<FIN exportar datos y leer SINI VMdb>" & CInt(Math.Round(DateAndTime.Timer - inicio, 1)) & " seg")
                    ArmarTreeListAnalisis(DsTOT)
                    Consola.EscribirLinea(filename & ": " & "<FIN armar treelist Analisis>" & CInt(Math.Round(DateAndTime.Timer - inicio, 1)) & " seg")
                    Reportes = New Reportes(DsTOT.RTOT_REP)
                    Reportes.Bal.LlenaBalances(DsTOT)
                    Reportes.Bal.LlenaTabla()
                    Consola.EscribirLinea(filename & ": " & "<balance>" & CInt(Math.Round(DateAndTime.Timer - inicio, 1)) & " seg")

                End If

            Catch ex As Exception
                MsgBox("Error en BarAbrirVMdb_ItemClick: " & ex.Message)
            End Try

            Consola.EscribirLinea(filename & ": " & " " & CInt(Math.Round(DateAndTime.Timer - inicio, 1)) & " seg")
            AdministradorDeRibbon.HabilitarCorrer()
            If DsTOT.TieneResultados() Then
                AdministradorDeRibbon.HabilitarResultados()
            End If
            ' The wait form is closed inside the OK branch, matching where it was shown.
            ' FlushMemory also runs when the dialog is cancelled.
            SplashScreenManager.CloseDefaultWaitForm()
        End If
        FreeMemory.FlushMemory()
    End Sub
    ''' <summary>
    ''' Always leaves DsTOT as a new empty dataset rather than Nothing, so callers can fill it right
    ''' away.
    ''' </summary>
    Private Sub LimpiarDsTOT()
        If Not IsNothing(DsTOT) Then
            DsTOT.Clear()
            DsTOT.Dispose()
        End If
        DsTOT = New ds
        ' Views and reports built from the old dataset are dropped with it.
        PVDTXs.Clear()
        Reportes = Nothing
    End Sub



    ''' <summary>
    ''' Reads a gzip-compressed XML file into DsTOT. The whole decompressed stream is copied to a
    ''' MemoryStream that starts at 1,000,000 bytes and grows as needed, and is then parsed.
    ''' Constraints are off during the load, so tables and keys are not checked row by row. The GoTo
    ''' leaves the Using blocks, which still dispose all three streams.
    ''' </summary>
    Private Sub CargarDsTOTDeArchivo(ByVal filename As String)
        DsTOT.EnforceConstraints = False
        DsTOT.BeginInit()
        Dim fi As New System.IO.FileInfo(filename)
        Using fistream As IO.FileStream = fi.OpenRead()
            Using decompressedStream As MemoryStream = New MemoryStream(1000000)
                Using decompressionStream As GZipStream = New GZipStream(fistream, CompressionMode.Decompress)
                    decompressionStream.CopyTo(decompressedStream)
                    decompressedStream.Position = 0
                    DsTOT.ReadXml(decompressedStream)
                    GoTo finxml
                End Using
            End Using
        End Using
finxml:
        DsTOT.EndInit()
        ' AcceptChanges marks every loaded row as unchanged, so the file's contents count as the
        ' dataset's starting state.
        DsTOT.AcceptChanges()
        ' Turning constraints back on checks all loaded rows at once. A violation throws
        ' ConstraintException here, after the data is already in the dataset.
        DsTOT.EnforceConstraints = True
    End Sub
    ''' <summary>
    ''' Same steps as the one-argument overload, applied to the dataset passed in instead of DsTOT.
    ''' </summary>
    Private Sub CargarDsTOTDeArchivo(ByRef ds As ds, ByVal filename As String)
        ds.EnforceConstraints = False
        ds.BeginInit()
        Dim fi As New System.IO.FileInfo(filename)
        Using fistream As IO.FileStream = fi.OpenRead()
            Using decompressedStream As MemoryStream = New MemoryStream(1000000)
                Using decompressionStream As GZipStream = New GZipStream(fistream, CompressionMode.Decompress)
                    decompressionStream.CopyTo(decompressedStream)
                    decompressedStream.Position = 0
                    ds.ReadXml(decompressedStream)
                    GoTo finxml
                End Using
            End Using
        End Using
finxml:
        ds.EndInit()
        ds.AcceptChanges()
        ds.EnforceConstraints = True
    End Sub

    ''' <summary>
    ''' The Reportes check runs only when the view is not yet cached. LimpiarDsTOT clears PVDTXs and
    ''' Reportes together, so a cached view goes away when Reportes does.
    ''' </summary>
    Private Sub BarButtonBalanceMW0_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonBalanceMW0.ItemClick
        Me.SplitContainerAnalisis.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel2
        Dim inicio As Single = DateAndTime.Timer
        Dim cad As String = "Balance MW medios"
        Dim rt As rtotxs
        If Not PVDTXs.ContainsKey(cad) Then
            If IsNothing(Reportes) Then MsgBox("No haya Balances para mostar") : Exit Sub
            rt = New rtotxs()
            rt.CargaMWBalanceBH0(Reportes.Bal, periodoActual)
            PVDTXs.Add(cad, rt)

        End If
        Me.pv.RestoreLayoutFromXml(config.xPlanDir & "BalGWh.xpln")
        ' Each balance view restores its own layout file and chart type. The average MW view uses
        ' stacked bars.
        Me.chartControl.SeriesTemplate.ChangeView(ViewType.StackedBar)
        AjustaPrefiltroAnio()
        pvBindingSource.DataSource = PVDTXs(cad).tb
        Me.XtraTabControl1.SelectedTabPage = XtraTabPagePV
        RichTextBox1.AppendText(vbCrLf & "Carga " & cad & ": " & CInt(Math.Round(DateAndTime.Timer - inicio, 1)) & " seg")
        Me.label.Text = "Vista : " & cad

    End Sub

    ''' <summary>
    ''' Same flow as the average MW balance, with the BalMW layout and plain bars.
    ''' </summary>
    Private Sub BarButtonBalance14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonBalance14.ItemClick

        Me.SplitContainerAnalisis.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel2
        Dim inicio As Single = DateAndTime.Timer
        Dim cad As String = "Balance MW x bh"
        Dim rt As rtotxs
        If Not PVDTXs.ContainsKey(cad) Then
            If IsNothing(Reportes) Then MsgBox("No haya Balances para mostar") : Exit Sub
            rt = New rtotxs()
            rt.CargaMWBalanceBH14(Reportes.Bal, periodoActual)
            PVDTXs.Add(cad, rt)

        End If
        Me.pv.RestoreLayoutFromXml(config.xPlanDir & "BalMW.xpln")
        Me.chartControl.SeriesTemplate.ChangeView(ViewType.Bar)
        AjustaPrefiltroAnio()

        pvBindingSource.DataSource = PVDTXs(cad).tb
        Me.XtraTabControl1.SelectedTabPage = XtraTabPagePV
        RichTextBox1.AppendText(vbCrLf & "Carga " & cad & ": " & CInt(Math.Round(DateAndTime.Timer - inicio, 1)) & " seg")
        Me.label.Text = "Vista : " & cad


    End Sub

    ''' <summary>
    ''' Shows the balance table in grid gc1, running LlenaTabla again on each click. Needs both
    ''' Reportes and its Bal to exist.
    ''' </summary>
    Private Sub BarButtonDatosBalance_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonDatosBalance.ItemClick
        If Not IsNothing(Me.Reportes) AndAlso Not IsNothing(Me.Reportes.Bal) Then
            If IsNothing(Me.Reportes) Then
                Me.Reportes = New Reportes(DsTOT.RTOT_REP)
            End If
            Me.Reportes.Bal.LlenaTabla()
            Me.gc1BindingSource.DataSource = Me.Reportes.Bal.Tabla
            Me.gc1.RefreshDataSource()
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageGV

        Else
            MsgBox("No haya Balances para mostar")
        End If
    End Sub

    ''' <summary>
    ''' Keeps BarPE between 1 and 100. Values above 100 become 100, and zero or negative values
    ''' become 1. A value that cannot be compared, such as an empty or non-numeric one, throws and
    ''' is reset to 50.
    ''' </summary>
    Private Sub BarPE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarPE.EditValueChanged
        Try
            If BarPE.EditValue > 100 Then
                Me.BarPE.EditValue = 100

            End If
            If BarPE.EditValue <= 0 Then
                Me.BarPE.EditValue = 1
            End If
        Catch ex As Exception
            Me.BarPE.EditValue = 50
        End Try
        pv.RefreshData()
        Me.fieldPE.Caption = Me.BarPE.EditValue & "%"
    End Sub

End Class
