' Ribbon handlers for a Resolución 21 workflow: opening a VMdb21 database into DsTOT, running the
' external MARGO model on it, turning its raw results into Res. 21 and balance tables, comparing
' two saved simulations, and binding the outcome to grids, pivots and charts. They share form
' state: DsTOT, Reportes, baseR21Actual, the PVDTXs cache of pivot tables keyed by view name, and
' config.corridaDir as the working folder. Opening a database must come first, because it exports
' DsTOT into corridaDir and reads terpal from there. A run depends on that folder and then
' replaces RTOT with report rows before saving.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPivotGrid
Imports System.Runtime.InteropServices
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Columns

Partial Public Class FormCyveNia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Builds the thermal-by-PE report into Reportes.TablaReporte for the range taken from BarPE1
    ''' and BarPE2, which defaults to 15 and 85. When CountTerPE is already above zero, the existing
    ''' table is only bound again and the range is not used.
    ''' </summary>
    Private Sub BarButtonDatosTermicosPE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonDatosTermicosPE.ItemClick


        Dim segmentStart As Single = DateAndTime.Timer
        Dim desde As Integer = 15, hasta As Integer = 85
        ' A value that cannot be converted to Integer throws. The catch then keeps the default
        ' bound.
        Try
            desde = BarPE1.EditValue
        Catch ex As Exception

        End Try
        Try
            hasta = BarPE2.EditValue
        Catch ex As Exception

        End Try

        If Not IsNothing(Reportes) AndAlso Reportes.CountTerPE > 0 Then
            gc1BindingSource.DataSource = Reportes.TablaReporte
            gc1.RefreshDataSource()
            XtraTabControl1.SelectedTabPage = XtraTabPageGV

        Else
            ' Reportes is created here only if it does not exist yet, always from DsTOT.RTOT_REP.
            If IsNothing(Reportes) Then
                Reportes = New Reportes(DsTOT.RTOT_REP)
            End If


            Reportes.Ter.LlenaTermicos(DsTOT)
            ' BeginLoadData turns off notifications, index upkeep and constraints while
            ' LlenaTablaPE adds many rows. EndLoadData turns them back on once the fill is done.
            Reportes.TablaReporte.BeginLoadData()
            Reportes.Ter.LlenaTablaPE(periodoActual, desde, hasta)
            FreeMemory.FlushMemory()
            Reportes.TablaReporte.EndLoadData()

            gc1BindingSource.DataSource = Reportes.TablaReporte
            gc1.RefreshDataSource()
            XtraTabControl1.SelectedTabPage = XtraTabPageGV
        End If

        ' Timer gives seconds since midnight. The difference is rounded to one decimal and then
        ' CInt rounds to even, so 12.46 s becomes 12.5 and is shown as 12.
        RichTextBox1.AppendText(vbCrLf & "Carga Termicos por PE: " & CInt(Math.Round((DateAndTime.Timer - segmentStart), 1)) & " seg")
        FreeMemory.FlushMemory()
    End Sub


    ''' <summary>
    ''' The RTOTAX rows are the copy of raw results made by CargoSalidaRes21. They are cleared and
    ''' committed so that the table is empty when Guardar runs.
    ''' </summary>
    Private Sub BarButtonGuardaR21_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonGuardaR21.ItemClick
        Dim segmentStart As Single = DateAndTime.Timer
        DsTOT.RTOTAX.Clear()
        DsTOT.AcceptChanges()
        FreeMemory.FlushMemory()
        baseR21Actual.Guardar()
        Consola.EscribirLinea("Guardar " & baseR21Actual.filename & ": " & CInt(Math.Round((DateAndTime.Timer - segmentStart), 1)) & " seg")
        BarStaticVMdb.Caption = baseR21Actual.filename

    End Sub

    ''' <summary>
    ''' The mode is picked by the exact strings "simulacion" and "analisis". Any other value shows
    ''' an error and leaves the current mode as it is.
    ''' </summary>
    Private Sub BarEditItemModos_EditValueChanged(sender As Object, e As EventArgs) Handles BarEditItemModos.EditValueChanged
        Dim modo As String = sender.EditValue
        Select Case modo
            Case "simulacion"
                AdministradorDeModos.CambiarModoPrograma(New ModoSimulacion)
            Case "analisis"
                AdministradorDeModos.CambiarModoPrograma(New ModoAnalisis)
            Case Else
                MsgBox("Error Modo")
        End Select

    End Sub



    Private Sub BarButtonItemExportarGrillaResAExcel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemExportarGrillaResAExcel.ItemClick
        AdministradorDeGrillas.ExportarAxlsx()
    End Sub

    ''' <summary>
    ''' Opens a VMdb21 file and rebuilds all state from it. The order is: clear DsTOT, optionally
    ''' copy the file, load it, refresh the working folder, read the thermal list, and then, only if
    ''' results exist, read SINI and fill the views.
    ''' </summary>
    Private Sub BarAbrirVMdb21_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarAbrirVMdb21.ItemClick

        Dim dialogo As OpenFileDialog = FuncionesGenerales.CrearOpenFileDialogVMdb21(config)
        Dim res As DialogResult = dialogo.ShowDialog()
        Dim filename As String = dialogo.FileName
        If res.Equals(DialogResult.OK) Then

            Dim segmentStart As Single = DateAndTime.Timer
            LimpiarDsTOT()
            ' From here on the returned path is used. If the user chose a copy, baseR21Actual and
            ' later saves point at the copy and not at the file that was picked.
            filename = PreguntarSiGuardarBaseConOtroNombre(filename)

            Try

                SplashScreenManager.ShowDefaultWaitForm()
                BarStaticVMdb.Caption = filename
                CargarDsTOTDeArchivo(filename)
                Consola.EscribirLinea(filename & ": <FIN lectura VMdb>" & CInt(Math.Round((DateAndTime.Timer - segmentStart), 1)) & " seg")
                ' The working folder is emptied before DsTOT is exported into it.
                ' ObtenerTermicasParaLookupEditDesdeTerpal reads terpal from this folder, so the
                ' export must come first.
                AdministradorArchivos.VaciarDirectorio(config.corridaDir)
                AdministradorArchivos.ExportaDatos(DsTOT, config.corridaDir)
                baseR21Actual = New BaseR21(filename, DsTOT)
                ObtenerTermicasParaLookupEditDesdeTerpal()
                Consola.EscribirLinea(filename & ": <FIN obtener termicas combo-box de terpal>" & CInt(Math.Round((DateAndTime.Timer - segmentStart), 1)) & " seg")

                DsTOT.HacerBase()

                ' In RunAnonimo the run case is fixed by the database. CasoBase = 1 checks the
                ' base item and locks case 1; otherwise case 2 is set and can still be edited. The
                ' base checkbox itself is then disabled.
                If (RunAnonimo) Then
                    If DsTOT.CasoBase = 1 Then
                        BarCheckItemCasoBase.Enabled = True
                        BarCheckItemCasoBase.Checked = True
                        BarEditCaso.EditValue = 1
                        BarEditCaso.Enabled = False
                    Else
                        BarCheckItemCasoBase.Checked = False
                        BarEditCaso.EditValue = 2
                        BarEditCaso.Enabled = True
                    End If
                    BarCheckItemCasoBase.Enabled = False
                Else
                    BarCheckItemCasoBase.Enabled = True
                End If

                ' A database without results skips SINI loading, the tree list, the grid bindings
                ' and the report views. It is still enabled for running.
                If DsTOT.TieneResultados Then

                    LeeArchivos.LeeSINIdesdeVMdb(periodoActual, DsTOT)
                    Consola.EscribirLinea(filename & ": <FIN exportar datos y leer SINI VMdb>" & CInt(Math.Round((DateAndTime.Timer - segmentStart), 1)) & " seg")

                    ' Marking the results as Res. 21 stops BarButtonGeneraReporteR21 from
                    ' rebuilding them. ArmaVistasReportes also needs this flag to fill its views.
                    DsTOT.ResultadosR21 = True

                    ArmarTreeListAnalisis(DsTOT)

                    Consola.EscribirLinea(filename & ": <FIN armar treelist Analisis>" & CInt(Math.Round((DateAndTime.Timer - segmentStart), 1)) & " seg")

                    gc1BindingSource.DataSource = DsTOT.RTOT
                    gc1.RefreshDataSource()
                    Consola.EscribirLinea(filename & ": <carga gc>" & CInt(Math.Round((DateAndTime.Timer - segmentStart), 1)) & " seg")

                    gcR21BindingSource.DataSource = DsTOT.RTOTR21
                    gcR21.RefreshDataSource()
                    Consola.EscribirLinea(filename & ": <carga gc21>" & CInt(Math.Round((DateAndTime.Timer - segmentStart), 1)) & " seg")

                    ArmaVistasReportes()

                End If
                Consola.EscribirLinea(filename & ":  " & CInt(Math.Round((DateAndTime.Timer - segmentStart), 1)) & " seg")
                AdministradorDeRibbon.HabilitarCorrer()
                If DsTOT.TieneResultados() Then
                    AdministradorDeRibbon.HabilitarResultados()
                End If

            Catch ex As Exception
                DevExpress.XtraEditors.XtraMessageBox.Show("Error en Abrir VMdb21: " & ex.Message)
            End Try

            ' The wait form is closed after the Try block, so it closes both after success and
            ' after a caught error.
            SplashScreenManager.CloseDefaultWaitForm()
            If (RunAnonimo) Then
                BarCheckItemCasoBase.Enabled = False
            End If

        End If
        FreeMemory.FlushMemory()
    End Sub


    ''' <summary>
    ''' Returns the path to work with. This is the new copy if the user saves under another name,
    ''' and the original path on No, on a cancelled dialog, or when the same file is chosen.
    ''' </summary>
    Private Function PreguntarSiGuardarBaseConOtroNombre(ByVal filenameOriginal As String) As String

        If XtraMessageBox.Show(Me, "¿Desea guardar la base con otro nombre?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim dialogo As SaveFileDialog
            Dim res As DialogResult
            dialogo = FuncionesGenerales.CrearSaveFileDialog("Guardar VM Base de Datos Resolución 21 ...", "VMdb21 files (*.VMdb21)|*.VMdb21", config.curDir, "VMdb21")
            res = dialogo.ShowDialog()

            If res = Windows.Forms.DialogResult.OK Then
                ' Picking the file being opened keeps it as it is.
                If IO.Path.GetFullPath(dialogo.FileName) = IO.Path.GetFullPath(filenameOriginal) Then Return filenameOriginal

                ' File.Copy without overwrite throws when the target exists, so an existing target
                ' is deleted first.
                If System.IO.File.Exists(dialogo.FileName) Then
                    System.IO.File.Delete(dialogo.FileName)
                End If
                System.IO.File.Copy(filenameOriginal, dialogo.FileName)
                Return dialogo.FileName
            End If
            Return filenameOriginal
        End If
        Return filenameOriginal

    End Function

    ''' <summary>
    ''' Fills the thermal lookup from terpal in the working folder. Only lines starting with "#"
    ''' count: characters 1 to 8 after the "#" are trimmed to give the id. For example, "#AB12    x"
    ''' yields "AB12". Each such line must be at least 9 characters long, or Substring throws.
    ''' </summary>
    Private Sub ObtenerTermicasParaLookupEditDesdeTerpal()
        Dim terpal = System.IO.File.ReadAllLines(config.corridaDir & "/terpal")
        Dim terId As String
        Dim listTermicas As New List(Of String)
        For Each linea As String In terpal
            If (linea.StartsWith("#")) Then
                terId = Trim(linea.Substring(1, 8))
                listTermicas.Add(terId)
            End If
        Next
        RepositoryItemLookUpEditTermicas.DataSource = listTermicas
        ' The first thermal selector starts on the fixed id "RE21TG", whether or not terpal listed
        ' it.
        BarEditItemTermica1.EditValue = "RE21TG"

    End Sub


    ''' <summary>
    ''' Runs MARGO in the working folder and, on status 0, reloads results, builds the Res. 21
    ''' output and saves the base. LeeArchivos.path is switched to the working folder for the run
    ''' and restored in Finally.
    ''' </summary>
    Private Sub BarButtonCorreMargoR21_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonCorreMargoR21.ItemClick
        XtraTabControl1.SelectedTabPage = XtraTabPageConsola
        BarButtonRTOT.Enabled = False
        SplitContainerAnalisis.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both

        Dim oldpath As String = LeeArchivos.path
        Dim estado(0) As Double

        ' Fewer than 30 DATOS rows is taken as no database loaded. The handler leaves before any
        ' path or folder changes.
        If DsTOT.DATOS.Count < 30 Then
            MsgBox("Abra base de datos VMdb21", MsgBoxStyle.Critical)
            Exit Sub
        End If

        My.Computer.FileSystem.CurrentDirectory = config.corridaDir
        LeeArchivos.path = config.corridaDir
        Dim caso As Integer = 1
        Try
            ' An empty case editor makes this conversion throw. For example, after unchecking the
            ' base item the value is "", so caso stays 1.
            caso = BarEditCaso.EditValue
        Catch ex As Exception
        End Try
        ' The base checkbox overrides the editor and always runs case 1.
        If BarCheckItemCasoBase.Checked Then
            caso = 1
        End If

        Try

            ' And, unlike AndAlso, evaluates all three calls, so report, internos and logs are all
            ' emptied even if one fails. MARGO runs only when every call returns 0.
            If AdministradorArchivos.VaciarDirectorio(config.corridaDir & "/report") = 0 And
               AdministradorArchivos.VaciarDirectorio(config.corridaDir & "/internos") = 0 And
               AdministradorArchivos.VaciarDirectorio(config.corridaDir & "/logs") = 0 Then
                ' estado is a one-element array through which MARGO hands back its exit status.
                CallMargo.LlamarMARGO(caso, 0, estado)
                Consola.EscribirLinea("Fin corre Margo status: " & estado(0))

                SplashScreenManager.ShowDefaultWaitForm()

                ' The run status is read back from estado(0). Results are reloaded only when it is
                ' 0; on any other value DsTOT keeps its pre-run contents.
                If CType(estado(0), Int32) = 0 Then
                    ' LimpiarDsTOT releases the old Reportes before the reload; it is rebuilt
                    ' from the new RTOT_REP.
                    LimpiarDsTOT()
                    ' The reload reads the folder MARGO has just written. Reportes is then rebuilt
                    ' from the new RTOT_REP, because CargoSalidaRes21 fills its balance and Res.
                    ' 21 parts.
                    FreeMemory.FlushMemory()
                    AdministradorArchivos.LeeDatosDesdeCarpeta(DsTOT, config.corridaDir)
                    Me.Reportes = New Reportes(DsTOT.RTOT_REP)

                    CargaRTOT(DsTOT)

                    Dim TerId1 As String = BarEditItemTermica1.EditValue
                    Dim TerId2 As String = BarEditItemTermica2.EditValue
                    Dim TerId3 As String = BarEditItemTermica3.EditValue

                    ' Only case 1 results are marked as the base case.
                    If (caso = 1) Then
                        DsTOT.GuardadaComoBase()
                    End If
                    CargoSalidaRes21(Reportes, DsTOT, TerId1, TerId2, TerId3)

                    gc1BindingSource.DataSource = DsTOT.RTOT
                    gc1.RefreshDataSource()
                    XtraTabControl1.SelectedTabPage = XtraTabPageGV

                    ArmarTreeListAnalisis(DsTOT)

                    ' As in the save button, the base object is pointed at DsTOT and RTOTAX is
                    ' emptied before Guardar. The saved database then holds only the Res. 21 and
                    ' balance rows in RTOT.
                    baseR21Actual.dsTOT = DsTOT

                    DsTOT.RTOTAX.Clear()

                    baseR21Actual.Guardar()

                    FreeMemory.FlushMemory()
                    DsTOT.ResultadosR21 = True
                    AdministradorDeRibbon.HabilitarResultados()

                End If

                ' This end-of-run step runs after every MARGO call that got past the folder check,
                ' whatever the status was.
                CosasDeFinDeUnaCorrida()
            Else
                MsgBox("No puede vaciar directorio Report", MsgBoxStyle.Critical)
            End If

        Catch ex As Exception
            ' On an error the wait form is closed with CloseForm(False), since the normal path
            ' does not reach a close here.
            SplashScreenManager.CloseForm(False)
            MsgBox("Error Correr Margo R21: " & ex.Message, MsgBoxStyle.Critical)
        Finally
            LeeArchivos.path = oldpath
        End Try

    End Sub


    ''' <summary>
    ''' Replaces the raw results in RTOT with report rows. First balances are filled from dsTOT,
    ''' then the Res. 21 report is built from dsTOT, the balances and the three thermal ids. The raw
    ''' RTOT rows go to RTOTAX, and RTOT is refilled with the Res. 21 rows followed by the balance
    ''' rows.
    ''' </summary>
    Sub CargoSalidaRes21(ByRef reportes As Reportes, ByRef dsTOT As ds, ByVal TerId1 As String, TerId2 As String, TerId3 As String)


        ' Bal is reset first so that balances from an earlier call are not added to again.
        reportes.Bal.Reset()

        reportes.Bal.LlenaBalances(dsTOT)
        reportes.Bal.LlenaTabla()

        reportes.R21.LlenaRep21(dsTOT, reportes.Bal, TerId1, TerId2, TerId3)
        reportes.R21.LlenaTabla()

        'Paso  Normales a AXuliares
        For Each r As ds.RTOTRow In dsTOT.RTOT
            ' Rows are copied through ItemArray, so RTOTAX must have the same columns in the same
            ' order as RTOT.
            Dim rAX As ds.RTOTAXRow = dsTOT.RTOTAX.NewRTOTAXRow
            rAX.ItemArray = r.ItemArray
            dsTOT.RTOTAX.AddRTOTAXRow(rAX)
        Next

        ' RTOT is emptied and committed before the report rows are added. Otherwise the raw rows
        ' would remain mixed with them.
        dsTOT.RTOT.Clear()
        dsTOT.AcceptChanges()
        FreeMemory.FlushMemory()

        ' Report rows are also copied through ItemArray, so the R21 and Bal tables must match the
        ' RTOT column layout.
        For Each row As ds.RTOTRow In reportes.R21.Tabla
            Dim r As ds.RTOTRow = dsTOT.RTOT.NewRTOTRow
            r.ItemArray = row.ItemArray
            dsTOT.RTOT.AddRTOTRow(r)
        Next

        For Each row As ds.RTOTRow In reportes.Bal.Tabla
            Dim r As ds.RTOTRow = dsTOT.RTOT.NewRTOTRow
            r.ItemArray = row.ItemArray
            dsTOT.RTOT.AddRTOTRow(r)
        Next

        dsTOT.ResultadosR21 = True
        ' RTOTR21 is derived from the new RTOT content using AdministradorArchivos.SEMEs. It must
        ' follow the refill to reflect the report rows.
        dsTOT.RTOTtoRTOTr21(dsTOT.RTOT, dsTOT.RTOTR21, AdministradorArchivos.SEMEs)

        dsTOT.AcceptChanges()

        FreeMemory.FlushMemory()
    End Sub

    Private Sub BarButtonGeneraReporteR21_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonGeneraReporteR21.ItemClick

        Dim msg As String = "Va a correr Armado Resultados Res21." & vbCrLf & _
                            "Se van a reemplazar los resultados generales detallados," & vbCrLf & _
                            "por resultasod de Res21 y Balance" & vbCrLf & _
                            "Desea Continuar...."
        ' The conversion replaces the detailed results, so it needs explicit confirmation. It is
        ' also skipped when the results are already flagged as Res. 21.
        Dim res As DialogResult = XtraMessageBox.Show(Me, msg, "Alerta !!!!!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Results that are already those of Res. 21 (a Res. 21 base or run, or a report made
        ' before) are not built again.
        If res = Windows.Forms.DialogResult.Yes AndAlso Not DsTOT.ResultadosR21 Then
            Dim TerId1 As String = BarEditItemTermica1.EditValue
            Dim TerId2 As String = BarEditItemTermica2.EditValue
            Dim TerId3 As String = BarEditItemTermica3.EditValue
            ' The thermal ids come straight from the three selectors, as in the run handler.
            CargoSalidaRes21(Reportes, DsTOT, TerId1, TerId2, TerId3)

            gc1BindingSource.DataSource = DsTOT.RTOT
            gc1.RefreshDataSource()
            XtraTabControl1.SelectedTabPage = XtraTabPageGV
            ArmarTreeListAnalisis(DsTOT)

        End If

    End Sub


    ''' <summary>
    ''' Shows a balance pivot built from every RTOT row. The table is built once and cached in
    ''' PVDTXs under "Analisis General", and later clicks reuse the cached table.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        SplitContainerAnalisis.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel2
        Dim segmentStart As Single = DateAndTime.Timer

        Dim IdPVDT As String = "Analisis General"
        If Not PVDTXs.ContainsKey(IdPVDT) Then
            Dim analisisActual As New rtotxs
            For Each row As ds.RTOTRow In DsTOT.RTOT.Rows
                analisisActual.Normalizar(row, periodoActual, "-")
            Next
            analisisActual.LlenaTb()
            PVDTXs.Add(IdPVDT, analisisActual)
        End If

        ' The prefilter is reset, and the view is then limited to rows with fieldId31 equal to
        ' BAL.
        pv.Prefilter.Clear()

        pv.Prefilter.CriteriaString = "[fieldId31] = 'BAL'"
        pvBindingSource.DataSource = PVDTXs(IdPVDT).tb
        pv.RefreshData()
        XtraTabControl1.SelectedTabPage = XtraTabPagePV

        RichTextBox1.AppendText(vbCrLf & "Carga " & IdPVDT & ": " & CInt(Math.Round((DateAndTime.Timer - segmentStart), 1)) & " seg")
        label.Text = "Vista : " & IdPVDT

    End Sub

    Private Sub RadioGroupAnio_EditValueChanged(sender As Object, e As EventArgs) Handles RadioGroupAnio.EditValueChanged
        AjustaPrefiltroAnio()
    End Sub
    ''' <summary>
    ''' Year 0 clears the prefilter and shows all years. Any other value replaces the whole
    ''' prefilter, including the BAL filter set above; for example, 2030 gives "[fieldAnio1] =
    ''' '2030'".
    ''' </summary>
    Private Sub AjustaPrefiltroAnio()
        If RadioGroupAnio.EditValue = 0 Then
            pv.Prefilter.Clear()
        Else
            pv.Prefilter.CriteriaString = "[fieldAnio1] = '" & RadioGroupAnio.EditValue & "'"
        End If

    End Sub

    ''' <summary>
    ''' Builds three balance views into PVDTXs, each filtered from RTOT on Id3 = BAL
    ''' (case-insensitive) and an exact unit. "Balance GWh" takes GWh rows with Banda 0, "Balance MW
    ''' x bh" takes MW rows with Banda above 0, and "Balance MW medios" takes MW rows with Banda 0.
    ''' </summary>
    Private Sub ArmaVistasReportes()

        Dim IdPVDT As String = "Balance GWh"
        ' If the results are not Res. 21, an empty table is still cached under the key. That key
        ' is then never rebuilt by this method.
        If Not PVDTXs.ContainsKey(IdPVDT) Then
            Dim rtotx As New rtotxs
            If DsTOT.ResultadosR21 Then
                Dim rtotTemp = From reg In DsTOT.RTOT _
               Select reg _
               Where reg.Id3.Equals("BAL", StringComparison.CurrentCultureIgnoreCase) AndAlso reg.UNI.Equals("GWh") AndAlso reg.Banda = 0
                For Each row As ds.RTOTRow In rtotTemp
                    rtotx.Normalizar(row, periodoActual, "-")
                Next
                rtotx.LlenaTb()
            End If
            PVDTXs.Add(IdPVDT, rtotx)
        End If

        IdPVDT = "Balance MW x bh"
        If Not PVDTXs.ContainsKey(IdPVDT) Then
            Dim rtotx As New rtotxs
            If DsTOT.ResultadosR21 Then
                Dim rtotTemp = From reg In DsTOT.RTOT _
               Select reg _
               Where reg.Id3.Equals("BAL", StringComparison.CurrentCultureIgnoreCase) AndAlso reg.UNI.Equals("MW") AndAlso reg.Banda > 0
                For Each row As ds.RTOTRow In rtotTemp
                    rtotx.Normalizar(row, periodoActual, "-")
                Next
                rtotx.LlenaTb()
            End If
            PVDTXs.Add(IdPVDT, rtotx)
        End If


        IdPVDT = "Balance MW medios"
        If Not PVDTXs.ContainsKey(IdPVDT) Then
            Dim rtotx As New rtotxs
            If DsTOT.ResultadosR21 Then
                Dim rtotTemp = From reg In DsTOT.RTOT _
               Select reg _
               Where reg.Id3.Equals("BAL", StringComparison.CurrentCultureIgnoreCase) AndAlso reg.UNI.Equals("MW") AndAlso reg.Banda = 0
                For Each row As ds.RTOTRow In rtotTemp
                    rtotx.Normalizar(row, periodoActual, "-")
                Next
                rtotx.LlenaTb()
            End If
            PVDTXs.Add(IdPVDT, rtotx)
        End If

    End Sub

    ''' <summary>
    ''' Compares a base case with an alternative, each read from its own VMdb21 file. It uses fuel
    ''' and failure costs edited in a dialog that starts from fixed default costs. DsTOT is not
    ''' touched, because both files load into fresh datasets.
    ''' </summary>
    Private Sub BarButtonCargarSimulaciones_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonCargarSimulaciones.ItemClick
        Dim casobase As String = " "
        Dim alternativo As String = " "
        Dim costos As New costo(1500, 5.2, 120, 250, 300)

        Dim dialogo As New CargarSimulacionesVMdb21(config, casobase, alternativo, costos, RunAnonimo)
        dialogo.ShowDialog()
        casobase = dialogo.casobase
        alternativo = dialogo.alternativo
        ' The cost fields are converted from text with CType, so each must hold a number in the
        ' current culture's format.
        costos.Falla = CType(dialogo.TextEditCostoFalla.Text, Double)
        costos.Gas = CType(dialogo.TextEditCostoGas.Text, Double)
        costos.Carbon = CType(dialogo.TextEditCostoCarbon.Text, Double)
        costos.FuelOil = CType(dialogo.TextEditCostoFuelOil.Text, Double)
        costos.GasOil = CType(dialogo.TextEditCostoGasOil.Text, Double)

        dialogo.Close()

        If Not IO.File.Exists(casobase) Then
            MsgBox("No se encuentra " & casobase)
        End If

        If Not IO.File.Exists(alternativo) Then
            MsgBox("No se encuentra " & alternativo)
        End If

        ' Each missing file is reported separately, and the comparison runs only when both exist.
        If IO.File.Exists(casobase) And IO.File.Exists(alternativo) Then

            SplashScreenManager.ShowDefaultWaitForm()
            Try
                Dim dsCasoBase As New ds
                Dim dsAlternativo As New ds
                Dim dsAnalisis As New ds

                CargarDsTOTDeArchivo(dsCasoBase, casobase)
                CargarDsTOTDeArchivo(dsAlternativo, alternativo)

                ' The analysis reads RTOTR21 from both cases and writes into the empty dsAnalisis
                ' tables.
                Dim analisis As New analisis(dsCasoBase.RTOTR21, dsAlternativo.RTOTR21, dsAnalisis.RTOTR21, costos)
                ' The order matters: cases are compared, rows are loaded, and then three
                ' normalize-and-calculate pairs run (general, failure, thermal energy). Each pair
                ' fills dsAnalisis.IdBhR21.
                analisis.ArmaComparaCasos()

                analisis.CargaAnalisisROWs()

                analisis.normalizaANALISIS()
                analisis.CalculaPE(dsAnalisis.IdBhR21)
                analisis.normalizaFALLA()
                analisis.CalculaPEFalla(dsAnalisis.IdBhR21)
                analisis.normalizaTerEnergia()
                analisis.CalculaPEFterEnergia(dsAnalisis.IdBhR21)

                gcR21BindingSource.DataSource = dsAnalisis.RTOTR21
                ' The benefit, ENS, generation and consumption pivots all bind to the same IdBhR21
                ' table and differ only in their own field layouts.
                pvR21BindingSource.DataSource = dsAnalisis.IdBhR21
                pvBeneficiosBindingSource.DataSource = dsAnalisis.IdBhR21
                pvENSBindingSource.DataSource = dsAnalisis.IdBhR21
                pvGeneracionBindingSource.DataSource = dsAnalisis.IdBhR21
                pvConsumoBindingSource.DataSource = dsAnalisis.IdBhR21

                XtraTabControl1.SelectedTabPage = XtraTabPageBeneficios
                chBeneficio.Titles(0).Text = "Alternativa: " & alternativo
                chENS.Titles(0).Text = "Alternativa: " & alternativo
                chConsumo.Titles(0).Text = "Alternativa: " & alternativo
                chGeneracion.Titles(0).Text = "Alternativa: " & alternativo

                If (Not RunAnonimo) Then
                    AdministradorDeRibbon.HabilitarModoAnalisis()
                End If

                SplashScreenManager.CloseDefaultWaitForm()
            Catch ex As Exception
                SplashScreenManager.CloseDefaultWaitForm()
                MsgBox("Cargar simulaciones: " & ex.Message, MsgBoxStyle.Critical)
            End Try

        End If

    End Sub

    Private Sub BarButtonMarcarComoBase_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonMarcarComoBase.ItemClick
        DsTOT.HacerBase()

    End Sub


    Private Sub BarButtonItemDebug1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemDebug1.ItemClick

    End Sub


    Private Sub BarButtonItemCopiarGrillaAlPortapapeles_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemCopiarGrillaAlPortapapeles.ItemClick
        AdministradorDeGrillas.CopiarTodaGrillaActualAlPortapapeles()
    End Sub

    Private Sub BarButtonItemAumentarDecimales_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemAumentarDecimales.ItemClick
        AdministradorDeGrillas.AumentarDecimales()
    End Sub

    Private Sub BarButtonItemDisminuirDecimales_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemDisminuirDecimales.ItemClick
        AdministradorDeGrillas.DisminuirDecimales()
    End Sub


    ''' <summary>
    ''' Checking the item fixes and locks case 1. Unchecking it clears the editor to "", which the
    ''' run handler treats as case 1 until a number is entered.
    ''' </summary>
    Private Sub BarCheckItemCasoBase_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItemCasoBase.CheckedChanged
        If BarCheckItemCasoBase.Checked Then
            BarEditCaso.EditValue = 1
            BarEditCaso.Enabled = False
        Else
            BarEditCaso.EditValue = ""
            BarEditCaso.Enabled = True
        End If

    End Sub

End Class
