' Compares two cases of a monthly results table and summarises the differences across the izz
' values. The constructor reads each table's case number and counts the izz values.
' ArmaComparaCasos then fills dif, and CargaAnalisisROWs loads dif rows into the row dictionaries.
' The normaliza methods turn those rows into per-month elements and sum the ones that share a key.
' The CalculaPE methods group the elements across izz and write four percentile rows per group
' into an IdBhR21 table. Each step reads the dictionaries the previous one filled, so calls must
' follow that order, and NZZ from the constructor fixes the size of every group.
Option Explicit On
Option Strict On

Public Class analisis
    Public c1 As ds.RTOTR21DataTable
    Public c2 As ds.RTOTR21DataTable
    Public dif As ds.RTOTR21DataTable
    Public casoC1 As Integer
    Public casoC2 As Integer
    Public costo As CyveNia.costo
    ''' <summary>
    ''' Number of distinct izz values above zero in c1; every percentile group built later must hold
    ''' exactly this many values.
    ''' </summary>
    Public NZZ As Integer

    Public Sub New(ByRef MyC1 As ds.RTOTR21DataTable, ByRef MyC2 As ds.RTOTR21DataTable, ByRef MyDIF As ds.RTOTR21DataTable, ByRef MyCosto As CyveNia.costo)
        c1 = MyC1
        c2 = MyC2
        dif = MyDIF
        costo = MyCosto

        Dim id As Integer
        Dim n As Integer
        Dim casos() As Integer

        Dim Caso = (From R1 In c1
                 Select c = R1.Caso).Distinct()

        n = Caso.Count
        ReDim casos(0 To n - 1)

        id = 0

        For Each r In Caso
            casos(id) = r
            id = id + 1
        Next

        ' Only the first distinct case is kept, so c1 and c2 are each expected to hold one case.
        ' An empty table leaves casos empty, and casos(0) then throws.
        casoC1 = casos(0)

        ' Same steps for c2; casoC2 keys the lookups in c2 and sets the case of every row written
        ' to dif.
        Caso = (From R1 In c2
                Select c = R1.Caso).Distinct()

        n = Caso.Count
        ReDim casos(0 To n - 1)
        id = 0
        For Each r In Caso
            casos(id) = r
            id = id + 1
        Next

        casoC2 = casos(0)

        ' Zero and negative izz values are left out of the count, so c1 holding izz 0, 1, 2 and 3
        ' gives NZZ = 3.
        Dim Izz = (From R In c1
                       Where R.Izz > 0
                       Select z = R.Izz).Distinct

        NZZ = Izz.Count
    End Sub

    Public Sub ArmaComparaCasos()

        ' BeginLoadData suspends notifications, index upkeep and constraint checks while rows are
        ' added; EndLoadData, at the end or before the throw, turns them back on.
        dif.BeginLoadData()

        'Resta las variables T
        Dim toc1 = From r In c1
                  Where r.Id3 = "R21" And
                          ((r.Tipo = "FAL" And r.UNI = "GWh") Or
                           (r.Tipo = "TER" And r.VAR = "VolCoCup" And (r.Id1 = "C" Or r.Id1 = "D" Or r.Id1 = "F" Or r.Id1 = "G")))
                  Select r

        ' Each selected c1 row needs a c2 row with the same key apart from the case, and the
        ' written values are c1 minus c2.
        For Each r1 In toc1
            Dim r2 = c2.FindByCasoAnioIzzTipoId1Id2Id3VARUNIBanda(CByte(casoC2), r1.Anio, r1.Izz, r1.Tipo, r1.Id1, r1.Id2, r1.Id3, r1.VAR, r1.UNI, r1.Banda)
            If Not IsNothing(r2) Then
                Dim r3 = dif.NewRTOTR21Row
                ' Difference rows take case 200 plus casoC2, so casoC2 = 3 gives 203; CByte throws
                ' OverflowException once casoC2 is above 55.
                r3.Caso = CByte(200 + casoC2)
                r3.Anio = r1.Anio
                r3.Izz = r1.Izz
                r3.Tipo = r1.Tipo
                r3.Id1 = r1.Id1
                r3.Id2 = r1.Id2
                r3.Id3 = r1.Id3
                r3.VAR = r1.VAR
                r3.UNI = r1.UNI
                r3.Banda = r1.Banda

                ' Example: M01 of 120 in c1 and 100 in c2 gives 20.
                r3.M01 = -r2.M01 + r1.M01
                r3.M02 = -r2.M02 + r1.M02
                r3.M03 = -r2.M03 + r1.M03
                r3.M04 = -r2.M04 + r1.M04
                r3.M05 = -r2.M05 + r1.M05
                r3.M06 = -r2.M06 + r1.M06
                r3.M07 = -r2.M07 + r1.M07
                r3.M08 = -r2.M08 + r1.M08
                r3.M09 = -r2.M09 + r1.M09
                r3.M10 = -r2.M10 + r1.M10
                r3.M11 = -r2.M11 + r1.M11
                r3.M12 = -r2.M12 + r1.M12

                r3.BTipo = r1.BTipo
                r3.RCAL = r1.RCAL
                r3.PE = -1
                dif.AddRTOTR21Row(r3)
            Else
                ' The box has only an OK button. The exception stops the caller, which would
                ' otherwise go on with the rows already added to dif.
                dif.EndLoadData()
                If MsgBox("Error. Finalizando proceso.", MsgBoxStyle.Critical) = MsgBoxResult.Ok Then
                    Throw New InvalidOperationException("Falta en el caso alternativo: " & r1.Tipo & " " & r1.Id1 & " " & r1.Anio & " " & r1.Izz)
                End If
            End If
        Next


        'Suma las variables TER.... FAL solo están en FAL
        Dim toc2 = From r In c2
                  Where r.Id3 = "R21" And
                          (r.Tipo = "TER" And r.Banda = 0 And ((r.VAR = "VolCoCup" Or r.VAR = "POT" Or r.VAR = "ENERGIA") And Not r.Id2 = "TOT"))
                  Select r

        ' These c2 rows are copied as they are. Id3 is set to TER so CargaAnalisisROWs can tell
        ' them from the difference rows, which keep Id3 R21.
        For Each r In toc2
            Dim r3 = dif.NewRTOTR21Row
            r3.Caso = CByte(200 + casoC2)
            r3.Anio = r.Anio
            r3.Izz = r.Izz
            r3.Tipo = r.Tipo
            r3.Id1 = r.Id1
            r3.Id2 = r.Id2
            r3.Id3 = "TER"
            r3.VAR = r.VAR
            r3.UNI = r.UNI
            r3.Banda = r.Banda

            r3.M01 = r.M01
            r3.M02 = r.M02
            r3.M03 = r.M03
            r3.M04 = r.M04
            r3.M05 = r.M05
            r3.M06 = r.M06
            r3.M07 = r.M07
            r3.M08 = r.M08
            r3.M09 = r.M09
            r3.M10 = r.M10
            r3.M11 = r.M11
            r3.M12 = r.M12

            r3.BTipo = r.BTipo
            r3.RCAL = r.RCAL
            r3.PE = -1
            dif.AddRTOTR21Row(r3)
        Next


        dif.EndLoadData()

    End Sub

    ''' <summary>
    ''' ANROWs and ANNORMs feed the Beneficio analysis; the Falla and TerEnergia dictionaries feed
    ''' the failure and thermal energy ones.
    ''' </summary>
    Public ANROWs As New Dictionary(Of Integer, analisisrow)
    Public ANNORMs As New Dictionary(Of String, analisiselemento)

    Public FallaROWs As New Dictionary(Of String, analisisrow)
    Public TerEnergiaROWs As New Dictionary(Of String, analisisrow)
    Public TerConsumoROWs As New Dictionary(Of String, analisisrow)

    Public FallaNORMs As New Dictionary(Of String, analisiselemento)
    Public TerEnergiaNORMs As New Dictionary(Of String, analisiselemento)
    Public TerConsumoNORMs As New Dictionary(Of String, analisiselemento)

    Public Sub CargaAnalisisROWs()
        ' Same filter as toc1 in ArmaComparaCasos, so only difference rows are picked; the copied
        ' rows carry Id3 TER and are left out.
        Dim toc1 = From r In dif
           Where r.Id3 = "R21" And
                   ((r.Tipo = "FAL" And r.UNI = "GWh") Or
                    (r.Tipo = "TER" And r.VAR = "VolCoCup" And (r.Id1 = "C" Or r.Id1 = "D" Or r.Id1 = "F" Or r.Id1 = "G")))
           Select r

        Dim ar As analisisrow
        For Each r In toc1
            ar = New analisisrow(r)
            ' Keys are the running count 0, 1, 2 and so on, so they never clash; calling this
            ' again appends the same rows a second time.
            ar.id = ANROWs.Count
            ANROWs.Add(ar.id, ar)
        Next

        'carga el BH de la falla
        Dim tocFALLA = From r In dif
           Where r.Id3 = "R21" And r.Tipo = "FAL" And r.UNI = "GWh"
           Select r

        For Each r In tocFALLA
            ar = New analisisrow(r)
            ' Same numbering as ANROWs, stored as a string key.
            ar.id = FallaROWs.Count
            FallaROWs.Add(CStr(ar.id), ar)
        Next

        'carga el BH de la energía térmica
        Dim tocTerEnergia = From r In dif
           Where r.Id3 = "TER"
           Select r

        ' Only the rows copied from c2 by the second loop of ArmaComparaCasos have Id3 TER.
        For Each r In tocTerEnergia
            ar = New analisisrow(r)
            ar.id = TerEnergiaROWs.Count
            TerEnergiaROWs.Add(CStr(ar.id), ar)
        Next

    End Sub

    Public Sub normalizaANALISIS()
        Dim beneficio As analisiselemento

        ' Each row gives one valued element per month. Elements with the same ArmaId, which
        ' includes izz, are summed, so failure and fuel rows for the same year, band, month and
        ' izz add up to one Beneficio value.
        For Each ar In ANROWs.Values
            For m = 1 To 12
                ' For 2016, only months 8 to 12 are used.
                If ar.anio = 2016 And m < 8 Then Continue For
                beneficio = New analisiselemento(ar, m, Me.costo, "Beneficio", "TOT", "TOT", "TOT", "Beneficio", "MU$S")
                beneficio.id = beneficio.ArmaId
                If ANNORMs.ContainsKey(beneficio.id) Then
                    ANNORMs(beneficio.id).x += beneficio.x
                Else
                    ANNORMs.Add(beneficio.id, beneficio)
                End If
            Next
        Next
    End Sub


    Public Sub normalizaFALLA()
        Dim ENS As analisiselemento

        ' Failure energy is summed in GWh without any cost, per year, band, month and izz.
        For Each ar In FallaROWs.Values
            For m = 1 To 12
                If ar.anio = 2016 And m < 8 Then Continue For
                ENS = New analisiselemento(ar, m, "ENS", "TOT", "TOT", "TOT", "ENS", "GWh")
                ENS.id = ENS.ArmaId
                If FallaNORMs.ContainsKey(ENS.id) Then
                    FallaNORMs(ENS.id).x += ENS.x
                Else
                    FallaNORMs.Add(ENS.id, ENS)
                End If
            Next
        Next
    End Sub

    Public Sub normalizaTerEnergia()
        Dim ELE As analisiselemento

        ' Unlike the other two, id1, id2, var and uni are kept, so only rows that agree on them
        ' are summed.
        For Each ar In TerEnergiaROWs.Values
            For m = 1 To 12
                If ar.anio = 2016 And m < 8 Then Continue For
                ELE = New analisiselemento(ar, m, "TER", ar.id1, ar.id2, "TOT", ar.var, ar.uni)
                ELE.id = ELE.ArmaId
                If TerEnergiaNORMs.ContainsKey(ELE.id) Then
                    TerEnergiaNORMs(ELE.id).x += ELE.x
                Else
                    TerEnergiaNORMs.Add(ELE.id, ELE)
                End If
            Next
        Next
    End Sub

    Public Sub CalculaPE(ByRef tb As ds.IdBhR21DataTable)

        ' Sorting on every PEid field keeps each PEid's elements together. Because PEid leaves out
        ' izz, a group holds one value per izz, ordered from largest to smallest x.
        Dim ordered = From R In ANNORMs.Values
                   Select R Order By R.tipo, R.id1, R.id2, R.id3, R.var, R.uni, R.caso, R.anio, R.banda, R.mes, R.x Descending

        Dim R1 As analisiselemento
        ' X is reused for every group without clearing, so a group must fill all NZZ slots; a
        ' group larger than NZZ throws IndexOutOfRangeException at X(id).
        Dim X(NZZ - 1) As Double
        Dim PEID As String = "-"
        Dim id = -1

        For Each r2 In ordered
            ' A new PEid closes the previous group through GuardaGrupo and starts the next one,
            ' with R1 as the element that describes it. Example: NZZ = 3 and values 5, 9, 1 for
            ' one PEid give X = 9, 5, 1.
            If Not PEID = r2.PEid Then
                If id <> -1 AndAlso Not GuardaGrupo(id, X, R1, tb) Then Exit Sub
                R1 = r2
                PEID = r2.PEid
                id = 0
                X(id) = r2.x
            Else
                id = id + 1
                X(id) = r2.x
            End If
        Next

        ' The last group is saved here with the same size check. With no elements id is still -1
        ' and nothing is saved.
        If id <> -1 Then GuardaGrupo(id, X, R1, tb)

    End Sub

    Public Sub CalculaPEFalla(ByRef tb As ds.IdBhR21DataTable)

        ' Same grouping as CalculaPE, over the failure elements.
        Dim ordered = From R In FallaNORMs.Values
                   Select R Order By R.tipo, R.id1, R.id2, R.id3, R.var, R.uni, R.caso, R.anio, R.banda, R.mes, R.x Descending

        Dim R1 As analisiselemento
        Dim X(NZZ - 1) As Double
        Dim PEID As String = "-"
        Dim id = -1

        For Each r2 In ordered
            If Not PEID = r2.PEid Then
                If id <> -1 AndAlso Not GuardaGrupo(id, X, R1, tb) Then Exit Sub
                R1 = r2
                PEID = r2.PEid
                id = 0
                X(id) = r2.x
            Else
                id = id + 1
                X(id) = r2.x
            End If
        Next

        If id <> -1 Then GuardaGrupo(id, X, R1, tb)

    End Sub

    Public Sub CalculaPEFterEnergia(ByRef tb As ds.IdBhR21DataTable)

        ' Same grouping as CalculaPE, over the thermal energy elements.
        Dim ordered = From R In TerEnergiaNORMs.Values
                   Select R Order By R.tipo, R.id1, R.id2, R.id3, R.var, R.uni, R.caso, R.anio, R.banda, R.mes, R.x Descending

        Dim R1 As analisiselemento
        Dim X(NZZ - 1) As Double
        Dim PEID As String = "-"
        Dim id = -1

        For Each r2 In ordered
            If Not PEID = r2.PEid Then
                If id <> -1 AndAlso Not GuardaGrupo(id, X, R1, tb) Then Exit Sub
                R1 = r2
                PEID = r2.PEid
                id = 0
                X(id) = r2.x
            Else
                id = id + 1
                X(id) = r2.x
            End If
        Next

        If id <> -1 Then GuardaGrupo(id, X, R1, tb)

    End Sub


    ''' <summary>
    ''' Saves one group of the percentile steps when it holds NZZ values (id is its last index). A
    ''' shorter group shows the error message instead, and False tells the caller to stop.
    ''' </summary>
    Private Function GuardaGrupo(id As Integer, X() As Double, R1 As analisiselemento, ByRef tb As ds.IdBhR21DataTable) As Boolean
        ' The box has only an OK button, so the comparison gives False.
        If id <> NZZ - 1 Then
            Return MsgBox("Error. Finalizando proceso.", MsgBoxStyle.Critical) <> MsgBoxResult.Ok
        End If
        Dim p As Double()
        ' The four numeric arguments depend on NZZ: 2, 4, 7, 36 when there are more than 36
        ' values, and 1, 2, 3, 5 otherwise. GuardaPE reads the first four entries of p, so p must
        ' hold at least four.
        If NZZ > 36 Then
            p = FuncionesGenerales.CalculoPEprom(X, 2, 4, 7, 36, False)
        Else
            p = FuncionesGenerales.CalculoPEprom(X, 1, 2, 3, 5, False)
        End If
        GuardaPE(R1, p, tb)
        Return True
    End Function

    Public Sub GuardaPE(ByVal r As analisiselemento, ByVal v() As Double, ByRef tb As ds.IdBhR21DataTable)
        Dim Perc(3) As Single
        Perc(0) = 2.5
        Perc(1) = 5
        Perc(2) = 10
        Perc(3) = 50

        ' One row is written per label in Perc, pairing Perc(id) with v(id). izz -1 marks a value
        ' taken over all izz, and the other fields come from the group's first element.
        For id = 0 To UBound(Perc)
            Dim r3 = tb.NewIdBhR21Row
            r3.Tipo = r.tipo
            r3.Id1 = r.id1
            r3.Id2 = r.id2
            r3.Id3 = r.id3
            r3.VAR = r.var
            r3.UNI = r.uni
            r3.Caso = r.caso
            r3.Anio = r.anio
            r3.izz = -1
            r3.sPE = Perc(id)
            r3.BH = CShort(r.banda)
            r3.MES = CShort(r.mes)
            r3.X = CSng(v(id))
            tb.AddIdBhR21Row(r3)

        Next
    End Sub

    Public Sub DebugGuardaFuncionCOsto(ByRef tb As ds.IdBHDataTable)
        ' Writes each ANNORMs element unchanged, per izz and before any percentile step, with sPE
        ' -1 and the month in SE.
        For Each elemento In ANNORMs.Values
            Dim r = tb.NewIdBHRow
            r.Tipo = elemento.tipo
            r.Id1 = elemento.id1
            r.Id2 = elemento.id2
            r.Id3 = elemento.id3
            r.VAR = elemento.var
            r.UNI = elemento.uni
            r.Caso = elemento.caso
            r.Anio = elemento.anio
            r.izz = elemento.izz
            r.sPE = -1
            r.BH = CShort(elemento.banda)
            r.SE = CShort(elemento.mes)
            r.X = CSng(elemento.x)
            tb.AddIdBHRow(r)
        Next
    End Sub

End Class
