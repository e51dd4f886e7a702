''' <summary>
''' The run and read path of the program on the engine stand-in (libdllmargo.so beside the test
''' assembly, mapped by CyveNia.exe.config).
''' </summary>
Public Class EngineRunTests

    ''' <summary>
    ''' J9 then J12 (database mode): the sample case imported and exported to the run folder, the
    ''' engine run there as the run button runs it, and the results read back as after the run:
    ''' more than 500 RTOT rows, the balance table and the thermal and hydro PE reports.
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
                    Dim resultado(0) As Double
                    Call New callmargo().LlamarMARGO(1, 0, resultado)
                    Assert.Equal(0.0, resultado(0))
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
End Class
