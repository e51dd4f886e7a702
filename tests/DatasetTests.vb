''' <summary>
''' Tests of the dataset's saved-base round trip and its week-to-month conversion. The first two
''' build a ds in memory, write it with BaseR21.Guardar into a folder from CarpetaTemp, and reopen
''' it with CargarBase, the same open the form uses; each deletes the folder in a Finally, so a
''' failed assertion leaves no files behind. The third converts two RTOT rows with the sem_mes
''' coefficients read from the templates folder and checks the monthly sums and means.
''' </summary>
Public Class DatasetTests

    ''' <summary>
    ''' A base with results, marked as base and written by BaseR21.Guardar
    ''' (gzip of WriteXml), opens again through the form's CargarDsTOTDeArchivo with constraints on,
    ''' and the open's next step finds its period.
    ''' </summary>
    <Fact>
    Public Sub BaseWrittenByTheProgramOpensAgainWithConstraintsOn()
        Dim d As New ds
        Dim dato = d.DATOS.NewDATOSRow()
        dato.nombre = "pmargo"
        dato.archivo = "ANIO_DESDE 2017" & vbLf & "ESCENARIOS 5"
        d.DATOS.AddDATOSRow(dato)
        Dim per = d.PERIODO.NewPERIODORow()
        per.Anio_desde = "2017" : per.Se_desde = "1" : per.Anio_hasta = "2018" : per.Se_hasta = "52" : per.nzz = 5
        d.PERIODO.AddPERIODORow(per)
        For z = 1 To 5
            For k = 1 To 3
                ' Three plants over five scenarios give 15 RTOT rows, and the value k + z makes
                ' rows tell apart: T3 in scenario 5 carries 3 + 5 = 8, read back as SE52.
                Fila(d.RTOT, z, "TER", "T" & k, "G CC", "ENERGIA", "GWh", k + z)
            Next
        Next
        Dim r21 = d.RTOTR21.NewRTOTR21Row()
        r21.BTipo = "GEN" : r21.Caso = 1 : r21.Anio = 2017 : r21.Izz = 3 : r21.Tipo = "TER" : r21.Id1 = "T1" : r21.Id2 = "G CC"
        r21.Id3 = "R21" : r21.VAR = "ENERGIA" : r21.UNI = "GWh" : r21.RCAL = "-" : r21.Banda = 0 : r21.M12 = 7.5F : r21.PE = -1
        d.RTOTR21.AddRTOTR21Row(r21)
        ' Marked before saving, so the mark is in what Guardar writes; the GuardadaComoBase and
        ' CasoBase checks on the reopened base depend on it.
        d.HacerBase()

        Dim carpeta = CarpetaTemp()
        Try
            Dim archivo = IO.Path.Combine(carpeta, "C1.VMdb21")
            Call New BaseR21(archivo, d).Guardar()
            Dim leida As New ds
            CargarBase(leida, archivo)

            Assert.True(leida.EnforceConstraints)
            Assert.Equal(15, leida.RTOT.Count)
            Assert.True(leida.TieneResultados())
            Assert.True(leida.GuardadaComoBase())
            Assert.Equal(1, leida.CasoBase)
            Assert.Equal(dato.archivo, leida.DATOS.FindBynombre("pmargo").archivo)
            Dim fila = leida.RTOT.Single(Function(r) r.Id1 = "T3" AndAlso r.Izz = 5)
            Assert.Equal(8.0F, fila.SE52)
            Assert.Equal(-1S, fila.PE)
            Assert.Equal(7.5F, leida.RTOTR21.FindByCasoAnioIzzTipoId1Id2Id3VARUNIBanda(1, 2017, 3, "TER", "T1", "G CC", "R21", "ENERGIA", "GWh", 0).M12)

            Dim periodo As Periodo = Nothing
            ' The period is taken from the reopened data, whose PERIODO runs to 2018 week 52: that
            ' week is valid, and 2019 week 1 is not.
            Call New LeeArchivos(carpeta).LeeSINIdesdeVMdb(periodo, leida)
            Assert.True(periodo.Valido(2018, 52))
            Assert.False(periodo.Valido(2019, 1))
        Finally
            IO.Directory.Delete(carpeta, True)
        End Try
    End Sub

    ''' <summary>
    ''' The open turns constraints back on after reading: a base whose RTOTR21 repeats a key is
    ''' refused (the form shows the error) rather than loaded.
    ''' </summary>
    <Fact>
    Public Sub BaseWithARepeatedR21KeyIsRefusedOnOpen()
        Dim d As New ds
        ' With constraints on, adding the second row with the same key would throw here, before
        ' anything is saved.
        d.EnforceConstraints = False
        For i = 1 To 2
            Dim r = d.RTOTR21.NewRTOTR21Row()
            r.Caso = 1 : r.Anio = 2017 : r.Izz = 1 : r.Tipo = "FAL" : r.Id1 = "FAL" : r.Id2 = "-" : r.Id3 = "R21"
            r.VAR = "ENERGIA" : r.UNI = "GWh" : r.Banda = 0
            d.RTOTR21.AddRTOTR21Row(r)
        Next
        Dim carpeta = CarpetaTemp()
        Try
            Dim archivo = IO.Path.Combine(carpeta, "doble.VMdb21")
            Call New BaseR21(archivo, d).Guardar()
            ' The error comes from the open, which turns constraints back on after reading the two
            ' identical keys.
            Assert.Throws(Of ConstraintException)(Sub() CargarBase(New ds, archivo))
        Finally
            IO.Directory.Delete(carpeta, True)
        End Try
    End Sub

    ''' <summary>
    ''' RTOTtoRTOTr21 spreads weeks over months with the sem_mes.txt coefficients the program
    ''' reads (AdministradorArchivos.semmes); GWh months are sums, MW months means.
    ''' </summary>
    <Fact>
    Public Sub WeeksBecomeMonthsWithTheSemMesCoefficients()
        Dim semanas As New AdministradorArchivos.semmes(XPlantillas)
        Dim d As New ds
        Fila(d.RTOT, 1, "HID", "HIDA01", "A01", "ENERGIA", "GWh", 1)
        Fila(d.RTOT, 1, "HID", "HIDA01", "A01", "POT", "MW", 100)
        ' The RTOTR21 rows made here carry Id3 "-", which is part of the key the lookups below
        ' use.
        d.RTOTtoRTOTr21(d.RTOT, d.RTOTR21, semanas)

        Assert.Equal(2, d.RTOTR21.Count)
        Dim gwh = d.RTOTR21.FindByCasoAnioIzzTipoId1Id2Id3VARUNIBanda(1, 2017, 1, "HID", "HIDA01", "A01", "-", "ENERGIA", "GWh", 0)
        Assert.Equal(4.428571, gwh.M01, 4)
        Assert.Equal(4.0, gwh.M02, 4)
        Dim total As Double = 0
        For m = 1 To 12
            total += CSng(gwh(FuncionesGenerales.NombreMes(m)))
        Next
        ' Each week holds 1 GWh, so the twelve monthly sums must add back to the 52 weeks.
        Assert.Equal(52.0, total, 3)
        Dim mw = d.RTOTR21.FindByCasoAnioIzzTipoId1Id2Id3VARUNIBanda(1, 2017, 1, "HID", "HIDA01", "A01", "-", "POT", "MW", 0)
        For m = 1 To 12
            ' MW months are means, so a constant 100 MW stays 100 in every month.
            Assert.Equal(100.0, CSng(mw(FuncionesGenerales.NombreMes(m))), 3)
        Next
    End Sub
End Class
