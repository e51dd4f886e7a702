Imports System.Reflection
Imports System.Runtime.ExceptionServices

' The tests share the program's process-wide state (current folder, config.corridaDir, the shared
' report counters, the form's default instance), so none runs beside another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Paths, small tables and the set-up the tests share.
''' </summary>
Friend Module Prueba
    Friend ReadOnly Raiz As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Friend ReadOnly Muestras As String = IO.Path.Combine(Raiz, "samples")
    ' The program's templates folder (config.xPlanDir ends with a separator).
    Friend ReadOnly XPlantillas As String = IO.Path.Combine(Raiz, "src", "xPlantillas") & "/"

    Friend Function CarpetaTemp() As String
        Dim d = IO.Path.Combine(IO.Path.GetTempPath(), "cyvenia-tests-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>
    ''' Runs cuerpo on a new STA thread, so the form's default instance (thread-bound) is a new one,
    ''' with config.corridaDir in a new temp folder and no configvmargo.xml beside the runner (the
    ''' test process's Application.StartupPath). Puts back the current folder, corridaDir and that
    ''' file afterwards. A modal message box would block the thread: that shows as a time-out.
    ''' </summary>
    Friend Sub Aislado(ByVal cuerpo As Action(Of String))
        Dim corrida = CarpetaTemp()
        Dim cwd = Environment.CurrentDirectory
        Dim corridaAntes = config.corridaDir
        Dim xml = IO.Path.Combine(Windows.Forms.Application.StartupPath, "configvmargo.xml")
        Dim xmlAntes As Byte() = If(IO.File.Exists(xml), IO.File.ReadAllBytes(xml), Nothing)
        Dim falla As Exception = Nothing
        IO.File.Delete(xml)
        ' Only a Pelvavan domain asks at start-up (a message box).
        Environment.SetEnvironmentVariable("USERDNSDOMAIN", Nothing)
        config.corridaDir = corrida
        Dim hilo As New Threading.Thread(Sub()
                                             Try
                                                 cuerpo(corrida)
                                             Catch ex As Exception
                                                 falla = ex
                                             End Try
                                         End Sub)
        hilo.SetApartmentState(Threading.ApartmentState.STA)
        hilo.IsBackground = True
        hilo.Start()
        Dim termino = hilo.Join(TimeSpan.FromMinutes(2))
        Environment.CurrentDirectory = cwd
        config.corridaDir = corridaAntes
        If xmlAntes Is Nothing Then IO.File.Delete(xml) Else IO.File.WriteAllBytes(xml, xmlAntes)
        If termino Then IO.Directory.Delete(corrida, True)
        If Not termino Then Throw New TimeoutException("The code under test blocked (a message box?)")
        If falla IsNot Nothing Then ExceptionDispatchInfo.Capture(falla).Throw()
    End Sub

    ''' <summary>
    ''' The main form as the program starts it: the My.Application main form is the default
    ''' instance, which the code also reaches as FormCyveNia.X. Show runs Load.
    ''' </summary>
    Friend Function FormIniciado() As FormCyveNia
        Dim f = FormPorDefecto()
        f.Show()
        Return f
    End Function

    Friend Function FormPorDefecto() As FormCyveNia
        Return Global.CyveNia.My.MyProject.Forms.FormCyveNia
    End Function

    ''' <summary>
    ''' A private field of the form, by name (DsTOT, LeeArchivos, AdministradorArchivos).
    ''' </summary>
    Friend Function Campo(Of T)(ByVal f As FormCyveNia, ByVal nombre As String) As T
        Return DirectCast(GetType(FormCyveNia).GetField(nombre, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), T)
    End Function

    ''' <summary>
    ''' The form's own loader of .VMdb files (CargarDsTOTDeArchivo(ds, file), Private). It uses
    ''' nothing of the form, so it runs on a form object that was never constructed.
    ''' </summary>
    Friend Sub CargarBase(ByVal d As ds, ByVal archivo As String)
        Dim m = GetType(FormCyveNia).GetMethod("CargarDsTOTDeArchivo", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing,
                                               {GetType(ds).MakeByRefType(), GetType(String)}, Nothing)
        Dim f = Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(FormCyveNia))
        GC.SuppressFinalize(f)
        Try
            m.Invoke(f, New Object() {d, archivo})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ''' <summary>
    ''' Adds an RTOT row as leearchivo makes it (BTipo from BTIPO, Id3 and RCAL "-", PE -1), with
    ''' the same value in every week.
    ''' </summary>
    Friend Function Fila(ByVal t As ds.RTOTDataTable, ByVal izz As Integer, ByVal tipo As String, ByVal id1 As String, ByVal id2 As String,
                         ByVal var As String, ByVal uni As String, ByVal valor As Single, Optional ByVal anio As Integer = 2017) As ds.RTOTRow
        Dim r = t.NewRTOTRow()
        r.BTipo = FuncionesGenerales.BTIPO(tipo, var & "#" & uni)
        r.Caso = 1
        r.Anio = anio
        r.Izz = izz
        r.Tipo = tipo
        r.Id1 = id1
        r.Id2 = id2
        r.Id3 = "-"
        r.VAR = var
        r.UNI = uni
        r.RCAL = "-"
        r.Banda = 0
        r.PE = -1
        For s = 1 To 52
            r(FuncionesGenerales.NombreSE(s)) = valor
        Next
        t.AddRTOTRow(r)
        Return r
    End Function

    ''' <summary>
    ''' A small result of case 1 for 2017, scenarios 1 to 5, band 0: two hydro plants, a gas unit
    ''' (energy, price, fuel volume), demand, the market price; and a row of scenario 0, which no
    ''' report takes.
    ''' </summary>
    Friend Function CasoChico() As ds
        Dim d As New ds
        For z = 1 To 5
            Fila(d.RTOT, z, "HID", "HIDA01", "A01", "ENERGIA", "GWh", 10 * z)
            Fila(d.RTOT, z, "HID", "HIDB02", "B02", "ENERGIA", "GWh", 5 * z)
            Fila(d.RTOT, z, "TER", "DSUDCC", "G CC", "ENERGIA", "GWh", 20 * z)
            Fila(d.RTOT, z, "TER", "DSUDCC", "G CC", "CVP", "$/MWh", 50 + z)
            Fila(d.RTOT, z, "TER", "DSUDCC", "G CC", "VolCoCup", "dam3", 3 * z)
            Fila(d.RTOT, z, "DEM", "TOT", "-", "ENERGIA", "GWh", 35 * z)
            Fila(d.RTOT, z, "MER", "MER", "-", "PN", "$/MWh", 60 + z)
        Next
        Fila(d.RTOT, 0, "TER", "DSUDCC", "G CC", "ENERGIA", "GWh", 999)
        Return d
    End Function

    ''' <summary>
    ''' True when no reader of the program holds the file open (Mono keeps file sharing within the
    ''' process as Windows does).
    ''' </summary>
    Friend Function Libre(ByVal archivo As String) As Boolean
        Try
            IO.File.Open(archivo, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None).Dispose()
            Return True
        Catch ex As IO.IOException
            Return False
        End Try
    End Function

    Friend Function Semana(ByVal r As DataRow, ByVal s As Integer) As Single
        Return CSng(r(FuncionesGenerales.NombreSE(s)))
    End Function

    ''' <summary>
    ''' Answers the modal windows that a click opens, in turn, from a timer on that click's thread (Mono's
    ''' own dialogs): a file dialog gets the answer typed as its file name, then its Open or Save
    ''' button; a folder dialog gets it as its selected path, then OK; a message box gets the button
    ''' of that text ("Yes", "No", "OK").
    ''' </summary>
    Friend Function Responder(ParamArray respuestas As String()) As Windows.Forms.Timer
        Dim pendientes As New Queue(Of String)(respuestas)
        Dim reloj As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   Dim dialogo = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).LastOrDefault(Function(fo) fo.Modal AndAlso fo.Visible)
                                   If dialogo Is Nothing OrElse pendientes.Count = 0 Then Return
                                   Dim respuesta = pendientes.Dequeue()
                                   Dim botones = dialogo.Controls.OfType(Of Windows.Forms.Button)()
                                   Dim boton = botones.FirstOrDefault(Function(b) b.Text = respuesta)
                                   Dim arbol = dialogo.Controls.OfType(Of Windows.Forms.TreeView).FirstOrDefault()
                                   If boton Is Nothing AndAlso arbol IsNot Nothing Then
                                       ' The tree selects no path given in code, so the path goes to its dialog.
                                       Dim carpetas = arbol.GetType().GetField("parentDialog", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(arbol)
                                       carpetas.GetType().GetField("selectedPath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(carpetas, respuesta)
                                       boton = botones.First(Function(b) b.Text = "OK")
                                   ElseIf boton Is Nothing Then
                                       dialogo.Controls.OfType(Of Windows.Forms.ComboBox).First(Function(c) c.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDown).Text = respuesta
                                       boton = botones.First(Function(b) b.Text = "Open" OrElse b.Text = "Save")
                                   End If
                                   ' Clicked once this tick is over, so a window the click opens is answered too.
                                   dialogo.BeginInvoke(New Action(AddressOf boton.PerformClick))
                               End Sub
        reloj.Start()
        Return reloj
    End Function

    ''' <summary>
    ''' The sample case's inputs saved as C2.VMdb21 in carpeta, a base without results (as "Guardar
    ''' solo datos" leaves one), so not case 1.
    ''' </summary>
    Friend Function BaseSinResultados(ByVal f As FormCyveNia, ByVal carpeta As String) As String
        Dim d As New ds
        Call New AdministradorArchivos(f).LeeDatosDesdeCarpeta(d, Muestras)
        Dim archivo = IO.Path.Combine(carpeta, "C2.VMdb21")
        Call New BaseR21(archivo, d).Guardar()
        Return archivo
    End Function

    ''' <summary>
    ''' That base opened with "Abrir VMdb21", No to saving it under another name.
    ''' </summary>
    Friend Sub AbrirBaseSinResultados(ByVal f As FormCyveNia)
        Dim carpeta = CarpetaTemp()
        Dim archivo = BaseSinResultados(f, carpeta)
        Using Responder(archivo, "No")
            f.BarAbrirVMdb21.PerformClick()
        End Using
        IO.Directory.Delete(carpeta, True)
    End Sub
End Module
