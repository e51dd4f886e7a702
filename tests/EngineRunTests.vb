''' <summary>
''' The run and read path of the program on the engine stand-in (libdllmargo.so beside the test
''' assembly, mapped by CyveNia.exe.config).
''' </summary>
Public Class EngineRunTests

    ''' <summary>
    ''' Database mode: the sample case imported and exported to the run folder, the
    ''' engine run there as the run button runs it, and the results read back as after the run:
    ''' RTOT rows, the balance table and the thermal and hydro PE reports.
    ''' </summary>
    <Fact>
    Public Sub RunOnTheSampleCaseGivesResultsTheProgramReads()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    Dim aa As New AdministradorArchivos(f)
                    Dim caso As New ds
                    aa.LeeDatosDesdeCarpeta(caso, Muestras)
                    aa.ExportaDatos(caso, config.corridaDir)

                    My.Computer.FileSystem.CurrentDirectory = config.corridaDir
                    Assert.Equal(0, AdministradorArchivos.VaciarDirectorio(config.corridaDir & "/report"))
                    Dim estado(0) As Double
                    Call New callmargo().LlamarMARGO(1, 0, estado)
                    Assert.Equal(0.0, estado(0))
                    Assert.Contains("MARGO", f.RichTextBox1.Text)

                    Dim d As New ds
                    aa.LeeDatosDesdeCarpeta(d, config.corridaDir)
                    Assert.Equal(32, d.DATOS.Count)
                    Dim rep As New Reportes(d.RTOT_REP)
                    Dim per As Periodo = Nothing
                    Dim la As New LeeArchivos(config.corridaDir)
                    la.LeeSINI(per, d)
                    la.leearchivo(d)
                    Assert.True(d.TieneResultados())

                    rep.Bal.LlenaBalances(d)
                    rep.Bal.LlenaTabla()
                    Assert.Contains(rep.Bal.Tabla, Function(r) r.Tipo = "HID" AndAlso r.SE10 > 0)
                    rep.Ter.LlenaTermicos(d)
                    rep.Ter.LlenaTablaPE(per, 15, 85)
                    rep.Hid.LlenaHidros(d)
                    rep.Hid.LlenaTablaPE(per, 15, 85)
                    Assert.Contains(d.RTOT_REP, Function(r) r.Id3 = "TER" AndAlso r.PE = 85 AndAlso r.SE10 > 0)
                    Assert.Contains(d.RTOT_REP, Function(r) r.Id3 = "HID" AndAlso r.PE = 85 AndAlso r.SE10 > 0)
                    Assert.True(IO.File.Exists("logs/log.log"))
                End Sub)
    End Sub

    ''' <summary>
    ''' A run with an input file missing gives a non-zero status (the program then loads nothing)
    ''' and says why in logs/log.log.
    ''' </summary>
    <Fact>
    Public Sub MissingInputGivesNonZeroStatusAndALoggedReason()
        Aislado(Sub(corrida)
                    For Each archivo In IO.Directory.GetFiles(Muestras)
                        If IO.Path.GetFileName(archivo) <> "bandas" Then IO.File.Copy(archivo, IO.Path.Combine(corrida, IO.Path.GetFileName(archivo)))
                    Next
                    My.Computer.FileSystem.CurrentDirectory = corrida
                    Dim estado(0) As Double
                    Call New callmargo().LlamarMARGO(1, 0, estado)
                    Assert.NotEqual(0.0, estado(0))
                    Assert.Contains("bandas", IO.File.ReadAllText("logs/log.log"))
                End Sub)
    End Sub

    ''' <summary>
    ''' "Correr GenDM" in the case folder, then "Leer GENDM": the grid shows every row
    ''' of report/gendm.csv, and "GWh DM" and "MW DM" show the rows of their own unit.
    ''' </summary>
    <Fact>
    Public Sub DemandViewsHoldTheRowsOfTheirUnit()
        Aislado(Sub(corrida)
                    Dim caso = IO.Path.Combine(corrida, "caso")
                    IO.Directory.CreateDirectory(caso)
                    For Each archivo In IO.Directory.GetFiles(Muestras)
                        IO.File.Copy(archivo, IO.Path.Combine(caso, IO.Path.GetFileName(archivo)))
                    Next
                    ' With no configvmargo.xml the program starts in the current folder as its case folder.
                    Environment.CurrentDirectory = caso
                    Dim f = FormIniciado()
                    f.BarButtonRunGenDM.PerformClick()
                    f.BarButtonLeeGenDM.PerformClick()
                    Assert.Equal(IO.File.ReadAllLines(IO.Path.Combine(caso, "report", "gendm.csv")).Length, DirectCast(f.gc1BindingSource.DataSource, ds.RTOTDataTable).Count)
                    Assert.Contains("Carga tot", f.RichTextBox1.Text)
                    For Each vista In {(f.BarButtonGWhDM, "GWh"), (f.BarButtonMWDM, "MW")}
                        vista.Item1.PerformClick()
                        Dim tb = DirectCast(f.pvBindingSource.DataSource, ds.IdBHDataTable)
                        Assert.NotEmpty(tb)
                        Assert.All(tb, Sub(r) Assert.Equal(vista.Item2, r.UNI))
                    Next
                End Sub)
    End Sub

    ''' <summary>
    ''' "Correr MARGO" on an opened base without results loads the results and turns on the
    ''' result groups, whose items show them, again after a second run.
    ''' </summary>
    <Fact>
    Public Sub RunButtonEnablesTheResultGroups()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    AbrirBaseSinResultados(f)
                    Assert.False(f.RibbonPageGroupResultados.Enabled)
                    f.BarButtonRunMARGOALL.PerformClick()
                    Assert.True(f.RibbonPageGroupResultados.Enabled)
                    Assert.True(f.RibbonPageGroupResultadosR21.Enabled)
                    f.BarButtonVerResultados.PerformClick()
                    Assert.NotEmpty(DirectCast(f.gc1BindingSource.DataSource, ds.RTOTDataTable))
                    ' The thermal PE report of a second run is made from that run.
                    f.BarButtonDatosTermicosPE.PerformClick()
                    Dim filas = DirectCast(f.gc1BindingSource.DataSource, ds.RTOT_REPDataTable).Count
                    Assert.NotEqual(0, filas)
                    f.BarButtonRunMARGOALL.PerformClick()
                    f.BarButtonDatosTermicosPE.PerformClick()
                    Assert.Equal(filas, DirectCast(f.gc1BindingSource.DataSource, ds.RTOT_REPDataTable).Count)
                End Sub)
    End Sub
End Class
