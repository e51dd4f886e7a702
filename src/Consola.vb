''' <summary>
''' Appends text lines to one shared RichTextBox; InicializarConsola must run before EscribirLinea.
''' </summary>
Public Class Consola

    Public Shared rtb As RichTextBox

    Public Shared Sub InicializarConsola(unRTB As RichTextBox)
        rtb = unRTB
    End Sub
    Public Shared Sub EscribirLinea(linea As String)
        rtb.AppendText(linea + vbNewLine)
    End Sub
End Class
