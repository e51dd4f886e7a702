''' <summary>
''' Holds one result value with its descriptive text fields and integer coordinates, and builds
''' string keys for it. The constructor trims each text argument, sets ax to "-", copies VALOR into
''' both valor and x, and stores in sid the key from ARMAID, leaving id and IdNoTemporal unset.
''' ARMAID joins all fourteen descriptors with "|", trimming the text and converting integers with
''' Str, which gives non-negative numbers a leading space: CASO 1 and ANIO 2021 yield "...| 1|
''' 2021|...". Both ArmaIdNoTemporal overloads join only TIPO, ID1, ID2, ID3, VAR and UNI, so rows
''' differing only in BTIPO, RCAL or the integer fields share that key.
''' </summary>
Public Class rtotx
    Public Property id As Long
    Public Property sid As String
    Public Property IdNoTemporal As String
    Public Property btipo As String
    Public Property tipo As String
    Public Property id1 As String
    Public Property id2 As String
    Public Property id3 As String
    Public Property var As String
    Public Property uni As String
    Public Property rcal As String
    Public Property ax As String
    Public Property caso As Integer
    Public Property anio As Integer
    Public Property se As Integer
    Public Property bh As Integer
    Public Property izz As Integer
    Public Property valor As Single
    Public Property x As Single
    Public Property pe As Integer

    Public Sub New(ByVal BTIPO As String, ByVal TIPO As String, ByVal ID1 As String, ByVal ID2 As String, ByVal ID3 As String, _
                   ByVal VAR As String, ByVal UNI As String, ByVal RCAL As String, _
                   ByVal CASO As Integer, ByVal ANIO As Integer, ByVal SE As Integer, ByVal BH As Integer, _
                   ByVal IZZ As Integer, ByVal VALOR As Single, ByVal PE As Integer)
        Me.btipo = Trim(BTIPO)
        Me.tipo = Trim(TIPO)
        Me.id1 = Trim(ID1)
        Me.id2 = Trim(ID2)
        Me.id3 = Trim(ID3)
        Me.var = Trim(VAR)
        Me.uni = Trim(UNI)
        Me.rcal = Trim(RCAL)
        ax = "-"
        Me.caso = CASO
        Me.anio = ANIO
        Me.se = SE
        Me.bh = BH
        Me.izz = IZZ
        Me.valor = VALOR
        x = VALOR
        Me.pe = PE
        sid = ARMAID(BTIPO, TIPO, ID1, ID2, ID3, VAR, UNI, RCAL, CASO, ANIO, SE, BH, IZZ, PE)

    End Sub

    Public Shared Function ARMAID(ByVal BTIPO As String, ByVal TIPO As String, ByVal ID1 As String, ByVal ID2 As String, ByVal ID3 As String, _
                                  ByVal VAR As String, ByVal UNI As String, ByVal RCAL As String, _
                                  ByVal CASO As Integer, ByVal ANIO As Integer, ByVal SE As Integer, ByVal BH As Integer, _
                                  ByVal IZZ As Integer, ByVal PE As Integer) As String

        Return Trim(BTIPO) + "|" + Trim(TIPO) + "|" + Trim(ID1) + "|" + Trim(ID2) + "|" + Trim(ID3) + "|" + _
            Trim(VAR) + "|" + Trim(UNI) + "|" + Trim(RCAL) + "|" + _
            Str(CASO) + "|" + Str(ANIO) + "|" + Str(SE) + "|" + Str(BH) + "|" + _
            Str(IZZ) + "|" + Str(PE)
    End Function

    Public Shared Function ArmaIdNoTemporal(ByVal TIPO As String, ByVal ID1 As String, ByVal ID2 As String, ByVal ID3 As String, _
                                            ByVal VAR As String, ByVal UNI As String) As String

        Return Trim(TIPO) + "|" + Trim(ID1) + "|" + Trim(ID2) + "|" + Trim(ID3) + "|" + _
            Trim(VAR) + "|" + Trim(UNI)
    End Function

    Public Shared Function ArmaIdNoTemporal(r As rtotx) As String

        Return Trim(r.tipo) + "|" + Trim(r.id1) + "|" + Trim(r.id2) + "|" + Trim(r.id3) + "|" + _
            Trim(r.var) + "|" + Trim(r.uni)
    End Function


End Class
