' Turns rows of the RTOT table into DevExpress chart series. Each PruebaDe routine filters the
' rows with a LINQ query on Id1, VAR and Izz, and for volume also on the first letter of Id2. It
' then hands the query to CrearListaDePuntosDesdeQuery, which yields 52 points per row from
' columns SE01 to SE52. AgregarSerie then adds those points as a named line series to the given
' chart.
Imports DevExpress.XtraCharts

Public Class PruebaGraficosTermica

    ' G Cronica5 => ID1 = RE21TG, ID2 = "G *", VAR = "VolCoCup", IZZ = 5
    ' D Cronica5 => ID1 = RE21TG, ID2 = "D *", VAR = "VolCoCup", IZZ = 5
    '            => Grafico combinado de barras  y líneas
    '
    ' $/MWhCup => ID= RE21TG, VAR = "$/MWhCup", IZZ = 5
    '          => grafico de barras agrupadas

    ' POT => ID1 = RE21TG, VAR ="POT", IZZ=5

    Private formPpal As FormCyveNia

    Sub New(ByRef formularioPrincipal As FormCyveNia)
        formPpal = formularioPrincipal
    End Sub

    Public Sub Llenar(dsrtottabla As ds.RTOTDataTable)

    End Sub


    ''' <summary>
    ''' Both series go into the same chart, so the G and D rows for VolCoCup at Izz 5 are drawn
    ''' together.
    ''' </summary>
    Private Sub PruebaDeAgregarVolumen(tablaRTOT As ds.RTOTDataTable, chartControl As DevExpress.XtraCharts.ChartControl)

        ' Creamos la serie para la generación hidráulica
        Dim qHidraulica = From row In tablaRTOT
                    Where row.Id1 = "RE21TG" And _
                          row.Id2.StartsWith("G") And _
                          row.VAR = "VolCoCup" And _
                          row.Izz = 5
                    Select row

        ' The query is deferred, so the filter runs only when CrearListaDePuntosDesdeQuery
        ' enumerates it.
        Dim listaPuntosHidraulica As List(Of SeriesPoint) = CrearListaDePuntosDesdeQuery(qHidraulica)

        AgregarSerie("G Cronica 5", ViewType.Line, listaPuntosHidraulica, chartControl)


        ' Creamos la serie para la generación térmica
        Dim qDespachoTermica = From row In tablaRTOT
                   Where row.Id1 = "RE21TG" And _
                         row.Id2.StartsWith("D") And _
                         row.VAR = "VolCoCup" And _
                         row.Izz = 5
                   Select row

        Dim listaPuntosDemanda As List(Of SeriesPoint) = CrearListaDePuntosDesdeQuery(qDespachoTermica)

        AgregarSerie("D Cronica 5", ViewType.Line, listaPuntosDemanda, chartControl)
    End Sub

    Private Sub PruebaDeAgregarPrecio(tablaRTOT As ds.RTOTDataTable, chartControl As DevExpress.XtraCharts.ChartControl)
        ' Creamos la serie para el precio
        Dim qPrecio = From row In tablaRTOT
           Where row.Id1 = "RE21TG" And _
                 row.VAR = "$/MWhCup" And _
                 row.Izz = 5
           Select row

        Dim listaPuntosCMgHidraulica As List(Of SeriesPoint) = CrearListaDePuntosDesdeQuery(qPrecio)

        AgregarSerie("$/MWhCup Cronica 5", ViewType.Line, listaPuntosCMgHidraulica, chartControl)
    End Sub

    Sub PruebaDeAgregarPotenciaCronica5(tablaRTOT As ds.RTOTDataTable, ByRef chartControl As DevExpress.XtraCharts.ChartControl)
        ' Creamos la serie para las potencias
        Dim qPotencia = From row In tablaRTOT
       Where row.Id1 = "RE21TG" And _
             row.VAR = "POT" And _
             row.Izz = 5
       Select row

        Dim listaPuntosPotencia As List(Of SeriesPoint) = CrearListaDePuntosDesdeQuery(qPotencia)

        AgregarSerie("POT Cronica 5", ViewType.Line, listaPuntosPotencia, chartControl)
    End Sub

    ''' <summary>
    ''' The untyped parameter makes each row late-bound, so Anio and Item are resolved at run time.
    ''' Each row gives 52 points in column order, so n matching rows give 52n points and an empty
    ''' query gives an empty list.
    ''' </summary>
    Public Function CrearListaDePuntosDesdeQuery(query) As List(Of SeriesPoint)
        Dim listaPuntos As New List(Of SeriesPoint)

        For Each row In query
            For se = 1 To 52
                ' D2 pads the number to two digits to match the column names: 7 gives "SE07" and
                ' 12 gives "SE12".
                Dim nombreColumnaActual As String = "SE" + se.ToString("D2")
                ' The point argument is not padded, so a row with Anio 2021 at se 7 gives
                ' "2021-se7".
                listaPuntos.Add(New SeriesPoint(row.Anio & "-se" & se, row.Item(nombreColumnaActual)))
            Next
        Next

        Return listaPuntos
    End Function

    Public Sub AgregarSerie(nombreSerie As String, tipoDeVista As ViewType, listaDePuntos As List(Of SeriesPoint), chartControl As ChartControl)

        ' The series is attached to the chart first and then filled, with the points kept in the
        ' list's order.
        Dim serie As New Series(nombreSerie, tipoDeVista)
        chartControl.Series.Add(serie)

        For Each puntoActual In listaDePuntos
            serie.Points.Add(puntoActual)
        Next
    End Sub

End Class
