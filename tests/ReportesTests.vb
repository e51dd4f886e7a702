Public Class ReportesTests
    Private ReadOnly anio2017 As New Periodo(2017, 1, 2017, 52)

    Private Shared Function Pe(ByVal t As ds.RTOT_REPDataTable, ByVal id3 As String, ByVal tipo As String, ByVal id1 As String, ByVal var As String, ByVal pe_ As Short) As ds.RTOT_REPRow
        Return t.Single(Function(r) r.Id3 = id3 AndAlso r.Tipo = tipo AndAlso r.Id1 = id1 AndAlso r.VAR = var AndAlso r.PE = pe_)
    End Function

    ''' <summary>
    ''' Bal.LlenaBalances and LlenaTabla sum the plants of each type per scenario into BAL
    ''' rows; demand only from its TOT row; no scenario 0, no "---" types, no other variables.
    ''' </summary>
    <Fact>
    Public Sub BalancesSumEachTypePerScenario()
        Dim d = CasoChico()
        Dim rep As New Reportes(d.RTOT_REP)
        rep.Bal.LlenaBalances(d)
        rep.Bal.LlenaTabla()

        Assert.Equal(15, rep.Bal.Tabla.Count)
        Assert.All(rep.Bal.Tabla, Sub(r)
                                      Assert.Equal("BAL", r.Id3)
                                      Assert.Equal("TOT", r.Id1)
                                      Assert.Equal("ENERGIA", r.VAR)
                                      Assert.InRange(r.Izz, 1S, 5S)
                                  End Sub)
        Dim hid3 = rep.Bal.Tabla.Single(Function(r) r.Tipo = "HID" AndAlso r.Izz = 3)
        Assert.Equal("GEN", hid3.BTipo)
        Assert.Equal(45.0F, hid3.SE01)
        Assert.Equal(45.0F, hid3.SE52)
        Assert.Equal(100.0F, rep.Bal.Tabla.Single(Function(r) r.Tipo = "TER" AndAlso r.Izz = 5).SE30)
        Assert.Equal("DEM", rep.Bal.Tabla.Single(Function(r) r.Tipo = "DEM" AndAlso r.Izz = 1).BTipo)
    End Sub

    ''' <summary>
    ''' Balance PE: five rows a series (PE 1, 50, 100, p1, p2, scenario -1) with, each week, the
    ''' lowest, highest and p-th of the scenarios' values.
    ''' </summary>
    <Fact>
    Public Sub BalancePERowsPickAcrossScenarios()
        Dim d = CasoChico()
        Dim rep As New Reportes()
        rep.Bal.LlenaBalances(d)
        rep.TablaReporte.BeginLoadData()
        rep.Bal.LlenaTablaPE(anio2017, 15, 85)
        rep.TablaReporte.EndLoadData()

        Assert.Equal(15, rep.TablaReporte.Count)
        Assert.All(rep.TablaReporte, Sub(r) Assert.Equal(-1S, r.Izz))
        Assert.Equal(15.0F, Pe(rep.TablaReporte, "BAL", "HID", "TOT", "ENERGIA", 1).SE01)
        Assert.Equal(75.0F, Pe(rep.TablaReporte, "BAL", "HID", "TOT", "ENERGIA", 100).SE52)
        Assert.Equal(60.0F, Pe(rep.TablaReporte, "BAL", "HID", "TOT", "ENERGIA", 85).SE20)
        Assert.Equal(175.0F, Pe(rep.TablaReporte, "BAL", "DEM", "TOT", "ENERGIA", 100).SE01)
    End Sub

    ''' <summary>
    ''' Thermal PE: units grouped by fuel letter (first of Id2), prices left out.
    ''' </summary>
    <Fact>
    Public Sub ThermalPERowsGroupByFuelAndLeaveOutPrices()
        Dim d = CasoChico()
        Dim rep As New Reportes()
        rep.Ter.LlenaTermicos(d)
        rep.Ter.LlenaTablaPE(anio2017, 15, 85)

        Assert.Equal(10, rep.TablaReporte.Count)
        Assert.DoesNotContain(rep.TablaReporte, Function(r) r.UNI = "$/MWh")
        Assert.Equal(20.0F, Pe(rep.TablaReporte, "TER", "TER", "G", "ENERGIA", 1).SE01)
        Assert.Equal(100.0F, Pe(rep.TablaReporte, "TER", "TER", "G", "ENERGIA", 100).SE52)
        Assert.Equal(15.0F, Pe(rep.TablaReporte, "TER", "TER", "G", "VolCoCup", 100).SE01)
    End Sub

    ''' <summary>
    ''' Hydro PE through the Reportes that the run and reload handlers make (New Reportes(RTOT_REP)): the
    ''' rows land in the data set's RTOT_REP and count as hydro rows, which the hydro and thermal PE
    ''' buttons read (CountHidPE, CountTerPE).
    ''' </summary>
    <Fact>
    Public Sub HydroPEThroughTheReportesOfTheDataSet()
        Dim d = CasoChico()
        Reportes.CountTerPE = 0
        Reportes.CountHidPE = 0
        Dim rep As New Reportes(d.RTOT_REP)
        rep.Hid.LlenaHidros(d)
        rep.TablaReporte.BeginLoadData()
        rep.Hid.LlenaTablaPE(anio2017, 15, 85)
        rep.TablaReporte.EndLoadData()

        Assert.Equal(10, d.RTOT_REP.Count)
        Assert.Equal(10.0F, Pe(d.RTOT_REP, "HID", "HID", "A", "ENERGIA", 1).SE01)
        Assert.Equal(25.0F, Pe(d.RTOT_REP, "HID", "HID", "B", "ENERGIA", 100).SE01)
        Assert.Equal(10, Reportes.CountHidPE)
        Assert.Equal(0, Reportes.CountTerPE)
    End Sub

    ''' <summary>
    ''' LlenaRep21 and LlenaTabla make the R21 rows: balance GWh, fuel volumes by fuel
    ''' letter, the market price, and the chosen units; all with Id3 "R21".
    ''' </summary>
    <Fact>
    Public Sub R21RowsFromBalancesFuelsPriceAndChosenUnits()
        Dim d = CasoChico()
        Dim rep As New Reportes(d.RTOT_REP)
        rep.Bal.LlenaBalances(d)
        rep.Bal.LlenaTabla()
        rep.R21.LlenaRep21(d, rep.Bal, "DSUDCC", "RE21TG", "")
        rep.R21.LlenaTabla()

        Dim t = rep.R21.Tabla
        Assert.Equal(40, t.Count)
        Assert.All(t, Sub(r) Assert.Equal("R21", r.Id3))
        Assert.Equal(15.0F, t.Single(Function(r) r.VAR = "VolCoCup" AndAlso r.Id1 = "G" AndAlso r.Izz = 5).SE01)
        Assert.Equal(45.0F, t.Single(Function(r) r.Tipo = "HID" AndAlso r.Id1 = "TOT" AndAlso r.Izz = 3).SE01)
        Assert.Equal(63.0F, t.Single(Function(r) r.Id1 = "MER" AndAlso r.Izz = 3).SE01)
        Assert.Equal(53.0F, t.Single(Function(r) r.Id1 = "DSUDCC" AndAlso r.VAR = "CVP" AndAlso r.Izz = 3).SE01)
    End Sub
End Class
