Imports CyveNia.ds
''' <summary>
'''   Contiene los RTOTXXXN para visualizarlos en una grilla o reporte,
'''   por ejemplo bh = 0 es el valor MWh
'''   contiene agrupaciones
'''   composiciones monetarias, etc.
'''   Aqui se "destrozan" y normalizan todos los demas generadores de salida
'''   de diferentes tipos que luego completan este generador, asimismo
'''   y tambien, segun el contexto o visualizacion deseada
'''   Es el corazon del modulo 8 que manipula todos los aspectos de
'''   reformulacion de salida a usuario rtotx RTOTXs
'''   asi como tambien modulo 9 que hace tablas para el analisis storage
'''   mediante el uso de CorteEmbalse 
'''   genera dataset con rtotx row para alimentar desde rtots
'''   el objetivo final es tener un solo DS tb que contenga valores o aclaraciones
'''   de cambio de signo o los ids sinteticos
'''   Este proceso se puede observar desde nominal ds1.tsp o en tiempos de ejecucion
''' </summary>
Public Class rtotxs
    ''' <summary>
    ''' Keyed by sid in NormalizarAgregar and by running count in the Normalizar overloads. It is
    ''' never cleared here, so every Carga call adds to what earlier calls left.
    ''' </summary>
    Public RTOTXs As New Dictionary(Of String, rtotx)
    Public tb As New ds.IdBHDataTable
    Public tbhid As New ds.IdBHidDataTable

    ''' <summary>
    '''   Primera Transformacion:
    '''     II:  Suma en EnP y absoluto (memory length 2000) las Bandas<=1 : SumaVRow
    '''     I: Rellena bandas<=1 faltantes con cero SumaVRow: continua la sumatoria
    '''     II: Bh=0 como GWh desde MW ; bh>0 como MWh
    '''     T:  como las x son negativas (signo opuesto) las cambia de signo: Inverso
    '''     P: Mapea a indices internos ids: BaseRow
    '''  Feb2015: cambia dict por append a datatable  segun version pick11
    '''  Mar2018: recupero id sintetico en funcion de flag
    ''' </summary>
    Public Sub NormalizarAgregar(ByRef rtot As ds.RTOTRow, ByRef periodo As Periodo, fbtipo As String, ftipo As String, fid1 As String, fid2 As String, fid3 As String, fvar As String, funi As String, frcal As String, tcv As Single)
        Dim btipo As String = rtot.BTipo
        Dim caso As Integer = rtot.Caso
        Dim anio As Integer = rtot.Anio
        Dim izz As Integer = rtot.Izz
        Dim tipo As String = rtot.Tipo
        Dim id1 As String = rtot.Id1
        Dim id2 As String = rtot.Id2
        Dim id3 As String = rtot.Id3
        Dim uni As String = rtot.UNI
        Dim var As String = rtot.VAR
        Dim rcal As String = rtot.RCAL
        Dim bh As String = rtot.Banda

        ' A field flagged "+" is collapsed to "---". Rows that differ only in collapsed fields
        ' build the same sid, so their weekly values add up in the dictionary below.
        If fbtipo = "+" Then btipo = "---"
        If ftipo = "+" Then tipo = "---"
        If fid1 = "+" Then id1 = "---"
        If fid2 = "+" Then id2 = "---"
        If fid3 = "+" Then id3 = "---"
        If fvar = "+" Then var = "---"
        If funi = "+" Then uni = "---"
        If frcal = "+" Then rcal = "---"

        For se = 1 To 52
            If periodo.Valido(anio, se) Then
                Dim sid As String = rtotx.ARMAID(btipo, tipo, id1, id2, id3, var, uni, rcal, caso, anio, se, bh, izz, "-")
                Dim rt As rtotx
                ' An existing sid accumulates and a new sid starts the sum. Every week is scaled
                ' by tcv, so two rows with SE03 = 40 and 60 and tcv = 2 give 200.
                If RTOTXs.ContainsKey(sid) Then
                    rt = RTOTXs(sid)
                    ' The column name is padded to two digits: se = 7 gives "007", whose right two
                    ' characters are "SE07". se = 12 gives "SE12".
                    rt.valor += rtot("SE" & Right("00" & se, 2)) * tcv
                Else
                    rt = New rtotx(btipo, tipo, id1, id2, id3, var, uni, rcal, caso, anio, se, bh, izz, rtot("SE" & Right("00" & se, 2)) * tcv, -1)
                    RTOTXs.Add(rt.sid, rt)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    '''   Procesa los generadores correspondientes a hidro PE capitulo 4.4 CyveNia generando uno o varios PE.
    ''' </summary>
    Public Sub Normalizar(ByRef rtot As ds.RTOT_REPRow)
        Dim btipo As String = rtot.BTipo
        Dim caso As Integer = rtot.Caso
        Dim anio As Integer = rtot.Anio
        Dim izz As Integer = rtot.Izz
        Dim tipo As String = rtot.Tipo
        Dim id1 As String = rtot.Id1
        Dim id2 As String = rtot.Id2
        Dim id3 As String = rtot.Id3
        Dim var As String = rtot.VAR
        Dim uni As String = rtot.UNI
        Dim rcal As String = rtot.RCAL
        Dim bh As String = rtot.Banda
        ' This overload checks no period, so all 52 weeks are added.
        Dim PE As Integer = rtot.PE


        For se As Integer = 1 To 52
            Dim x As Single = rtot("SE" & Right("00" & se, 2))
            Dim rt As New rtotx(btipo, tipo, id1, id2, id3, var, uni, rcal, caso, anio, se, bh, izz, x, PE)
            ' The key is the current count, so these overloads never merge rows. Keys stay
            ' distinct as long as entries are only added and never removed.
            rt.id = RTOTXs.Count
            RTOTXs.Add(rt.id, rt)
        Next

    End Sub
    Public Sub Normalizar(ByRef rtot As ds.RTOTRow)
        'Adaptador de rtot de entrada con sumas SUMAVRow a salida desensamblada rtotx
        'el cual elimina el  problema de las entradas de distintas bandas con los mismos ids
        'y unifica para el usuario segun criterio filtrado por los programas
        'que invocan

        Dim btipo As String = rtot.BTipo
        Dim caso As Integer = rtot.Caso
        Dim anio As Integer = rtot.Anio
        Dim izz As Integer = rtot.Izz
        Dim tipo As String = rtot.Tipo
        Dim id1 As String = rtot.Id1
        Dim id2 As String = rtot.Id2
        Dim id3 As String = rtot.Id3
        Dim var As String = rtot.VAR
        Dim uni As String = rtot.UNI
        Dim rcal As String = rtot.RCAL
        Dim bh As String = rtot.Banda

        ' No period check is made here: all 52 weeks are added for every row.
        For se As Integer = 1 To 52
            Dim x As Single = rtot(FuncionesGenerales.NombreSE(se))
            ' orden de parametros:  btipo, tipo,id1,id2,id3,var,uni,rcal,caso,anio,se,bh,izz,valor,pe
            Dim rt As New rtotx(btipo, tipo, id1, id2, id3, var, uni, rcal, caso, anio, se, bh, izz, x, -1)
            rt.id = RTOTXs.Count
            RTOTXs.Add(rt.id, rt)
        Next

    End Sub
    Public Sub Normalizar(ByRef rtot As Reportes.balance, ByRef periodo As Periodo, Optional ax As String = "-")
        '# ejemplo clase 20 / Reportes.escriturarowA
        'para un solo bh, mas de uno copiar esta
        Dim btipo As String = rtot.btipo
        Dim caso As Integer = rtot.caso
        Dim anio As Integer = rtot.anio
        Dim izz As Integer = rtot.izz
        Dim tipo As String = rtot.tipo
        Dim id1 As String = rtot.id1
        Dim id2 As String = "-"
        Dim id3 As String = "-"
        Dim var As String = rtot.var
        Dim uni As String = rtot.uni
        Dim rcal As String = "-"
        Dim bh As String = rtot.bh
        ' Balance rows carry no percentile, and -1 is passed as pe.
        Dim PE As Integer = -1
        Dim rt As rtotx


        For se As Integer = 1 To 52
            If periodo.Valido(anio, se) Then
                Dim x As Single = rtot.x(se)
                rt = New rtotx(btipo, tipo, id1, id2, id3, var, uni, rcal, caso, anio, se, bh, izz, x, PE)
                ' With "ax=id2", ax becomes the first character of the trimmed id2, so "  A12"
                ' gives "A". Any other value leaves ax as the constructor set it.
                Select Case ax
                    Case "-"
                    Case "ax=id2"
                        rt.ax = Left(Trim(rt.id2), 1)
                End Select
                rt.id = RTOTXs.Count
                ' si existen PE deberia estar separada la info en reporte
                RTOTXs.Add(rt.id, rt)
            End If
        Next
    End Sub
    Public Sub Normalizar(ByRef rtot As Reportes.termico, ByRef periodo As Periodo)

        'normalizador busqueda termica caso/Reporte4.4.3 para as 'magnitud "P:potencia" / usado en "GEN-POG" o "GEN-POT%"
        Dim btipo As String = rtot.btipo
        Dim caso As Integer = rtot.caso
        Dim anio As Integer = rtot.anio
        Dim izz As Integer = rtot.izz
        Dim tipo As String = rtot.tipo
        Dim id1 As String = rtot.id1
        Dim id2 As String = rtot.id2
        Dim id3 As String = "-"
        Dim var As String = rtot.var
        Dim uni As String = rtot.uni
        Dim rcal As String = rtot.rcal
        Dim bh As String = rtot.bh
        Dim PE As Integer = rtot.pe

        For se As Integer = 1 To 52
            Dim x As Single = rtot.x(se)
            Dim rt As New rtotx(btipo, tipo, id1, id2, id3, var, uni, rcal, caso, anio, se, bh, izz, x, PE)
            rt.id = RTOTXs.Count
            ' si existen PE deberia estar separada la info en reporte
            RTOTXs.Add(rt.id, rt)
        Next

    End Sub
    Public Sub Normalizar(ByRef rtot As Reportes.hidro, ByRef periodo As Periodo)
        'normalizador busqueda hidro caso / usado en "GEN-POG" o "GEN-POT%"
        Dim btipo As String = rtot.btipo
        Dim caso As Integer = rtot.caso
        Dim anio As Integer = rtot.anio
        Dim izz As Integer = rtot.izz
        Dim tipo As String = rtot.tipo
        Dim id1 As String = rtot.id1
        Dim id2 As String = rtot.id2
        Dim id3 As String = "-"
        Dim var As String = rtot.var
        Dim uni As String = rtot.uni
        Dim rcal As String = rtot.rcal
        Dim bh As String = rtot.bh
        Dim PE As Integer = rtot.pe


        For se As Integer = 1 To 52
            Dim x As Single = rtot.x(se)
            Dim rt As New rtotx(btipo, tipo, id1, id2, id3, var, uni, rcal, caso, anio, se, bh, izz, x, PE)
            rt.id = RTOTXs.Count
            ' si existen PE deberia estar separada la info en reporte
            RTOTXs.Add(rt.id, rt)
        Next

    End Sub


    Public Sub Normalizar(ByRef rtot As ds.RTOT_REPRow, ByRef periodo As Periodo, Optional ax As String = "-")
        'nota: rtot 4.4.4 despacho por turbina

        Dim btipo As String = rtot.BTipo
        Dim caso As Integer = rtot.Caso
        Dim anio As Integer = rtot.Anio
        Dim izz As Integer = rtot.Izz
        Dim tipo As String = rtot.Tipo
        Dim id1 As String = rtot.Id1
        Dim id2 As String = rtot.Id2
        Dim id3 As String = rtot.Id3
        Dim var As String = rtot.VAR
        Dim uni As String = rtot.UNI
        Dim rcal As String = rtot.RCAL
        Dim bh As String = rtot.Banda
        Dim PE As Integer = rtot.PE
        Dim rt As rtotx


        For se As Integer = 1 To 52
            If periodo.Valido(anio, se) Then
                Dim x As Single = rtot("SE" & Right("00" & se, 2))
                rt = New rtotx(btipo, tipo, id1, id2, id3, var, uni, rcal, caso, anio, se, bh, izz, x, PE)
                Select Case ax
                    Case "-"
                    Case "ax=id2"
                        rt.ax = Left(Trim(rt.id2), 1)
                    Case "TER:ax=id2" ' especial para generacion TERMICA en BH
                        ' Only TER rows get ax from id2. Rows of other types keep the default.
                        If ("TER") = tipo Then
                            rt.ax = Left(Trim(rt.id2), 1)
                        End If
                End Select

                rt.id = RTOTXs.Count
                RTOTXs.Add(rt.id, rt)
            End If
        Next

    End Sub
    Public Sub Normalizar(ByRef rtot As ds.RTOTRow, ByRef periodo As Periodo, Optional ax As String = "-")
        'rtot termico / embalse BH0 / tabla CyveNia / Cascadas de embalses
        Dim btipo As String = rtot.BTipo
        Dim caso As Integer = rtot.Caso
        Dim anio As Integer = rtot.Anio
        Dim izz As Integer = rtot.Izz
        Dim tipo As String = rtot.Tipo
        Dim id1 As String = rtot.Id1
        Dim id2 As String = rtot.Id2
        Dim id3 As String = rtot.Id3
        Dim var As String = rtot.VAR
        Dim uni As String = rtot.UNI
        Dim rcal As String = rtot.RCAL
        Dim bh As String = rtot.Banda
        Dim PE As Integer = -1
        Dim rt As rtotx

        For se As Integer = 1 To 52
            If periodo.Valido(anio, se) Then
                Dim x As Single = rtot("SE" & Right("00" & se, 2))
                rt = New rtotx(btipo, tipo, id1, id2, id3, var, uni, rcal, caso, anio, se, bh, izz, x, PE)
                Select Case ax
                    Case "-"
                    Case "ax=id2"
                        rt.ax = Left(Trim(rt.id2), 1)
                    Case "TER:ax=id2" ' especial para generacion TERMICA en BH
                        If ("TER") = tipo Then
                            rt.ax = Left(Trim(rt.id2), 1)
                        End If
                End Select

                rt.id = RTOTXs.Count
                RTOTXs.Add(rt.id, rt)
            End If
        Next

    End Sub
    Public Sub CargaRow(ByRef rtotx As rtotx)
        ' carga un rtot ya "normalizado" a row con IdXXX.  Ej._ rtot segun clase rtot4a
        Dim r As ds.IdBHRow = tb.NewIdBHRow
        r.Btipo = rtotx.btipo
        r.Tipo = rtotx.tipo
        r.Id1 = rtotx.id1
        r.Id2 = rtotx.id2
        r.Id3 = rtotx.id3
        r.VAR = rtotx.var
        r.UNI = rtotx.uni
        r.Rcal = rtotx.rcal
        r.AX = rtotx.ax
        r.izz = rtotx.izz
        r.Caso = rtotx.caso
        r.Anio = rtotx.anio
        r.SE = rtotx.se
        r.BH = rtotx.bh
        r.X = rtotx.valor
        r.sPE = rtotx.pe

        tb.AddIdBHRow(r)
    End Sub

    Public Sub CargaRowHid(ByRef tb As ds.IdBHidDataTable, rtotx As rtotx, ByRef pe As String)
        ' carga un rtot ya "normalizado" a row con IdXXX.  Ej._ rtot segun clase rtot4a
        Dim r As ds.IdBHidRow = tb.NewIdBHidRow()
        r.Caso = rtotx.caso
        r.Anio = rtotx.anio
        r.SE = rtotx.se
        r.PE = pe
        r.Id1 = rtotx.id1
        r.VAR = rtotx.var
        r.UNI = rtotx.uni
        r.X = rtotx.valor
        ' Week se starts 7*(se-1) days after 1 January of anio. For example, se = 10 lands 63 days
        ' later.
        Dim fecha As Date = rtotx.anio & "/01/01"
        r.AnioSE = fecha.AddDays(7 * (rtotx.se - 1))


        tb.AddIdBHidRow(r)
    End Sub

    Public Sub LlenaTb()
        ' rellena Tb (notar que no esta inicializado) con RTOTX values de las rtotx temporales
        ' pasos: 1er carga diccionario RTOTX, 2do carga tb vacio ds.tb(ref) con rtotx values
        ' mapea de rtotx a los campos de Tb
        ' Each call appends every entry now in RTOTXs. Neither RTOTXs nor tb is cleared, so a
        ' second call duplicates rows in tb.
        For Each item As rtotx In RTOTXs.Values
            Dim row As ds.IdBHRow = tb.NewIdBHRow()
            row.Btipo = item.btipo
            row.Tipo = item.tipo
            row.Id1 = item.id1
            row.Id2 = item.id2
            row.Id3 = item.id3
            row.VAR = item.var
            row.UNI = item.uni
            row.Rcal = item.rcal
            row.AX = item.ax
            row.izz = item.izz
            row.Caso = item.caso
            row.Anio = item.anio
            row.SE = item.se
            row.BH = item.bh
            row.sPE = item.pe
            row.X = item.valor
            tb.AddIdBHRow(row)
        Next
    End Sub
    Public Sub LlenaTb(ByVal result As Object)
        ' rellena Tb (notar que no esta inicializado) con RTOTX values de las rtotx temporales
        ' pasos: 1er carga diccionario RTOTX, 2do carga tb vacio ds.tb(ref) con rtotx values
        ' mapea de rtotx a los campos de Tb
        Dim row As ds.IdBHRow = tb.NewIdBHRow()
        ' result is late bound, with members resolved at run time, as for the grouped anonymous
        ' rows. Those rows carry no id1, var or rcal, so these fields are filled with "--".
        row.Btipo = result.btipo
        row.Tipo = result.tipo
        row.Id1 = "--"
        row.Id2 = result.id2
        row.Id3 = result.id3
        row.VAR = "--"
        row.UNI = result.uni
        row.Rcal = "--"
        row.izz = result.izz
        row.Caso = result.caso
        row.Anio = result.anio
        row.SE = CShort(result.se)
        row.BH = CShort(result.bh)
        Try
            row.AX = result.ax
        Catch ex As Exception
            MsgBox(result.ax)
        End Try

        row.X = result.valor
        tb.AddIdBHRow(row)
    End Sub
    Public Sub CargaHIDpe(ByRef ds1 As ds, ByRef periodo As Periodo)
        ' 4.4.2 energia por craza para impresa en hid.txt
        Dim idsinsignos As String = "-", cuenta As Integer = 0, etiquetaVar As String

        Dim nPE1 As Integer = FormCyveNia.BarPE1.EditValue
        Dim nPE2 As Integer = FormCyveNia.BarPE2.EditValue
        Dim maxrows As Integer = 0, pe1 As String = Trim(FormCyveNia.BarPE1.EditValue) & "%", pe2 As String = Trim(FormCyveNia.BarPE2.EditValue) & "%"
        ' normalizar ds para crear RTOTXs base

        Dim q = From r2 In ds1.RTOT Join vsl In ds1.VSL On r2.Id1 Equals vsl.ASL
                Where r2.Tipo = "HID" And r2.Izz > 0 And r2.Banda <= 1 And (r2.UNI = "MW" Or r2.UNI = "msnm" Or r2.UNI = "m3/seg")
                Select r2

        For Each r1 In q ' cargo toda la info
            Normalizar(r1, periodo)
        Next

        ' maxrows counts distinct Izz values over all RTOT rows, not only the HID rows loaded
        ' above. If a series holds more rows than this, cuenta exceeds it and the message below is
        ' shown.
        Dim dIzz = (From rtot In ds1.RTOT
                    Select rtot.Izz
                    Where Izz > 0
                    Order By Izz).Distinct()
        maxrows = dIzz.Count
        ' Converts the percentage into a rank among the distinct positive Izz values. For example,
        ' 90% of 20 values gives rank 18. Assigning the Double to Integer rounds half to even, so
        ' 25% of 10 gives 2.5, which becomes rank 2. The rank is then clamped to the range
        ' 1..maxrows.
        nPE1 = (nPE1 / 100) * (maxrows)
        nPE2 = (nPE2 / 100) * (maxrows)
        If nPE1 <= 0 Then nPE1 = 1
        If nPE2 <= 0 Then nPE2 = 1
        If nPE1 > maxrows Then nPE1 = maxrows
        If nPE2 > maxrows Then nPE2 = maxrows

        'for  PE1
        ' notar que todos los rtotx ya estan pasados en RTOTXs
        ' mismo ciclo ahora ordena para salidas PE1 / PE2
        ' recomputo para todas los NoTemporal
        For Each item As rtotx In RTOTXs.Values
            ' IdNoTemporal must be set on every entry before ranking, because it is the key that
            ' groups the rows below.
            item.IdNoTemporal = rtotx.ArmaIdNoTemporal(item)
        Next

        'genera output en bh=0
        Dim q1 = From r In RTOTXs.Values
                 Order By r.caso, r.anio, r.se, r.id1, r.var, r.uni, r.x, r.izz
                 Where (r.bh = 0) And (r.uni <> "MW")

        For Each item As rtotx In q1
            ' cuenta is the 1-based position of a row within a run of equal IdNoTemporal values,
            ' in the order sorted above. The ranks nPE1 and nPE2 pick a row by that position.
            If idsinsignos <> item.IdNoTemporal Then
                idsinsignos = item.IdNoTemporal
                cuenta = 1
            Else
                cuenta = cuenta + 1
            End If
            If (cuenta > maxrows) Then
                MsgBox("error calculo PE HID")
            End If
            ' The two checks are independent. When nPE1 equals nPE2, the same row is loaded twice,
            ' once with each label.
            If (cuenta = nPE1) Then ' buscar el valor
                CargaRowHid(tbhid, item, pe1)
            End If
            If (cuenta = nPE2) Then
                CargaRowHid(tbhid, item, pe2)
            End If
        Next


        'pasos 2 /  pico,medio,valle Genera output de potencia en MW por banda
        q1 = From r In RTOTXs.Values
             Order By r.caso, r.anio, r.se, r.id1, r.var, r.uni, r.bh, r.x, r.izz
             Where (r.var = "POT") And (r.uni = "MW")
        idsinsignos = "-"
        etiquetaVar = "-"
        For Each r1 In q1
            ' The run key appends bh, so MW med (bh 0) and MW pico (bh 1) of one series are ranked
            ' separately, each starting again at 1.
            If idsinsignos <> r1.IdNoTemporal & r1.bh Then
                idsinsignos = r1.IdNoTemporal & r1.bh
                cuenta = 1
                Select Case r1.bh
                    Case 0
                        etiquetaVar = "MW med"
                    Case 1
                        etiquetaVar = "MW pico"
                End Select
            Else
                cuenta = cuenta + 1
            End If
            ' This overwrites var on the entry inside RTOTXs, not on a copy. After this call those
            ' POT rows carry "MW med" or "MW pico" as var, and any later grouping or loading sees
            ' that label.
            r1.var = etiquetaVar
            If (cuenta > maxrows) Then
                MsgBox("error calculo PE HID")
            End If
            If (cuenta = nPE1) Then ' buscar el valor
                CargaRowHid(tbhid, r1, pe1)
            End If
            If (cuenta = nPE2) Then
                CargaRowHid(tbhid, r1, pe2)
            End If
        Next

    End Sub

    Public Sub CargaCVP(ByRef ds1 As ds, ByRef periodo As Periodo)
        ' 6.5 CyveNia Estatica
        ' 4.5.1 cargos variables promedios

        Dim q As EnumerableRowCollection(Of ds.RTOTRow)
        ' This holds the smallest Izz above zero. Distinct keeps the sorted order, so the first
        ' value is the minimum. If no Izz above zero exists, it stays 0 and rows with Izz = 0 are
        ' taken.
        Dim sIzzCVP As String = 0

'2018 pick1 12 mar. deja un solo Izz a decidir :2201 SAN sin argumento ni spdc asociados= debe ser el default porque para otro caso el programa debe traer un seteo de argumento y "retira" los planes
        Dim q_Izz = (From ItemRtot In ds1.RTOT
                     Select ItemRtot.Izz
                     Where Izz > 0
                     Order By Izz).Distinct()
        For Each Izz As Integer In q_Izz
            sIzzCVP = Izz
            'toma el primero
            Exit For
        Next

        ' Only one Izz is used for the variable cost of all TER rows, and only at Banda 0.
        q = From ItemRtot In ds1.RTOT
            Where ItemRtot.Tipo = "TER" And ItemRtot.UNI = "$/MWh" And ItemRtot.Izz = sIzzCVP And ItemRtot.Banda = 0
            Select ItemRtot

        For Each r1 In q
            'on / variable variable: no existe para variable
            ' Banda = 0; TER ; $/Mwh; Izz = default  (ver mas abajo)
            ' un solo Izz en CVP para todas las TER
            ' en memoria no existe Rtot4, se debe instrumentar con
            ' RTOTX de la en clase rtotx sinte96
            Normalizar(r1, periodo, "ax=id2")

        Next
        LlenaTb()

    End Sub
    Public Sub CargaTOTizz(ByRef ds1 As ds, ByRef periodo As Periodo, izz As Integer)
        ' sin argumento

        Dim q As EnumerableRowCollection(Of ds.RTOTRow)
        Dim r As ds.RTOTRow

        q = From ItemRtot In ds1.RTOT
            Where ItemRtot.Izz = izz
            Select ItemRtot

        For Each r In q
            Normalizar(r, periodo, "TER:ax=id2")
        Next
        LlenaTb()

    End Sub
    Public Sub CargaTOTpe(ByRef ds1 As ds, ByRef periodo As Periodo, pe As String, tipo As String)
        ' sin argumento
    End Sub
    Public Sub CargaGWhBalance(ByRef bal As Reportes.balances, ByRef periodo As Periodo)
        ' gwh de balance

        Dim data = From rtot In bal.BALs.Values
                   Where rtot.btipo = "GEN" And rtot.var = "ENERGIA" And rtot.bh = 0

        For Each balance In data
            Normalizar(balance, periodo)
        Next

        ' id1, var, rcal and pe are not group keys. Rows differing only in those fields are summed
        ' into one value. Entries left in RTOTXs by earlier calls join these sums too.
        Dim data1 = From row In RTOTXs.Values
                    Group row By row.btipo, row.tipo, row.id2, row.id3, row.uni, row.ax, row.caso, row.anio, row.se, row.bh, row.izz Into Sum(row.valor)
                    Select btipo, tipo, id2, id3, uni, ax, caso, anio, se, bh, izz, valor = Sum

        For Each d In data1
            LlenaTb(d)
        Next

    End Sub
    Public Sub CargaMWBalanceBH0(ByRef bal As Reportes.balances, ByRef periodo As Periodo)
        ' MW de balance en bh=0

        Dim data = From rtot In bal.BALs.Values
                   Where rtot.btipo = "GEN" And rtot.var = "POT" And rtot.bh = 0

        For Each balance In data
            Normalizar(balance, periodo)
        Next

        Dim data1 = From row In RTOTXs.Values
                    Group row By row.btipo, row.tipo, row.id2, row.id3, row.uni, row.ax, row.caso, row.anio, row.se, row.bh, row.izz Into Sum(row.valor)
                    Select btipo, tipo, id2, id3, uni, ax, caso, anio, se, bh, izz, valor = Sum

        For Each d In data1
            LlenaTb(d)
        Next

    End Sub
    ''' <summary>
    ''' Only bands above zero are taken. bh is a group key, so each band keeps its own sum.
    ''' </summary>
    Public Sub CargaMWBalanceBH14(ByRef bal As Reportes.balances, ByRef periodo As Periodo)
        ' MW de balance en bh>0

        Dim data = From balance In bal.BALs.Values
                   Where balance.btipo = "GEN" And balance.var = "POT" And balance.bh > 0

        For Each balance In data
            Normalizar(balance, periodo)
        Next

        Dim data1 = From row In RTOTXs.Values
                    Group row By row.btipo, row.tipo, row.id2, row.id3, row.uni, row.ax, row.caso, row.anio, row.se, row.bh, row.izz Into Sum(row.valor)
                    Select btipo, tipo, id2, id3, uni, ax, caso, anio, se, bh, izz, valor = Sum

        For Each d In data1
            LlenaTb(d)
        Next

    End Sub
    Public Sub CargaGWhBalanceGlobal(ByRef ds1 As ds, ByRef periodo As Periodo)

        ' gwh global de balance
        Dim q = From r2 In ds1.RTOT
                Where r2.BTipo <> "---" And (r2.VAR = "ENERGIA" Or r2.VAR = "POT") And r2.Izz > 0 And r2.Banda >= 0

        For Each rtot1 In q
            Normalizar(rtot1, periodo)
        Next

        ' var is not a group key. ENERGIA and POT rows are summed separately only where uni or
        ' another key differs.
        Dim data1 = From row In RTOTXs.Values
                    Group row By row.btipo, row.tipo, row.id2, row.id3, row.uni, row.ax, row.caso, row.anio, row.se, row.bh, row.izz Into Sum(row.valor)
                    Select btipo, tipo, id2, id3, uni, ax, caso, anio, se, bh, izz, valor = Sum

        For Each d In data1
            LlenaTb(d)
        Next

    End Sub
    Public Sub CargaGral(ByRef ds1 As ds, ByRef periodo As Periodo, tipo As String, id1 As String, modoPE As Boolean)
        ' normalizacion giga general cargavariablerow

        'declara e inicializa variables para evitar error underbold
        Dim r1 As ds.RTOT_REPRow = Nothing
        Dim r As ds.RTOTRow = Nothing


        ' In PE mode, RTOT_REP is filtered on Id2 against the id1 argument and Izz is not checked.
        ' Otherwise, RTOT is filtered on Id1 with Izz above zero.
        If modoPE Then

            Dim q = From rtot In ds1.RTOT_REP
                    Where rtot.Tipo = tipo And rtot.Id2 = id1
                    Select rtot

            For Each r1 In q
                Normalizar(r1, periodo)
            Next

        Else

            Dim q = From rtot In ds1.RTOT
                    Where rtot.Tipo = tipo And rtot.Id1 = id1 And rtot.Izz > 0
                    Select rtot

            For Each r In q
                Normalizar(r, periodo)
            Next

        End If

        LlenaTb()

    End Sub
    Public Sub CargaGralPE(ByRef ds1 As ds, ByRef periodo As Periodo, tipo As String, id1 As String)
        ' PE: 4.4.3 In detail (la "columna" de PEs)

        Dim r1 As ds.RTOT_REPRow
        ' Here RTOT_REP is filtered on Id1, while CargaGral in PE mode filters on Id2.
        Dim q = From rtot In ds1.RTOT_REP
                Where rtot.Tipo = tipo And rtot.Id1 = id1 And rtot.Izz > 0
                Select rtot

        For Each r1 In q
            Normalizar(r1, periodo)
        Next
        LlenaTb()

    End Sub
    Public Sub CargaReporte(ByRef reportes As Reportes, ByRef periodo As Periodo)

        For Each r1 In reportes.TablaReporte
            Normalizar(r1, periodo)
        Next
        LlenaTb()

    End Sub

End Class
