''' <summary>
''' Checks rtotx keys: ARMAID trims text and joins with "|", a row's sid is ARMAID of its fields
''' less the value, and ArmaIdNoTemporal keeps only the second to seventh text fields.
''' </summary>
Public Class RtotxTests

    <Fact>
    Public Sub ArmaIdTrimsTextAndKeepsStrSpacing()
        Dim id = rtotx.ARMAID(" TER", "T ", "A", "B", "C", "ENERGIA", "GWh", "R", 1, 2024, 5, 0, 3, 0)
        ' Str gives non-negative numbers a leading space, hence " 1" and " 2024".
        Assert.Equal("TER|T|A|B|C|ENERGIA|GWh|R| 1| 2024| 5| 0| 3| 0", id)
    End Sub

    <Fact>
    Public Sub RowKeyMatchesArmaIdAndNonTemporalKeyLeavesOutTime()
        Dim r As New rtotx(" TER ", "T", "A", "B", "C", "ENERGIA", "GWh", "R", 1, 2024, 5, 2, 3, 7.5F, 0)
        Assert.Equal(rtotx.ARMAID("TER", "T", "A", "B", "C", "ENERGIA", "GWh", "R", 1, 2024, 5, 2, 3, 0), r.sid)
        Assert.Equal(7.5F, r.x)
        Assert.Equal("-", r.ax)
        Assert.Equal("T|A|B|C|ENERGIA|GWh", rtotx.ArmaIdNoTemporal(r))
        Assert.Equal(rtotx.ArmaIdNoTemporal(r), rtotx.ArmaIdNoTemporal("T", "A", "B", "C", "ENERGIA", "GWh"))
    End Sub
End Class
