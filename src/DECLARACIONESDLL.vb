''' <summary>
''' Exposes entry points of the native library DLLMARGO.DLL to managed code through platform invoke,
''' each bound to its exported name with Alias. The GEN functions, MARGO and OSCAR take Long
''' arguments by reference, so the library can read and overwrite the caller's variables, and they
''' return a Long; the logger initializer receives its argument the same way.
''' </summary>
Module DECLARACIONESDLL
    Declare Auto Sub margodll Lib "DLLMARGO.DLL" Alias "margodll" (ByVal CASO As Long, ByVal IZZ As Long, ByVal IOUT() As Double, ByVal escribirReportes As Long)
    Declare Auto Function GENDM Lib "DLLMARGO.DLL" Alias "GENDM" (ByRef INT As Long, ByRef CASO As Long) As Long
    Declare Auto Function GENTH Lib "DLLMARGO.DLL" Alias "GENTH" (ByRef INT As Long) As Long
    Declare Auto Function GENHY Lib "DLLMARGO.DLL" Alias "GENHY" (ByRef INT As Long) As Long
    Declare Auto Function GENEO Lib "DLLMARGO.DLL" Alias "GENEO" (ByRef INT As Long) As Long
    Declare Auto Function GENGAS Lib "DLLMARGO.DLL" Alias "GENGAS" (ByRef INT As Long) As Long
    Declare Auto Function MARGO Lib "DLLMARGO.DLL" Alias "MARGO" (ByRef INT As Long) As Long
    Declare Auto Function OSCAR Lib "DLLMARGO.DLL" Alias "OSCAR" (ByRef INT As Long) As Long
    Declare Auto Sub LOGGER_mp_inicializarlogger Lib "DLLMARGO.DLL" Alias "LOGGER_mp_inicializarlogger" (ByRef statVar As Long)
    Declare Auto Sub LOGGER_mp_finalizarlogger Lib "DLLMARGO.DLL" Alias "LOGGER_mp_finalizarlogger" ()

End Module
