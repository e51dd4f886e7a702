' Stand-in for DevExpress XtraCharts, written for CyveNia (not DevExpress's code).
' A ChartControl holds its titles and series and draws no more than their texts: the titles, then one line
' per series (its own series, and those of its DataSource: a pivot's data columns, or the values of
' SeriesDataMember in a list).
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraCharts

    ''' <summary>
    ''' Only three of DevExpress's view types exist in this stub, which has no pie, area or point
    ''' views, for example.
    ''' </summary>
    Public Enum ViewType
        Bar
        StackedBar
        Line
    End Enum

    Public Class SeriesPoint
        Public Sub New(argument As Object, value As Object)
            Me.Argument = argument
            Me.Value = value
        End Sub

        Public ReadOnly Property Argument As Object
        ''' <summary>
        ''' Holds the one value as it was given, while DevExpress's SeriesPoint keeps its values as
        ''' an array of doubles.
        ''' </summary>
        Public ReadOnly Property Value As Object
    End Class

    Public Class SeriesPointCollection
        Inherits Collection(Of SeriesPoint)
    End Class

    Public Class SeriesBase
        Friend Owner As ChartControl

        ''' <summary>
        ''' In this stub, View is the ViewType itself, while in DevExpress it is a view object whose
        ''' class follows the type that ChangeView sets.
        ''' </summary>
        Public ReadOnly Property View As ViewType

        Public Sub ChangeView(viewType As ViewType)
            _View = viewType
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class Series
        Inherits SeriesBase

        Public Sub New()
        End Sub

        Public Sub New(name As String, viewType As ViewType)
            Me.Name = name
            ChangeView(viewType)
        End Sub

        Public Property Name As String = ""
        Public ReadOnly Property Points As New SeriesPointCollection
    End Class

    Public Class ChartTitle
        Private _text As String = ""
        Friend Owner As ChartControl

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _series As DevExpress.Utils.ItemCollection(Of Series)
        Private ReadOnly _titles As DevExpress.Utils.ItemCollection(Of ChartTitle)
        Private ReadOnly _seriesTemplate As New SeriesBase
        Private _dataSource As Object
        Private _seriesDataMember As String = ""

        Public Sub New()
            _series = New DevExpress.Utils.ItemCollection(Of Series)(AddressOf Invalidate, Sub(item) item.Owner = Me)
            _titles = New DevExpress.Utils.ItemCollection(Of ChartTitle)(AddressOf Invalidate, Sub(item) item.Owner = Me)
            _seriesTemplate.Owner = Me
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        Public ReadOnly Property Series As DevExpress.Utils.ItemCollection(Of Series)
            Get
                Return _series
            End Get
        End Property

        Public ReadOnly Property Titles As DevExpress.Utils.ItemCollection(Of ChartTitle)
            Get
                Return _titles
            End Get
        End Property

        ' The series made from the DataSource take this one's view.
        Public ReadOnly Property SeriesTemplate As SeriesBase
            Get
                Return _seriesTemplate
            End Get
        End Property

        Public Property SeriesDataMember As String
            Get
                Return _seriesDataMember
            End Get
            Set(value As String)
                _seriesDataMember = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                Dim oldPivot = TryCast(_dataSource, DevExpress.XtraPivotGrid.PivotGridControl)
                If oldPivot IsNot Nothing Then RemoveHandler oldPivot.ResultChanged, AddressOf Source_Changed
                Dim oldList = TryCast(_dataSource, IBindingList)
                If oldList IsNot Nothing Then RemoveHandler oldList.ListChanged, AddressOf Source_Changed
                _dataSource = value
                Dim newPivot = TryCast(_dataSource, DevExpress.XtraPivotGrid.PivotGridControl)
                If newPivot IsNot Nothing Then AddHandler newPivot.ResultChanged, AddressOf Source_Changed
                Dim newList = TryCast(_dataSource, IBindingList)
                If newList IsNot Nothing Then AddHandler newList.ListChanged, AddressOf Source_Changed
                Invalidate()
            End Set
        End Property

        Private Sub Source_Changed(sender As Object, e As EventArgs)
            Invalidate()
        End Sub

        ' The names of the series made from the DataSource.
        Private Function DataSeriesNames() As IEnumerable(Of String)
            Dim pivot = TryCast(_dataSource, DevExpress.XtraPivotGrid.PivotGridControl)
            If pivot IsNot Nothing Then Return pivot.SeriesNames
            If _dataSource Is Nothing OrElse _seriesDataMember = "" Then Return Enumerable.Empty(Of String)()
            Dim list = TryCast(ListBindingHelper.GetList(_dataSource), IList)
            Dim prop = ListBindingHelper.GetListItemProperties(_dataSource).Find(_seriesDataMember, True)
            If list Is Nothing OrElse prop Is Nothing Then Return Enumerable.Empty(Of String)()
            Return list.Cast(Of Object).Select(Function(item) Convert.ToString(prop.GetValue(item))).Distinct()
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim y As Single = 4
            Using titleFont As New Font(Font.FontFamily, Font.Size * 1.4F, FontStyle.Bold)
                For Each title In _titles
                    Dim size = e.Graphics.MeasureString(title.Text, titleFont)
                    e.Graphics.DrawString(title.Text, titleFont, Brushes.Black, (Width - size.Width) / 2, y)
                    y += size.Height + 4
                Next
            End Using
            Dim lines = _series.Select(Function(s) s.Name & " (" & s.View.ToString() & ", " & s.Points.Count & ")").
                        Concat(DataSeriesNames().Select(Function(name) name & " (" & _seriesTemplate.View.ToString() & ")"))
            For Each line In lines
                e.Graphics.DrawString(line, Font, Brushes.Black, 8, y)
                y += Font.Height + 2
            Next
        End Sub

        ''' <summary>
        ''' Does nothing in this stub, so each change made during initialization still invalidates
        ''' the chart at once, while DevExpress's chart holds back its updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraCharts.Designer

    ' Opens no designer: the stand-in chart has nothing to edit.
    Public Class ChartDesigner
        ''' <summary>
        ''' The chart is ignored in this stub, while DevExpress's designer edits the chart it is
        ''' given.
        ''' </summary>
        Public Sub New(chart As DevExpress.XtraCharts.ChartControl)
        End Sub

        Public Function ShowDialog(Optional topMost As Boolean = False) As DialogResult
            ' Cancel comes back without any window being shown, while DevExpress shows the
            ' designer and returns the user's choice.
            Return DialogResult.Cancel
        End Function
    End Class

End Namespace

' The program imports this namespace but uses no type of it; it holds one type so that the namespace exists.
Namespace DevExpress.XtraCharts.ModelConverters
    Public NotInheritable Class NamespacePlaceholder
    End Class
End Namespace

' Ribbon pages, groups, items and controllers the program only declares: empty, on the bars' own types.
Namespace DevExpress.XtraCharts.UI

    Public Class ChangeAppearanceGalleryBaseItem : Inherits DevExpress.XtraBars.RibbonGalleryBarItem : End Class
    Public Class ChangePaletteGalleryBaseItem : Inherits DevExpress.XtraBars.RibbonGalleryBarItem : End Class
    Public Class ChartAppearanceRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ChartBarController : Inherits System.ComponentModel.Component : End Class
    Public Class ChartPrintExportRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ChartRibbonPageCategory : Inherits DevExpress.XtraBars.Ribbon.RibbonPageCategory : End Class
    Public Class ChartTemplatesRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ChartTypeRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ChartWizardRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    ''' <summary>
    ''' Clicking any of these items only raises ItemClick in this stub, so none of them creates,
    ''' exports, prints or edits a chart, while DevExpress's chart items carry out their commands.
    ''' </summary>
    Public Class CreateAreaBaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CreateBarBaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CreateChartOtherRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class CreateChartRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class CreateExportBaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CreateExportToImageBaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CreateLineBaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CreateOtherSeriesTypesBaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CreatePieBaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CreateRotatedBarBaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToBMPChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToGIFChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToHTMLChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToJPEGChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToMHTChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToPDFChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToPNGChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToRTFChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToTIFFChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToXLSChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ExportToXLSXChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class LoadTemplateChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PrintChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PrintPreviewChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RunDesignerChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SaveAsTemplateChartItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class

End Namespace
