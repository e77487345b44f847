' Shows the current profile's motion as a chart of velocity against cumulative time, and prepares
' localized column headers for its motion data. Load reads PD(Needed), builds one row per point
' and hands a copy of the rows to the chart. Loading is raised during this work and CurrentScreen
' is set to 100. Both handlers report exceptions through report_error instead of letting them
' escape.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class ViewMotion
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Column header texts, English by default and swapped for translated strings in French; seven
	''' of the ten slots are filled.
	''' </summary>
	Dim Headers(9) As String
	
	
	Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
		Try
			'make form go away for now
			Me.Close()
		Catch ex As System.Exception
			report_error("ViewMotion.Done_Click", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub ViewMotion_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim count As Short
        Dim time As Single
        Dim ChartArray(,) As Object
        Dim ex As System.Exception

        Try
            ' Rows cover points 0 through Numpoints; columns 1 to 3 hold the label, the X value
            ' and the Y value.
            ReDim ChartArray(PD(Needed).Numpoints + 1, 3)
            Loading = True
            CenterForm(Me)
            PR.CurrentScreen = 100

            'build arrays into chart
            time = 0
            For count = 0 To PD(Needed).Numpoints
                ChartArray(count, 1) = "Dummy"  'chart wants 2 columns
                ' X is this segment's time plus all earlier segments, so it is the time at which
                ' the segment ends: times 0.5 and 0.25 give X values 0.5 and 0.75.
                ChartArray(count, 2) = Math.Round(PD(Needed).Timedata(count) + time, 4)
                ChartArray(count, 3) = Math.Round(PD(Needed).Velocitydata(count), 4)
                ' The running total adds the rounded times, so each X equals the sum of the
                ' displayed values.
                time = CSng(time + Math.Round(PD(Needed).Timedata(count), 4))
            Next count

            'now put the data into the graph
            Profile.Plot.UniformAxis = False
            Profile.ChartData = VB6.CopyArray(ChartArray)

            'make the axis divisions automatic again if they messed with them
            Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdX).ValueScale.Auto = True

            Headers(0) = "Segment Number"
            Headers(1) = "Acceleration"
            Headers(2) = "Ending Velocity"
            Headers(3) = "Time"
            Headers(4) = "Distance Moved"
            Headers(5) = "Absolute Distance"
            Headers(6) = "Absolute Time"

            ' Only French swaps in strings looked up by index in PData; other languages keep the
            ' English texts set above.
            If UserSettings.Language = "French" Then
                PData = New PneumaticData

                Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdX).AxisTitle.Text = PData.LangRetrieve(332) & " (s)"                'Time

                Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).AxisTitle.Text = PData.LangRetrieve(386) & " " & User.Velocity

                PrintMotion.Text = PData.LangRetrieve(195)      'Motion Data
                Headers(0) = PData.LangRetrieve(296)            'Segment Number
                Headers(1) = PData.LangRetrieve(29)             'Acceleration
                Headers(2) = PData.LangRetrieve(125)            'Ending Velocity
                Headers(3) = PData.LangRetrieve(332)            'Time
                Headers(4) = PData.LangRetrieve(109)            'Distance Moved
                Headers(5) = PData.LangRetrieve(22)             'Absolute Distance
                Headers(6) = PData.LangRetrieve(23)             'Absolute Time
                PData = Nothing
            End If

            ' Skipped if a step above throws, which leaves Loading set.
            Loading = False

        Catch ex
            report_error("ViewMotion.ViewMotion_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


End Class
