''' <summary>
''' Wraps routines exposed by DECLARACIONESDLL so callers only choose which routine runs, and each
''' wrapper passes the routine its fixed integer id from a field (1 to 7). LlamarAGENDM also
''' forwards a case number, and LlamarMARGO passes case, izz and the iout array to margodll with
''' report writing set to 0.
''' </summary>
Public Class callmargo
    Dim idAjgas As Integer = 1
    Dim idGenDM As Integer = 2
    Dim idGenHY As Integer = 3
    Dim idGenTH As Integer = 4
    Dim idMargo As Integer = 5
    Dim idOscar As Integer = 6
    Dim idGenEO As Integer = 7

    Public Sub LlamarAGENDM(ByVal caso As Integer)
        DECLARACIONESDLL.GENDM(idGenDM, caso)
    End Sub

    Public Sub LlamarAGENTH()
        DECLARACIONESDLL.GENTH(idGenTH)
    End Sub

    Public Sub LlamarAGENHY()
        DECLARACIONESDLL.GENHY(idGenHY)
    End Sub
    Public Sub LlamarAGENEO()
        DECLARACIONESDLL.GENEO(idGenEO)
    End Sub

    Public Sub LlamarAAJGAS()
        DECLARACIONESDLL.GENGAS(idAjgas)
    End Sub

    Public Sub LlamarAMARGO()
        DECLARACIONESDLL.MARGO(idMargo)
    End Sub
    Public Sub LlamarMARGO(caso As Integer, izz As Integer, iout() As Double)
        Dim escribirReportes As Long = 0
        DECLARACIONESDLL.margodll(caso, izz, iout, escribirReportes)
    End Sub

    Public Sub LlamarAOscar()
        DECLARACIONESDLL.OSCAR(idOscar)
    End Sub
End Class
