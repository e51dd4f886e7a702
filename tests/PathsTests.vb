''' <summary>
''' The program's own readers find what its writers put in a run folder and a case folder.
''' </summary>
Public Class PathsTests

    ''' <summary>
    ''' The case folder the user picks (ActualizaCurdir) is written to configvmargo.xml
    ''' beside the program, and the next start (LeeConfigXML, CargaPARAM) comes back to it; "Lee
    ''' GenDM" follows report/gendm.csv in that folder.
    ''' </summary>
    <Fact>
    Public Sub ChosenCaseFolderIsKeptInTheConfigFile()
        Aislado(Sub(corrida)
                    Dim caso = IO.Path.Combine(corrida, "caso")
                    IO.Directory.CreateDirectory(IO.Path.Combine(caso, "report"))
                    IO.File.WriteAllText(IO.Path.Combine(caso, "report", "gendm.csv"), "")
                    Dim c1 As New config(New ds().PARAM)
                    c1.LeeConfigXML()
                    c1.CargaPARAM()
                    c1.ActualizaCurdir(caso)
                    Assert.True(FormPorDefecto().BarButtonLeeGenDM.Enabled)

                    Environment.CurrentDirectory = corrida
                    Dim c2 As New config(New ds().PARAM)
                    c2.LeeConfigXML()
                    c2.CargaPARAM()
                    Assert.Equal(caso, c2.curDir)
                    Assert.Equal(caso, Environment.CurrentDirectory)
                    Assert.Equal(c2.appDir & "/xPlantillas/", c2.xPlanDir)
                End Sub)
    End Sub

    ''' <summary>
    ''' The sample case imported (LeeDatosDesdeCarpeta, ArchivosMargo filter) and exported to
    ''' the run folder (ExportaDatos) comes back whole from it; files not in the list or with an
    ''' extension stay out.
    ''' </summary>
    <Fact>
    Public Sub ExportedInputFilesComeBackFromTheRunFolder()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    Dim aa As New AdministradorArchivos(f)
                    Dim caso As ds = Nothing
                    aa.LeeDatosDesdeCarpeta(caso, Muestras)
                    Assert.Equal(32, caso.DATOS.Count)
                    aa.ExportaDatos(caso, config.corridaDir)
                    IO.File.WriteAllText(IO.Path.Combine(corrida, "notas"), "x")
                    IO.File.WriteAllText(IO.Path.Combine(corrida, "pmargo.txt"), "x")

                    Dim leido As New ds
                    aa.LeeDatosDesdeCarpeta(leido, config.corridaDir)
                    Assert.Equal(32, leido.DATOS.Count)
                    For Each r In caso.DATOS
                        Assert.Equal(r.archivo, leido.DATOS.FindBynombre(r.nombre).archivo)
                    Next
                    Assert.Null(leido.DATOS.FindBynombre("notas"))
                    Assert.True(Libre(IO.Path.Combine(corrida, "notas")))
                    Assert.True(Libre(IO.Path.Combine(corrida, "pmargo")))
                End Sub)
    End Sub

    Private Shared Function LineaRtot(ByVal izz As Integer, ByVal tipo As String, ByVal id1 As String, ByVal var As String, ByVal uni As String, ByVal valor As String) As String
        Return "1;2017;" & izz & ";" & tipo & ";" & id1 & ";-;-;" & var & ";" & uni & ";-;0;" & String.Join(";", Enumerable.Repeat(valor, 52)) & ";-1"
    End Function

    ''' <summary>
    ''' LeeSINI and leearchivo read report/C001_sini.csv and report/C001_2017rtot.csv under
    ''' their path: period, scenarios (also in the form's scenario list), plants, and the rows, with
    ''' scenario 0 left out and each GWh row given its MW twin; the file is closed after the read.
    ''' </summary>
    <Fact>
    Public Sub ResultFilesAreReadUnderTheCasePath()
        Aislado(Sub(corrida)
                    Dim caso = IO.Path.Combine(corrida, "caso")
                    Dim report = IO.Path.Combine(caso, "report")
                    IO.Directory.CreateDirectory(report)
                    IO.File.WriteAllText(IO.Path.Combine(report, "C001_sini.csv"), "1" & vbLf & "2017  1 2017 52  1 5" & vbLf & "35" & vbLf & "133" & vbLf & "HIDA01;HIDB02;X" & vbLf)
                    IO.File.WriteAllText(IO.Path.Combine(report, "C001_2017rtot.csv"), String.Join(vbLf,
                        "CASO;ANIO;IZZ;...", LineaRtot(1, "HID", "HIDA01", "ENERGIA", "GWh", "16.8"),
                        LineaRtot(0, "HID", "HIDA01", "ENERGIA", "GWh", "99"), LineaRtot(2, "MER", "MER", "PN", "$/MWh", "60.5")) & vbLf)

                    Dim d As New ds
                    Dim per As Periodo = Nothing
                    Dim la As New LeeArchivos(caso)
                    la.LeeSINI(per, d)
                    la.leearchivo(d)

                    Assert.Equal("2017", d.SINI.FindByCaso("1").Anio_desde)
                    Assert.Equal(5, d.PERIODO(0).nzz)
                    Assert.Equal({"HIDA01", "HIDB02"}, d.VSL.Select(Function(r) r.ASL))
                    Assert.True(per.Valido(2017, 52))
                    Assert.Equal(5, FormPorDefecto().RepositoryItemComboBoxIZZ.Items.Count)
                    Assert.Equal(3, d.RTOT.Count)
                    Assert.Equal(100.0F, d.RTOT.Single(Function(r) r.VAR = "POT").SE01, 3)
                    Assert.Equal("MW", d.RTOT.Single(Function(r) r.VAR = "POT").UNI)
                    Assert.Equal("GEN", d.RTOT.Single(Function(r) r.VAR = "POT").BTipo)
                    Assert.Equal("---", d.RTOT.Single(Function(r) r.Tipo = "MER").BTipo)
                    Assert.Equal(60.5F, d.RTOT.Single(Function(r) r.Tipo = "MER").SE52)
                    Assert.True(Libre(IO.Path.Combine(report, "C001_2017rtot.csv")))
                    ' A line that is not a result row is reported, and the year's file is closed all the same.
                    IO.File.AppendAllText(IO.Path.Combine(report, "C001_2017rtot.csv"), "1;2017;x" & vbLf)
                    Using Responder("OK")
                        la.leearchivo(New ds)
                    End Using
                    Assert.True(Libre(IO.Path.Combine(report, "C001_2017rtot.csv")))

                    ' report/sini.csv (Recargar): the plant list line fills VSL as in C001_sini.csv.
                    IO.File.Copy(IO.Path.Combine(report, "C001_sini.csv"), IO.Path.Combine(report, "sini.csv"))
                    Dim d2 As New ds
                    Call New LeeArchivos(caso).Recargar(caso, New Periodo(2017, 1, 2017, 52), d2)
                    Assert.Equal({"HIDA01", "HIDB02", "X"}, d2.VSL.Select(Function(r) r.ASL))
                End Sub)
    End Sub

    ''' <summary>
    ''' report/gendm.csv (and GENTH.csv, read the same way): a line with too few fields is left
    ''' out and the line before it kept; the file is closed after the read.
    ''' </summary>
    <Fact>
    Public Sub DemandFileKeepsTheLinesBeforeABadOne()
        Dim caso = CarpetaTemp()
        Dim report = IO.Path.Combine(caso, "report")
        IO.Directory.CreateDirectory(report)
        For Each archivo In {"gendm.csv", "GENTH.csv"}
            IO.File.WriteAllText(IO.Path.Combine(report, archivo), LineaRtot(1, "DEM", "TOT", "ENERGIA", "GWh", "5") & vbLf & "1;2017;2;DEM" & vbLf)
        Next
        Dim la As New LeeArchivos(caso)
        Dim demanda As New ds.RTOTDataTable, generacion As New ds.RTOTDataTable
        la.leeGENDM(demanda)
        la.leeGENTH(generacion)
        Assert.Equal(5.0F, demanda.Single().SE01)
        Assert.Equal(5.0F, generacion.Single().SE52)
        Assert.True(Libre(IO.Path.Combine(report, "gendm.csv")))
        Assert.True(Libre(IO.Path.Combine(report, "GENTH.csv")))
        IO.Directory.Delete(caso, True)
    End Sub
End Class
