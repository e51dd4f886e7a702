''' <summary>
''' The main form under Xvfb, started as the program starts it.
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' Show runs Load (engine callback, config, case folder, percentiles; anonymous mode without
    ''' a Pelvavan domain), and a click on a ribbon item that needs no file runs its handler.
    ''' </summary>
    <Fact>
    Public Sub StartedFormLoadsAndARibbonClickRunsItsHandler()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    Assert.NotNull(f.config)
                    Assert.Equal(Environment.CurrentDirectory, f.config.curDir)
                    Assert.Equal(15, CInt(f.BarPE1.EditValue))
                    Assert.True(f.RibbonPageMargoR21.Visible)
                    Assert.False(f.XtraTabPageAnalisisR21.PageVisible)

                    f.XtraTabControl1.SelectedTabPage = f.XtraTabPageConsola
                    f.BarButtonVerResultados.PerformClick()
                    Assert.Same(f.XtraTabPageGV, f.XtraTabControl1.SelectedTabPage)
                    Assert.IsType(Of ds.RTOTDataTable)(f.gc1BindingSource.DataSource)
                End Sub)
    End Sub

    ''' <summary>
    ''' The mode selector shows the pages of the chosen mode.
    ''' </summary>
    <Fact>
    Public Sub ModeSelectorShowsThePagesOfTheMode()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.BarEditItemModos.EditValue = "analisis"
                    Assert.True(f.RibbonPageAnalisis.Visible)
                    Assert.False(f.RibbonPageResultados.Visible)
                    Assert.Same(f.RibbonPageAnalisis, f.Ribbon.SelectedPage)
                    f.BarEditItemModos.EditValue = "simulacion"
                    Assert.True(f.RibbonPageResultados.Visible)
                    Assert.False(f.RibbonPageAnalisis.Visible)
                End Sub)
    End Sub

    ''' <summary>
    ''' The run buttons and result groups start off and follow AdministradorDeRibbon, which the open,
    ''' import and run handlers call.
    ''' </summary>
    <Fact>
    Public Sub RunAndResultItemsFollowAdministradorDeRibbon()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    Dim correr As DevExpress.XtraBars.BarItem() = {f.BarButtonRunMARGOALL, f.BarButtonRunMARGOallIZZ, f.BarButtonCorreMargoR21, f.BarButtonGuardaR21, f.BarButtonExportarDatosCorrida, f.BarEditItemTermica1}
                    Assert.All(correr, Sub(b) Assert.False(b.Enabled))
                    Assert.False(f.RibbonPageGroupResultados.Enabled)
                    Assert.False(f.RibbonPageGroupAnalisis.Visible)

                    AdministradorDeRibbon.HabilitarCorrer()
                    AdministradorDeRibbon.HabilitarResultados()
                    Assert.All(correr, Sub(b) Assert.True(b.Enabled))
                    Assert.True(f.RibbonPageGroupResultados.Enabled)
                    Assert.True(f.RibbonPageGroupAnalisis.Visible)

                    AdministradorDeRibbon.DeshabilitarCorrer()
                    Assert.All(correr, Sub(b) Assert.False(b.Enabled))
                End Sub)
    End Sub

    ''' <summary>
    ''' "Cerrar VMdb" with no base open (so no reports) unbinds the grid, with no error.
    ''' </summary>
    <Fact>
    Public Sub CloseWithNoBaseOpenUnbindsTheGrid()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.BarButtonVerResultados.PerformClick()
                    f.BarButtonCerrarVMdb.PerformClick()
                    Assert.Null(f.gc1BindingSource.DataSource)
                End Sub)
    End Sub

    ''' <summary>
    ''' Anonymous mode: after the base case, a base that is not case 1 opens as case 2, the
    ''' case the Res. 21 run then takes.
    ''' </summary>
    <Fact>
    Public Sub BaseOpenedAfterTheBaseCaseKeepsCaseTwo()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    f.BarButtonItemAbrirCasoBase.PerformClick()
                    Assert.True(f.BarCheckItemCasoBase.Checked)
                    AbrirBaseSinResultados(f)
                    Assert.Equal(2, CInt(f.BarEditCaso.EditValue))
                End Sub)
    End Sub

    ''' <summary>
    ''' Balance PE and the PE report with no base open (no reports yet, no rows), then "Cerrar
    ''' VMdb" and "Calcular PE": the reports are made again, empty, with no error. The balance views
    ''' and "Leer resultados" with no results say so.
    ''' </summary>
    <Fact>
    Public Sub PercentileReportsRunWithNoBaseAndAfterClosing()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    Using Responder("OK", "OK", "OK", "OK")
                        f.BarButtonBalance.PerformClick()
                        f.BarButtonBalanceMW0.PerformClick()
                        f.BarButtonBalance14.PerformClick()
                        f.BarButtonRTOT.PerformClick()
                    End Using
                    f.BarButtonVerPE.PerformClick()
                    Assert.Same(f.XtraTabPagePV, f.XtraTabControl1.SelectedTabPage)
                    f.BarButtonBalancePE.PerformClick()
                    Assert.Empty(DirectCast(f.gc1BindingSource.DataSource, ds.RTOT_REPDataTable))
                    f.BarButtonCerrarVMdb.PerformClick()
                    f.BarButtonCalculaPE.PerformClick()
                    Assert.Empty(DirectCast(f.gc1BindingSource.DataSource, ds.RTOT_REPDataTable))
                End Sub)
    End Sub

    ''' <summary>
    ''' On the base case, the PE reports go into the base's own report table, which
    ''' "Guardar VMdbPE" writes; "Generar reporte R21" leaves its Res. 21 results as they are. A base
    ''' opened next, with no results, shows none of the first base's reports or views.
    ''' </summary>
    <Fact>
    Public Sub PercentileReportsBelongToTheOpenBase()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    f.BarButtonItemAbrirCasoBase.PerformClick()
                    f.BarButtonCalculaPE.PerformClick()
                    Dim reporte = DirectCast(f.gc1BindingSource.DataSource, ds.RTOT_REPDataTable)
                    Assert.NotEmpty(reporte)
                    Dim archivo = IO.Path.Combine(corrida, "c1.VMdbPE")
                    Using Responder(archivo)
                        f.BarButtonGuardarVMdbPE.PerformClick()
                    End Using
                    Dim leida As New ds
                    CargarBase(leida, archivo)
                    Assert.Equal(reporte.Count, leida.RTOT_REP.Count)

                    Dim r21 = leida.RTOTR21.Count
                    Using Responder("Yes")
                        f.BarButtonGeneraReporteR21.PerformClick()
                    End Using
                    f.BarButtonVerResultados.PerformClick()
                    Assert.Equal(r21, DirectCast(f.gc1BindingSource.DataSource, ds.RTOTDataTable).Count)

                    f.BarButtonDatosTermicosPE.PerformClick()
                    Assert.NotEmpty(DirectCast(f.gc1BindingSource.DataSource, ds.RTOT_REPDataTable))
                    AbrirBaseSinResultados(f)
                    f.BarButtonDatosTermicosPE.PerformClick()
                    Assert.Empty(DirectCast(f.gc1BindingSource.DataSource, ds.RTOT_REPDataTable))
                    f.BarButtonBalance.PerformClick()
                    Assert.Empty(DirectCast(f.pvBindingSource.DataSource, DataTable).Rows)
                End Sub)
    End Sub

    ''' <summary>
    ''' The pmargo editor: with no base open it says so; after "Importar datos corrida" (no Res. 21
    ''' base open) Guardar TXT saves an edit to DATOS with no message; with a base open it shows
    ''' pmargo once, however often it is opened, and saves an edit to pmargo.
    ''' </summary>
    <Fact>
    Public Sub ParameterEditorShowsPmargoOnce()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    Using Responder("OK")
                        f.BarButtonItem6.PerformClick()
                    End Using
                    Using Responder(Muestras)
                        f.BarButtonImportarDatosCorrida.PerformClick()
                    End Using
                    f.BarButtonItem6.PerformClick()
                    f.RichEditControl1.Document.AppendText("* importado")
                    f.BarButtonSaveTXT.PerformClick()
                    Assert.Equal("", f.RichEditControl1.Text)
                    Assert.EndsWith("* importado", Campo(Of ds)(f, "DsTOT").DATOS.FindBynombre("pmargo").archivo)
                    AbrirBaseSinResultados(f)
                    f.BarButtonItem6.PerformClick()
                    f.BarButtonItem6.PerformClick()
                    Dim primera = IO.File.ReadAllLines(IO.Path.Combine(Muestras, "pmargo"))(0)
                    Assert.Equal(2, f.RichEditControl1.Text.Split({primera}, StringSplitOptions.None).Length)
                    ' An edit saved with Guardar TXT goes to pmargo (the base's folder is gone, so
                    ' saving the base is reported).
                    f.RichEditControl1.Document.AppendText("* editado")
                    Using Responder("OK")
                        f.BarButtonSaveTXT.PerformClick()
                    End Using
                    Dim datos = Campo(Of ds)(f, "DsTOT").DATOS
                    Assert.EndsWith("* editado", datos.FindBynombre("pmargo").archivo)
                End Sub)
    End Sub

    ''' <summary>
    ''' "Abrir VMdb21", Yes to saving under another name, and the same file picked: the base
    ''' opens and its file stays.
    ''' </summary>
    <Fact>
    Public Sub SavingTheBaseUnderItsOwnNameKeepsIt()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    Dim carpeta = CarpetaTemp()
                    Dim archivo = BaseSinResultados(f, carpeta)
                    Using Responder(archivo, "Yes", archivo, "OK")
                        f.BarAbrirVMdb21.PerformClick()
                    End Using
                    Assert.True(IO.File.Exists(archivo))
                    Assert.Equal(archivo, f.BarStaticVMdb.Caption)
                    IO.Directory.Delete(carpeta, True)
                End Sub)
    End Sub

    ''' <summary>
    ''' A file that is not a saved base, opened as a PE base or as the comparison's alternative
    ''' (anonymous mode), is reported and leaves nothing behind.
    ''' </summary>
    <Fact>
    Public Sub CorruptFilesAreReportedOnOpen()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    Dim roto = IO.Path.Combine(corrida, "roto.VMdbPE")
                    IO.File.WriteAllText(roto, "no es gzip")
                    Using Responder(roto, "OK")
                        f.BarButtonAbrirVMdbPE.PerformClick()
                    End Using
                    Assert.False(f.RibbonPageGroupAnalisis.Visible)

                    Dim alternativa = IO.Path.Combine(corrida, "roto.VMdb21")
                    IO.File.Copy(roto, alternativa)
                    Using Responder("Alternativa", alternativa, "Aceptar", "OK")
                        f.BarButtonCargarSimulaciones.PerformClick()
                    End Using
                    Assert.NotSame(f.XtraTabPageBeneficios, f.XtraTabControl1.SelectedTabPage)
                End Sub)
    End Sub

    ''' <summary>
    ''' A base saved to a folder that refuses the file is reported, and the results stay
    ''' loaded.
    ''' </summary>
    <Fact>
    Public Sub SavingWhereTheFileIsRefusedKeepsTheResults()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    f.BarButtonItemAbrirCasoBase.PerformClick()
                    f.BarButtonVerResultados.PerformClick()
                    Dim filas = DirectCast(f.gc1BindingSource.DataSource, ds.RTOTDataTable).Count
                    Using Responder("/proc/cyvenia.VMdb", "OK")
                        f.BarButtonGuardarVMdb.PerformClick()
                    End Using
                    Using Responder("/proc/cyvenia.VMdbPE", "OK")
                        f.BarButtonGuardarVMdbPE.PerformClick()
                    End Using
                    f.BarButtonVerResultados.PerformClick()
                    Assert.Equal(filas, DirectCast(f.gc1BindingSource.DataSource, ds.RTOTDataTable).Count)
                End Sub)
    End Sub

    ''' <summary>
    ''' A Res. 21 run whose base can no longer be saved (its folder is gone) is reported, and the
    ''' results are read from the case folder again afterwards.
    ''' </summary>
    <Fact>
    Public Sub FailedResolution21RunKeepsTheCaseFolder()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    f.BarButtonItemAbrirCasoBase.PerformClick()
                    AbrirBaseSinResultados(f)
                    ' The form reads sem_mes.txt beside the program at start, here the test runner's folder.
                    Dim archivos = Campo(Of AdministradorArchivos)(f, "AdministradorArchivos")
                    archivos.SEMEs = New AdministradorArchivos.semmes(XPlantillas)
                    Dim lector = Campo(Of LeeArchivos)(f, "LeeArchivos")
                    Dim carpeta = lector.path
                    Using Responder("OK")
                        f.BarButtonCorreMargoR21.PerformClick()
                    End Using
                    Assert.Equal(carpeta, lector.path)
                End Sub)
    End Sub

    ''' <summary>
    ''' Internal mode ("5 izz"): accepting the comparison dialog without picking a base keeps the
    ''' base case the form passed, in the templates folder.
    ''' </summary>
    <Fact>
    Public Sub ComparisonDialogKeepsThePassedBaseCase()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    Dim dialogo As New CargarSimulacionesVMdb21(f.config, "C1-5izz.VMdb21", " ", New costo(1500, 5.2, 120, 250, 300), False)
                    dialogo.Show()
                    dialogo.SimpleButton3.PerformClick()
                    Assert.Equal(XPlantillas & "C1-5izz.VMdb21", dialogo.casobase)
                End Sub)
    End Sub
End Class
