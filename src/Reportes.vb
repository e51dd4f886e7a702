''' <summary>
''' Sums RTOT rows into 52-week series for TER, HID, balance and rep21 groupings, and turns them
''' into percentile report rows. Each nested collection keeps a Dictionary keyed by a pipe-joined
''' ArmaId string. Its Agrega either creates an entry from a row or adds the row's SE01 to SE52
''' values onto the matching entry. LlenaTabla copies the entries into the collection's own RTOT
''' table, and LlenaTablaPE ranks each week's values across izz and writes five RTOT_REP rows per
''' series. The constructor hands one RTOT_REP table to all four collections, and rep21s reads
''' balances.Tabla, so balances.LlenaTabla must run before rep21s.LlenaRep21.
''' </summary>
Public Class Reportes
    ''' <summary>
    ''' The four aggregators all keep the table given to the constructor; each has its own
    ''' dictionary and its own RTOT output table.
    ''' </summary>
    Public Hid As hidros
    Public Ter As termicos
    Public Bal As balances
    Public R21 As rep21s
    ''' <summary>
    ''' Being Shared, these counters total report rows across every Reportes instance. Each flushed
    ''' series adds five rows; a new Reportes, made for a new dataset, starts them again at 0.
    ''' </summary>
    Public Shared CountBalPE As Integer
    Public Shared CountTerPE As Integer
    Public Shared CountHidPE As Integer

    ''' <summary>
    ''' The RTOT_REP table that receives the percentile rows of every LlenaTablaPE; Ter, Bal, Hid
    ''' and R21 hold this same object.
    ''' </summary>
    Public TablaReporte As ds.RTOT_REPDataTable

    ''' <summary>
    ''' Creates a new empty RTOT_REP table and passes it on, so the counters are reset and the four
    ''' aggregators share that new table.
    ''' </summary>
    Public Sub New()
        Me.New(New ds.RTOT_REPDataTable)
    End Sub

    ''' <summary>
    ''' The table object passed in is stored and given to every aggregator rather than copied, so
    ''' rows added by any LlenaTablaPE, or cleared by balances.Reset, show up in the caller's table.
    ''' </summary>
    Public Sub New(ByRef TablaReporte As ds.RTOT_REPDataTable)
        Me.TablaReporte = TablaReporte
        CountBalPE = 0 : CountTerPE = 0 : CountHidPE = 0
        ' None of these constructors reads data; each only keeps the table reference, so their
        ' order does not matter.
        Ter = New termicos(TablaReporte)
        Bal = New balances(TablaReporte)
        Hid = New hidros(TablaReporte)
        R21 = New rep21s(TablaReporte)
    End Sub

#Region "clases"

    ''' <summary>
    ''' One summed series for the rep21 report: the label fields identify it, and x(1) to x(52) hold
    ''' the weekly totals read from SE01 to SE52.
    ''' </summary>
    Public Class rep21
        Public Property id() As String
        Public Property btipo() As String
        Public Property tipo() As String
        Public Property id1() As String
        Public Property id2() As String
        Public Property id3() As String
        Public Property rcal() As String
        Public Property var() As String
        Public Property uni() As String
        Public Property caso() As Integer
        Public Property anio() As Integer
        Public Property izz() As Integer
        Public Property bh() As Integer
        ''' <summary>
        ''' An upper bound of 52 gives 53 slots; slot 0 is never touched, so each week maps straight
        ''' to its own index.
        ''' </summary>
        Public x(52) As Single
        ''' <summary>
        ''' Builds the rep21s key from trimmed strings and Str-formatted numbers joined by a pipe.
        ''' Str puts a space before non-negative numbers, so B, TER, 1, TOT, E, GWh, 2, 1, 0, 7 give
        ''' B|TER|1|TOT|E|GWh| 2| 1| 0| 7. id3 and rcal are not part of the key, so rows that differ
        ''' only in those two merge into one entry.
        ''' </summary>
        Public Shared Function ArmaId(ByVal BTIPO As String _
                                       , ByVal TIPO As String _
                                       , ByVal ID1 As String _
                                       , ByVal ID2 As String _
                                       , ByVal VAR As String _
                                       , ByVal UNI As String _
                                       , ByVal CASO As Integer _
                                       , ByVal ANIO As Integer _
                                       , ByVal BH As Integer _
                                       , ByVal IZZ As Integer _
                                       ) As String
            ArmaId = Trim(BTIPO) & "|" _
                   & Trim(TIPO) & "|" _
                   & Trim(ID1) & "|" _
                   & Trim(ID2) & "|" _
                   & Trim(VAR) & "|" _
                   & Trim(UNI) & "|" _
                   & Str(CASO) & "|" _
                   & Str(ANIO) & "|" _
                   & Str(BH) & "|" _
                   & Str(IZZ)
        End Function
        ''' <summary>
        ''' Copies the labels from the row except id1, id2, id3 and rcal, which the caller supplies
        ''' so a source row can be filed under other labels; id is then built from the same fields
        ''' that rep21s.Agrega looks up.
        ''' </summary>
        Public Sub New(ByRef r As ds.RTOTRow _
                       , ByVal xid1 As String _
                       , ByVal xid2 As String _
                       , ByVal xid3 As String _
                       , ByVal xrcal As String _
                       )
            btipo = r.BTipo
            tipo = r.Tipo
            id1 = xid1
            id2 = xid2
            id3 = xid3
            rcal = xrcal
            var = r.VAR
            uni = r.UNI
            caso = r.Caso
            anio = r.Anio
            izz = r.Izz
            bh = r.Banda

            id = Me.ArmaId(btipo _
                                     , tipo _
                                     , id1 _
                                     , id2 _
                                     , var _
                                     , uni _
                                     , caso _
                                     , anio _
                                     , bh _
                                     , izz)

            Dim Campo As String
            ' Column names are SE plus a two-digit week: Right of 0 and 7 gives 07, and Right of 0
            ' and 12 gives 12, so the loop covers SE01 to SE52.
            For i = 1 To 52
                Campo = "SE" & Right("0" & i.ToString, 2)
                x(i) = r(Campo)
            Next i
        End Sub
    End Class
    ''' <summary>
    ''' Collects rep21 entries by their ArmaId key and writes them to Tabla; nothing in this class
    ''' clears R21s, so entries only grow.
    ''' </summary>
    Public Class rep21s
        Public R21s As New Dictionary(Of String, rep21)
        Public Tabla As New ds.RTOTDataTable
        Public TablaReportes As ds.RTOT_REPDataTable
        Public Sub New(ByRef TablaReportes As ds.RTOT_REPDataTable)
            Me.TablaReportes = TablaReportes
        End Sub
        ''' <summary>
        ''' Files row r under the caller's labels, with a key that mixes xid1 and xid2 with the
        ''' row's other fields. The first row for a key creates the entry and fixes its id3 and
        ''' rcal. Each later row with that key only adds its 52 weekly values, so the first row's
        ''' id3 and rcal are kept.
        ''' </summary>
        Public Sub Agrega(ByRef r As ds.RTOTRow _
                       , ByVal xid1 As String _
                       , ByVal xid2 As String _
                       , ByVal xid3 As String _
                       , ByVal xrcal As String _
                       )
            Dim r21 As rep21
            ' The key must use the same fields in the same order as rep21.New uses for id;
            ' otherwise the lookup misses and the Add below throws on an id already present.
            If R21s.ContainsKey(Reportes.rep21.ArmaId(r.BTipo, r.Tipo, xid1, xid2, r.VAR, r.UNI, r.Caso, r.Anio, r.Banda, r.Izz)) Then
                r21 = R21s.Item(Reportes.rep21.ArmaId(r.BTipo, r.Tipo, xid1, xid2, r.VAR, r.UNI, r.Caso, r.Anio, r.Banda, r.Izz))
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    r21.x(i) += r(Campo)
                Next i
            Else
                r21 = New rep21(r, xid1, xid2, xid3, xrcal)
                R21s.Add(r21.id, r21)
            End If
        End Sub
        ''' <summary>
        ''' Gathers four groups of rows into R21s. It reads balances.Tabla rather than BALs, so
        ''' balances.LlenaTabla must have run first or no balance rows are found. Each query runs
        ''' lazily when its For Each starts, and a second call adds the same rows again onto the
        ''' existing sums.
        ''' </summary>
        Public Sub LlenaRep21(ByRef ds1 As ds, ByRef balances As balances _
                              , ByVal terId1 As String _
                              , ByVal terId2 As String _
                              , ByVal terId3 As String _
                              )
            ' The three arguments are the only Id1 values kept for TER rows.
            ' Only balance rows in GWh are taken.
            Dim qrtot_bal = From rtot In balances.Tabla _
                Where rtot.UNI = "GWh" _
                Select rtot
            ' VolCoCup rows of any Tipo, positive Izz only.
            Dim qrtot_gd = From rtot In ds1.RTOT _
                Where rtot.VAR = "VolCoCup" And rtot.Izz > 0 _
                Select rtot
            ' PN rows whose Id1 is MER, positive Izz only.
            Dim qrtot_mer = From rtot In ds1.RTOT _
                Where rtot.Id1 = "MER" And rtot.VAR = "PN" And rtot.Izz > 0 _
                Select rtot
            Dim qrtot_ter = From rtot In ds1.RTOT _
                Where rtot.Tipo = "TER" And (rtot.Id1 = terId1 Or rtot.Id1 = terId2 Or rtot.Id1 = terId3) And rtot.Izz > 0 _
                Select rtot
            ' Balance rows keep the Id1 that balances.LlenaTabla wrote from the grouped Id3, and
            ' get TOT in every other label slot.
            For Each rtot In qrtot_bal
                Agrega(rtot, rtot.Id1, "TOT", "TOT", "TOT")
            Next
            For Each rtot In qrtot_gd
                ' The first letter of the trimmed Id2 becomes id1, so VolCoCup rows whose Id2
                ' values share a first letter, such as G1 and G20, sum together when their other
                ' key fields match.
                Agrega(rtot, Left(Trim(rtot.Id2), 1), "TOT", "TOT", "TOT")
            Next
            For Each rtot In qrtot_mer
                ' All four labels are MER, so MER rows that differ only in Id2, Id3 or RCAL
                ' collapse into one series.
                Agrega(rtot, "MER", "MER", "MER", "MER")
            Next
            For Each rtot In qrtot_ter
                ' TER rows keep their own labels. Id3 and RCAL are outside the key, so rows
                ' sharing Id1 and Id2 but differing in those sum into one entry, labelled by
                ' whichever row came first.
                Agrega(rtot, rtot.Id1, rtot.Id2, rtot.Id3, rtot.RCAL)
            Next
        End Sub
        ''' <summary>
        ''' Rebuilds Tabla from R21s, adding one row per entry in the dictionary's enumeration
        ''' order.
        ''' </summary>
        Public Sub LlenaTabla()
            ' Clearing and then calling AcceptChanges leaves an empty table with no pending
            ' deletions before the new rows go in.
            Tabla.Rows.Clear()
            Tabla.AcceptChanges()
            ' BeginLoadData turns off notifications, index upkeep and constraint checks while rows
            ' are added; EndLoadData below turns them back on.
            Tabla.BeginLoadData()
            For Each r21 As rep21 In R21s.Values
                Dim r As ds.RTOTRow = Tabla.NewRTOTRow
                r.BTipo = r21.btipo
                r.Tipo = r21.tipo
                r.Id1 = r21.id1
                r.Id2 = r21.id2
                ' Id3 is always written as R21; the id3 stored on the entry is not written to any
                ' column.
                r.Id3 = "R21"
                r.VAR = r21.var
                r.UNI = r21.uni
                r.RCAL = r21.rcal
                r.Banda = r21.bh
                r.Caso = r21.caso
                r.Anio = r21.anio
                r.Izz = r21.izz
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    r(Campo) = r21.x(i)
                Next i
                Tabla.AddRTOTRow(r)
            Next
            Tabla.EndLoadData()
            ' AcceptChanges marks the new rows as unchanged rather than added.
            Tabla.AcceptChanges()
        End Sub
    End Class


    ''' <summary>
    ''' One summed balance series. Its id1 holds the source row's Id3, so rows are grouped by Id3
    ''' and their Id1 and Id2 are dropped.
    ''' </summary>
    Public Class balance
        Public Property id() As String
        Public Property btipo() As String
        Public Property tipo() As String
        Public Property id1() As String
        Public Property var() As String
        Public Property uni() As String
        Public Property caso() As Integer
        Public Property anio() As Integer
        Public Property izz() As Integer
        Public Property bh() As Integer
        Public x(52) As Single
        ''' <summary>
        ''' Key for BALs, laid out like rep21.ArmaId but without ID2: nine fields joined by a pipe.
        ''' </summary>
        Public Shared Function ArmaId(ByVal BTIPO As String _
                                       , ByVal TIPO As String _
                                       , ByVal ID1 As String _
                                       , ByVal VAR As String _
                                       , ByVal UNI As String _
                                       , ByVal CASO As Integer _
                                       , ByVal ANIO As Integer _
                                       , ByVal BH As Integer _
                                       , ByVal IZZ As Integer _
                                       ) As String
            ArmaId = Trim(BTIPO) & "|" _
                   & Trim(TIPO) & "|" _
                   & Trim(ID1) & "|" _
                   & Trim(VAR) & "|" _
                   & Trim(UNI) & "|" _
                   & Str(CASO) & "|" _
                   & Str(ANIO) & "|" _
                   & Str(BH) & "|" _
                   & Str(IZZ)
        End Function
        ''' <summary>
        ''' Builds the key straight from a source row, putting Id3 in the ID1 slot just as New does.
        ''' The two must stay in step, or Agrega's lookup misses and its Add fails on an existing
        ''' id.
        ''' </summary>
        Public Shared Function ArmaId(ByRef r As ds.RTOTRow) As String
            ArmaId = Trim(r.BTipo) & "|" _
                   & Trim(r.Tipo) & "|" _
                   & Trim(r.Id3) & "|" _
                   & Trim(r.VAR) & "|" _
                   & Trim(r.UNI) & "|" _
                   & Str(r.Caso) & "|" _
                   & Str(r.Anio) & "|" _
                   & Str(r.Banda) & "|" _
                   & Str(r.Izz)
        End Function
        ''' <summary>
        ''' Starts the entry's sum with this row's 52 weekly values, storing the row's Id3 as id1.
        ''' </summary>
        Public Sub New(ByRef r As ds.RTOTRow)
            btipo = r.BTipo
            tipo = r.Tipo
            id1 = r.Id3
            var = r.VAR
            uni = r.UNI
            caso = r.Caso
            anio = r.Anio
            izz = r.Izz
            bh = r.Banda

            id = Me.ArmaId(btipo _
                                     , tipo _
                                     , id1 _
                                     , var _
                                     , uni _
                                     , caso _
                                     , anio _
                                     , bh _
                                     , izz)

            Dim Campo As String
            For i = 1 To 52
                Campo = "SE" & Right("0" & i.ToString, 2)
                x(i) = r(Campo)
            Next i
        End Sub
    End Class
    ''' <summary>
    ''' Sums source rows into balance entries keyed by Id3, writes them to Tabla, and ranks the
    ''' entries into percentile rows in TablaReportes.
    ''' </summary>
    Public Class balances
        Public BALs As New Dictionary(Of String, balance)
        Public Tabla As New ds.RTOTDataTable
        Public TablaReportes As ds.RTOT_REPDataTable
        Public Sub New(ByRef TablaReportes As ds.RTOT_REPDataTable)
            Me.TablaReportes = TablaReportes
        End Sub
        ''' <summary>
        ''' Creates the entry for the row's key, or adds the row's SE01 to SE52 values to the entry
        ''' already there.
        ''' </summary>
        Public Sub Agrega(ByRef r As ds.RTOTRow)
            Dim bal As balance
            If BALs.ContainsKey(balance.ArmaId(r)) Then
                bal = BALs.Item(balance.ArmaId(r))
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    bal.x(i) += r(Campo)
                Next i
            Else
                bal = New balance(r)
                BALs.Add(bal.id, bal)
            End If
        End Sub

        ''' <summary>
        ''' Sums two row sets into BALs. Both require a BTipo other than ---, VAR of ENERGIA or POT,
        ''' a positive Izz and a Banda of 0 or more.
        ''' </summary>
        Public Sub LlenaBalances(ByRef ds1 As ds)
            Dim brtot_gdmer = From rtot In ds1.RTOT _
                Where (rtot.BTipo <> "---" _
                       And rtot.Tipo <> "DEM" _
                       And (rtot.VAR = "ENERGIA" Or rtot.VAR = "POT") _
                       And rtot.Izz > 0 _
                       And rtot.Banda >= 0 _
                       ) _
                Select rtot
            For Each rtot In brtot_gdmer
                Agrega(rtot)
            Next

            ' The first pass leaves out every DEM row; this pass adds back only the DEM rows whose
            ' Id1 is TOT.
            Dim brtot_p = From rtot In ds1.RTOT _
                Where (rtot.BTipo <> "---" _
                       And (rtot.VAR = "ENERGIA" Or rtot.VAR = "POT") _
                       And rtot.Tipo = "DEM" _
                       And rtot.Id1 = "TOT" _
                       And rtot.Izz > 0 _
                       And rtot.Banda >= 0 _
                       ) _
                Select rtot
            For Each rtot In brtot_p
                Agrega(rtot)
            Next

        End Sub
        ''' <summary>
        ''' Loads rows already tagged BAL, such as those LlenaTabla writes, with no filter on VAR,
        ''' Izz or Banda. They all share Id3 BAL, so they group only by BTipo, Tipo, VAR, UNI, Caso,
        ''' Anio, Banda and Izz.
        ''' </summary>
        Public Sub LlenaBalancesR21(ByRef ds1 As ds)
            Dim brtot_bal = From rtot In ds1.RTOT _
                Where rtot.Id3 = "BAL"
                Select rtot
            For Each rtot In brtot_bal
                Agrega(rtot)
            Next
        End Sub
        ''' <summary>
        ''' Writes each entry as an RTOT row with fixed Id2 TOT, Id3 BAL and RCAL -.
        ''' rep21s.LlenaRep21 reads these rows, so this must run before it.
        ''' </summary>
        Public Sub LlenaTabla()
            Tabla.Rows.Clear()
            Tabla.AcceptChanges()
            For Each bal As balance In BALs.Values
                Dim r As ds.RTOTRow = Tabla.NewRTOTRow
                r.BTipo = bal.btipo
                r.Tipo = bal.tipo
                ' The grouped Id3 ends up in Id1, after passing through TotalString.
                r.Id1 = TotalString(bal.id1)
                r.Id2 = "TOT"
                r.Id3 = "BAL"
                r.VAR = bal.var
                r.UNI = bal.uni
                r.RCAL = "-"
                r.Banda = bal.bh
                r.Caso = bal.caso
                r.Anio = bal.anio
                r.Izz = bal.izz
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    r(Campo) = bal.x(i)
                Next i
                Tabla.AddRTOTRow(r)
            Next
            Tabla.AcceptChanges()
        End Sub
        ''' <summary>
        ''' For each label set and week, ranks the values across izz. Per series it writes five
        ''' RTOT_REP rows, each with 52 weekly values: the lowest, the rank at half of TotIzz, the
        ''' highest, and the ranks at p1 and p2 percent. It depends on the sort below putting each
        ''' series' weeks in order and each week's values in ascending order.
        ''' </summary>
        Public Sub LlenaTablaPE(ByRef periodo As Periodo, ByVal p1 As Integer, ByVal p2 As Integer)
            Dim rtotxs As rtotxs
            Dim encabezado As rtotx, valor As rtotx

            Dim i, j As Integer

            Dim xid As String
            Dim xid2 As String
            Dim Z() As Integer, PE() As Integer
            Dim count As Integer
            Dim valores() As Single
            ' TotIzz counts the distinct positive izz values in BALs and is the number of entries
            ' each week is expected to have. With none, valores gets no slots and the first store
            ' into it fails.
            Dim TotIzz As Integer = (From r In BALs.Values Select r.izz Where izz > 0 Distinct).Count
            ReDim Z(4)
            ReDim PE(4)
            Z(0) = 0
            ' Z holds zero-based ranks into one week's ascending values. CInt rounds halves to
            ' even, so with TotIzz 3, Z(1) is CInt(1.5) - 1 = 1, the middle value; with TotIzz 20,
            ' p1 10 and p2 90, Z is 0, 9, 19, 1, 17.
            Z(1) = CInt(0.5 * TotIzz) - 1
            Z(2) = TotIzz - 1
            ' p1 and p2 are percentages and their ranks are clamped to 0 through TotIzz-1. A p1 of
            ' 0 gives -1, raised to 0; a p2 of 150 with TotIzz 20 gives 29, lowered to 19.
            Z(3) = CInt(p1 / 100 * TotIzz) - 1
            If Z(3) > TotIzz - 1 Then Z(3) = TotIzz - 1
            If Z(3) < 0 Then Z(3) = 0
            Z(4) = CInt(p2 / 100 * TotIzz) - 1
            If Z(4) > TotIzz - 1 Then Z(4) = TotIzz - 1
            If Z(4) < 0 Then Z(4) = 0
            ' PE(j) is the label written beside the values of rank Z(j); the two arrays pair by
            ' index.
            PE(0) = 1
            PE(1) = 50
            PE(2) = 100
            PE(3) = p1
            PE(4) = p2
            rtotxs = New rtotxs
            ' The entries ranked below are read from rtotxs.RTOTXs after every balance has gone
            ' through Normalizar with the period and -.
            For Each bal As balance In BALs.Values
                rtotxs.Normalizar(bal, periodo, "-")
            Next
            ' Sorting by labels, then week, then valor keeps each series' weeks together in rising
            ' order and puts each week's values in ascending order, so valores(Z(j)) picks a rank
            ' directly.
            Dim rtotxclassified = From r As rtotx In rtotxs.RTOTXs.Values _
                        Order By r.tipo, _
                                            r.id1, _
                                            r.id2, _
                                            r.id3, _
                                            r.rcal, _
                                            r.var, _
                                            r.uni, _
                                            r.caso, _
                                            r.anio, _
                                            r.bh, _
                                            r.se, _
                                            r.valor _
                           Select r
            count = 0
            xid = "-"
            xid2 = "-"
            ' valsPE(j, week) holds the rank-Z(j) value of each week for the series in progress;
            ' column 0 is never written. It starts at 0 and is set to -1 after each flush, so
            ' weeks that never reach TotIzz values keep that value.
            Dim valsPE(4, 52) As Single
            ' valores collects one week's values in rank order. Its size is TotIzz, so a week with
            ' more than TotIzz entries would index past the end.
            ReDim valores(TotIzz - 1)
            ' -1 means no entry has been seen yet.
            Dim ultimaSE As Integer = -1
            For Each valor In rtotxclassified
                ' The key drops izz by passing -1 and appends the week after #. Every izz entry
                ' for one label set and week therefore shares a key; with Banda 0 and week 7 it
                ' ends in | 0|-1#7.
                xid2 = balance.ArmaId(valor.btipo, _
                                      valor.tipo, _
                                      valor.id1, _
                                      valor.var, _
                                      valor.uni, _
                                      valor.caso, _
                                      valor.anio, _
                                      valor.bh, _
                                      -1) & "#" & valor.se.ToString
                ' Same label set and week: append the next value in rank order.
                If xid = xid2 Then 'en este caso se actualiza el valor encontrado
                    count += 1
                    valores(count - 1) = valor.valor
                    ' Once all TotIzz values of the week are in, the five ranks are copied into
                    ' that week's column. With TotIzz 3 and values 5, 7, 9, PE 1, 50 and 100 get
                    ' 5, 7 and 9.
                    If count = TotIzz Then 'estoy al final del proceso de cada rtotx (proceso comienza con un nuevo id)
                        For j = 0 To 4
                            valsPE(j, ultimaSE) = valores(Z(j))
                        Next j
                        For i = 0 To TotIzz - 1
                            ' Filling with -9 marks the slots as spent; the next key starts again
                            ' at slot 0.
                            valores(i) = -9
                        Next i
                    End If
                End If
                If xid <> xid2 Then 'es necesario crear una nuevo rtotx
                    'asignar valores PE a rtotx encabezado
                    If ultimaSE = -1 Then
                        ultimaSE = valor.se
                        count = 1
                        valores(count - 1) = valor.valor
                        xid = xid2
                        encabezado = valor
                    End If
                    ' A step from week 52 to week 1 means the previous series is complete. Its
                    ' five rows are written with the labels of encabezado, which is still that
                    ' series' last entry.
                    If ultimaSE = 52 And valor.se = 1 Then
                        For j = 0 To 4
                            Dim r As ds.RTOT_REPRow = TablaReportes.NewRTOT_REPRow
                            r.BTipo = encabezado.btipo
                            r.Tipo = encabezado.tipo
                            ' Here id2 goes into Id1 and id1 into Id2, the reverse of the termicos
                            ' and hidros output.
                            r.Id1 = TotalString(encabezado.id2)
                            r.Id2 = TotalString(encabezado.id1)
                            r.Id3 = "BAL"
                            r.RCAL = TotalString(encabezado.rcal)
                            r.VAR = encabezado.var
                            r.UNI = encabezado.uni
                            r.Banda = encabezado.bh
                            r.Caso = encabezado.caso
                            r.Anio = encabezado.anio
                            ' Izz -1 matches the -1 in the grouping key, since the row covers
                            ' every izz value; PE tells the five rows apart.
                            r.Izz = -1
                            r.PE = PE(j)
                            Dim Campo As String
                            For i = 1 To 52
                                Campo = "SE" & Right("0" & i.ToString, 2)
                                r(Campo) = valsPE(j, i)
                            Next i
                            CountBalPE += 1
                            TablaReportes.AddRTOT_REPRow(r)
                        Next j
                        ' Cleared so the next series does not carry this one's values into weeks
                        ' it never completes.
                        For i = 0 To 4
                            For k = 1 To 52
                                valsPE(i, k) = -1
                            Next k
                        Next i
                    End If
                    ' Every new key, whether a new week or a new series, restarts the rank buffer
                    ' with this entry as its first value.
                    count = 1
                    valores(count - 1) = valor.valor
                    xid = xid2
                    encabezado = valor
                    ultimaSE = valor.se
                End If
            Next valor
            ' The last series is never followed by a week 1, so it is written here after the loop.
            ' With no entries there is no series to write.
            If IsNothing(encabezado) Then Exit Sub
            For j = 0 To 4
                Dim r As ds.RTOT_REPRow = TablaReportes.NewRTOT_REPRow
                r.BTipo = encabezado.btipo
                r.Tipo = encabezado.tipo
                r.Id1 = TotalString(encabezado.id2)
                r.Id2 = TotalString(encabezado.id1)
                r.Id3 = "BAL"
                r.RCAL = TotalString(encabezado.rcal)
                r.VAR = encabezado.var
                r.UNI = encabezado.uni
                r.Banda = encabezado.bh
                r.Caso = encabezado.caso
                r.Anio = encabezado.anio
                r.Izz = -1
                r.PE = PE(j)
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    r(Campo) = valsPE(j, i)
                Next i
                CountBalPE += 1
                TablaReportes.AddRTOT_REPRow(r)
            Next j
        End Sub
        ''' <summary>
        ''' Empties the entries, Tabla and TablaReportes. When Reportes built this object,
        ''' TablaReportes is the table shared with Ter, Hid and R21, so their percentile rows are
        ''' cleared too; the shared counters are not reset.
        ''' </summary>
        Public Sub Reset()
            BALs.Clear()
            Tabla.Clear()
            TablaReportes.Clear()
        End Sub
    End Class


    ''' <summary>
    ''' One summed series for TER rows. Its id1 is the first letter of the row's trimmed Id2 and its
    ''' id2 is the row's Id3, so rows group by that letter, Id3, RCAL and PE rather than by Id1.
    ''' </summary>
    Public Class termico
        Public Property id() As String
        Public Property btipo() As String
        Public Property tipo() As String
        Public Property id1() As String
        Public Property id2() As String
        Public Property var() As String
        Public Property uni() As String
        Public Property rcal() As String
        Public Property caso() As Integer
        Public Property anio() As Integer
        Public Property izz() As Integer
        Public Property pe() As Integer
        Public Property bh() As Integer
        Public x(52) As Single
        ''' <summary>
        ''' Key for TERs: twelve fields joined by a pipe, with the one-letter id1 in the AX slot.
        ''' </summary>
        Public Shared Function ArmaId(ByVal BTIPO As String _
                                       , ByVal TIPO As String _
                                       , ByVal AX As String _
                                       , ByVal ID3 As String _
                                       , ByVal RCAL As String _
                                       , ByVal VAR As String _
                                       , ByVal UNI As String _
                                       , ByVal CASO As Integer _
                                       , ByVal ANIO As Integer _
                                       , ByVal BH As Integer _
                                       , ByVal IZZ As Integer _
                                       , ByVal PE As Integer _
                                       ) As String
            ArmaId = Trim(BTIPO) & "|" _
                   & Trim(TIPO) & "|" _
                   & Trim(AX) & "|" _
                   & Trim(ID3) & "|" _
                   & Trim(RCAL) & "|" _
                   & Trim(VAR) & "|" _
                   & Trim(UNI) & "|" _
                   & Str(CASO) & "|" _
                   & Str(ANIO) & "|" _
                   & Str(BH) & "|" _
                   & Str(IZZ) & "|" _
                   & Str(PE)
        End Function
        ''' <summary>
        ''' Builds the key from a source row just as New builds id, with a null PE taken as -1, so
        ''' the lookup in termicos.Agrega matches the stored id.
        ''' </summary>
        Public Shared Function ArmaId(ByRef r As ds.RTOTRow) As String
            Dim pe As Integer
            If r.IsPENull Then
                pe = -1
            Else
                pe = r.PE
            End If
            ArmaId = Trim(r.BTipo) & "|" _
                   & Trim(r.Tipo) & "|" _
                   & Left(Trim(r.Id2), 1) & "|" _
                   & Trim(r.Id3) & "|" _
                   & Trim(r.RCAL) & "|" _
                   & Trim(r.VAR) & "|" _
                   & Trim(r.UNI) & "|" _
                   & Str(r.Caso) & "|" _
                   & Str(r.Anio) & "|" _
                   & Str(r.Banda) & "|" _
                   & Str(r.Izz) & "|" _
                   & Str(pe)
        End Function
        Public Sub New(ByRef r As ds.RTOTRow)
            btipo = r.BTipo
            tipo = r.Tipo
            id1 = Left(Trim(r.Id2), 1)
            id2 = r.Id3
            rcal = r.RCAL
            var = r.VAR
            uni = r.UNI
            caso = r.Caso
            anio = r.Anio
            izz = r.Izz
            bh = r.Banda
            ' PE may be null on the row; -1 stands for no value both here and in the key.
            If r.IsPENull Then
                pe = -1
            Else
                pe = r.PE
            End If

            id = Me.ArmaId(btipo _
                                     , tipo _
                                     , id1 _
                                     , id2 _
                                     , rcal _
                                     , var _
                                     , uni _
                                     , caso _
                                     , anio _
                                     , bh _
                                     , izz _
                                     , pe)

            Dim Campo As String
            For i = 1 To 52
                Campo = "SE" & Right("0" & i.ToString, 2)
                x(i) = r(Campo)
            Next i
        End Sub
    End Class
    ''' <summary>
    ''' Sums TER rows into termico entries, writes them to Tabla, and ranks the entries into
    ''' percentile rows in TablaReportes tagged TER.
    ''' </summary>
    Public Class termicos
        Public TERs As New Dictionary(Of String, termico)
        Public Tabla As New ds.RTOTDataTable
        Public TablaReportes As ds.RTOT_REPDataTable
        Public Sub New(ByRef TablaReportes As ds.RTOT_REPDataTable)
            Me.TablaReportes = TablaReportes
        End Sub
        ''' <summary>
        ''' Creates the entry for the row's key, or adds the row's SE01 to SE52 values to the entry
        ''' already there.
        ''' </summary>
        Public Sub Agrega(ByRef r As ds.RTOTRow)
            Dim ter As termico
            If TERs.ContainsKey(termico.ArmaId(r)) Then
                ter = TERs.Item(termico.ArmaId(r))
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    ter.x(i) += r(Campo)
                Next i
            Else
                ter = New termico(r)
                TERs.Add(ter.id, ter)
            End If
        End Sub
        ''' <summary>
        ''' Only TER rows with a positive Izz are summed; calling this again adds the same rows a
        ''' second time.
        ''' </summary>
        Public Sub LlenaTermicos(ByRef ds1 As ds)
            Dim qTermicos = From rtot In ds1.RTOT _
                Where rtot.Tipo = "TER" _
                And rtot.Izz > 0 _
                Select rtot
            For Each rtot In qTermicos
                Agrega(rtot)
            Next
        End Sub
        ''' <summary>
        ''' Writes each entry as an RTOT row tagged TER in Id3; Id1 holds the one-letter group and
        ''' Id2 the source Id3.
        ''' </summary>
        Public Sub LlenaTabla()
            Tabla.Rows.Clear()
            Tabla.AcceptChanges()
            For Each ter As termico In TERs.Values
                Dim r As ds.RTOTRow = Tabla.NewRTOTRow
                r.BTipo = ter.btipo
                r.Tipo = ter.tipo
                r.Id1 = ter.id1
                r.Id2 = ter.id2
                r.Id3 = "TER"
                r.VAR = ter.var
                r.UNI = ter.uni
                r.RCAL = ter.rcal
                r.Banda = ter.bh
                r.Caso = ter.caso
                r.Anio = ter.anio
                r.Izz = ter.izz
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    r(Campo) = ter.x(i)
                Next i
                Tabla.AddRTOTRow(r)
            Next
            Tabla.AcceptChanges()
        End Sub
        ''' <summary>
        ''' Same ranking as balances.LlenaTablaPE, but over TERs. Entries in $/MWh are left out, and
        ''' output rows keep id1 in Id1 and id2 in Id2 with Id3 TER.
        ''' </summary>
        Public Sub LlenaTablaPE(ByRef periodo As Periodo, ByVal p1 As Integer, ByVal p2 As Integer)
            Dim rtotxs As rtotxs
            Dim encabezado As rtotx, valor As rtotx

            Dim i, j As Integer

            Dim xid As String
            Dim xid2 As String
            Dim Z() As Integer, PE() As Integer
            Dim count As Integer
            Dim valores() As Single
            ' TotIzz is counted over every entry in TERs, including the $/MWh entries that are
            ' left out of the ranking below.
            Dim TotIzz As Integer = (From r In TERs.Values Select r.izz Where izz > 0 Distinct).Count
            ReDim Z(4)
            ReDim PE(4)
            Z(0) = 0
            Z(1) = CInt(0.5 * TotIzz) - 1
            Z(2) = TotIzz - 1
            Z(3) = CInt(p1 / 100 * TotIzz) - 1
            If Z(3) > TotIzz - 1 Then Z(3) = TotIzz - 1
            If Z(3) < 0 Then Z(3) = 0
            Z(4) = CInt(p2 / 100 * TotIzz) - 1
            If Z(4) > TotIzz - 1 Then Z(4) = TotIzz - 1
            If Z(4) < 0 Then Z(4) = 0
            PE(0) = 1
            PE(1) = 50
            PE(2) = 100
            PE(3) = p1
            PE(4) = p2
            rtotxs = New rtotxs
            ' $/MWh entries are skipped before Normalizar, so they produce no percentile rows.
            For Each ter As termico _
                In (From rtot In TERs.Values Where rtot.uni <> "$/MWh")
                rtotxs.Normalizar(ter, periodo)
            Next
            Dim rtotxclassified = From r As rtotx In rtotxs.RTOTXs.Values _
                        Order By r.tipo, _
                                            r.id1, _
                                            r.id2, _
                                            r.id3, _
                                            r.rcal, _
                                            r.var, _
                                            r.uni, _
                                            r.caso, _
                                            r.anio, _
                                            r.bh, _
                                            r.se, _
                                            r.valor _
                           Select r
            count = 0
            xid = "-"
            xid2 = "-"
            Dim valsPE(4, 52) As Single
            ReDim valores(TotIzz - 1)
            Dim ultimaSE As Integer = -1
            For Each valor In rtotxclassified
                ' Labels pass through TotalString and izz and pe are both fixed at -1, so the key
                ' depends only on the labels and on the week after #.
                xid2 = termico.ArmaId(valor.btipo, _
                                      valor.tipo, _
                                      TotalString(valor.id1), _
                                      TotalString(valor.id2), _
                                      TotalString(valor.rcal), _
                                      valor.var, _
                                      valor.uni, _
                                      valor.caso, _
                                      valor.anio, _
                                      valor.bh, _
                                      -1, -1) & "#" & valor.se.ToString
                If xid = xid2 Then 'en este caso se actualiza el valor encontrado
                    count += 1
                    valores(count - 1) = valor.valor
                    ' With all TotIzz values of the week in ascending order, the five ranks are
                    ' copied into that week's column.
                    If count = TotIzz Then 'estoy al final del proceso de cada rtotx (proceso comienza con un nuevo id)
                        For j = 0 To 4
                            valsPE(j, ultimaSE) = valores(Z(j))
                        Next j
                        For i = 0 To TotIzz - 1
                            valores(i) = -9
                        Next i
                    End If
                End If
                If xid <> xid2 Then 'es necesario crear una nuevo rtotx
                    'asignar valores PE a rtotx encabezado
                    If ultimaSE = -1 Then
                        ultimaSE = valor.se
                        count = 1
                        valores(count - 1) = valor.valor
                        xid = xid2
                        encabezado = valor
                    End If
                    ' A step from week 52 to week 1 ends the previous series, whose labels come
                    ' from encabezado.
                    If ultimaSE = 52 And valor.se = 1 Then
                        For j = 0 To 4
                            Dim r As ds.RTOT_REPRow = TablaReportes.NewRTOT_REPRow
                            r.BTipo = encabezado.btipo
                            r.Tipo = encabezado.tipo
                            r.Id1 = TotalString(encabezado.id1)
                            r.Id2 = TotalString(encabezado.id2)
                            r.Id3 = "TER"
                            r.VAR = encabezado.var
                            r.UNI = encabezado.uni
                            r.RCAL = TotalString(encabezado.rcal)
                            r.Banda = encabezado.bh
                            r.Caso = encabezado.caso
                            r.Anio = encabezado.anio
                            r.Izz = -1
                            r.PE = PE(j)
                            Dim Campo As String
                            For i = 1 To 52
                                Campo = "SE" & Right("0" & i.ToString, 2)
                                r(Campo) = valsPE(j, i)
                            Next i
                            CountTerPE += 1
                            TablaReportes.AddRTOT_REPRow(r)
                        Next j
                        For i = 0 To 4
                            For k = 1 To 52
                                valsPE(i, k) = -1
                            Next k
                        Next i
                    End If
                    ' The new key's first value starts the rank buffer again at slot 0.
                    count = 1
                    valores(count - 1) = valor.valor
                    xid = xid2
                    encabezado = valor
                    ultimaSE = valor.se
                End If
            Next valor
            ' With no entries there is no series to write.
            If IsNothing(encabezado) Then Exit Sub
            ' The final series has no week 1 after it, so its five rows are written once the loop
            ' ends.
            For j = 0 To 4
                Dim r As ds.RTOT_REPRow = TablaReportes.NewRTOT_REPRow
                r.BTipo = encabezado.btipo
                r.Tipo = encabezado.tipo
                r.Id1 = TotalString(encabezado.id1)
                r.Id2 = TotalString(encabezado.id2)
                r.Id3 = "TER"
                r.VAR = encabezado.var
                r.UNI = encabezado.uni
                r.RCAL = TotalString(encabezado.rcal)
                r.Banda = encabezado.bh
                r.Caso = encabezado.caso
                r.Anio = encabezado.anio
                r.Izz = -1
                r.PE = PE(j)
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    r(Campo) = valsPE(j, i)
                Next i
                CountTerPE += 1
                TablaReportes.AddRTOT_REPRow(r)
            Next j
        End Sub
    End Class

    ''' <summary>
    ''' One summed series for HID rows, built like termico: id1 is the first letter of the trimmed
    ''' Id2, id2 is the row's Id3, and a null PE becomes -1.
    ''' </summary>
    Public Class hidro
        Public Property id() As String
        Public Property btipo() As String
        Public Property tipo() As String
        Public Property id1() As String
        Public Property id2() As String
        Public Property var() As String
        Public Property uni() As String
        Public Property rcal() As String
        Public Property caso() As Integer
        Public Property anio() As Integer
        Public Property izz() As Integer
        Public Property pe() As Integer
        Public Property bh() As Integer
        Public x(52) As Single
        ''' <summary>
        ''' Key for HIDs, laid out field for field like termico.ArmaId.
        ''' </summary>
        Public Shared Function ArmaId(ByVal BTIPO As String _
                                       , ByVal TIPO As String _
                                       , ByVal AX As String _
                                       , ByVal ID3 As String _
                                       , ByVal RCAL As String _
                                       , ByVal VAR As String _
                                       , ByVal UNI As String _
                                       , ByVal CASO As Integer _
                                       , ByVal ANIO As Integer _
                                       , ByVal BH As Integer _
                                       , ByVal IZZ As Integer _
                                       , ByVal PE As Integer _
                                       ) As String
            ArmaId = Trim(BTIPO) & "|" _
                   & Trim(TIPO) & "|" _
                   & Trim(AX) & "|" _
                   & Trim(ID3) & "|" _
                   & Trim(RCAL) & "|" _
                   & Trim(VAR) & "|" _
                   & Trim(UNI) & "|" _
                   & Str(CASO) & "|" _
                   & Str(ANIO) & "|" _
                   & Str(BH) & "|" _
                   & Str(IZZ) & "|" _
                   & Str(PE)
        End Function
        ''' <summary>
        ''' Must produce the same string that New builds as id, or hidros.Agrega misses existing
        ''' entries and its Add fails.
        ''' </summary>
        Public Shared Function ArmaId(ByRef r As ds.RTOTRow) As String
            Dim pe As Integer
            If r.IsPENull Then
                pe = -1
            Else
                pe = r.PE
            End If
            ArmaId = Trim(r.BTipo) & "|" _
                   & Trim(r.Tipo) & "|" _
                   & Left(Trim(r.Id2), 1) & "|" _
                   & Trim(r.Id3) & "|" _
                   & Trim(r.RCAL) & "|" _
                   & Trim(r.VAR) & "|" _
                   & Trim(r.UNI) & "|" _
                   & Str(r.Caso) & "|" _
                   & Str(r.Anio) & "|" _
                   & Str(r.Banda) & "|" _
                   & Str(r.Izz) & "|" _
                   & Str(pe)
        End Function
        Public Sub New(ByRef r As ds.RTOTRow)
            btipo = r.BTipo
            tipo = r.Tipo
            id1 = Left(Trim(r.Id2), 1)
            id2 = r.Id3
            rcal = r.RCAL
            var = r.VAR
            uni = r.UNI
            caso = r.Caso
            anio = r.Anio
            izz = r.Izz
            bh = r.Banda
            If r.IsPENull Then
                pe = -1
            Else
                pe = r.PE
            End If

            id = Me.ArmaId(btipo _
                                     , tipo _
                                     , id1 _
                                     , id2 _
                                     , rcal _
                                     , var _
                                     , uni _
                                     , caso _
                                     , anio _
                                     , bh _
                                     , izz _
                                     , pe)

            Dim Campo As String
            For i = 1 To 52
                Campo = "SE" & Right("0" & i.ToString, 2)
                x(i) = r(Campo)
            Next i
        End Sub
    End Class
    ''' <summary>
    ''' Sums HID rows into hidro entries, writes them to Tabla, and ranks the entries into
    ''' percentile rows in TablaReportes tagged HID.
    ''' </summary>
    Public Class hidros
        Public HIDs As New Dictionary(Of String, hidro)
        Public Tabla As New ds.RTOTDataTable
        Public TablaReportes As ds.RTOT_REPDataTable
        Public Sub New(ByRef TablaReportes As ds.RTOT_REPDataTable)
            Me.TablaReportes = TablaReportes
        End Sub
        ''' <summary>
        ''' Same merge as termicos.Agrega, keyed by hidro.ArmaId.
        ''' </summary>
        Public Sub Agrega(ByRef r As ds.RTOTRow)
            Dim Hid As hidro
            If HIDs.ContainsKey(hidro.ArmaId(r)) Then
                Hid = HIDs.Item(hidro.ArmaId(r))
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    Hid.x(i) += r(Campo)
                Next i
            Else
                Hid = New hidro(r)
                HIDs.Add(Hid.id, Hid)
            End If
        End Sub
        ''' <summary>
        ''' Only HID rows with a positive Izz are summed.
        ''' </summary>
        Public Sub LlenaHidros(ByRef ds1 As ds)
            Dim qHidros = From rtot In ds1.RTOT _
                Where rtot.Tipo = "HID" _
                And rtot.Izz > 0 _
                Select rtot
            For Each rtot In qHidros
                Agrega(rtot)
            Next
        End Sub
        ''' <summary>
        ''' Id3 is written as HID; Id1 and Id2 hold the one-letter group and the source Id3.
        ''' </summary>
        Public Sub LlenaTabla()
            Tabla.Rows.Clear()
            Tabla.AcceptChanges()
            For Each Hid As hidro In HIDs.Values
                Dim r As ds.RTOTRow = Tabla.NewRTOTRow
                r.BTipo = Hid.btipo
                r.Tipo = Hid.tipo
                r.Id1 = Hid.id1
                r.Id2 = Hid.id2
                r.Id3 = "HID"
                r.VAR = Hid.var
                r.UNI = Hid.uni
                r.RCAL = Hid.rcal
                r.Banda = Hid.bh
                r.Caso = Hid.caso
                r.Anio = Hid.anio
                r.Izz = Hid.izz
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    r(Campo) = Hid.x(i)
                Next i
                Tabla.AddRTOTRow(r)
            Next
            Tabla.AcceptChanges()
        End Sub
        ''' <summary>
        ''' Ranks the HIDs values per week the same way termicos.LlenaTablaPE does, skipping $/MWh
        ''' entries, and writes five HID rows per series.
        ''' </summary>
        Public Sub LlenaTablaPE(ByRef periodo As Periodo, ByVal p1 As Integer, ByVal p2 As Integer)
            Dim rtotxs As rtotxs
            Dim encabezado As rtotx, valor As rtotx

            Dim i, j As Integer

            Dim xid As String
            Dim xid2 As String
            Dim Z() As Integer, PE() As Integer
            Dim count As Integer
            Dim valores() As Single
            ' Counts distinct positive izz values across all of HIDs, $/MWh entries included.
            Dim TotIzz As Integer = (From r In HIDs.Values Select r.izz Where izz > 0 Distinct).Count
            ReDim Z(4)
            ReDim PE(4)
            Z(0) = 0
            ' With TotIzz 4, Z(1) is CInt(2) - 1 = 1, the second-lowest value.
            Z(1) = CInt(0.5 * TotIzz) - 1
            Z(2) = TotIzz - 1
            Z(3) = CInt(p1 / 100 * TotIzz) - 1
            If Z(3) > TotIzz - 1 Then Z(3) = TotIzz - 1
            If Z(3) < 0 Then Z(3) = 0
            Z(4) = CInt(p2 / 100 * TotIzz) - 1
            If Z(4) > TotIzz - 1 Then Z(4) = TotIzz - 1
            If Z(4) < 0 Then Z(4) = 0
            PE(0) = 1
            PE(1) = 50
            PE(2) = 100
            PE(3) = p1
            PE(4) = p2
            rtotxs = New rtotxs
            For Each hid As hidro _
                In (From rtot In HIDs.Values Where rtot.uni <> "$/MWh")
                rtotxs.Normalizar(hid, periodo)
            Next
            ' Ascending valor within each label-and-week group is what makes each Z value a rank.
            Dim rtotxclassified = From r As rtotx In rtotxs.RTOTXs.Values _
                        Order By r.tipo, _
                                            r.id1, _
                                            r.id2, _
                                            r.id3, _
                                            r.rcal, _
                                            r.var, _
                                            r.uni, _
                                            r.caso, _
                                            r.anio, _
                                            r.bh, _
                                            r.se, _
                                            r.valor _
                           Select r
            count = 0
            xid = "-"
            xid2 = "-"
            Dim valsPE(4, 52) As Single
            ReDim valores(TotIzz - 1)
            Dim ultimaSE As Integer = -1
            For Each valor In rtotxclassified
                ' izz and pe are fixed at -1, so all izz entries of one label set and week share
                ' this key.
                xid2 = hidro.ArmaId(valor.btipo, _
                                      valor.tipo, _
                                      TotalString(valor.id1), _
                                      TotalString(valor.id2), _
                                      TotalString(valor.rcal), _
                                      valor.var, _
                                      valor.uni, _
                                      valor.caso, _
                                      valor.anio, _
                                      valor.bh, _
                                      -1, -1) & "#" & valor.se.ToString
                If xid = xid2 Then 'en este caso se actualiza el valor encontrado
                    count += 1
                    valores(count - 1) = valor.valor
                    ' The five ranks are taken only when the week's count reaches TotIzz.
                    If count = TotIzz Then 'estoy al final del proceso de cada rtotx (proceso comienza con un nuevo id)
                        For j = 0 To 4
                            valsPE(j, ultimaSE) = valores(Z(j))
                        Next j
                        For i = 0 To TotIzz - 1
                            valores(i) = -9
                        Next i
                    End If
                End If
                If xid <> xid2 Then 'es necesario crear una nuevo rtotx
                    'asignar valores PE a rtotx encabezado
                    If ultimaSE = -1 Then
                        ultimaSE = valor.se
                        count = 1
                        valores(count - 1) = valor.valor
                        xid = xid2
                        encabezado = valor
                    End If
                    ' A step from week 52 to week 1 ends the previous series, so its five rows are
                    ' written from encabezado.
                    If ultimaSE = 52 And valor.se = 1 Then
                        For j = 0 To 4
                            Dim r As ds.RTOT_REPRow = TablaReportes.NewRTOT_REPRow
                            r.BTipo = encabezado.btipo
                            r.Tipo = encabezado.tipo
                            ' Unlike the balances output, id1 and id2 stay in their own columns.
                            r.Id1 = TotalString(encabezado.id1)
                            r.Id2 = TotalString(encabezado.id2)
                            r.Id3 = "HID"
                            r.VAR = encabezado.var
                            r.UNI = encabezado.uni
                            r.RCAL = TotalString(encabezado.rcal)
                            r.Banda = encabezado.bh
                            r.Caso = encabezado.caso
                            r.Anio = encabezado.anio
                            r.Izz = -1
                            r.PE = PE(j)
                            Dim Campo As String
                            For i = 1 To 52
                                Campo = "SE" & Right("0" & i.ToString, 2)
                                r(Campo) = valsPE(j, i)
                            Next i
                            CountHidPE += 1
                            TablaReportes.AddRTOT_REPRow(r)
                        Next j
                        ' Cleared so weeks the next series never completes do not show this
                        ' series' values.
                        For i = 0 To 4
                            For k = 1 To 52
                                valsPE(i, k) = -1
                            Next k
                        Next i
                    End If
                    ' The new key's first value starts the rank buffer again at slot 0.
                    count = 1
                    valores(count - 1) = valor.valor
                    xid = xid2
                    encabezado = valor
                    ultimaSE = valor.se
                End If
            Next valor
            ' The last series is never followed by a week 1, so it is written here after the loop.
            ' With no entries there is no series to write.
            If IsNothing(encabezado) Then Exit Sub
            For j = 0 To 4
                Dim r As ds.RTOT_REPRow = TablaReportes.NewRTOT_REPRow
                r.BTipo = encabezado.btipo
                r.Tipo = encabezado.tipo
                r.Id1 = TotalString(encabezado.id1)
                r.Id2 = TotalString(encabezado.id2)
                r.Id3 = "HID"
                r.VAR = encabezado.var
                r.UNI = encabezado.uni
                r.RCAL = TotalString(encabezado.rcal)
                r.Banda = encabezado.bh
                r.Caso = encabezado.caso
                r.Anio = encabezado.anio
                r.Izz = -1
                r.PE = PE(j)
                Dim Campo As String
                For i = 1 To 52
                    Campo = "SE" & Right("0" & i.ToString, 2)
                    r(Campo) = valsPE(j, i)
                Next i
                CountHidPE += 1
                TablaReportes.AddRTOT_REPRow(r)
            Next j
        End Sub
    End Class
#End Region
End Class
