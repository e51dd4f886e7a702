''' <summary>
''' Shared helpers used across the program: type-code grouping, short name builders, stream-to-text
''' conversion, file dialog factories, block averages over an array, and preparation of the run
''' folder. The class keeps no state; the dialogs and the run folder take their folders from config.
''' </summary>
Public Class FuncionesGenerales
    ''' <summary>
    ''' Maps a type code to its group: DEM, EXP, BOM and PER give "DEM", and HID, SOL, TER, IMP, FAL
    ''' and EOL give "GEN". Any other code gives "---". If var contains "INT" anywhere, the result
    ''' is "---" whatever the type, so TER with "GENINT" gives "---".
    ''' </summary>
    Public Shared Function BTIPO(ByVal TIPO As String, ByVal var As String) As String
        Dim auxTipo As String = "---"
        Try
            Select Case TIPO
                Case "DEM", "EXP", "BOM", "PER"
                    auxTipo = "DEM"
                Case "HID", "SOL", "TER", "IMP", "FAL", "EOL"
                    auxTipo = "GEN"
            End Select
            If InStr(var, "INT") > 0 Then
                auxTipo = "---"
            End If
        Catch ex As Exception
        End Try
        Return auxTipo
    End Function
    ''' <summary>
    ''' "-" and "--" give "TOT"; any other value comes back unchanged.
    ''' </summary>
    Public Shared Function TotalString(ByVal var As String) As String
        Dim aux As String = "TOT"
        Select Case var
            Case "-"
            Case "--"
            Case Else
                aux = var
        End Select
        Return aux

    End Function

    ''' <summary>
    ''' Reads the whole stream from its start, whatever the current position, and then restores that
    ''' position for the caller.
    ''' </summary>
    Public Shared Function MemStream2String(ByVal memStream As System.IO.MemoryStream) As String

        Dim pos As Long = memStream.Position

        ' Ir a la posición de comienzo de la corriente.
        memStream.Position = 0

        ' Crear un nuevo StreamReader

        Dim reader As System.IO.StreamReader
        ' True detects the encoding from a byte-order mark. The reader is not disposed, since
        ' disposing it would also close memStream.
        reader = New System.IO.StreamReader(memStream, True)

        Dim resultado As String

        resultado = reader.ReadToEnd()

        ' El puntero de la corriente de nuevo donde estaba antes:
        memStream.Position = pos

        Return resultado
    End Function

    Public Shared Function UsuarioDePelvavan(ByVal dominio As String) As Boolean
        UsuarioDePelvavan = False
        ' The domain is trimmed and upper-cased first, so letter case and surrounding spaces do
        ' not change the match.
        If InStr(Trim(UCase(dominio)), "PELVAVAN") > 0 Then
            UsuarioDePelvavan = True
        End If
        Return UsuarioDePelvavan
    End Function

    Public Shared Function NombreSE(ByVal numeroSemana As Integer) As String
        ' Pads to two digits and keeps the last two: 3 gives "SE03", 12 gives "SE12", and 123
        ' gives "SE23".
        NombreSE = "SE" & Right("00" & numeroSemana.ToString(), 2)
    End Function

    Public Shared Function NombreMes(ByVal numeroMes As Integer) As String
        NombreMes = "M" & Right("00" & numeroMes.ToString(), 2)
    End Function

    Public Shared Function CrearOpenFileDialogVMdb(ByVal config As config) As OpenFileDialog
        Dim openFileDialog1 As New OpenFileDialog()

        ' Configura el cuadro de diálogo para abrir 
        openFileDialog1.Title = ("Abrir Base datos")
        openFileDialog1.DefaultExt = "VMdb"
        openFileDialog1.Filter = ("VMdb files (*.VMdb)|*.VMdb")
        openFileDialog1.FilterIndex = 1
        ' RestoreDirectory puts the process's current directory back after the dialog closes.
        openFileDialog1.RestoreDirectory = True
        openFileDialog1.InitialDirectory = config.curDir
        Return openFileDialog1
    End Function
    Public Shared Function CrearOpenFileDialogVMdb21(ByVal config As config) As OpenFileDialog
        Dim openFileDialog21 As New OpenFileDialog()

        ' Configura el cuadro de diálogo para abrir 
        openFileDialog21.Title = ("Abrir Base datos")
        openFileDialog21.DefaultExt = "VMdb21"
        openFileDialog21.Filter = ("VMdb21 files (*.VMdb21)|*.VMdb21")
        openFileDialog21.FilterIndex = 1
        openFileDialog21.RestoreDirectory = True
        openFileDialog21.InitialDirectory = config.curDir
        Return openFileDialog21
    End Function


    Public Shared Function CrearSaveFileDialog(ByVal titulo As String, ByVal filtro As String, ByVal dir As String, ByVal extension As String) As SaveFileDialog
        Dim saveFileDialog As New SaveFileDialog()
        ' Configure the save file dialog box
        saveFileDialog.Title = (titulo)
        saveFileDialog.DefaultExt = extension
        saveFileDialog.InitialDirectory = dir
        saveFileDialog.Filter = (filtro)
        saveFileDialog.FilterIndex = 1
        saveFileDialog.RestoreDirectory = True
        Return saveFileDialog
    End Function

    ''' <summary>
    ''' Averages blocks of x taken in order: z(0) holds the first n1 values, z(1) the next n2-n1,
    ''' z(2) the next n3-n2, and z(3) all values. For example, x = {5,4,3,2,1} with n1..n4 = 1,2,3,4
    ''' gives 5, 4, 3 and 15/5 = 3. Bad bounds, or fewer than n4 values, give an empty array.
    ''' </summary>
    Public Shared Function CalculoPEprom(ByVal x As Double(), ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Integer, ByVal n4 As Integer, Optional Ordena As Boolean = False) As Double()
        ' Se debe verificar n1<n2<n3<n4 y n1>0
        If UBound(x) < n4 - 1 OrElse Not (n1 < n2 And n2 < n3 And n3 < n4) OrElse n1 <= 0 Then
            Return {}
        End If
        Dim i As Integer
        Dim y(x.Count - 1) As Double
        x.CopyTo(y, 0)
        ' With Ordena set, y is filled in descending order, and Array.Sort reorders the caller's
        ' own array.
        If Ordena Then
            System.Array.Sort(x)
            For i = 0 To UBound(x)
                y(UBound(x) - i) = x(i)
            Next
        End If
        ' Seven slots are allocated, but only z(0) to z(3) are filled; the rest are returned as 0.
        Dim z(6) As Double
        For i = 1 To UBound(x) + 1
            Select Case i
                Case 1 To n1
                    z(0) += y(i - 1)
                Case n1 + 1 To n2
                    z(1) += y(i - 1)
                Case n2 + 1 To n3
                    z(2) += y(i - 1)
                ' Positions n3+1 to n4, and any beyond n4, count only toward the total in z(3).
                Case n3 + 1 To n4
            End Select
            z(3) += y(i - 1)
        Next
        z(0) = z(0) / n1
        z(1) = z(1) / (n2 - n1)
        z(2) = z(2) / (n3 - n2)
        z(3) = z(3) / x.Count
        Return z
    End Function
    Public Shared Sub CrearBorrarDirectorioCorrida()
        ' The temp folder is created before its run subfolder config.corridaDir. The folder is then
        ' emptied, so every run starts with no leftover files.
        If Not FileIO.FileSystem.DirectoryExists(IO.Path.GetTempPath()) Then
            System.IO.Directory.CreateDirectory(IO.Path.GetTempPath())
        End If
        If Not FileIO.FileSystem.DirectoryExists(config.corridaDir) Then
            System.IO.Directory.CreateDirectory(config.corridaDir)
        End If
        AdministradorArchivos.VaciarDirectorio(config.corridaDir)
    End Sub

End Class
