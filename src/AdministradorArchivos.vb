' Moves MARGO data files between a disk folder and the DATOS table of a ds dataset, one row per
' file holding its lowercase name and full text. Import asks the user for a folder and reads its
' extensionless files, limited to the names listed in ArchivosMargo.txt under the main form's
' configured plan directory when that list exists. Export writes each row back as a file. The
' nested semmes class loads coefficients from sem_mes.txt and keeps per-month totals for day codes
' 365 and 366.
Imports System.Data.SqlClient
Imports System.Text


Public Class AdministradorArchivos
    ''' <summary>
    ''' Used only for config.xPlanDir, which locates ArchivosMargo.txt, so the form's config must be
    ''' set before an import.
    ''' </summary>
    Private formularioPrincipal As FormCyveNia

    Sub New(ByRef formulario As FormCyveNia)
        formularioPrincipal = formulario
    End Sub

    ''' <summary>
    ''' Cancelling the dialog leaves dstot untouched; because dstot is ByRef, a dataset created
    ''' during the load reaches the caller.
    ''' </summary>
    Sub ImportarDatos(ByRef dstot As ds, ByRef Midir As String)
        Dim mifoldBrowser As New FolderBrowserDialog
        mifoldBrowser.Description = "Seleccione el directorio con datos MARGO a importar"

        Dim midirSel As String
        Dim resu As DialogResult = mifoldBrowser.ShowDialog()
        If resu = DialogResult.OK Then
            midirSel = mifoldBrowser.SelectedPath
            If resu = Windows.Forms.DialogResult.OK Then
                LeeDatosDesdeCarpeta(dstot, midirSel)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Replaces the DATOS rows with the folder's files; if the folder does not exist, nothing is
    ''' cleared or loaded.
    ''' </summary>
    Sub LeeDatosDesdeCarpeta(ByRef dstot As ds, ByVal midir As String)
        Try
            If FileIO.FileSystem.DirectoryExists(midir) Then
                If IsNothing(dstot) Then
                    dstot = New ds
                Else
                    dstot.DATOS.Clear()
                End If
                ' Load mode suspends notifications, index upkeep and constraint checks while rows
                ' are added; it is ended both at the end of the loop and in the Catch.
                dstot.DATOS.BeginLoadData()
                ' Keys are the lowercased first tab-separated field of each list line; an empty or
                ' absent list means every file is imported.
                Dim filtro As New Dictionary(Of String, String)
                Dim xArchivoMargo = formularioPrincipal.config.xPlanDir & "ArchivosMargo.txt"
                If IO.File.Exists(xArchivoMargo) Then
                    Dim xstreamer As New IO.StreamReader(xArchivoMargo, System.Text.Encoding.UTF8)
                    While Not xstreamer.EndOfStream()
                        Dim linea As String
                        linea = xstreamer.ReadLine
                        Dim items() As String = Split(linea, Chr(9))
                        ' Repeated names are kept once; a line without a tab uses the whole line
                        ' as the name.
                        If Not filtro.ContainsKey(LCase(items(0))) Then
                            filtro.Add(LCase(items(0)), LCase(items(0)))
                        End If
                    End While
                    xstreamer.Close()
                End If


                ' The pattern "*." selects files whose names have no extension.
                For Each newFile In System.IO.Directory.EnumerateFiles(midir, "*.")
                    'Convertirmos los archivos de txt en DataSets
                    Dim archi As String = newFile
                    ' The reader is opened before the filter check, so skipped files are also
                    ' opened and then closed.
                    Dim xReader As New IO.StreamReader(newFile, System.Text.Encoding.UTF8)
                    ' Strip the folder so only the bare file name is stored and compared.
                    archi = IO.Path.GetFileName(archi)

                    archi = LCase(archi)
                    'codigo para importar solo archivos MARGO
                    If filtro.Count = 0 OrElse filtro.ContainsKey(archi) Then
                        Dim txt As System.String = xReader.ReadToEnd()
                        Dim drCaso As ds.DATOSRow = dstot.DATOS.NewRow()
                        drCaso.nombre = archi
                        drCaso.archivo = txt
                        dstot.DATOS.AddDATOSRow(drCaso)
                    End If
                    xReader.Close()
                Next newFile
                dstot.DATOS.EndLoadData()
            End If
        Catch ex As Exception
            ' Errors are only shown to the user, so rows added before the failure stay in the
            ' table, which is taken out of load mode.
            If Not IsNothing(dstot) Then dstot.DATOS.EndLoadData()
            ' Err.Description carries the message of the exception just caught.
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Existing files with the same names are overwritten; exdir must already exist, and names are
    ''' written as stored, in lowercase.
    ''' </summary>
    Sub ExportaDatos(ds As ds, exdir As String)
        Dim archi As String
        Dim texto As String
        For Each drcaso As ds.DATOSRow In ds.DATOS.Rows
            archi = drcaso.nombre
            texto = drcaso.archivo
            Dim fs As IO.FileStream = IO.File.Create(exdir & "/" & archi)
            AddText(fs, texto)
            fs.Close()
        Next
    End Sub
    Private Sub AddText(fs As IO.FileStream, value As String)
        ' GetBytes does not emit the byte-order mark, so the written files carry only the encoded
        ' text.
        Dim info As Byte() = New System.Text.UTF8Encoding(True).GetBytes(value)
        fs.Write(info, 0, info.Length)
    End Sub

    ''' <summary>
    ''' Deletes the files directly in midir but not its subfolders, then returns how many files
    ''' remain, which is 0 after a full deletion and also 0 when the folder is missing.
    ''' </summary>
    Public Shared Function VaciarDirectorio(midir As String) As Integer
        Dim elContador As Integer = 1

        If FileIO.FileSystem.DirectoryExists(midir) Then
            For Each newFile In System.IO.Directory.EnumerateFiles(midir, "*.*")
                System.IO.File.Delete(newFile)
            Next newFile

            elContador = (From file In System.IO.Directory.EnumerateFiles(midir, "*.*") Select file).Count

        Else
            elContador = 0
        End If
        Return elContador
    End Function

