' Ribbon and tree handlers of the main form that save the shared dataset DsTOT as gzip-compressed
' XML and display its contents. Saves serialize DsTOT to XML in a MemoryStream and then compress
' it into the chosen file, and the PE open reverses that in memory before ReadXml. The PE save
' empties RTOT for the write and then restores it, so PE files hold no RTOT rows and loading one
' binds the grid to RTOT_REP. PE report handlers build or reuse the shared Reportes and bind its
' TablaReporte to gc1, or bind a cached source to pv through VerReporte. Tree clicks open run
' files in the text or spreadsheet editor.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports System.IO
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPivotGrid
Imports System.Text
Imports Microsoft.VisualBasic.FileIO
Imports DevExpress.XtraCharts
Imports DevExpress.XtraTreeList.DataHelpers
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.DataAccess.Native
Imports System.ComponentModel
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Partial Public Class FormCyveNia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Shows the raw RTOT results: rebinding the grid's binding source to RTOT replaces any report
    ''' table a PE handler bound earlier, and RefreshDataSource makes gc1 redraw from it.
    ''' </summary>
    Private Sub BarButtonVerResultados_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonVerResultados.ItemClick
        gc1BindingSource.DataSource = DsTOT.RTOT
        gc1.RefreshDataSource()
        XtraTabControl1.SelectedTabPage = XtraTabPageGV

    End Sub
    ''' <summary>
    ''' Empties and disposes DsTOT and drops the report cache. Because Reportes is set to Nothing,
    ''' the next PE handler creates a fresh Reportes over DsTOT.RTOT_REP instead of reusing tables
    ''' built from the closed base. Both binding sources are detached so neither the grid nor the
    ''' pivot keeps showing old rows.
    ''' </summary>
    Private Sub BarButtonCerrarVMdb_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonCerrarVMdb.ItemClick
        DsTOT.Clear()
        DsTOT.Dispose()
        Reportes = Nothing
        gc1BindingSource.DataSource = Nothing
        pvBindingSource.DataSource = Nothing

        Refresh()

    End Sub

    Private Sub BarButtonVerAnalisis_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonVerAnalisis.ItemClick
        ' xPlanDir is joined by plain concatenation, so it must end with a path separator. Below,
        ' corridaDir gets an explicit "/".
        pv.RestoreLayoutFromXml(config.xPlanDir + "Analisis.xpln")
        ' Both split panels are shown here, whereas VerReporte shows only Panel2.
        SplitContainerAnalisis.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
        gc1.RefreshDataSource()
        XtraTabControl1.SelectedTabPage = XtraTabPagePV
    End Sub

    Private Sub BarButtonGuardarVMdb_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonGuardarVMdb.ItemClick
        ' DateAndTime.Timer is seconds since midnight, and its difference with the final reading
        ' is the elapsed time logged at the end. Example: a start of 100.0 and an end of 103.46
        ' give Math.Round(3.46, 1) = 3.5, and CInt rounds that half to the even value 4.
        Dim ts As Single = Microsoft.VisualBasic.DateAndTime.Timer
        Dim fname = "*.VMdb"
        Dim svf As SaveFileDialog = FuncionesGenerales.CrearSaveFileDialog("Guardar VM Base de Datos ...", "VMdb files (*.VMdb)|*.VMdb", config.curDir, "VMdb")

        Dim dr As DialogResult = svf.ShowDialog()
        If dr = Windows.Forms.DialogResult.OK Then
            fname = svf.FileName
            FreeMemory.FlushMemory()
            SplashScreenManager.ShowDefaultWaitForm()
            Try
                ' The whole dataset is serialized to memory first (100000 is only the initial
                ' capacity and the stream grows as needed), then compressed into the file. The
                ' nested Using blocks dispose the GZipStream before the FileStream, so the gzip
                ' trailer is written while the file is still open.
                Using dout As New MemoryStream(100000)
                    DsTOT.WriteXml(dout)
                    ' WriteXml leaves the position at the end of the stream. Without this rewind,
                    ' CopyTo would copy nothing and the file would hold an empty gzip stream.
                    dout.Position = 0
                    Using fout As FileStream = File.Create(fname)
                        Using compr As New Compression.GZipStream(fout, Compression.CompressionLevel.Optimal)
                            dout.CopyTo(compr)
                        End Using
                    End Using
                End Using
            Catch ex As Exception
                ' On failure the wait form is closed and the handler returns before
                ' DesmarcarConCambios, so the base stays flagged as changed and Preguntar will
                ' still offer to save on close.
                SplashScreenManager.CloseDefaultWaitForm()
                MsgBox("Guardar " + fname + ": " + ex.Message)
                Exit Sub
            End Try
            ' The changed flag is cleared only after a successful write, which is what lets
            ' TieneCambios report false on close after this save.
            DsTOT.DesmarcarConCambios()
            SplashScreenManager.CloseDefaultWaitForm()
            RichTextBox1.AppendText(vbCrLf + "Guardar " + fname + ": " & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")

            ' The status bar shows the last file saved.
            BarStaticVMdb.Caption = fname
            FreeMemory.FlushMemory()
        End If

    End Sub

    ''' <summary>
    ''' Writes a VMdb that holds only input data: a copy of DsTOT with the result tables RTOT,
    ''' RTOT_REP, IdBH and IdBHid emptied, while DsTOT itself keeps its results. Unlike the full
    ''' save, it has no error handler, uses Fastest compression and does not call
    ''' DesmarcarConCambios.
    ''' </summary>
    Private Sub BarButtonSaveSoloDatos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonSaveSoloDatos.ItemClick
        Dim ts As Single = Microsoft.VisualBasic.DateAndTime.Timer

        Dim fname = "*.VMdb"
        Dim svf As SaveFileDialog = FuncionesGenerales.CrearSaveFileDialog("Guardar solo los datos de VM Base de Datos ...", "VMdb files (*.VMdb)|*.VMdb", config.curDir, "VMdb")

        Dim dr As DialogResult = svf.ShowDialog()
        If dr = Windows.Forms.DialogResult.OK Then
            fname = svf.FileName
            ' Committing pending changes before Copy means every row of the copy starts as
            ' Unchanged.
            DsTOT.AcceptChanges()
            Dim nds As ds = CType(DsTOT.Copy(), ds)
            ' Only the copy's tables are cleared, and nds.AcceptChanges then leaves the copy with
            ' no pending row states.
            nds.RTOT.Clear()
            nds.RTOT_REP.Clear()
            nds.IdBH.Clear()
            nds.IdBHid.Clear()
            nds.AcceptChanges()
            FreeMemory.FlushMemory()
            Using dout As New MemoryStream(0)

                nds.WriteXml(dout)
                dout.Position = 0
                Using fout As FileStream = File.Create(fname)
                    Using compr As New Compression.GZipStream(fout, Compression.CompressionLevel.Fastest)
                        dout.CopyTo(compr)
                    End Using
                End Using
            End Using

            ' The copy can be as large as the base, so it is emptied and disposed as soon as it
            ' has been written.
            nds.Clear()
            nds.Dispose()
            RichTextBox1.AppendText(vbCrLf + "Guardar " + fname + ": " & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")
            BarStaticVMdb.Caption = fname
        End If

    End Sub

    ''' <summary>
    ''' The user may be asked to save before the application exits. Application.Exit ends the
    ''' message loop, which also closes any other open forms.
    ''' </summary>
    Private Sub FormCyveNia_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        PreguntarPorGuardarBase()
        FreeMemory.FlushMemory()
        Application.Exit()

    End Sub
    ''' <summary>
    ''' Asks only in simulation mode and only when DATOS has more than 30 rows: 31 rows qualify and
    ''' 30 do not. For a base case (CasoBase = 1), only a user in mode ModoUsuarioInternoPelvavan is
    ''' asked. For any other CasoBase, every user is asked.
    ''' </summary>
    Private Sub PreguntarPorGuardarBase()
        If TypeOf AdministradorDeModos.modoTipoProgramaActual Is ModoSimulacion Then
            If DsTOT.DATOS.Count > 30 Then
                If DsTOT.CasoBase = 1 Then
                    If TypeOf AdministradorDeModos.modoTipoUsuarioActual Is ModoUsuarioInternoPelvavan Then
                        Preguntar()
                    End If
                Else
                    Preguntar()
                End If

            End If
        End If
    End Sub
    Private Sub Preguntar()
        ' No prompt appears when TieneCambios is false, for example right after a successful full
        ' save has cleared the flag.
        If DsTOT.TieneCambios() Then
            If XtraMessageBox.Show("¿Desea guardar la base antes de cerrar?",
                                "CyveNia",
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' The R21 save handler is called directly with Nothing for sender and e, so that
                ' handler must not depend on either argument.
                BarButtonGuardaR21_ItemClick(Nothing, Nothing)
            End If
        End If
    End Sub
    Private Sub BarButtonBalancePE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonBalancePE.ItemClick
        Dim ts As Single = Microsoft.VisualBasic.DateAndTime.Timer
        ' The percentile bounds default to 15 and 85. Each is replaced by its bar editor's value,
        ' and if converting EditValue to Integer throws, the empty Catch keeps the default.
        Dim PE1 As Integer = 15
        Dim PE2 As Integer = 85
        Try
            PE1 = BarPE1.EditValue
        Catch ex As Exception
        End Try
        Try
            PE2 = BarPE2.EditValue
        Catch ex As Exception
        End Try
        ' Previous balance results are discarded only when BALs has entries, and CountBalPE is
        ' reset, so LlenaBalances below starts from empty lists rather than adding to an earlier
        ' run.
        If Not IsNothing(Reportes) Then
            If Reportes.Bal.BALs.Count > 0 Then
                Reportes.Bal.Tabla.Clear()
                Reportes.Bal.BALs.Clear()
                Reportes.Bal.TablaReportes.Clear()
                Reportes.CountBalPE = 0
                FreeMemory.FlushMemory()
            End If
        End If
        ' Reportes is created on first use over RTOT_REP and kept in the form's field, so later PE
        ' handlers reuse it until the base is closed.
        If IsNothing(Reportes) Then Reportes = New Reportes(DsTOT.RTOT_REP)
        Reportes.Bal.LlenaBalances(DsTOT)
        ' BeginLoadData suspends notifications, index upkeep and constraint checks on TablaReporte
        ' while LlenaTablaPE adds rows. EndLoadData turns them back on and throws a constraint
        ' exception if the loaded rows break one.
        Reportes.TablaReporte.BeginLoadData()
        Reportes.Bal.LlenaTablaPE(periodoActual, PE1, PE2)
        FreeMemory.FlushMemory()
        Reportes.TablaReporte.EndLoadData()
        gc1BindingSource.DataSource = Reportes.TablaReporte
        gc1.RefreshDataSource()
        XtraTabControl1.SelectedTabPage = XtraTabPageGV
        RichTextBox1.AppendText(vbCrLf + "Carga Balance por PE: " & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")
        FreeMemory.FlushMemory()
    End Sub

    Private Sub BarButtonAbrirVMdbPE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonAbrirVMdbPE.ItemClick
        ' Opens a VMdbPE file, the format written by the PE save below, whose RTOT is empty and
        ' whose results are in RTOT_REP.
        Dim fD As OpenFileDialog = New OpenFileDialog()
        Dim nomArch = "*.VMdbPE"

        fD.Title = "Abrir Base datos con resultados PE"
        fD.DefaultExt = "VMdbPE"
        fD.Filter = "VMdbPE files (*.VMdbPE)|*.VMdbPE"
        fD.FilterIndex = 1
        fD.RestoreDirectory = True
        fD.InitialDirectory = config.curDir

        Dim drArch As DialogResult = fD.ShowDialog()
        If drArch = Windows.Forms.DialogResult.OK Then
            Dim ts As Single = Microsoft.VisualBasic.DateAndTime.Timer

            ' The current base is cleared first, so a failed load leaves DsTOT empty instead of
            ' mixing two bases.
            LimpiarDsTOT()
            Try
                ' Constraints are off and BeginInit is in force while ReadXml fills the tables, so
                ' rows can arrive in any table order without parent-key checks.
                DsTOT.EnforceConstraints = False
                DsTOT.BeginInit()
                BarCheckModoPE.Checked = True
                nomArch = fD.FileName
                Dim cfi As FileInfo = New FileInfo(nomArch)
                Using fin = cfi.OpenRead
                    Using dout As New MemoryStream(1000000)
                        ' The whole file is decompressed into memory (1000000 is only the starting
                        ' capacity), and the stream is rewound before ReadXml, which reads from
                        ' the current position.
                        Using compr As New Compression.GZipStream(fin, Compression.CompressionMode.Decompress)
                            compr.CopyTo(dout)
                            dout.Position = 0
                            DsTOT.ReadXml(dout)
                        End Using
                    End Using

                End Using
                DsTOT.EndInit()
                ' LeeSINIdesdeVMdb receives the loaded dataset and periodoActual only after
                ' EndInit, so it works on the complete data.
                LeeArchivos.LeeSINIdesdeVMdb(periodoActual, DsTOT)

                RichTextBox1.AppendText(vbCrLf + nomArch + ": <FIN lectura VMdb>" & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")

                ' The grid shows RTOT_REP because RTOT in a PE file carries no rows.
                gc1BindingSource.DataSource = DsTOT.RTOT_REP
                gc1.RefreshDataSource()
                RichTextBox1.AppendText(vbCrLf + nomArch + ": <carga gc>" & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")
                RichTextBox1.AppendText(vbCrLf + nomArch + ": <balance>" & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")

                ' The analysis tree is built from the loaded data before the analysis ribbon group
                ' is enabled and shown.
                ArmarTreeListAnalisisPE(DsTOT)
                RibbonPageGroupAnalisis.Enabled = True
                RibbonPageGroupAnalisis.Visible = True
            Catch ex As Exception
                ' A file that fails to load leaves no part of it behind.
                LimpiarDsTOT()
                MsgBox("Abrir " + nomArch + ": " + ex.Message)
                Exit Sub
            End Try
            RichTextBox1.AppendText(vbCrLf + nomArch + ": " & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")
            RibbonPageGroupAnalisis.Enabled = True
            RibbonPageGroupAnalisis.Visible = True
        End If
        ' Runs on every path except the error exit, including a cancelled dialog.
        FreeMemory.FlushMemory()
    End Sub

    Private Sub BarButtonGuardarVMdbPE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonGuardarVMdbPE.ItemClick
        Dim ts As Single = Microsoft.VisualBasic.DateAndTime.Timer
        Dim fname = "*.VMdbPE"
        Dim svf As SaveFileDialog = FuncionesGenerales.CrearSaveFileDialog("Guardar VM Base de Datos en PE ...", "VMdbPE files (*.VMdbPE)|*.VMdbPE", config.curDir, "VMdbPE")

        Dim dr As DialogResult = svf.ShowDialog()
        If dr = Windows.Forms.DialogResult.OK Then
            fname = svf.FileName
            ' trtot is a standalone RTOT table with the same schema, so the ItemArray values line
            ' up column by column when rows are copied out and back.
            Dim trtot = New ds.RTOTDataTable
            trtot.BeginLoadData()
            ' copio en tabla temp todo el RTOT
            For Each r In DsTOT.RTOT.Rows
                Dim nr = trtot.NewRTOTRow
                nr.ItemArray = r.itemarray
                trtot.AddRTOTRow(nr)
            Next
            trtot.EndLoadData()
            ' Emptying RTOT keeps its rows out of the PE file. The AcceptChanges that follows
            ' commits pending changes in every table of DsTOT, not only in RTOT.
            DsTOT.RTOT.Clear()

            DsTOT.AcceptChanges()

            ' Escribo a archivo. A failed write is reported and RTOT is still put back below.
            Try
                Using dout As New MemoryStream(0)
                    DsTOT.WriteXml(dout)
                    dout.Position = 0
                    Using fout As FileStream = File.Create(fname)
                        Using compr As New Compression.GZipStream(fout, Compression.CompressionLevel.Optimal)
                            dout.CopyTo(compr)
                        End Using
                    End Using
                End Using
            Catch ex As Exception
                MsgBox("Guardar " + fname + ": " + ex.Message)
            End Try

            ' Devuelvo el RTOT original
            DsTOT.EnforceConstraints = False

            DsTOT.RTOT.BeginLoadData()
            For Each r In trtot.Rows
                Dim nr = DsTOT.RTOT.NewRTOTRow
                nr.ItemArray = r.itemarray
                DsTOT.RTOT.AddRTOTRow(nr)
            Next
            DsTOT.RTOT.EndLoadData()

            ' Re-enabling constraints checks every table of DsTOT at once and throws
            ' ConstraintException if a restored row breaks a key or relation.
            DsTOT.EnforceConstraints = True

            ' AcceptChanges marks the restored rows as Unchanged, so RTOT shows no pending
            ' additions after the save.
            DsTOT.AcceptChanges()

            ' The temporary copy is emptied and released once RTOT holds the rows again.
            trtot.Clear()
            trtot = Nothing
            FreeMemory.FlushMemory()

            RichTextBox1.AppendText(vbCrLf + "Guardar " + fname + ": " & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")
        End If
    End Sub

    ''' <summary>
    ''' ModoPE follows the check state of BarCheckModoPE, which the PE open handler sets to checked.
    ''' </summary>
    Private Sub BarCheckModoPE_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckModoPE.CheckedChanged
        ModoPE = BarCheckModoPE.Checked
    End Sub

    Private Sub BarButtonDatosHidroPE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonDatosHidroPE.ItemClick
        Dim ts As Single = Microsoft.VisualBasic.DateAndTime.Timer
        Dim PE1 As Integer = 15
        Dim PE2 As Integer = 85
        Try
            PE1 = BarPE1.EditValue
        Catch ex As Exception
        End Try
        Try
            PE2 = BarPE2.EditValue
        Catch ex As Exception
        End Try
        ' An existing hydro report is reused when CountHidPE is positive or more than 10 HIDs are
        ' loaded: counts of 0 and 10 rebuild it, while 0 and 11 reuse it. AndAlso keeps both
        ' counts from being read when Reportes is missing, and Or evaluates both counts.
        If Not IsNothing(Reportes) AndAlso (Reportes.CountHidPE > 0 Or Reportes.Hid.HIDs.Count > 10) Then
            gc1BindingSource.DataSource = Reportes.TablaReporte
            gc1.RefreshDataSource()
            XtraTabControl1.SelectedTabPage = XtraTabPageGV
        Else
            ' Unlike the balance handler, this branch clears nothing before LlenaHidros.
            If IsNothing(Reportes) Then Reportes = New Reportes(DsTOT.RTOT_REP)
            Reportes.Hid.LlenaHidros(DsTOT)
            Reportes.TablaReporte.BeginLoadData()
            Reportes.Hid.LlenaTablaPE(periodoActual, PE1, PE2)
            FreeMemory.FlushMemory()
            Reportes.TablaReporte.EndLoadData()
            gc1BindingSource.DataSource = Reportes.TablaReporte
            gc1.RefreshDataSource()
            XtraTabControl1.SelectedTabPage = XtraTabPageGV
        End If
        RichTextBox1.AppendText(vbCrLf + "Carga Termicos por PE: " & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")
        FreeMemory.FlushMemory()
    End Sub
    Private Sub BarButtonCalculaPE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonCalculaPE.ItemClick
        Dim ts As Single = Microsoft.VisualBasic.DateAndTime.Timer
        Dim PE1 As Integer = 15
        Dim PE2 As Integer = 85
        Try
            PE1 = BarPE1.EditValue
        Catch ex As Exception
        End Try
        Try
            PE2 = BarPE2.EditValue
        Catch ex As Exception
        End Try
        ' Whenever Reportes exists, both balance and thermal results are cleared and both counters
        ' are reset, so this handler always recomputes both. The balance-only handler, by
        ' contrast, clears only when BALs has entries.
        If Not IsNothing(Reportes) Then
            Reportes.Bal.Tabla.Clear()
            Reportes.Bal.BALs.Clear()
            Reportes.Bal.TablaReportes.Clear()
            Reportes.CountBalPE = 0
            Reportes.Ter.Tabla.Clear()
            Reportes.Ter.TERs.Clear()
            Reportes.Ter.TablaReportes.Clear()
            Reportes.CountTerPE = 0
            FreeMemory.FlushMemory()
        End If
        If IsNothing(Reportes) Then Reportes = New Reportes(DsTOT.RTOT_REP)
        ' A single BeginLoadData/EndLoadData window covers both fills, so TablaReporte is checked
        ' once, after both the balance and the thermal rows are in.
        Reportes.TablaReporte.BeginLoadData()
        Reportes.Bal.LlenaBalances(DsTOT)
        Reportes.Bal.LlenaTablaPE(periodoActual, PE1, PE2)
        Reportes.Ter.LlenaTermicos(DsTOT)
        Reportes.Ter.LlenaTablaPE(periodoActual, PE1, PE2)
        FreeMemory.FlushMemory()
        Reportes.TablaReporte.EndLoadData()
        gc1BindingSource.DataSource = Reportes.TablaReporte
        gc1.RefreshDataSource()
        XtraTabControl1.SelectedTabPage = XtraTabPageGV
        ' VerReporte then opens the pivot view of the report under the key Reporte [PE].
        VerReporte()
        RichTextBox1.AppendText(vbCrLf + "Carga Balance por PE: " & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")
        FreeMemory.FlushMemory()
    End Sub

    ''' <summary>
    ''' Shows the PE report in the pivot grid. CargaReporte builds the rtotxs source only when the
    ''' key is missing from PVDTXs. On later calls, the cached instance and its tb table are bound
    ''' as they are.
    ''' </summary>
    Sub VerReporte()

        ' Only Panel2 of the analysis split is shown for this view.
        SplitContainerAnalisis.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel2
        Dim ts As Single = Microsoft.VisualBasic.DateAndTime.Timer
        Dim PVkey = "Reporte [PE]"
        If Not PVDTXs.ContainsKey(PVkey) Then
            Dim reportePE = New rtotxs
            reportePE.CargaReporte(Reportes, periodoActual)
            PVDTXs.Add(PVkey, reportePE)
        End If
        ' The prefilter is cleared so that a filter left over from another view cannot hide report
        ' rows.
        pv.Prefilter.Clear()
        pvBindingSource.DataSource = PVDTXs(PVkey).tb
        pv.RefreshData()
        XtraTabControl1.SelectedTabPage = XtraTabPagePV

        RichTextBox1.AppendText(vbCrLf + "Carga " & PVkey & ": " & CInt(Math.Round(Microsoft.VisualBasic.DateAndTime.Timer - ts, 1)) & " seg")

        label.Text = "Vista : " + PVkey

    End Sub
    Private Sub BarButtonVerPE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonVerPE.ItemClick
        ' A Reportes over RTOT_REP is created if none exists, because VerReporte passes it to
        ' CargaReporte.
        If IsNothing(Reportes) Then Reportes = New Reportes(DsTOT.RTOT_REP)
        VerReporte()
    End Sub
    Private Sub TreeList1_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TreeList1.FocusedNodeChanged

    End Sub

    Private Sub BarButtonCierraCSV_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonCierraCSV.ItemClick
        ' A blank document replaces the CSV. TabEditCSV.Text also serves as the file name in the
        ' CSV save handler, and here it becomes a placeholder.
        SpreadsheetControl1.Document.CreateNewDocument()
        TabEditCSV.Text = "-----"

    End Sub

    ''' <summary>
    ''' Opens a run file from config.corridaDir when a level-1 node is clicked and selected. Column
    ''' 0 of the node holds the file name and column 1 its type, which is compared trimmed and
    ''' upper-cased, so " csv" matches CSV. Any other type does nothing, and any exception is shown
    ''' with Err.Description.
    ''' </summary>
    Private Sub TreeList1_Click(sender As Object, e As EventArgs) Handles TreeList1.Click
        Try
            ' sender is typed as Object, so FocusedNode is reached through late binding.
            Dim nombreArchivo As String = CStr(sender.FocusedNode.Item(0))
            Dim nodo As TreeListNode = CType(sender.FocusedNode, TreeListNode)
            Dim dirc = config.corridaDir
            If nodo.Level = 1 And nodo.Selected = True Then
                Select Case UCase(Trim(CStr(nodo(1))))
                    Case "TXT"
                        RibbonPageTxt.Visible = True
                        RibbonPageCSV.Visible = False
                        TabEditTXT.PageVisible = True
                        TabEdit.SelectedTabPage = TabEditTXT
                        ribbonControl.SelectedPage = RibbonPageTxt
                        TabEditTXT.Text = nombreArchivo
                        RichEditControl1.ReadOnly = False
                        RichEditControl1.Document.LoadDocument(dirc + "/" + nombreArchivo, DevExpress.XtraRichEdit.DocumentFormat.PlainText)
                        TabEditCSV.PageVisible = False
                        ' Read-only is decided in order and the last assignment wins. Files under
                        ' the root node Datos editables Res. 21 are editable, a base case makes
                        ' them read-only, and when RunAnonimo is False they are editable
                        ' regardless. Example: CasoBase = 1 with RunAnonimo = False gives an
                        ' editable file.
                        If nodo.RootNode.Item(0) = "Datos editables Res. 21" Then
                            RichEditControl1.ReadOnly = False
                        Else
                            RichEditControl1.ReadOnly = True
                        End If
                        If DsTOT.CasoBase = 1 Then
                            RichEditControl1.ReadOnly = True
                        End If
                        If Not RunAnonimo Then
                            RichEditControl1.ReadOnly = False
                        End If

                    Case "CSV"
                        RibbonPageTxt.Visible = False
                        RibbonPageCSV.Visible = True
                        TabEditCSV.PageVisible = True
                        ribbonControl.SelectedPage = RibbonPageCSV
                        TabEdit.SelectedTabPage = TabEditCSV
                        TabEditCSV.Text = nombreArchivo
                        SpreadsheetControl1.Document.LoadDocument(dirc + "/" + nombreArchivo, DevExpress.Spreadsheet.DocumentFormat.Csv)
                        TabEditTXT.PageVisible = False
                        ' The same read-only order as in the text case is applied to the
                        ' spreadsheet.
                        If nodo.RootNode.Item(0) = "Datos editables Res. 21" Then
                            SpreadsheetControl1.ReadOnly = False
                        Else
                            SpreadsheetControl1.ReadOnly = True
                        End If
                        If DsTOT.CasoBase = 1 Then
                            SpreadsheetControl1.ReadOnly = True
                        End If
                        If Not RunAnonimo Then
                            SpreadsheetControl1.ReadOnly = False
                        End If
                End Select
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the spreadsheet back to the CSV named by the tab caption in config.corridaDir, then
    ''' stores that file's text in the DATOS row of the same name. A failed write exits before DsTOT
    ''' is touched.
    ''' </summary>
    Private Sub BarButtonCSVsave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonCSVsave.ItemClick
        Try
            SpreadsheetControl1.Document.SaveDocument(config.corridaDir + "/" + Trim(TabEditCSV.Text), DevExpress.Spreadsheet.DocumentFormat.Csv)
        Catch ex As Exception
            MsgBox("GUARDAR CSV " + Err.Description)
            Exit Sub
        End Try
        Try
            Dim nomDato = Trim(TabEditCSV.Text)
            ' FindBynombre looks the row up by its nombre key. If no row matches, the file on disk
            ' is updated but DsTOT is left unchanged.
            Dim altDat As ds.DATOSRow = DsTOT.DATOS.FindBynombre(nomDato)
            If Not IsNothing(altDat) Then
                Dim contenidoCsv As String
                ' The file just written is read back as UTF-8, so DATOS.archivo holds the saved
                ' CSV text.
                Using lector As StreamReader = New StreamReader(config.corridaDir + "/" + Trim(TabEditCSV.Text), System.Text.Encoding.UTF8)
                    contenidoCsv = lector.ReadToEnd()
                End Using
                altDat.nombre = nomDato
                altDat.archivo = contenidoCsv
                ' AcceptChanges on DATOS commits the edit, so it does not remain as a pending row
                ' change.
                DsTOT.DATOS.AcceptChanges()
                ' With a Res. 21 base open, its stored results are cleared before it is saved, so
                ' the saved base never pairs the new input with old results.
                If Not IsNothing(baseR21Actual) Then
                    baseR21Actual.BorrarResultados()
                    baseR21Actual.Guardar()
                End If
            End If

        Catch ex As Exception
            MsgBox("Error al guardar csv: " + ex.Message)
        End Try
    End Sub

    Private Sub BarButtonExportarDatosCorrida_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonExportarDatosCorrida.ItemClick
        ' The chosen folder and the whole DsTOT are passed to AdministradorArchivos.ExportaDatos,
        ' and cancelling the dialog does nothing.
        Dim fBD As FolderBrowserDialog = New FolderBrowserDialog()     ' abre un dialogo para seleccionar directorio
        fBD.Description = "Seleccione el directorio a exportar datos:"
        Dim dr As DialogResult = fBD.ShowDialog()
        If dr = Windows.Forms.DialogResult.OK Then
            AdministradorArchivos.ExportaDatos(DsTOT, fBD.SelectedPath)
        End If

    End Sub

    Private Sub BarButtonDatosTermicos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonDatosTermicos.ItemClick

    End Sub
End Class
