''' <summary>
''' Holds every "year|week" key between a start and end week in PERs; Valido checks a week against
''' those keys, and reset empties them.
''' </summary>
Public Class Periodo
    Property anio_desde As Integer
    Property anio_hasta As Integer
    Public PERs As New Dictionary(Of String, String)
    Public Sub New(ByVal anio_desde As Integer, ByVal se_desde As Integer, ByVal anio_hasta As Integer, ByVal se_hasta As Integer)
        Me.anio_desde = anio_desde
        Me.anio_hasta = anio_hasta
        For a = anio_desde To anio_hasta
            Dim se_d, se_h As Integer
            ' Spanning years, the first year runs to week 52 and the last starts at 1; 2020 week
            ' 52 to 2021 week 1 yields 2020|52 and 2021|1.
            If anio_hasta > anio_desde Then
                If a = anio_desde Then
                    se_d = se_desde
                    se_h = 52
                Else
                    se_d = 1
                    If a = anio_hasta Then
                        se_h = se_hasta
                    Else
                        se_h = 52
                    End If
                End If
                For se = se_d To se_h
                    Dim pe = a & "|" & se
                    PERs.Add(pe, pe)
                Next
            Else
                ' Single year; se_hasta below se_desde adds nothing.
                For se = se_desde To se_hasta
                    Dim pe = a & "|" & se
                    PERs.Add(pe, pe)
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Valida si el periodo ingresado pertenece o no a este periodo
    ''' </summary>
    Public Function Valido(ByVal anio As Integer, ByVal se As Integer) As Boolean
        Valido = False
        ' Unpadded, matching the constructor's format.
        Dim pe = anio & "|" & se
        If PERs.ContainsKey(pe) Then Valido = True
    End Function
    Public Sub reset()
        ' Afterwards Valido is False for all input.
        PERs.Clear()
    End Sub
End Class
