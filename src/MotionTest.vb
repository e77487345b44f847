Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
''' <summary>
''' Shows the motion being edited on the profile screen: velocity against time of PD(0), which
''' AllAdvPrf.LoadProfile builds in the user's units. Unlike ViewMotion, which shows a sized
''' actuator's PD with per-segment times, PD(0) already holds elapsed times, so they are plotted
''' as they are.
''' </summary>
Friend Class MotionTest
    Inherits System.Windows.Forms.Form

    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try
            Me.Close()
        Catch ex As System.Exception
            report_error("MotionTest.Done_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub MotionTest_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim count As Short
        Dim ChartArray(,) As Object
        Try
            CenterForm(Me)

            ' With no motions PD(0) may hold no times yet, so a single zero point is shown.
            If NumberMotions >= 0 And Not PD(0).Timedata Is Nothing Then
                ReDim ChartArray(PD(0).Numpoints, 3)
                For count = 0 To PD(0).Numpoints
                    ChartArray(count, 1) = "Dummy"  'chart wants 2 columns
                    ChartArray(count, 2) = Math.Round(PD(0).Timedata(count), 4)
                    ChartArray(count, 3) = Math.Round(PD(0).Velocitydata(count), 4)
                Next count
            Else
                ReDim ChartArray(0, 3)
                ChartArray(0, 1) = "Dummy"
                ChartArray(0, 2) = 0
                ChartArray(0, 3) = 0
            End If

            Profile.Plot.UniformAxis = False
            Profile.ChartData = VB6.CopyArray(ChartArray)
            Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdX).ValueScale.Auto = True
            Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdX).AxisTitle.Text = "Time (s)"
            Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).AxisTitle.Text = "Velocity (" & User.Velocity & ")"

            If UserSettings.Language = "French" Then
                PData = New PneumaticData
                Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdX).AxisTitle.Text = PData.LangRetrieve(332) & " (s)"                'Time
                Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).AxisTitle.Text = PData.LangRetrieve(386) & " " & User.Velocity
                Me.Text = PData.LangRetrieve(195)      'Motion Data
                PData = Nothing
            End If
        Catch ex As System.Exception
            report_error("MotionTest.MotionTest_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
End Class
