' Stand-in for the Microsoft Chart ActiveX control (AxMSChart20Lib.AxMSChart and the MSChart20Lib objects
' reached through it) that the profile, motion, loads and specification forms place. ActiveX needs COM,
' which Mono lacks, so this control keeps the chart's data grid and hands the drawing on to ZedGraph (the
' NuGet package the project already uses). Written from the callers, with the members they call. The
' design-time settings kept in OcxState (chart type, titles, colours) are not to be had: OcxState is
' accepted and ignored, and the chart type follows from how the data arrive (see AxMSChart).
Option Strict Off
Option Explicit On

Namespace Global.AxMSChart20Lib

    ''' <summary>
    ''' A chart over a grid of RowCount rows by ColumnCount columns (Row and Column count from 1, each
    ''' column a series, each row a label and one value per series).
    ''' The grid is filled in one of two ways, and that decides the drawing:
    ''' - ChartData takes a whole 2-D array, as the motion forms pass velocity against time. As in their
    '''   VB6 arrays, column 0 is unused, column 1 holds the row labels ("Dummy" in ViewMotion) and
    '''   columns 2 on the series; the series go in pairs, X then Y, and each pair is drawn as a line (an
    '''   XY chart). Empty cells are left out.
    ''' - Row, Column and Data set one cell at a time, as the specification form sets the application's
    '''   loads and moments beside the actuator's ratings; that grid is drawn as bars, one group per row
    '''   labelled with RowLabel, one bar per series.
    ''' A click on a series raises SeriesSelected, a further click on the selected series PointSelected,
    ''' and a click elsewhere ChartSelected.
    ''' </summary>
    Public Class AxMSChart
        Inherits System.Windows.Forms.UserControl
        Implements System.ComponentModel.ISupportInitialize

        Private Shared ReadOnly palette As Color() = {Color.Red, Color.Blue, Color.Green, Color.Orange, Color.Purple, Color.Teal}

        Private WithEvents graph As New ZedGraph.ZedGraphControl
        Private ReadOnly chartPlot As MSChart20Lib.Plot
        Private cells(0, 0) As Double
        Private labels(0) As String
        Private rows, columns As Short
        Private currentRow As Short = 1
        Private currentColumn As Short = 1
        Private title As String = ""
        Private asLines As Boolean
        Private initializing As Boolean
        Private selectedSeries As Short

        Public Event PointSelected(ByVal sender As Object, ByVal e As _DMSChartEvents_PointSelectedEvent)
        Public Event SeriesSelected(ByVal sender As Object, ByVal e As _DMSChartEvents_SeriesSelectedEvent)
        Public Event ChartSelected(ByVal sender As Object, ByVal e As _DMSChartEvents_ChartSelectedEvent)

        Public Sub New()
            chartPlot = New MSChart20Lib.Plot(Me)
            graph.Dock = DockStyle.Fill
            graph.IsEnableZoom = False
            graph.IsEnableWheelZoom = False
            graph.IsShowContextMenu = False
            graph.GraphPane.Legend.IsVisible = False
            Controls.Add(graph)
        End Sub

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Property DataSource As Object

        Public ReadOnly Property Plot As MSChart20Lib.Plot
            Get
                Return chartPlot
            End Get
        End Property

        Public Property TitleText As String
            Get
                Return title
            End Get
            Set(ByVal value As String)
                title = value
                Redraw()
            End Set
        End Property

        Public WriteOnly Property ChartData As Object
            Set(ByVal value As Object)
                Dim data As Array = DirectCast(value, Array)
                Dim firstRow As Integer = data.GetLowerBound(0)
                ResizeGrid(CShort(data.GetLength(0)), CShort(Math.Max(0, data.GetUpperBound(1) - 1)), False)
                For r As Integer = 1 To rows
                    If data.GetUpperBound(1) >= 1 AndAlso data.GetValue(firstRow + r - 1, 1) IsNot Nothing Then
                        labels(r) = CStr(data.GetValue(firstRow + r - 1, 1))
                    End If
                    For c As Integer = 1 To columns
                        Dim cell As Object = data.GetValue(firstRow + r - 1, c + 1)
                        If cell IsNot Nothing AndAlso Not TypeOf cell Is DBNull AndAlso IsNumeric(cell) Then cells(r, c) = CDbl(cell)
                    Next
                Next
                asLines = True
                Redraw()
            End Set
        End Property

        Public Property RowCount As Short
            Get
                Return rows
            End Get
            Set(ByVal value As Short)
                ResizeGrid(value, columns, True)
                Redraw()
            End Set
        End Property

        Public Property ColumnCount As Short
            Get
                Return columns
            End Get
            Set(ByVal value As Short)
                ResizeGrid(rows, value, True)
                Redraw()
            End Set
        End Property

        Public Property Row As Short
            Get
                Return currentRow
            End Get
            Set(ByVal value As Short)
                currentRow = value
            End Set
        End Property

        Public Property Column As Short
            Get
                Return currentColumn
            End Get
            Set(ByVal value As Short)
                currentColumn = value
            End Set
        End Property

        ''' <summary>The value in the current Row and Column; setting it widens the grid as needed.</summary>
        Public Property Data As Double
            Get
                Return cells(currentRow, currentColumn)
            End Get
            Set(ByVal value As Double)
                ResizeGrid(Math.Max(rows, currentRow), Math.Max(columns, currentColumn), True)
                cells(currentRow, currentColumn) = value
                asLines = False
                Redraw()
            End Set
        End Property

        ''' <summary>The label of the current Row.</summary>
        Public Property RowLabel As String
            Get
                Return labels(currentRow)
            End Get
            Set(ByVal value As String)
                ResizeGrid(Math.Max(rows, currentRow), columns, True)
                labels(currentRow) = value
                Redraw()
            End Set
        End Property

        ''' <summary>Selects a part of the chart; of the parts, the callers select a series (index1).</summary>
        Public Sub SelectPart(ByVal part As MSChart20Lib.VtChPartType, ByVal index1 As Short, ByVal index2 As Short, ByVal index3 As Short, ByVal index4 As Short)
            If part = MSChart20Lib.VtChPartType.VtChPartTypeSeries Then selectedSeries = index1
        End Sub

        Private Sub ResizeGrid(ByVal newRows As Short, ByVal newColumns As Short, ByVal keep As Boolean)
            Dim newCells(newRows, newColumns) As Double
            Dim newLabels(newRows) As String
            For r As Integer = 1 To newRows
                For c As Integer = 1 To newColumns
                    If keep AndAlso r <= rows AndAlso c <= columns Then newCells(r, c) = cells(r, c) Else newCells(r, c) = Double.NaN
                Next
                If keep AndAlso r <= rows Then newLabels(r) = labels(r)
            Next
            cells = newCells
            labels = newLabels
            rows = newRows
            columns = newColumns
        End Sub

        ''' <summary>Draws the grid again; the chart's objects call it when a setting changes.</summary>
        Friend Sub Redraw()
            If initializing Then Return
            Dim pane As ZedGraph.GraphPane = graph.GraphPane
            pane.CurveList.Clear()
            pane.GraphObjList.Clear()
            ShowTitle(pane.Title, title)
            For Each axisId As MSChart20Lib.VtChAxisId In {MSChart20Lib.VtChAxisId.VtChAxisIdX, MSChart20Lib.VtChAxisId.VtChAxisIdY}
                Dim target As ZedGraph.Axis = If(axisId = MSChart20Lib.VtChAxisId.VtChAxisIdX, CType(pane.XAxis, ZedGraph.Axis), pane.YAxis)
                Dim source As MSChart20Lib.Axis = chartPlot.Axis(axisId)
                ShowTitle(target.Title, source.AxisTitle.Text)
                target.Scale.MinAuto = source.ValueScale.Auto
                target.Scale.MaxAuto = source.ValueScale.Auto
                target.Scale.MajorStepAuto = source.ValueScale.Auto
            Next
            If asLines Then
                pane.XAxis.Type = ZedGraph.AxisType.Linear
                For first As Short = 1 To CShort(columns - 1) Step 2
                    Dim points As New ZedGraph.PointPairList
                    For r As Integer = 1 To rows
                        If Not Double.IsNaN(cells(r, first)) AndAlso Not Double.IsNaN(cells(r, first + 1)) Then points.Add(cells(r, first), cells(r, first + 1))
                    Next
                    Dim line As ZedGraph.LineItem = pane.AddCurve("", points, SeriesColor(first, first \ 2), ZedGraph.SymbolType.None)
                    line.Line.Width = 2
                    line.Tag = first
                Next
            Else
                pane.XAxis.Type = ZedGraph.AxisType.Text
                Dim names(rows - 1) As String
                For r As Integer = 1 To rows
                    names(r - 1) = If(String.IsNullOrEmpty(labels(r)), CStr(r), labels(r))
                Next
                pane.XAxis.Scale.TextLabels = names
                For c As Short = 1 To columns
                    Dim points As New ZedGraph.PointPairList
                    For r As Integer = 1 To rows
                        points.Add(r, If(Double.IsNaN(cells(r, c)), ZedGraph.PointPair.Missing, cells(r, c)))
                    Next
                    pane.AddBar("", points, SeriesColor(c, c - 1)).Tag = c
                Next
            End If
            pane.AxisChange()
            LabelPoints(pane)
            graph.Invalidate()
        End Sub

        Private Shared Sub ShowTitle(ByVal target As ZedGraph.Label, ByVal text As String)
            target.Text = text
            target.IsVisible = Not String.IsNullOrEmpty(text)
        End Sub

        Private Function SeriesColor(ByVal series As Short, ByVal ordinal As Integer) As Color
            Dim found As MSChart20Lib.Series = chartPlot.FindSeries(series)
            If found IsNot Nothing AndAlso found.Pen.VtColor.IsSet Then Return found.Pen.VtColor.Color
            Return palette(ordinal Mod palette.Length)
        End Function

        ''' <summary>Writes each value above its point or bar, for the series whose labels go above.</summary>
        Private Sub LabelPoints(ByVal pane As ZedGraph.GraphPane)
            Dim values As New ZedGraph.ValueHandler(pane, True)
            Dim barOrdinal As Integer = 0
            For Each curve As ZedGraph.CurveItem In pane.CurveList
                Dim found As MSChart20Lib.Series = chartPlot.FindSeries(CShort(curve.Tag))
                If found IsNot Nothing AndAlso found.DataPoints(-1).DataPointLabel.LocationType = MSChart20Lib.VtChLabelLocationType.VtChLabelLocationTypeAbove Then
                    For i As Integer = 0 To curve.Points.Count - 1
                        Dim point As ZedGraph.PointPair = curve.Points(i)
                        If point.IsInvalid Then Continue For
                        Dim x As Double = point.X
                        If TypeOf curve Is ZedGraph.BarItem Then
                            Dim baseValue, lowValue, highValue As Double
                            values.GetValues(curve, i, baseValue, lowValue, highValue)
                            x = values.BarCenterValue(curve, DirectCast(curve, ZedGraph.BarItem).GetBarWidth(pane), i, baseValue, barOrdinal)
                        End If
                        Dim label As New ZedGraph.TextObj(CStr(point.Y), x, point.Y, ZedGraph.CoordType.AxisXYScale, ZedGraph.AlignH.Center, ZedGraph.AlignV.Bottom)
                        label.FontSpec.Border.IsVisible = False
                        label.FontSpec.Fill.IsVisible = False
                        pane.GraphObjList.Add(label)
                    Next
                End If
                If TypeOf curve Is ZedGraph.BarItem Then barOrdinal += 1
            Next
        End Sub

        Private Sub graph_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles graph.MouseClick
            Dim curve As ZedGraph.CurveItem = Nothing
            Dim index As Integer
            If graph.GraphPane.FindNearestPoint(New PointF(e.X, e.Y), curve, index) Then
                Dim series As Short = CShort(curve.Tag)
                If series = selectedSeries Then
                    RaiseEvent PointSelected(Me, New _DMSChartEvents_PointSelectedEvent(series))
                Else
                    selectedSeries = series
                    RaiseEvent SeriesSelected(Me, New _DMSChartEvents_SeriesSelectedEvent(series))
                End If
            Else
                selectedSeries = 0
                RaiseEvent ChartSelected(Me, New _DMSChartEvents_ChartSelectedEvent())
            End If
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            initializing = False
            Redraw()
        End Sub
    End Class

    ''' <summary>PointSelected: the series (numbered as in Plot.SeriesCollection) of the point clicked.</summary>
    Public Class _DMSChartEvents_PointSelectedEvent
        Public series As Short

        Public Sub New(ByVal series As Short)
            Me.series = series
        End Sub
    End Class

    ''' <summary>SeriesSelected: the series clicked.</summary>
    Public Class _DMSChartEvents_SeriesSelectedEvent
        Public series As Short

        Public Sub New(ByVal series As Short)
            Me.series = series
        End Sub
    End Class

    ''' <summary>ChartSelected: the handlers read nothing from it.</summary>
    Public Class _DMSChartEvents_ChartSelectedEvent
    End Class

End Namespace

Namespace Global.MSChart20Lib

    Public Enum VtChAxisId
        VtChAxisIdX
        VtChAxisIdY
    End Enum

    Public Enum VtChPartType
        VtChPartTypeSeries
    End Enum

    ''' <summary>Where a point's value label goes; 0, the default, shows none.</summary>
    Public Enum VtChLabelLocationType
        VtChLabelLocationTypeAbove = 1
    End Enum

    ''' <summary>The chart's plot: its axes and its series, made as they are first asked for.</summary>
    Public Class Plot
        Private ReadOnly chart As AxMSChart20Lib.AxMSChart
        Private ReadOnly axes As New Dictionary(Of VtChAxisId, Axis)
        Private ReadOnly seriesByNumber As New Dictionary(Of Short, Series)

        Friend Sub New(ByVal chart As AxMSChart20Lib.AxMSChart)
            Me.chart = chart
        End Sub

        ''' <summary>Kept; only one value axis is drawn, so there is nothing to make uniform.</summary>
        Public Property UniformAxis As Boolean

        Public ReadOnly Property Axis(ByVal axisId As VtChAxisId) As Axis
            Get
                If Not axes.ContainsKey(axisId) Then axes(axisId) = New Global.MSChart20Lib.Axis(chart)
                Return axes(axisId)
            End Get
        End Property

        Public ReadOnly Property SeriesCollection(ByVal index As Short) As Series
            Get
                If Not seriesByNumber.ContainsKey(index) Then seriesByNumber(index) = New Series(chart)
                Return seriesByNumber(index)
            End Get
        End Property

        Friend Function FindSeries(ByVal index As Short) As Series
            If seriesByNumber.ContainsKey(index) Then Return seriesByNumber(index)
            Return Nothing
        End Function
    End Class

    Public Class Axis
        Private ReadOnly title As AxisTitle
        Private ReadOnly scale As ValueScale

        Friend Sub New(ByVal chart As AxMSChart20Lib.AxMSChart)
            title = New AxisTitle(chart)
            scale = New ValueScale(chart)
        End Sub

        Public ReadOnly Property AxisTitle As AxisTitle
            Get
                Return title
            End Get
        End Property

        Public ReadOnly Property ValueScale As ValueScale
            Get
                Return scale
            End Get
        End Property
    End Class

    Public Class AxisTitle
        Private ReadOnly chart As AxMSChart20Lib.AxMSChart
        Private caption As String = ""

        Friend Sub New(ByVal chart As AxMSChart20Lib.AxMSChart)
            Me.chart = chart
        End Sub

        Public Property Text As String
            Get
                Return caption
            End Get
            Set(ByVal value As String)
                caption = value
                chart.Redraw()
            End Set
        End Property

        ''' <summary>The same as Text (the upgraded code uses both names).</summary>
        Public Property _Text As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property
    End Class

    ''' <summary>Auto: the axis range follows the data (else it stays where it was).</summary>
    Public Class ValueScale
        Private ReadOnly chart As AxMSChart20Lib.AxMSChart
        Private automatic As Boolean = True

        Friend Sub New(ByVal chart As AxMSChart20Lib.AxMSChart)
            Me.chart = chart
        End Sub

        Public Property Auto As Boolean
            Get
                Return automatic
            End Get
            Set(ByVal value As Boolean)
                automatic = value
                chart.Redraw()
            End Set
        End Property
    End Class

    ''' <summary>One series: its pen, and the label settings of its points.</summary>
    Public Class Series
        Private ReadOnly seriesPen As Pen
        Private ReadOnly points As DataPoint

        Friend Sub New(ByVal chart As AxMSChart20Lib.AxMSChart)
            seriesPen = New Pen(chart)
            points = New DataPoint(chart)
        End Sub

        Public ReadOnly Property Pen As Pen
            Get
                Return seriesPen
            End Get
        End Property

        ''' <summary>The callers pass -1, meaning every point of the series; that is all this keeps.</summary>
        Public ReadOnly Property DataPoints(ByVal index As Short) As DataPoint
            Get
                Return points
            End Get
        End Property
    End Class

    Public Class Pen
        Private ReadOnly penColor As VtColor

        Friend Sub New(ByVal chart As AxMSChart20Lib.AxMSChart)
            penColor = New VtColor(chart)
        End Sub

        Public ReadOnly Property VtColor As VtColor
            Get
                Return penColor
            End Get
        End Property
    End Class

    Public Class VtColor
        Private ReadOnly chart As AxMSChart20Lib.AxMSChart

        Friend Sub New(ByVal chart As AxMSChart20Lib.AxMSChart)
            Me.chart = chart
        End Sub

        Friend Property IsSet As Boolean
        Friend Property Color As Color

        Public Sub [Set](ByVal red As Short, ByVal green As Short, ByVal blue As Short)
            Color = Color.FromArgb(red, green, blue)
            IsSet = True
            chart.Redraw()
        End Sub
    End Class

    Public Class DataPoint
        Private ReadOnly label As DataPointLabel

        Friend Sub New(ByVal chart As AxMSChart20Lib.AxMSChart)
            label = New DataPointLabel(chart)
        End Sub

        Public ReadOnly Property DataPointLabel As DataPointLabel
            Get
                Return label
            End Get
        End Property
    End Class

    Public Class DataPointLabel
        Private ReadOnly chart As AxMSChart20Lib.AxMSChart
        Private location As VtChLabelLocationType

        Friend Sub New(ByVal chart As AxMSChart20Lib.AxMSChart)
            Me.chart = chart
        End Sub

        Public Property LocationType As VtChLabelLocationType
            Get
                Return location
            End Get
            Set(ByVal value As VtChLabelLocationType)
                location = value
                chart.Redraw()
            End Set
        End Property
    End Class

End Namespace
