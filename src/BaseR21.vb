Imports System
Imports System.IO
Imports System.IO.Compression

Public Class BaseR21
    Public Property filename As String
    Public dsTOT As ds
    Public Sub New(filename As String, ByRef MydsTOT As ds)
        Me.filename = filename
        dsTOT = MydsTOT
    End Sub
    ''' <summary>
    ''' Change flags are cleared only when the write finishes without an exception.
    ''' </summary>
    Friend Sub Guardar()
        GuardarDsTOTADisco(filename)
        dsTOT.DesmarcarConCambios()
    End Sub

    Public Sub BorrarResultados()
        dsTOT.RTOT.Clear()
        dsTOT.ResultadosR21 = False  'este lo pusimos para saber si el ResultadosForm debe estar abierto o no
        AdministradorDeRibbon.DeshabilitarResultados()

    End Sub

#Region "GuardarBase"

    Private Sub GuardarDsTOTADisco(filename As String)

        ' The dataset is written as XML into memory and then gzip-compressed into the file.
        Using MyStream = New MemoryStream(0)
            dsTOT.WriteXml(MyStream)
            'return a the beginning of the stream ot CopyTo works
            MyStream.Position = 0

            ' File.Create replaces any existing file at this path.
            Using fileToWrite = File.Create(filename)
                Using MyZipStream = New GZipStream(fileToWrite, CompressionLevel.Optimal)
                    MyStream.CopyTo(MyZipStream)

                End Using

            End Using

        End Using

    End Sub

#End Region

End Class
