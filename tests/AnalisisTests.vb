Public Class AnalisisTests

    Private Shared Sub FilaR21(ByVal d As ds, ByVal caso As Byte, ByVal izz As Short, ByVal tipo As String, ByVal id1 As String, ByVal id2 As String,
                               ByVal var As String, ByVal uni As String, ByVal enero As Single, Optional ByVal banda As Short = 0)
        Dim r = d.RTOTR21.NewRTOTR21Row()
        r.BTipo = "GEN" : r.Caso = caso : r.Anio = 2017 : r.Izz = izz : r.Tipo = tipo : r.Id1 = id1 : r.Id2 = id2 : r.Id3 = "R21"
        r.VAR = var : r.UNI = uni : r.RCAL = "-" : r.Banda = banda : r.M01 = enero : r.PE = -1
        d.RTOTR21.AddRTOTR21Row(r)
    End Sub

    ''' <summary>
    ''' A base (case 1) and an alternative (case 2) of five scenarios, saved as the R21 run saves
    ''' them and opened as the comparison opens them, give the differences (case 202) and the
    ''' 2.5/5/10/50 % rows of benefit, unserved energy and thermal energy for every month.
    ''' </summary>
    <Fact>
    Public Sub CompareBaseWithAlternative()
        Dim base As New ds, alternativa As New ds
        For z As Short = 1 To 5
            FilaR21(base, 1, z, "FAL", "FAL", "-", "ENERGIA", "GWh", 10 * z)
            FilaR21(base, 1, z, "TER", "G", "TOT", "VolCoCup", "dam3", 100)
            FilaR21(alternativa, 2, z, "FAL", "FAL", "-", "ENERGIA", "GWh", 8 * z)
            FilaR21(alternativa, 2, z, "TER", "G", "TOT", "VolCoCup", "dam3", 100)
            FilaR21(alternativa, 2, z, "TER", "RE21TG", "G CC", "ENERGIA", "GWh", 30 * z)
        Next
        Dim dsAnalisis As New ds
        Dim a = Comparar(base, alternativa, dsAnalisis)

        Assert.Equal(5, a.NZZ)
        Assert.Equal(15, dsAnalisis.RTOTR21.Count)
        Assert.All(dsAnalisis.RTOTR21, Sub(r) Assert.Equal(202, CInt(r.Caso)))
        Assert.Equal(6.0F, dsAnalisis.RTOTR21.Single(Function(r) r.Tipo = "FAL" AndAlso r.Izz = 3).M01)
        Assert.Equal(3 * 12 * 4, dsAnalisis.IdBhR21.Count)
        Dim x = Function(var As String, mes As Short, pe As Single) dsAnalisis.IdBhR21.Single(Function(r) r.VAR = var AndAlso r.MES = mes AndAlso r.sPE = pe).X
        ' Benefit of a scenario: 2 GWh less failure per scenario number at 1500 $/MWh = 3 per scenario.
        Assert.Equal(15.0F, x("Beneficio", 1, 2.5F), 3)
        Assert.Equal(12.0F, x("Beneficio", 1, 5.0F), 3)
        Assert.Equal(9.0F, x("Beneficio", 1, 50.0F), 3)
        Assert.Equal(0.0F, x("Beneficio", 2, 2.5F), 3)
        Assert.Equal(6.0F, x("ENS", 1, 10.0F), 3)
        Assert.Equal(150.0F, x("ENERGIA", 1, 2.5F), 3)
    End Sub

    ''' <summary>
    ''' The failure rows come for every band, band 0 being their total: the ENS and benefit pivots of
    ''' the comparison, bound as the form binds them, count band 0 alone.
    ''' </summary>
    <Fact>
    Public Sub ComparisonPivotsCountTheFailureTotalOnce()
        Dim base As New ds, alternativa As New ds
        For z As Short = 1 To 5
            For banda As Short = 0 To 2
                Dim parte = If(banda = 0, 1.0F, 0.5F)
                FilaR21(base, 1, z, "FAL", "FAL", "-", "ENERGIA", "GWh", 10 * z * parte, banda)
                FilaR21(alternativa, 2, z, "FAL", "FAL", "-", "ENERGIA", "GWh", 8 * z * parte, banda)
            Next
            FilaR21(alternativa, 2, z, "TER", "RE21TG", "G CC", "ENERGIA", "GWh", 30 * z)
        Next
        Dim dsAnalisis As New ds
        Comparar(base, alternativa, dsAnalisis)
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.pvENSBindingSource.DataSource = dsAnalisis.IdBhR21
                    f.pvBeneficiosBindingSource.DataSource = dsAnalisis.IdBhR21
                    ' 2017, January, 10 %: 6 GWh less failure, at 1500 $/MWh 9 MU$S (as in CompareBaseWithAlternative).
                    Assert.Equal(6.0, Celda(f, "pvENS", "10"), 3)
                    Assert.Equal(9.0, Celda(f, "pvBeneficio", "10"), 3)
                End Sub)
    End Sub

    ''' <summary>
    ''' Data the comparison cannot take: cases with no failure or thermal rows give no rows; a base
    ''' row missing from the alternative is reported and stops the comparison.
    ''' </summary>
    <Fact>
    Public Sub ComparisonStopsOnIncompleteData()
        Dim base As New ds, alternativa As New ds, vacio As New ds
        For z As Short = 1 To 5
            FilaR21(base, 1, z, "HID", "HIDA01", "A01", "ENERGIA", "GWh", 10)
            FilaR21(alternativa, 2, z, "HID", "HIDA01", "A01", "ENERGIA", "GWh", 10)
        Next
        Comparar(base, alternativa, vacio)
        Assert.Empty(vacio.IdBhR21)

        For z As Short = 1 To 5
            FilaR21(base, 1, z, "FAL", "FAL", "-", "ENERGIA", "GWh", 10 * z)
            If z < 5 Then FilaR21(alternativa, 2, z, "FAL", "FAL", "-", "ENERGIA", "GWh", 8 * z)
        Next
        Aislado(Sub(corrida)
                    Using Responder("OK")
                        Assert.Throws(Of InvalidOperationException)(Sub() Comparar(base, alternativa, New ds))
                    End Using
                End Sub)
    End Sub

    ''' <summary>
    ''' The comparison's steps on a base and an alternative, saved and opened as R21 bases.
    ''' </summary>
    Private Shared Function Comparar(ByVal base As ds, ByVal alternativa As ds, ByVal dsAnalisis As ds) As analisis
        Dim carpeta = CarpetaTemp()
        Try
            Dim c1 = IO.Path.Combine(carpeta, "C1.VMdb21"), c2 = IO.Path.Combine(carpeta, "C2.VMdb21")
            Call New BaseR21(c1, base).Guardar()
            Call New BaseR21(c2, alternativa).Guardar()
            Dim dsBase As New ds, dsAlt As New ds
            CargarBase(dsBase, c1)
            CargarBase(dsAlt, c2)

            Dim a As New analisis(dsBase.RTOTR21, dsAlt.RTOTR21, dsAnalisis.RTOTR21, New costo(1500, 5.2, 120, 250, 300))
            a.ArmaComparaCasos()
            a.CargaAnalisisROWs()
            a.normalizaANALISIS()
            a.CalculaPE(dsAnalisis.IdBhR21)
            a.normalizaFALLA()
            a.CalculaPEFalla(dsAnalisis.IdBhR21)
            a.normalizaTerEnergia()
            a.CalculaPEFterEnergia(dsAnalisis.IdBhR21)
            Return a
        Finally
            IO.Directory.Delete(carpeta, True)
        End Try
    End Function

    ''' <summary>
    ''' A form's pivot, by name: its first row (first year and month), under a percentile's column.
    ''' </summary>
    Private Shared Function Celda(ByVal f As FormCyveNia, ByVal pivote As String, ByVal columna As String) As Double
        Dim pv = DirectCast(f.Controls.Find(pivote, True).Single(), DevExpress.XtraPivotGrid.PivotGridControl)
        pv.RefreshData()
        Dim grilla = DirectCast(pv.Controls(0), Windows.Forms.DataGridView)
        Dim c = grilla.Columns.Cast(Of Windows.Forms.DataGridViewColumn).Single(Function(col) col.HeaderText = columna)
        Return CDbl(grilla.Rows(0).Cells(c.Index).Value)
    End Function
End Class

