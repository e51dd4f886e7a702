' Holds the two record types used by analisis. analisisrow copies the key fields and twelve
' monthly values of one RTOTR21 row. analisiselemento takes one month of such a row under new type
' labels, optionally multiplied by a cost factor. It also builds two keys: ArmaId includes izz and
' is used for summing, while ArmaPEid leaves izz out and is used for percentile grouping.
Imports DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn

Partial Public Class analisis

    Public Class analisisrow
        Public Property id As Integer
        Public Property tipo As String
        Public Property id1 As String
        Public Property id2 As String
        Public Property id3 As String
        Public Property var As String
        Public Property uni As String
        Public Property caso As Integer
        Public Property anio As Integer
        Public Property izz As Integer
        Public Property pe As Integer
        Public Property banda As Integer


        ''' <summary>
        ''' Slots 0 to 12 exist, but only 1 to 12 are filled, so x(m) reads month m directly.
        ''' </summary>
        Public x(12) As Double

        Public Sub New(ByVal r As ds.RTOTR21Row)
            tipo = r.Tipo
            id1 = r.Id1
            id2 = r.Id2
            id3 = r.Id3
            var = r.VAR
            uni = r.UNI
            caso = r.Caso
            anio = r.Anio
            izz = r.Izz
            pe = -1
            banda = r.Banda

            Dim m As Integer
            For m = 1 To 12
                ' Columns are read by the name NombreMes returns for each month, so those names
                ' must match the table's month columns.
                x(m) = r.Item(CyveNia.FuncionesGenerales.NombreMes(m))
            Next
        End Sub


    End Class

    Public Class analisiselemento
        Public Property id As String
        Public Property tipo As String
        Public Property id1 As String
        Public Property id2 As String
        Public Property id3 As String
        Public Property var As String
        Public Property uni As String
        Public Property caso As Integer
        Public Property anio As Integer
        Public Property izz As Integer
        Public Property pe As Integer
        Public Property banda As Integer
        Public Property mes As Integer

        Public Property PEid As String
        Public Property x As Double

        Public Sub New(ByVal r As CyveNia.analisis.analisisrow, ByVal m As Integer, Costo As CyveNia.costo,
                       ByVal xTIPO As String, ByVal xID1 As String, ByVal xID2 As String, ByVal xID3 As String, ByVal xVAR As String, ByVal xUNI As String)
            tipo = xTIPO
            id1 = xID1
            id2 = xID2
            id3 = xID3
            var = xVAR
            uni = xUNI
            caso = r.caso
            anio = r.anio
            izz = r.izz
            pe = r.pe
            banda = r.banda
            mes = m

            ' The cost factor is chosen from the source row's type and trimmed id1, not from the
            ' new labels, so a FAL row relabelled Beneficio still uses the failure cost.
            x = r.x(m) * Valoriza(r.tipo, Trim(r.id1), Costo)
            PEid = ArmaPEid()
        End Sub

        Public Sub New(ByVal r As CyveNia.analisis.analisisrow, ByVal m As Integer,
                       ByVal xTIPO As String, ByVal xID1 As String, ByVal xID2 As String, ByVal xID3 As String, ByVal xVAR As String, ByVal xUNI As String)
            tipo = xTIPO
            id1 = xID1
            id2 = xID2
            id3 = xID3
            var = xVAR
            uni = xUNI
            caso = r.caso
            anio = r.anio
            izz = r.izz
            pe = r.pe
            banda = r.banda
            mes = m

            ' Keeps the monthly value in the source row's unit, without any cost factor.
            x = r.x(m)
            PEid = ArmaPEid()
        End Sub

        Public Function Valoriza(ByVal tipo As String, ByVal id1 As String, ByRef costo As CyveNia.costo) As Double
            ' Any type other than FAL, and any TER fuel other than G, F, D or C, keeps 1.0E+30 as
            ' the factor.
            Dim res = 1.0E+30
            Select Case tipo
                Case "FAL"
                    ' Each factor is a price multiplied by its matching int member of costo.
                    res = costo.Falla * costo.intFalla

                Case "TER"
                    Select Case id1
                        Case "G"
                            res = costo.Gas * costo.intGas
                        Case "F"
                            res = costo.FuelOil * costo.intFuelOil
                        Case "D"
                            res = costo.GasOil * costo.intGasOil
                        Case "C"
                            res = costo.Carbon * costo.intCarbon
                    End Select
            End Select

            Return res
        End Function

        ''' <summary>
        ''' Leaves out izz and pe, so elements that differ only in izz share a PEid.
        ''' </summary>
        Public Function ArmaPEid() As String
            Return tipo & "|" & id1 & "|" & id2 & "|" & id3 & "|" & var & "|" & uni & "|" & caso.ToString & "|" & anio.ToString & "|" & banda.ToString & "|" & mes.ToString
        End Function

        ''' <summary>
        ''' Adds izz to the PEid fields, so summing in the NORMs dictionaries keeps each izz
        ''' separate.
        ''' </summary>
        Public Function ArmaId() As String
            Return tipo & "|" & id1 & "|" & id2 & "|" & id3 & "|" & var & "|" & uni & "|" & caso.ToString & "|" & anio.ToString & "|" & banda.ToString & "|" & mes.ToString & "|" & izz.ToString
        End Function

    End Class

End Class
