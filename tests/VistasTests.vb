''' <summary>
''' The pivot views the analysis buttons build (rtotxs), on a small result.
''' </summary>
Public Class VistasTests

    ''' <summary>
    ''' Scenario selector (CargaTOTizz): one scenario, the weeks of the period, thermal rows
    ''' tagged with their fuel letter.
    ''' </summary>
    <Fact>
    Public Sub ScenarioViewHoldsOneScenarioInThePeriod()
        Dim v As New rtotxs
        v.CargaTOTizz(CasoChico(), New Periodo(2017, 10, 2017, 20), 3)

        Assert.Equal(7 * 11, v.tb.Count)
        Assert.All(v.tb, Sub(r)
                             Assert.Equal(3, r.izz)
                             Assert.InRange(r.SE, 10S, 20S)
                             Assert.Equal(If(r.Tipo = "TER", "G", "-"), r.AX)
                         End Sub)
    End Sub

    ''' <summary>
    ''' Element view (tree double click, CargaGral): every variable of one unit in every
    ''' scenario above 0.
    ''' </summary>
    <Fact>
    Public Sub ElementViewHoldsOneUnitInAllScenarios()
        Dim v As New rtotxs
        v.CargaGral(CasoChico(), New Periodo(2017, 1, 2017, 52), "TER", "DSUDCC", False)

        Assert.Equal(3 * 5 * 52, v.tb.Count)
        Assert.All(v.tb, Sub(r)
                             Assert.Equal("DSUDCC", r.Id1)
                             Assert.NotEqual(0, r.izz)
                         End Sub)
    End Sub

    ''' <summary>
    ''' Variable cost (CargaCVP): thermal prices of band 0 in the first scenario only.
    ''' </summary>
    <Fact>
    Public Sub VariableCostViewTakesPricesOfTheFirstScenario()
        Dim v As New rtotxs
        v.CargaCVP(CasoChico(), New Periodo(2017, 1, 2017, 52))

        Assert.Equal(52, v.tb.Count)
        Assert.All(v.tb, Sub(r)
                             Assert.Equal(51.0F, r.X)
                             Assert.Equal("G", r.AX)
                         End Sub)
    End Sub

    ''' <summary>
    ''' Balance pivot in GWh (CargaGWhBalance): generation balances of band 0 per type,
    ''' scenario and week of the period.
    ''' </summary>
    <Fact>
    Public Sub GWhBalanceViewHoldsGenerationPerTypeScenarioAndWeek()
        Dim d = CasoChico()
        Dim rep As New Reportes(d.RTOT_REP)
        rep.Bal.LlenaBalances(d)
        Dim v As New rtotxs
        v.CargaGWhBalance(rep.Bal, New Periodo(2017, 1, 2017, 52))

        Assert.Equal(2 * 5 * 52, v.tb.Count)
        Assert.DoesNotContain(v.tb, Function(r) r.Tipo = "DEM")
        Assert.Equal(45.0F, v.tb.Single(Function(r) r.Tipo = "HID" AndAlso r.izz = 3 AndAlso r.SE = 7).X)
    End Sub
End Class