#Region "semmes"
    Public SEMEs As semmes
    Public Class semmes
        Public Class semmesdia
            Public Id As String
            Public se As Integer
            Public mes As Integer
            Public dia As Integer
            Public coef As Double
            Public Sub New(ByVal s As Integer, ByVal m As Integer, ByVal d As Integer, ByVal c As Double)
                se = s
                mes = m
                dia = d
                coef = c
                ' Coefficients are keyed by series, month and day, for example "2|5|365".
                Id = semmesId(s, m, d)
            End Sub

            Public Sub New(ByVal linea As String)
                Dim items() As String = Split(linea, Chr(9))
                se = CType(items(0), Integer)
                mes = CType(items(1), Integer)
                dia = CType(items(2), Integer)
                ' The invariant culture makes "0.25" parse the same on any system locale.
                coef = Double.Parse(items(3), System.Globalization.CultureInfo.InvariantCulture)
                Id = semmesId(se, mes, dia)
            End Sub
            Public Shared Function semmesId(s As Integer, m As Integer, d As Integer) As String
                Return s.ToString & "|" & m.ToString & "|" & d.ToString
            End Function
            Public Shared Function semmesId(sm As semmesdia) As String
                Return sm.se.ToString & "|" & sm.mes.ToString & "|" & sm.dia.ToString
            End Function
        End Class
        ''' <summary>
        ''' A repeated Id makes Add throw, so that line is skipped and the first entry wins.
        ''' </summary>
        Private SMESs As New Dictionary(Of String, semmesdia)
        ''' <summary>
        ''' Indexed directly by month (0 to 12); column 0 sums day 365 entries and column 1 sums day
        ''' 366 entries.
        ''' </summary>
        Public SumSMES(12, 1) As Double
        Function SemMes(se As Integer) As List(Of Object)
            ' Returns mes and coef for every day-365 entry of series se, in dictionary order.
            Dim smb = From sm In SMESs.Values Where sm.se = se And sm.dia = 365
            Dim lista As New List(Of Object)
            For Each sm In smb
                lista.Add(New With {.mes = sm.mes, .coef = sm.coef})
            Next
            Return lista
        End Function
        Public Sub New(ByVal xPlanDir As String)


            Dim Ar_sem_mes = xPlanDir & "sem_mes.txt"
            If IO.File.Exists(Ar_sem_mes) Then
                Dim xstreamer As New IO.StreamReader(Ar_sem_mes, System.Text.Encoding.UTF8)
                ' Leer los datos del archivo .txt hasta alcanzar la línea EOF
                Dim linea As String
                ' The first line is read and discarded as a header.
                linea = xstreamer.ReadLine
                While Not xstreamer.EndOfStream()
                    linea = xstreamer.ReadLine
                    ' A malformed line is skipped without notice; a month above 12 is still stored
                    ' in SMESs, but its coefficient is left out of SumSMES.
                    Try
                        Dim nvo As New semmesdia(linea)
                        SMESs.Add(nvo.Id, nvo)
                        Select Case nvo.dia
                            Case 365
                                SumSMES(nvo.mes, 0) += nvo.coef
                            Case 366
                                SumSMES(nvo.mes, 1) += nvo.coef
                        End Select
                    Catch ex As Exception

                    End Try

                End While
                xstreamer.Close()
            End If

        End Sub

    End Class
#End Region

End Class
