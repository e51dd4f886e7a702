Imports System.Globalization
Imports System.Threading

Public Class AdministradorDeCulture

    Public Shared Sub SetearCulture()
        'Problema al pasar de '.' a '.' (Error al pasar de '.' a ',' porque el computador está seteado en ',', y viceversa)
        Dim num As Double = 123456.7
        Dim dec As String = num.ToString

        ' False ignores the machine's Control Panel overrides for es-AR.
        Dim ci As CultureInfo = New CultureInfo("es-AR", False)
        ci.NumberFormat.NumberDecimalSeparator = "."
        ci.NumberFormat.NumberGroupSeparator = ","
        ci.TextInfo.ListSeparator = ";"
        ' Affects only the calling thread; other threads keep their own culture.
        Thread.CurrentThread.CurrentCulture = ci
        dec = num.ToString
    End Sub
End Class
