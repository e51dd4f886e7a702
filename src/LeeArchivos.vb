''' <summary>
''' Reads a model run's report files under path/report into the typed dataset ds and into the
''' combo-box item lists on FormCyveNia. A header loader (Recargar, LeeSINIdm or LeeSINI) must run
''' first, because it sets the period bounds, the case number ncaso, the count nzz and the integer
''' list mibh. The rtot readers then rely on jandeb to janfin and on ncaso to find one file per
''' year. nbh is both the last index of mibh and a guard, so the header loaders do nothing while it
''' is not -1. The tree-list builders turn rows already loaded into RTOT or RTOT_REP into a
''' two-level node table.
''' </summary>
Public Class LeeArchivos
#Region "Datos"
    ''' <summary>
    ''' The four bounds are passed to Periodo and stored as Anio_desde, Se_desde, Anio_hasta and
    ''' Se_hasta, in that order; the rtot readers loop over years jandeb to janfin.
    ''' </summary>
    Public Property jandeb As Integer = 0
    Public Property sedeb As Integer = 0
    Public Property janfin As Integer = 0
    Public Property sefin As Integer = 0
    ''' <summary>
    ''' Number of entries put in each combo list; LeeSINI lowers it by the header's field 4.
    ''' </summary>
    Property nzz As Integer = 0
    ''' <summary>
    ''' Integers read from the numeric lines of a header file; nbh holds its upper bound.
    ''' </summary>
    Public mibh() As Integer
    ''' <summary>
    ''' -1 means nothing is loaded; it is set back to -1 only by actualiza and at the end of
    ''' LeeSINI.
    ''' </summary>
    Public Property nbh As Integer = -1
    ''' <summary>
    ''' Case number, written with three digits in the rtot file names.
    ''' </summary>
    Public Property ncaso As Integer

    Public Property path As String
    ''' <summary>
    ''' Points at ds1.VSL once a loader runs; it holds the pieces of the last non-numeric line read.
    ''' </summary>
    Public VSL As ds.VSLDataTable
#End Region
#Region "Codigo"
    Public Sub New(ByVal path As String)
        Me.path = path
    End Sub
    ''' <summary>
    ''' ReDim mibh(-1) leaves an empty array, and ncaso becomes -1 rather than its default of 0, so
    ''' the next header load starts from scratch.
    ''' </summary>
    Public Sub actualiza(ByVal path As String)
        Me.path = path
        jandeb = 0
        sedeb = 0
        janfin = 0
        sefin = 0
        nzz = 0
        ReDim mibh(-1)
        nbh = -1
        ncaso = -1
    End Sub
    ''' <summary>
    ''' Reads sini.csv: the case number, then a header of period bounds, then lines that are either
    ''' integers for mibh or ';'-separated text for VSL; it rebuilds periodo and the combo lists.
    ''' </summary>
    Public Sub Recargar(ByVal path As String, ByRef periodo As Periodo, ByRef ds1 As ds)
        Dim sline, ssplit() As String
        Me.path = path
        ' Returns before anything is read, although path has already been replaced.
        If IsNothing(periodo) Then
            Exit Sub
        End If
        Dim archivo As String
        archivo = path & "/report/sini.csv"
        If nbh <> -1 Then Exit Sub
        ' A missing file skips everything, including the periodo rebuild and the combo refill.
        If Not System.IO.File.Exists(archivo) Then GoTo ingresavariables

        VSL = ds1.VSL
        If Not IsNothing(periodo) Then
            periodo.reset()
        End If

        Dim sr As New System.IO.StreamReader(archivo)

100:    sline = sr.ReadLine()
        ' A bad first line leaves the previous ncaso in place.
        Try
            ncaso = CInt(sline)
        Catch ex As Exception

        End Try
        ' A one-line file still reaches terminar, so periodo and the combos are rebuilt from
        ' whatever the fields already hold.
        If sr.EndOfStream Then GoTo terminar

150:    sline = sr.ReadLine()
        ' Collapses runs of spaces, so "1  2   3" becomes "1 2 3" and Split gives one field per
        ' value; Trim runs only when a pass is needed.
        Do Until sline = Replace(sline, "  ", " ")
            sline = Trim(Replace(sline, "  ", " "))
        Loop
        ssplit = Split(sline, " ")
        ' Field 4 is skipped here. If a conversion fails, the fields before it keep their new
        ' values and the fields after it keep their old ones.
        Try
            jandeb = CInt(ssplit(0))
            sedeb = CInt(ssplit(1))
            janfin = CInt(ssplit(2))
            sefin = CInt(ssplit(3))
            nzz = CInt(ssplit(5))
        Catch ex As Exception

        End Try

200:    Do Until sr.EndOfStream
            sline = Trim(sr.ReadLine())
            Try
                If IsNumeric(sline) Then
                    nbh += 1
                    ReDim Preserve mibh(nbh)
                    mibh(nbh) = CInt(sline)
                Else
                    ' Each non-numeric line clears VSL first, so only the last such line remains.
                    VSL.Rows.Clear()
                    ssplit = Split(sline, ";")
                    For c As Integer = 0 To UBound(ssplit)
                        Dim rVSL As ds.VSLRow = VSL.NewVSLRow
                        rVSL.ASL = ssplit(c)
                        VSL.AddVSLRow(rVSL)
                    Next
                End If
            Catch ex As Exception

            End Try
        Loop

terminar:
        sr.Dispose()

        ' periodo is ByRef, so the caller's object is replaced.
        periodo = New Periodo(jandeb, sedeb, janfin, sefin)

        FormCyveNia.RepositoryItemComboBoxIZZ.Items.Clear()
        FormCyveNia.RepositoryItemComboBoxPE.Items.Clear()
        FormCyveNia.RepositoryItemCheckedComboBoxPE.Items.Clear()
        ' With nzz = 3, IZZ gets 1, 2, 3 and both PE lists get 33, 66, 100. With nzz of 0 or less,
        ' the lists stay empty.
        For z As Integer = 1 To nzz
            FormCyveNia.RepositoryItemComboBoxIZZ.Items.Add(z)
            FormCyveNia.RepositoryItemComboBoxPE.Items.Add(System.Math.Truncate((((z / nzz) * 100))))
            FormCyveNia.RepositoryItemCheckedComboBoxPE.Items.Add(System.Math.Truncate((((z / nzz) * 100))))
        Next

ingresavariables:
    End Sub

    ''' <summary>
    ''' Reads siniDM.csv. Its header carries ncaso in field 4, and every later line is expected to
    ''' be an integer for mibh; VSL and periodo are not touched.
    ''' </summary>
    Public Sub LeeSINIdm()
        Dim sln As String
        Dim archivo As String
        archivo = path & "/report/siniDM.csv"
        If nbh <> -1 Then Exit Sub
        If Not System.IO.File.Exists(archivo) Then Exit Sub

        Dim srdm As New System.IO.StreamReader(archivo)

        ' This first line is read and discarded.
        sln = srdm.ReadLine()

        If srdm.EndOfStream Then GoTo terminar
        sln = srdm.ReadLine()
        Do Until sln = Replace(sln, "  ", " ")
            sln = Trim(Replace(sln, "  ", " "))
        Loop
        Dim s() As String
        s = Split(sln, " ")
        Try
            jandeb = CInt(s(0))
            sedeb = CInt(s(1))
            janfin = CInt(s(2))
            sefin = CInt(s(3))
            Me.ncaso = CInt(s(4))
            nzz = CInt(s(5))
        Catch ex As Exception

        End Try

        Do Until srdm.EndOfStream
            sln = Trim(srdm.ReadLine())
            Try

                ' nbh and the array grow before CInt runs, so a line that is not an integer still
                ' takes a slot, left at 0.
                nbh += 1
                ReDim Preserve mibh(nbh)
                mibh(nbh) = CInt(sln)
            Catch ex As Exception

            End Try
        Loop

terminar:
        srdm.Dispose()

    End Sub
    ''' <summary>
    ''' Rebuilds periodo from the first PERIODO row without reading any file or changing the
    ''' instance fields; an empty PERIODO table makes Rows(0) throw.
    ''' </summary>
    Public Sub LeeSINIdesdeVMdb(ByRef periodo As Periodo, ByRef ds1 As ds)
        Dim periodoRow As ds.PERIODORow
        periodoRow = ds1.PERIODO.Rows(0)
        If Not IsNothing(periodo) Then
            periodo = Nothing
        End If
        periodo = New Periodo(periodoRow.Anio_desde, periodoRow.Se_desde, periodoRow.Anio_hasta, periodoRow.Se_hasta)

    End Sub
    ''' <summary>
    ''' For each C???_sini.csv file it reads the header as Recargar does, replaces the SINI and
    ''' PERIODO rows for that case and period, and rebuilds periodo and the combo lists.
    ''' </summary>
    Public Sub LeeSINI(ByRef periodo As Periodo, ByRef ds1 As ds)
        ' Matches "C", three characters and "_sini.csv"; EnumerateFiles throws if the report
        ' folder does not exist.
        For Each sArchivo As String In System.IO.Directory.EnumerateFiles(path & "/report", "C???_sini.csv")
            Dim caso As Integer = 0
            ' nbh is reset only after the loop, so once a file has added integers to mibh, the
            ' remaining files are skipped.
            If nbh <> -1 Then Exit For
            If Not System.IO.File.Exists(sArchivo) Then Continue For

            Dim sr As New System.IO.StreamReader(sArchivo)
            VSL = ds1.VSL
            Dim sline, ssplit() As String

80:         sline = sr.ReadLine()
            ' A one-line file jumps to terminar with header fields from earlier. The conversion of
            ' ncaso that follows is not guarded, so a non-integer first line ends the method with
            ' an exception.
            If sr.EndOfStream Then GoTo terminar

100:        ncaso = CInt(sline)
150:        sline = sr.ReadLine()
            Do Until sline = Replace(sline, "  ", " ")
                sline = Trim(Replace(sline, "  ", " "))
            Loop
            ssplit = Split(sline, " ")
            Try
                jandeb = CInt(ssplit(0))
                sedeb = CInt(ssplit(1))
                janfin = CInt(ssplit(2))
                sefin = CInt(ssplit(3))
                caso = CInt(ssplit(4))
                nzz = CInt(ssplit(5))
                ' nzz counts from field 4 up to field 5 inclusive, so fields 3 and 10 give 8.
                nzz = nzz - caso + 1
            Catch ex As Exception

            End Try

200:        Do Until sr.EndOfStream
                sline = Trim(sr.ReadLine())
                Try
                    If IsNumeric(sline) Then
                        nbh += 1
                        ReDim Preserve mibh(nbh)
                        mibh(nbh) = CInt(sline)
                    Else
                        VSL.Rows.Clear()
                        ssplit = Split(sline, ";")
                        For c As Integer = 0 To UBound(ssplit)
                            ' Only pieces longer than two characters after trimming are kept, but
                            ' they are stored untrimmed; ";ab;abc" keeps only "abc".
                            If Len(Trim(ssplit(c))) > 2 Then
                                Dim rVSL As ds.VSLRow = VSL.NewVSLRow
                                rVSL.ASL = ssplit(c)
                                VSL.AddVSLRow(rVSL)
                            End If
                        Next
                    End If
                Catch ex As Exception

                End Try
            Loop
terminar:   sr.Dispose()
            Dim SINIrow As ds.SINIRow
            ' An existing row for this case is removed and the table is committed before the new
            ' row is added, so the Caso key does not clash. AcceptChanges commits every pending
            ' change in SINI, not only this removal.
            SINIrow = ds1.SINI.FindByCaso(ncaso)
            If Not IsNothing(SINIrow) Then
                ds1.SINI.RemoveSINIRow(SINIrow)
                ds1.SINI.AcceptChanges()
            End If
            SINIrow = ds1.SINI.NewSINIRow
            SINIrow.Caso = ncaso
            SINIrow.Anio_desde = jandeb
            SINIrow.Se_desde = sedeb
            SINIrow.Se_hasta = sefin
            SINIrow.Anio_hasta = janfin
            ds1.SINI.AddSINIRow(SINIrow)

            Dim Periodorow As ds.PERIODORow
            ' Same replacement for PERIODO, keyed by the four bounds; the new row also stores nzz.
            Periodorow = ds1.PERIODO.FindByAnio_desdeSe_desdeAnio_hastaSe_hasta(jandeb, sedeb, janfin, sefin)
            If Not IsNothing(Periodorow) Then
                ds1.PERIODO.RemovePERIODORow(Periodorow)
                ds1.PERIODO.AcceptChanges()
                If Not IsNothing(periodo) Then
                    periodo = Nothing
                End If
            End If

            Periodorow = ds1.PERIODO.NewPERIODORow
            Periodorow.Anio_desde = jandeb
            Periodorow.Se_desde = sedeb
            Periodorow.Se_hasta = sefin
            Periodorow.Anio_hasta = janfin
            Periodorow.nzz = nzz
            ds1.PERIODO.AddPERIODORow(Periodorow)

            ' Rebuilt for each file, so the caller ends up with the last file's period.
            periodo = New Periodo(jandeb, sedeb, janfin, sefin)

            FormCyveNia.RepositoryItemComboBoxIZZ.Items.Clear()
            FormCyveNia.RepositoryItemComboBoxPE.Items.Clear()
            FormCyveNia.RepositoryItemCheckedComboBoxPE.Items.Clear()
            For z As Integer = 1 To nzz
                FormCyveNia.RepositoryItemComboBoxIZZ.Items.Add(z)
                FormCyveNia.RepositoryItemComboBoxPE.Items.Add(System.Math.Truncate((((z / nzz) * 100))))
                FormCyveNia.RepositoryItemCheckedComboBoxPE.Items.Add(System.Math.Truncate((((z / nzz) * 100))))
            Next

        Next

        ' mibh keeps its values, but the next ReDim Preserve resizes it from nbh + 1, so the next
        ' load writes over it from index 0.
        nbh = -1
    End Sub
    ''' <summary>
    ''' Loads the rtot file of each year from jandeb to janfin into RTOT. For ENERGIA rows in GWh it
    ''' adds a matching POT row in MW. A failure shows a message and moves on to the next year.
    ''' </summary>
    Public Sub leearchivo(ByRef ds1 As ds)
        Dim srt As System.IO.StreamReader
        Dim rtotr, rtotrr As ds.RTOTRow
        Dim rtot As ds.RTOTDataTable

        Dim registro As String

        rtot = ds1.RTOT
        rtot.BeginLoadData()
        For ano As Integer = jandeb To janfin
            Try
                ' With ncaso 7 the name starts "C007_" and then the year; Right keeps the last
                ' three digits, so 1234 gives "C234_".
                srt = New System.IO.StreamReader(path & "/report/C" & Right("000" & ncaso, 3) & "_" & ano & "rtot.csv")
                ' The first line is a header and is skipped.
                registro = srt.ReadLine()

                Do Until srt.EndOfStream

                    rtotr = rtot.NewRTOTRow

                    registro = srt.ReadLine()
                    Dim ssplit() As String
                    ssplit = Split(registro, ";")
                    Dim izz As Integer
                    Dim rtox() As String


                    izz = CInt(ssplit(2))

                    ' Rows whose field 2 is 0 or negative are dropped. A non-integer there throws
                    ' and ends the whole year's file.
                    If izz > 0 Then
                        ReDim rtox(rtotr.ItemArray.Count - 1)
                        Dim ix As Integer

                        ' Source field ix goes to column ix + 1. The last column is then
                        ' overwritten with -1, so the final source field read here is lost.
                        For ix = 0 To rtotr.ItemArray.Count - 2
                            rtox(ix + 1) = Trim(ssplit(ix))
                        Next
                        rtox(rtotr.ItemArray.Count - 1) = -1
                        ' Column 0 comes from FuncionesGenerales.BTIPO of source fields 3, 7 and
                        ' 8.
                        rtox(0) = FuncionesGenerales.BTIPO(rtox(4), rtox(8) & "#" & rtox(9))
                        rtotr.ItemArray = rtox
                        rtot.AddRTOTRow(rtotr)

                        If rtotr.VAR = "ENERGIA" Then
                            If rtotr.UNI = "GWh" Then
                                'Ac agregao fila con datos en 'POT' y 'MW' 
                                rtotrr = rtot.NewRTOTRow
                                rtotrr.ItemArray = rtotr.ItemArray
                                rtotrr.VAR = "POT"
                                rtotrr.UNI = "MW"

                                ' Columns 12 to 63 are scaled by 1000 / 168, so 1.68 becomes 10.
                                For j As Integer = 1 To 52
                                    rtotrr(6 + 5 + j) = rtotr(6 + 5 + j) * 1000 / 168
                                Next
                                rtot.AddRTOTRow(rtotrr)
                            End If
                        End If

                    End If
                Loop
            Catch ex As Exception
                ' Rows already added from this file stay in RTOT; loading goes on with the next
                ' year.
                MsgBox(Err.Description)
            Finally
                If Not IsNothing(srt) Then srt.Close()
            End Try
        Next
        rtot.EndLoadData()

    End Sub

    ''' <summary>
    ''' Parses exactly as the first overload and does not use ReportesBal.
    ''' </summary>
    Public Sub leearchivo(ByRef ds1 As ds, ByRef ReportesBal As Reportes.balances)
        Dim srt As System.IO.StreamReader
        Dim rtotr, rtotrr As ds.RTOTRow
        Dim rtot As ds.RTOTDataTable

        Dim registro As String

        rtot = ds1.RTOT

        For ano As Integer = jandeb To janfin
            Try
                srt = New System.IO.StreamReader(path & "/report/C" & Right("000" & ncaso, 3) & "_" & ano & "rtot.csv")
                registro = srt.ReadLine()
                ' BeginLoadData runs once per file that opens, and EndLoadData runs once after all
                ' years.
                rtot.BeginLoadData()

                Do Until srt.EndOfStream
                    Dim ssplit() As String
                    Dim izz As Integer
                    Dim rtox() As String
                    rtotr = rtot.NewRTOTRow

                    registro = srt.ReadLine()
                    ssplit = Split(registro, ";")

                    izz = CInt(ssplit(2))

                    If izz > 0 Then
                        ReDim rtox(rtotr.ItemArray.Count - 1)
                        Dim ix As Integer

                        For ix = 0 To rtotr.ItemArray.Count - 2
                            rtox(ix + 1) = Trim(ssplit(ix))
                        Next
                        rtox(rtotr.ItemArray.Count - 1) = -1
                        rtox(0) = FuncionesGenerales.BTIPO(rtox(4), rtox(8) & "#" & rtox(9))
                        rtotr.ItemArray = rtox
                        rtot.AddRTOTRow(rtotr)

                        If rtotr.VAR = "ENERGIA" Then
                            If rtotr.UNI = "GWh" Then
                                'Ac agregao fila con datos en 'POT' y 'MW' 
                                rtotrr = rtot.NewRTOTRow
                                rtotrr.ItemArray = rtotr.ItemArray
                                rtotrr.VAR = "POT"
                                rtotrr.UNI = "MW"

                                For j As Integer = 1 To 52
                                    rtotrr(6 + 5 + j) = rtotr(6 + 5 + j) * 1000 / 168
                                Next
                                rtot.AddRTOTRow(rtotrr)
                            End If
                        End If

                    End If
                Loop
            Catch ex As Exception
                MsgBox(Err.Description)
            Finally
                If Not IsNothing(srt) Then srt.Close()
            End Try
        Next
        rtot.EndLoadData()
    End Sub

    ''' <summary>
    ''' Adds every line of gendm.csv to tb, tagged "DEM" in column 0 and shifted right by one
    ''' column; a missing file only shows a message.
    ''' </summary>
    Public Sub leeGENDM(tb As ds.RTOTDataTable)
        Dim archivo As String
        Dim rtotr As ds.RTOTRow
        Dim ncol As Integer
        archivo = path & "/report/gendm.csv"

        ' A scratch row gives the table's column count and is then deleted.
        rtotr = tb.NewRTOTRow()
        ncol = rtotr.ItemArray.Count
        rtotr.Delete()

        If System.IO.File.Exists(archivo) Then
            Dim sr As New System.IO.StreamReader(archivo)
            Dim sln As String
            Dim s(), SA() As String
            Dim j As Integer

            tb.BeginLoadData()
            ' No header line is skipped here, unlike the rtot readers.
            Do Until sr.EndOfStream
                Try
                    sln = sr.ReadLine
                    s = Split(sln, ";")
                    ReDim SA(ncol - 1)
                    SA(0) = "DEM"
                    ' Fills columns 1 to ncol - 1 from the first ncol - 1 fields; a shorter line
                    ' throws and is handled in the Catch below.
                    For j = 0 To ncol - 2
                        SA(j + 1) = Trim(s(j))
                    Next
                    rtotr = tb.NewRTOTRow
                    rtotr.ItemArray = SA
                    tb.AddRTOTRow(rtotr)
                Catch ex As Exception
                    ' Only a row of this line is dropped, never one added before it.
                    If rtotr.RowState <> DataRowState.Added Then rtotr.Delete()
                End Try
            Loop
            tb.EndLoadData()
            sr.Close()

        Else
            MsgBox("No encontre archivo " & archivo)
        End If
    End Sub


    ''' <summary>
    ''' Same as leeGENDM, but reads GENTH.csv and tags rows "GEN".
    ''' </summary>
    Public Sub leeGENTH(tb As ds.RTOTDataTable)
        Dim archivo As String
        Dim rtotr As ds.RTOTRow
        Dim ncol As Integer
        archivo = path & "/report/GENTH.csv"

        rtotr = tb.NewRTOTRow()
        ncol = rtotr.ItemArray.Count
        rtotr.Delete()

        If System.IO.File.Exists(archivo) Then
            Dim sr As New System.IO.StreamReader(archivo)
            Dim sln As String
            Dim s(), SA() As String
            Dim j As Integer

            tb.BeginLoadData()
            Do Until sr.EndOfStream
                Try
                    sln = sr.ReadLine
                    s = Split(sln, ";")
                    ReDim SA(ncol - 1)
                    SA(0) = "GEN"
                    For j = 0 To ncol - 2
                        SA(j + 1) = Trim(s(j))
                    Next
                    rtotr = tb.NewRTOTRow
                    rtotr.ItemArray = SA
                    tb.AddRTOTRow(rtotr)
                Catch ex As Exception
                    ' Only a row of this line is dropped, never one added before it.
                    If rtotr.RowState <> DataRowState.Added Then rtotr.Delete()
                End Try
            Loop
            tb.EndLoadData()
            sr.Close()

        Else
            MsgBox("No encontre archivo " & archivo)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds nodosTreeListAnalisis from RTOT, skipping Tipo "TCV". It adds one root node per
    ''' Tipo under "raiz", then child nodes ordered by Tipo and then Id1.
    ''' </summary>
    Public Sub LLenarTreeList(ByRef ds1 As ds)
        ds1.nodosTreeListAnalisis.Clear()

        Dim queryIDs = (From r1 In ds1.RTOT _
                        Select r1.Tipo _
                        Where Tipo <> "TCV" _
                        Order By Tipo).Distinct
        For Each r1 In queryIDs
            ' The Tipo value is both the key and the third value of the node; False marks it as a
            ' root.
            ds1.nodosTreeListAnalisis.AddnodosTreeListAnalisisRow(r1, "raiz", r1, False)
        Next

        Dim queryIDs2 = (From r In ds1.RTOT _
                         Select r.Tipo, r.Id1 _
                         Where Tipo <> "TCV").OrderBy(Function(c) c.Tipo).ThenBy(Function(c) c.Id1).Distinct

        For Each r12 In queryIDs2
            ' Child keys join trimmed Tipo and Id1, so Tipo "X" with Id1 "7" gives "X|7". The
            ' parent stays the untrimmed Tipo, which matches the root key.
            ds1.nodosTreeListAnalisis.AddnodosTreeListAnalisisRow(Trim(r12.Tipo) & "|" & Trim(r12.Id1), r12.Tipo, r12.Id1, True)
        Next
    End Sub

    ''' <summary>
    ''' Same tree as LLenarTreeList, built from RTOT_REP instead of RTOT.
    ''' </summary>
    Public Sub LLenarTreeListPE(ByRef ds1 As ds)
        ds1.nodosTreeListAnalisis.Clear()

        Dim queryIDs = (From r1 In ds1.RTOT_REP _
                        Select r1.Tipo _
                        Where Tipo <> "TCV" _
                        Order By Tipo).Distinct
        For Each r1 In queryIDs
            ds1.nodosTreeListAnalisis.AddnodosTreeListAnalisisRow(r1, "raiz", r1, False)
        Next

        Dim queryIDs2 = (From r In ds1.RTOT_REP _
                         Select r.Tipo, r.Id1 _
                         Where Tipo <> "TCV").OrderBy(Function(c) c.Tipo).ThenBy(Function(c) c.Id1).Distinct

        For Each r12 In queryIDs2
            ds1.nodosTreeListAnalisis.AddnodosTreeListAnalisisRow(Trim(r12.Tipo) & "|" & Trim(r12.Id1), r12.Tipo, r12.Id1, True)
        Next
    End Sub

#End Region

End Class
