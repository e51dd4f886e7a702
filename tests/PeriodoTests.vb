''' <summary>
''' Checks the weeks a Periodo holds, through Valido and the PERs count: a range across years takes
''' the first year's tail, each middle year whole and the last year's head; backward ranges hold
''' none; reset empties the weeks but keeps the years.
''' </summary>
Public Class PeriodoTests

    <Fact>
    Public Sub PeriodoAcrossYearsHoldsTailHeadAndWholeMiddleYear()
        Dim p As New Periodo(2023, 50, 2025, 2)
        Assert.True(p.Valido(2023, 50))
        Assert.True(p.Valido(2023, 52))
        Assert.False(p.Valido(2023, 49))
        Assert.True(p.Valido(2024, 1))
        Assert.True(p.Valido(2024, 52))
        Assert.True(p.Valido(2025, 2))
        Assert.False(p.Valido(2025, 3))
        ' Weeks 50 to 52 of 2023, all 52 of 2024, and weeks 1 and 2 of 2025.
        Assert.Equal(3 + 52 + 2, p.PERs.Count)
    End Sub

    <Fact>
    Public Sub PeriodoWithinOneYearAndBackwardRangesAreEmpty()
        Dim p As New Periodo(2024, 10, 2024, 12)
        Assert.Equal(3, p.PERs.Count)
        Assert.True(p.Valido(2024, 11))
        Assert.Empty(New Periodo(2024, 12, 2024, 10).PERs)
        Assert.Empty(New Periodo(2025, 1, 2024, 52).PERs)
    End Sub

    <Fact>
    Public Sub ResetClearsWeeksButKeepsYears()
        Dim p As New Periodo(2023, 1, 2023, 4)
        p.reset()
        Assert.False(p.Valido(2023, 1))
        Assert.Equal(2023, p.anio_desde)
    End Sub
End Class
