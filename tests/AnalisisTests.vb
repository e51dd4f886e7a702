Public Class AnalisisTests

    Private Shared Sub FilaR21(ByVal d As ds, ByVal caso As Byte, ByVal izz As Short, ByVal tipo As String, ByVal id1 As String, ByVal id2 As String,
                               ByVal var As String, ByVal uni As String, ByVal enero As Single)
        Dim r = d.RTOTR21.NewRTOTR21Row()
        r.BTipo = "GEN" : r.Caso = caso : r.Anio = 2017 : r.Izz = izz : r.Tipo = tipo : r.Id1 = id1 : r.Id2 = id2 : r.Id3 = "R21"
        r.VAR = var : r.UNI = uni : r.RCAL = "-" : r.Banda = 0 : r.M01 = enero : r.PE = -1
        d.RTOTR21.AddRTOTR21Row(r)
    End Sub

    ''' <summary>
    ''' J25: a base (case 1) and an alternative (case 2) of five scenarios, saved as the R21 run saves
    ''' them and opened as the comparison job opens them, give the differences (case 202) and the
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
        Dim carpeta = CarpetaTemp()
        Try
            Dim c1 = IO.Path.Combine(carpeta, "C1.VMdb21"), c2 = IO.Path.Combine(carpeta, "C2.VMdb21")
            Call New BaseR21(c1, base).Guardar()
            Call New BaseR21(c2, alternativa).Guardar()
            Dim dsBase As New ds, dsAlt As New ds, dsAnalisis As New ds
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
        Finally
            IO.Directory.Delete(carpeta, True)
        End Try
    End Sub
End Class
