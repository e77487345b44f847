' Edits one motion segment of a profile in a dialog. On load it either fills the inputs from the
' first selected entry of MD (edit mode) or appends a new MD entry with defaults, then keeps a
' copy of that entry in temp. Each input's change handler writes straight into MD(Needed), so the
' entry follows the dialog as the user types, and Cancel puts the copy back. CalcProfile turns the
' entry's distance and its move time or speed cap into a velocity-over-time curve on the Profile
' chart and fills the total time, peak speed and acceleration read-outs. View and Done run the
' same input checks; Done also sets the signs for the chosen direction, closes the dialog and has
' AllAdvPrf rebuild and redraw its graph.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class AllBasPrf
	Inherits System.Windows.Forms.Form
    Private isloading As Boolean
    Private FastError As Boolean
    Dim ActualDistance As Single
    ''' <summary>
    ''' Copy of MD(Needed) taken at the end of loading; Cancel_Click writes it back so edits made
    ''' through the change handlers are undone.
    ''' </summary>
    Dim temp As MotionData
    ''' <summary>
    ''' Upper bound that MoveDistance_TextChanged clamps the typed distance to; set from the stroke,
    ''' or from the stroke and the last recorded distance point, depending on mode and direction.
    ''' </summary>
    Private MoveDistanceMaxValue As Single = 0
    Private MoveDistanceMinValue As Single = 0
    ''' <summary>
    ''' Chooses the motion to work on (an existing selected one in edit mode, or a new entry at the
    ''' end of MD), loads its values into the controls and sets the unit labels and pressure. The
    ''' global Loading flag stays True until the end so that handlers fired by these assignments do
    ''' not move focus.
    ''' </summary>
    Private Sub AllBasPrf_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        PressureAvail2.Hide()
        Try
            Loading = True
            isloading = True

            CenterForm(Me)

            TotalTime.Text = "0"
            MaxSpeed.Text = "0"
            MaxAccel.Text = "0"
            TimeFrame.Visible = False

            Console.WriteLine("Edit mode: " & EditMode.ToString)

            If EditMode Then
                Loads.Visible = False
                MoveDistanceMaxValue = CStr(PR.Stroke)
                ' Needed is left at the first motion whose SelSegs is set; every later read and
                ' write in this form goes through MD(Needed).
                For Needed = 0 To NumberMotions
                    If MD(Needed).SelSegs Then Exit For
                Next Needed
                If MD(Needed).ByTime Then
                    ByTime.Checked = True
                    TimeFrame.Visible = True
                    SpeedFrame.Visible = False
                    ' The radio arrays are indexed by Method, so checking item Method also raises
                    ' MethodTime_CheckedChanged, which stores the same Method back.
                    MethodTime.Item(MD(Needed).Method).Checked = True
                    MoveTime.Text = MD(Needed).TotalTime
                    AccDecTime.Text = MD(Needed).Limiter
                    If MD(Needed).ByTime Then
                        AccDecTime.Value = Math.Abs(MD(Needed).Limiter)
                    End If
                    ' Only the accel/decel method (2) uses the Limiter entry, so its box is
                    ' disabled for the other two.
                    If Not MD(Needed).Method = 2 Then
                        AccDecTime.Enabled = False
                    End If
                Else
                    TimeFrame.Visible = False
                    SpeedFrame.Visible = True
                    BySpeed.Checked = True
                    MethodSpeed.Item(MD(Needed).Method).Checked = True
                    ' Cap and Limiter may be stored negative for a reverse move (see Done_Click),
                    ' so the boxes show magnitudes only.
                    MaxVel.Text = Math.Abs(MD(Needed).Cap)
                    ConstantVel.Text = Math.Abs(MD(Needed).Limiter)
                    ConstantVel.Value = Math.Abs(MD(Needed).Limiter)
                    ConstantVel.Value = Math.Abs(MD(Needed).Limiter)


                    If Not MD(Needed).Method = 2 Then
                        ConstantVel.Enabled = False
                    End If
                End If

                ' Direction is not stored separately; it is read from the sign of Distance. A
                ' stored -3 shows as reverse with 3 in the box.
                If MD(Needed).Distance < 0 Then
                    Reverse.Value = 1
                    Reverse2.Checked = True
                    MoveDistance.Text = Math.Abs(MD(Needed).Distance)
                Else
                    Reverse.Value = 0
                    Forward2.Checked = True
                    MoveDistance.Text = MD(Needed).Distance
                End If

                Console.WriteLine("MD(Needed).Distance: " & MD(Needed).Distance.ToString)
                Console.WriteLine("MD(Needed).DistTraveled: " & MD(Needed).DistTraveled.ToString)


                ' The first motion starts from rest; any later one shows the final velocity of the
                ' motion before it.
                If Needed <= 0 Then
                    PrevVelocity.Text = "0 "
                Else
                    PrevVelocity.Text = VB6.Format(MD(Needed - 1).FinalVel, "0.0#")
                End If
                PressureAvail.Text = MD(Needed).Pressure

                Console.WriteLine("MD(Needed).Distance: " & MD(Needed).Distance.ToString)

                ' Draws the curve and fills the read-outs for the loaded values before the user
                ' changes anything.
                CalcProfile()
                Console.WriteLine("MD(Needed).Distance: " & MD(Needed).Distance.ToString)
                If MD(Needed).ByTime Then
                    ByTime.Checked = True
                Else
                    BySpeed.Checked = True
                End If
                If UserSettings.Units = "English" Then
                    PressureAvail.Text = MD(Needed).Pressure
                    MaxVel.MaxValue = 100
                Else
                    PressureAvail.Text = MD(Needed).Pressure
                    MaxVel.MaxValue = 2540
                End If
            Else
                ' When inserting, the whole stroke is available; when appending, only the stroke
                ' left after the last recorded distance point, e.g. stroke 10 with last point 4
                ' gives 6.
                If InsertMode Then
                    MoveDistanceMaxValue = CStr(PR.Stroke)
                    Distance.Text = VB6.Format(PR.Stroke, "0.000")
                Else
                    MoveDistanceMaxValue = CStr(PR.Stroke - PD(0).DistanceData(PD(0).NumPoints))
                    Distance.Text = VB6.Format(PR.Stroke - PD(0).DistanceData(PD(0).NumPoints), "0.000")
                End If

                ' Starts the chart with a single all-zero row so no earlier curve is shown.
                Dim rray(0, 3) As Single
                rray(0, 1) = 0.0
                rray(0, 2) = 0.0
                rray(0, 3) = 0.0
                Profile.Plot.UniformAxis = False
                Profile.ChartData = VB6.CopyArray(rray)


                ' Appends a new entry; ReDim Preserve keeps the existing motions and Needed points
                ' at the new last slot.
                NumberMotions = NumberMotions + 1
                Needed = NumberMotions   'Set Current Array Location for this Motion
                ConstantVel.Enabled = False

                ReDim Preserve MD(NumberMotions)
                MD(NumberMotions).NumberLoads = -1
                MD(NumberMotions).IsProfile = True
                MD(NumberMotions).Method = 1
                MD(NumberMotions).ByTime = False
                MD(NumberMotions).TotalTime = 1
                ' Needed is already set, so this write raises MoveTime_TextChanged, which replaces
                ' the TotalTime of 1 with 2.
                MoveTime.Text = 2
                If MD(NumberMotions).ByTime Then
                    ByTime.Checked = True
                Else
                    BySpeed.Checked = True
                End If
                If NumberMotions <= 0 Then
                    PrevVelocity.Text = "0 "
                Else
                    PrevVelocity.Text = VB6.Format(MD(NumberMotions - 1).FinalVel, "0.0#")
                End If

                Needed = NumberMotions
                ' Raises MoveDistance_TextChanged, which clamps to MoveDistanceMaxValue; with
                ' stroke 10 and 4 already used, the box ends up showing 6 and Distance is 6.
                MoveDistance.Text = PR.Stroke

                If (Not MD(Needed).Method = 2) Then
                    AccDecTime.Enabled = False
                End If
                Forward2.Checked = True
                ' Checking ByTime after BySpeed raises ByTime_CheckedChanged, which sets
                ' MD(Needed).ByTime to True, so a new motion opens in time mode with the triangle
                ' method (1) checked.
                ByTime.Checked = True
                If UserSettings.Units = "English" Then
                    PressureAvail.Text = 60
                    MaxVel.MaxValue = 100
                Else
                    PressureAvail.Text = 6
                    MaxVel.MaxValue = 2540
                End If
            End If

            Dim X As Short

            ' Each of the three length and velocity labels gets the user's unit text.
            For X = 0 To 2
                LengthUnit(X).Text = User.Length
                VelocityUnit(X).Text = User.Velocity
            Next X

            AccelUnit.Text = User.Accel
            PressureUnit.Text = User.Pressure

            ' An edited motion keeps the pressure it was stored with.
            If EditMode Then
            ElseIf UserSettings.Units = "English" Then
                MD(Needed).Pressure = 60
            Else
                MD(Needed).Pressure = 6
            End If

            ' Taken after all the handler writes above, so Cancel restores the entry as it stood
            ' when the dialog finished opening.
            temp = MD(Needed)
            Loading = False
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf AllBasPrf_Load")
            Console.WriteLine("Caught something: AllBasPrf AllBasPrf_Load")
            Console.WriteLine("ex: " & ex.ToString)
            Common.report_error("AllBasPrf.AllBasPrf_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
    Private Sub AccDecTime_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AccDecTime.Change
        Try
            ' Val reads the leading number and gives 0 when there is none. In time mode the
            ' Limiter is the acceleration time, which is also used for deceleration.
            MD(Needed).Limiter = Val(AccDecTime.Text)
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf AccDecTime_Change")
            Console.WriteLine("Caught something: AllBasPrf AccDecTime_Change")
            Common.report_error("AllBasPrf.AccDecTime_Change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub BySpeed_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BySpeed.CheckedChanged
        Try
            ' The handler fires on the radio that became checked and then branches on
            ' ByTime.Checked, so either radio of the pair leads to the same result. Option Strict
            ' Off allows the late-bound Checked read on eventSender.
            If eventSender.Checked Then
                If ByTime.Checked Then
                    TimeFrame.Visible = True
                    SpeedFrame.Visible = False
                    ' Grows MD if Needed points past its end, so the writes below do not fail.
                    If UBound(MD) < Needed Then ReDim Preserve MD(Needed)

                    MD(Needed).ByTime = True
                    MethodTime.Item(MD(Needed).Method).Checked = True
                    If Loading = False Then MoveTime.Focus()
                Else
                    TimeFrame.Visible = False
                    SpeedFrame.Visible = True
                    MD(Needed).ByTime = False
                    If Loading = False Then MaxVel.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf BySpeed_CheckedChanged")
            Console.WriteLine("Caught something: AllBasPrf BySpeed_CheckedChangeds")
            Common.report_error("AllBasPrf.BySpeed_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub ByTime_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ByTime.CheckedChanged
        Try
            ' Same logic as BySpeed_CheckedChanged; in speed mode it also re-checks the speed
            ' method radio to match the stored Method.
            If eventSender.Checked Then
                If ByTime.Checked Then
                    TimeFrame.Visible = True
                    SpeedFrame.Visible = False
                    If UBound(MD) < Needed Then ReDim Preserve MD(Needed)
                    MD(Needed).ByTime = True
                    MethodTime.Item(MD(Needed).Method).Checked = True
                    If Loading = False Then MoveTime.Focus()
                Else
                    TimeFrame.Visible = False
                    SpeedFrame.Visible = True
                    If Loading = False Then MaxVel.Focus()
                    MethodSpeed.Item(MD(Needed).Method).Checked = True
                    MD(Needed).ByTime = False
                End If
            End If
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf ByTime_CheckedChanged")
            Console.WriteLine("Caught something: AllBasPrf ByTime_CheckedChanged")
            Common.report_error("AllBasPrf.ByTime_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub MethodTime_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MethodTime.CheckedChanged
        Try
            If eventSender.Checked Then
                ' The radio's index in its array is the method number: 0 trapezoidal, 1 triangle,
                ' 2 accel/decel, as CalcProfile reads it.
                Dim Index As Short = MethodTime.GetIndex(eventSender)
                MD(Needed).Method = Index

                If Index = 2 Then
                    AccDecTime.Enabled = True
                    If Loading = False Then AccDecTime.Focus()
                Else
                    AccDecTime.Enabled = False
                End If
            End If
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf MethodTime_CheckedChanged")
            Console.WriteLine("Caught something: AllBasPrf MethodTime_CheckedChanged")
            Common.report_error("AllBasPrf.MethodTime_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Speed-mode counterpart of MethodTime_CheckedChanged; method 2 enables the constant-velocity
    ''' entry.
    ''' </summary>
    Private Sub MethodSpeed_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MethodSpeed.CheckedChanged
        Try
            If eventSender.Checked Then
                Dim Index As Short = MethodSpeed.GetIndex(eventSender)
                MD(Needed).Method = Index

                If Index = 2 Then
                    ConstantVel.Enabled = True
                    If Loading = False Then ConstantVel.Focus()
                Else
                    ConstantVel.Enabled = False
                End If
            End If
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf MethodSpeed_CheckedChanged")
            Console.WriteLine("Caught something: AllBasPrf MethodSpeed_CheckedChanged")
            Common.report_error("AllBasPrf.MethodSpeed_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Private Sub PressureAvail_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PressureAvail.TextChanged
        Try
            If Not IsHandleCreated Then Exit Sub ' a value the Designer gives while the form is built is not stored
            ' Caps pressure at 100; text that CSng cannot convert throws and goes to the outer
            ' handler.
            If CSng(PressureAvail.Text) > 100 Then
                PressureAvail.Text = "100"
            End If
            Try
                ' A failure to store is ignored here, so the box can keep text that is not in MD.
                MD(Needed).Pressure = PressureAvail.Text
            Catch ex As Exception

            End Try
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf PressureAvail_Change")
            Console.WriteLine("Caught something: AllBasPrf PressureAvail_Change")
            Console.WriteLine("Exception: " & ex.ToString)
            Common.report_error("AllBasPrf.PressureAvail_Change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub Reverse_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Reverse.Change
    End Sub

    ''' <summary>
    ''' Checks the inputs and, when all pass, recomputes the curve. Each failed check shows its own
    ''' message, so several can appear at once; AllAdvPrf's graph is redrawn in either case.
    ''' </summary>
    Private Sub View_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles View.Click
        Dim ErrorNum, FailedToInput As Short
        Dim FoundFault As Boolean = False

        Try
            ' With Option Strict Off these text-to-number comparisons are done on the converted
            ' numbers.
            If MoveDistance.Text = 0 Then
                ErrorNum = MsgBox(Common.FailedMessages(56))
                FoundFault = True
            ElseIf MD(Needed).ByTime = True Then
                If MoveTime.Text = 0 Then
                    ErrorNum = MsgBox(Common.FailedMessages(57))
                    FoundFault = True
                End If
                ' Acceleration and deceleration each take AccDecTime, so together they must be
                ' shorter than the move: move 2 with accel 1 gives 2 >= 2 and is rejected.
                If MethodTime.Item(2).Checked = True And (AccDecTime.Value = 0 Or (AccDecTime.Value * 2) >= MoveTime.Text) Then
                    ErrorNum = MsgBox(Common.FailedMessages(58))
                    FoundFault = True
                End If
            Else
                If MaxVel.Value = 0 Then
                    ErrorNum = MsgBox(Common.FailedMessages(59))
                    FoundFault = True
                End If
                ' In speed mode the constant-velocity entry is a distance, and it may not be 0 or
                ' equal the whole move.
                If MethodSpeed.Item(2).Checked = True And (ConstantVel.Value = 0 Or ConstantVel.Value = MoveDistance.Text) Then
                    ErrorNum = MsgBox(Common.FailedMessages(60))
                    FoundFault = True
                End If
            End If
            If PressureAvail.Text <= 0 Then
                ErrorNum = MsgBox(Common.FailedMessages(64))
                FoundFault = True
            End If

            If FoundFault = False Then
                CalcProfile()
            End If
            AllAdvPrf.DrawGraph()
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf View_Click")
            Console.WriteLine("Caught something: AllBasPrf View_Click")
            Common.report_error("AllBasPrf.View_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves without keeping changes. For a new motion the count goes back by one, and the
    ''' Cancelling flag is set for other code to read; the entry at Needed is restored from temp.
    ''' </summary>
    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
        Try
            If Not EditMode Then
                NumberMotions = NumberMotions - 1
                Cancelling = True
            End If
            MD(Needed) = temp
            Me.Close()
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf Cancel_Click")
            Console.WriteLine("Caught something: AllBasPrf Cancel_Click")
            Common.report_error("AllBasPrf.Cancel_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same checks as View_Click. When all pass, it records the new segment's position for
    ''' AllAdvPrf, gives Distance, Limiter and Cap the sign of the chosen direction, then closes and
    ''' has AllAdvPrf rebuild its velocities and graph.
    ''' </summary>
    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Dim ErrorNum, FailedToInput As Short
        Dim FoundFault As Boolean = False

        Try
            If MoveDistance.Text = 0 Then
                ErrorNum = MsgBox(Common.FailedMessages(56))
                FoundFault = True
            ElseIf MD(Needed).ByTime = True Then
                If MoveTime.Text = 0 Then
                    ErrorNum = MsgBox(Common.FailedMessages(57))
                    FoundFault = True
                End If
                If MethodTime.Item(2).Checked = True And (AccDecTime.Value = 0 Or (AccDecTime.Value * 2) >= MoveTime.Text) Then
                    ErrorNum = MsgBox(Common.FailedMessages(58))
                    FoundFault = True
                End If
            Else
                If MaxVel.Value = 0 Then
                    ErrorNum = MsgBox(Common.FailedMessages(59))
                    FoundFault = True
                End If
                If MethodSpeed.Item(2).Checked = True And (ConstantVel.Value = 0 Or ConstantVel.Value = MoveDistance.Text) Then
                    ErrorNum = MsgBox(Common.FailedMessages(60))
                    FoundFault = True
                End If
            End If
            If PressureAvail.Text <= 0 Then
                ErrorNum = MsgBox(Common.FailedMessages(64))
                FoundFault = True
            End If

            If FoundFault = False Then
                If EditMode = False Then
                    ' Only a new motion sets WhichSegment and UseExisting; in edit mode they keep
                    ' their earlier values.
                    WhichSegment = Needed

                    If UsePrevious.Checked = True Then
                        UseExisting = True
                    Else
                        UseExisting = False
                    End If
                End If
                Console.WriteLine("Done Click Reverse.Value: " & Reverse.Value.ToString)
                ' Reverse makes Distance negative, and in speed mode also Limiter and Cap, e.g. 5
                ' becomes -5; a time-mode Limiter is a duration and keeps its sign. Forward makes
                ' all of them positive.
                If Reverse2.Checked Then
                    MD(Needed).Distance = Math.Abs(MD(Needed).Distance) * -1
                    If Not MD(Needed).ByTime Then
                        MD(Needed).Limiter = Math.Abs(MD(Needed).Limiter) * -1
                        MD(Needed).Cap = Math.Abs(MD(Needed).Cap) * -1

                    End If
                Else
                    MD(Needed).Distance = Math.Abs(MD(Needed).Distance)
                    MD(Needed).Limiter = Math.Abs(MD(Needed).Limiter)
                    If Not MD(Needed).ByTime Then
                        MD(Needed).Cap = Math.Abs(MD(Needed).Cap)
                    End If
                End If

                ' Cleared so other code can tell a completed edit from a cancelled one.
                Cancelling = False
                Me.Close()
                ' These run after Close returns; a failed check leaves the dialog open and the
                ' profile as it was.
                AllAdvPrf.AddVel2()
                AllAdvPrf.DrawGraph()
            End If
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf Done_Click")
            Console.WriteLine("Caught something: AllBasPrf Done_Click")
            Common.report_error("AllBasPrf.Done_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' In speed mode the Limiter is the distance spent at constant velocity (Accgap in
    ''' CalcProfile); its maximum follows the move distance through MoveDistance_TextChanged.
    ''' </summary>
    Private Sub ConstantVel_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ConstantVel.Change
        Try
            MD(Needed).Limiter = Val(ConstantVel.Text)
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf ConstantVel_Change")
            Console.WriteLine("Caught something: AllBasPrf ConstantVel_Change")
            Common.report_error("AllBasPrf.ConstantVel_Change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Private Sub DwellTime_Change()
    End Sub

    Private Sub MaxVel_change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MaxVel.Change
        Dim MaxVelNum As Double

        Try
            MD(Needed).Cap = Val(MaxVel.Text)
            ' The cap is the limit set for the units in use (100 in/s, or 2540 mm/s). Writing the
            ' text raises this handler again with that limit, which passes.
            If Val(MaxVel.Text) > MaxVel.MaxValue Then
                MD(Needed).Cap = MaxVel.MaxValue
                MaxVel.Text = MaxVel.MaxValue.ToString
            End If
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf MaxVel_change")
            Console.WriteLine("Caught something: AllBasPrf MaxVel_change")
            Common.report_error("AllBasPrf.MaxVel_change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Works out the phase times, peak velocity and acceleration for MD(Needed), plots them as a
    ''' velocity-over-time curve and stores MaxAccel, TotalTime and FinalVel back into the entry.
    ''' The accel, constant and decel phase lengths are AccelTime, TAccel and TAccel2.
    ''' </summary>
    Private Sub CalcProfile()
        'All Units are in inches/sec

        Dim Accgap, Accel, AccelTime, Vel, DecTime, VelTime, MoveTotalTime, DecelTime, Dist, TAccel, TAccel2 As Single
        Dim Holder(13) As Single
        Dim Rnd1(5, 3) As Single
        Dim PrevVel As Single
        Dim ans As Single

        Try

            ' The first motion starts from 0; any other motion takes its own stored FinalVel as
            ' the curve's end value.
            If Needed = 0 Then
                PrevVel = 0
            Else
                PrevVel = MD(Needed).FinalVel
            End If
            Dist = MD(Needed).Distance

            ' Time mode: the move time is given and the velocity is derived. Triangle and
            ' trapezoidal are computed the same way, with a 0.01 s final step.
            If MD(Needed).ByTime Then
                MoveTotalTime = MD(Needed).TotalTime        'This is Move Time
                VelTime = Dist / MoveTotalTime              'Move Distance / Move Time = Velocity
                If MD(Needed).Method = 1 Then           'Triangle
                    TAccel = 0
                    AccelTime = MoveTotalTime - 0.01
                    TAccel2 = 0.01
                ElseIf MD(Needed).Method = 0 Then       'Trapezoidal
                    TAccel = 0
                    AccelTime = MoveTotalTime - 0.01
                    TAccel2 = 0.01
                ElseIf MD(Needed).Method = 2 Then       'Accel/Decel Section
                    AccelTime = MD(Needed).Limiter
                    TAccel2 = MD(Needed).Limiter
                    TAccel = MoveTotalTime - (2 * MD(Needed).Limiter)
                End If
                ' Example in time mode: Dist 4 with move time 2 on triangle gives AccelTime 1.99,
                ' Vel 8/1.99 ≈ 4.02 and Accel ≈ 2.02. On accel/decel with Limiter 0.5 it gives
                ' TAccel 1, Vel 4/1.5 ≈ 2.67 and Accel ≈ 5.33. Either way the three phases add back
                ' up to the move time.
                If MD(Needed).Method = 2 Then Vel = Dist / (MoveTotalTime - AccelTime) Else Vel = (2 * Dist) / AccelTime
                Accel = Vel / AccelTime
            Else
                ' Speed mode: the cap is the velocity. For a negative distance it is given the
                ' same sign, so the times computed below come out positive.
                Vel = MD(Needed).Cap
                If (MD(Needed).Distance < 0) AndAlso (Vel > 0) Then Vel = -Vel
                VelTime = Vel
                If MD(Needed).Method = 1 Then           'Triangle
                    ' Example: Dist 4 at Vel 2 gives MoveTotalTime 4, AccelTime 4, DecelTime 4 and
                    ' Accel 0.5 * 4 / 4 = 0.5.
                    MoveTotalTime = (2 * Dist) / Vel    'Cut these calcs in half
                    TAccel = 0
                    AccelTime = MoveTotalTime
                    TAccel2 = 0.01
                    DecelTime = Dist
                ElseIf MD(Needed).Method = 0 Then       'Trapezoidal
                    MoveTotalTime = (2 * Dist) / Vel
                    TAccel = 0
                    AccelTime = MoveTotalTime
                    TAccel2 = 0.01
                    DecelTime = Dist
                ElseIf MD(Needed).Method = 2 Then       'Accel/Decel Section
                    ' Example: Dist 5, Limiter 1, Vel 2 gives TAccel 1, DecelTime 2, AccelTime 2,
                    ' TAccel2 2 and Accel 0.5 * 4 / 2 = 1, so the phases total 5.
                    Accgap = MD(Needed).Limiter
                    TAccel = (2 * Accgap) / Vel
                    DecelTime = (Dist - Accgap) / 2
                    DecTime = DecelTime
                    AccelTime = (2 * DecelTime) / Vel
                    TAccel2 = AccelTime
                End If
                Accel = 0.5 * (Vel ^ 2) / DecelTime
            End If

            ' Rows 0 and 1 stay zero, so the curve starts at the origin. Column 2 holds the time,
            ' rounded to 3 places, and column 3 the velocity. The points are the end of
            ' acceleration, the end of the constant phase, the end of deceleration at PrevVel, and
            ' a final zero point.
            Rnd1(2, 2) = Math.Round(AccelTime, 3)
            Rnd1(2, 3) = Vel
            Rnd1(3, 2) = Math.Round(AccelTime + TAccel, 3)
            Rnd1(3, 3) = Vel
            Rnd1(4, 2) = Math.Round(AccelTime + TAccel + TAccel2, 3)
            Rnd1(4, 3) = PrevVel
            ' A positive dwell adds a zero-velocity stretch after the move; otherwise the last
            ' point falls at the same time as the one before it.
            If MD(Needed).DwellTime > 0 Then
                Rnd1(5, 2) = Math.Round(AccelTime + TAccel + TAccel2 + MD(Needed).DwellTime, 3)
                Rnd1(5, 3) = 0
            Else
                Rnd1(5, 2) = Math.Round(AccelTime + TAccel + TAccel2, 3)
                Rnd1(5, 3) = 0

            End If

            Profile.Plot.UniformAxis = False
            Profile.ChartData = VB6.CopyArray(Rnd1)
            TotalTime.Text = VB6.Format(AccelTime + TAccel + TAccel2 + MD(Needed).DwellTime, "####0.00")
            MaxSpeed.Text = VB6.Format(Vel, "###0.00")
            MaxAccel.Text = VB6.Format(Accel, "###0.00")
            MD(Needed).MaxAccel = Accel
            ' The stored total includes any dwell. In time mode it equals the move time plus
            ' dwell, because the 0.01 s taken from AccelTime comes back in TAccel2.
            MD(Needed).TotalTime = AccelTime + TAccel + TAccel2 + MD(Needed).DwellTime
            ' The final velocity is carried over from the previous motion, and is 0 for the first
            ' one.
            If Needed = 0 Then
                MD(Needed).FinalVel = 0
            Else
                MD(Needed).FinalVel = MD(Needed - 1).FinalVel
            End If
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf CalcProfile")
            Console.WriteLine("Caught something: AllBasPrf CalcProfile")
            Common.report_error("AllBasPrf.CalcProfile", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the hidden pressure box straight into the entry; text that does not parse stores 0.
    ''' </summary>
    Private Sub PressureAvail2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PressureAvail2.Change
        Try

            Single.TryParse(PressureAvail2.Text, MD(Needed).Pressure)
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf PressureAvail2_TextChanged")
            Common.report_error("AllBasPrf.PressureAvail2_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    Private Sub MoveDistance_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveDistance.TextChanged
        Try
            Dim val As Single
            ' Empty or non-numeric text becomes 0, and only the upper bound is enforced. The text
            ' is written back only then, so a decimal such as "2." can be typed; writing it back
            ' raises this handler once more, which finds nothing to change.
            Dim valid As Boolean = Single.TryParse(MoveDistance.Text, val)
            If val > MoveDistanceMaxValue Then
                val = MoveDistanceMaxValue
                valid = False
            End If

            If Not valid Then MoveDistance.Text = val

            ' Stores the number now shown, then gives it the sign of the selected direction, so
            ' e.g. 3 in reverse is stored as -3.
            MD(Needed).Distance = MoveDistance.Text
            ' Keeps the constant-velocity distance from exceeding the move distance.
            ConstantVel.MaxValue = MoveDistance.Text
            If Me.Reverse2.Checked = True Then
                MD(Needed).Distance = Math.Abs(MD(Needed).Distance) * -1
            End If
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf MoveDistance_TextChanged")
            Common.report_error("AllBasPrf.MoveDistance_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    Private Sub MoveTime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveTime.TextChanged
        Try
            ' A lone "." is left as typed so a decimal can be started. Text that does not parse is
            ' rewritten to 0; a number, "1." included, is left as typed.
            If Not MoveTime.Text = "." Then
                Dim val As Single
                Dim valid As Boolean = Single.TryParse(MoveTime.Text, val)

                ' Stores the move time and makes it the upper bound for the accel/decel time.
                MD(Needed).TotalTime = val
                AccDecTime.MaxValue = val
                If Not valid Then MoveTime.Text = val
            End If
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf MoveTime_TextChanged")
            Console.WriteLine("Caught something: AllBasPrf MoveTime_TextChanged")
            Common.report_error("AllBasPrf.MoveTime_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Val gives 0 for text without a leading number; the sign of the direction is then applied the
    ''' same way as in MoveDistance_TextChanged.
    ''' </summary>
    Private Sub MoveDistance_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Try

            MD(Needed).Distance = Val(MoveDistance.Text)
            ConstantVel.MaxValue = MoveDistance.Text
            If Me.Reverse2.Checked = True Then
                MD(Needed).Distance = Math.Abs(MD(Needed).Distance) * -1
            End If
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf MoveDistance_Change")
            Console.WriteLine("Caught something: AllBasPrf MoveDistance_Change")
            Common.report_error("AllBasPrf.MoveDistance_Change", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    Private Sub MoveTime_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim ErrorNum As Short
        Try

            Single.TryParse(MoveTime.Text, MoveTime.Text)
            MD(Needed).TotalTime = MoveTime.Text
            AccDecTime.MaxValue = MoveTime.Text
        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf MoveTime_Change")
            Console.WriteLine("Caught something: AllBasPrf MoveTime_Change")
            Common.report_error("AllBasPrf.MoveTime_Change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Private Sub Profile_ChartSelected(ByVal sender As System.Object, ByVal e As AxMSChart20Lib._DMSChartEvents_ChartSelectedEvent) Handles Profile.ChartSelected
        Try

        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf Profile_ChartSelected")
            Console.WriteLine("Caught something: AllBasPrf Profile_ChartSelected")
            Common.report_error("AllBasPrf.Profile_ChartSelected", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Checking Forward2 takes the check off Reverse2, which raises Reverse2_CheckedChanged; its
    ''' Else branches set up the forward direction.
    ''' </summary>
    Private Sub Forward2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Forward2.CheckedChanged

    End Sub

    ''' <summary>
    ''' Runs when Reverse2 gains or loses its check. It works out the largest distance for the new
    ''' direction, fills the box with it, and gives the stored Distance the matching sign.
    ''' </summary>
    Private Sub Reverse2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reverse2.CheckedChanged
        Try
            ' Clearing to 0 first means the later write of the maximum is a change of text even
            ' when it equals the old entry, so MoveDistance_TextChanged stores it.
            MoveDistance.Text = "0"
            If Reverse2.Checked Then
                Console.WriteLine("Reverse2.Checked = True")
                Reverse.Value = 1
            Else
                Console.WriteLine("Reverse2.Checked = False")
                Reverse.Value = 0
            End If
            Console.WriteLine("Reverse.Value: " & Reverse.Value.ToString)
            Console.WriteLine("InsertMode: " & InsertMode.ToString)
            Console.WriteLine("EditMode: " & EditMode.ToString)


            ' When inserting or editing, either direction may use the whole stroke. When
            ' appending, reverse is limited to the distance already reached, and forward to the
            ' stroke left: with stroke 10 and last point 4, reverse allows 4 and forward 6.
            If Reverse2.Checked = True Then
                If InsertMode = True Or EditMode = True Then
                    MoveDistanceMaxValue = CStr(PR.Stroke)
                    Distance.Text = VB6.Format(PR.Stroke, "0.000")
                    MoveDistance.Text = MoveDistanceMaxValue.ToString
                    Console.WriteLine("1 MoveDistanceMaxValue: " & MoveDistanceMaxValue.ToString)
                Else
                    MoveDistanceMaxValue = CStr(PD(0).DistanceData(PD(0).NumPoints))
                    Distance.Text = VB6.Format(PD(0).DistanceData(PD(0).NumPoints), "0.000")
                    MoveDistance.Text = MoveDistanceMaxValue.ToString
                    Console.WriteLine("2 MoveDistanceMaxValue: " & MoveDistanceMaxValue.ToString)
                End If
            Else
                If InsertMode = True Or EditMode = True Then
                    MoveDistanceMaxValue = CStr(PR.Stroke)
                    Distance.Text = VB6.Format(PR.Stroke, "0.000")
                    MoveDistance.Text = MoveDistanceMaxValue.ToString
                    Console.WriteLine("3 MoveDistanceMaxValue: " & MoveDistanceMaxValue.ToString)
                Else
                    MoveDistanceMaxValue = CStr(PR.Stroke - PD(0).DistanceData(PD(0).NumPoints))
                    Distance.Text = VB6.Format(PR.Stroke - PD(0).DistanceData(PD(0).NumPoints), "0.000")
                    MoveDistance.Text = MoveDistanceMaxValue.ToString
                    Console.WriteLine("4 MoveDistanceMaxValue: " & MoveDistanceMaxValue.ToString)
                End If
            End If

            ' Distance was stored by the text handler with the earlier direction setting, so the
            ' sign is set again here from Reverse2.
            If Reverse2.Checked = True Then
                MD(Needed).Distance = Math.Abs(MD(Needed).Distance) * -1
                Console.WriteLine("1 MD(Needed).Distance: " & MD(Needed).Distance.ToString)
            Else
                MD(Needed).Distance = Math.Abs(MD(Needed).Distance)
                Console.WriteLine("2 MD(Needed).Distance: " & MD(Needed).Distance.ToString)
            End If

            If Reverse2.Checked = True Then
                If InsertMode = True Or EditMode = True Then
                    MoveDistanceMaxValue = CStr(PR.Stroke)
                    Distance.Text = VB6.Format(PR.Stroke, "0.000")
                    MoveDistance.Text = MoveDistanceMaxValue.ToString
                    Console.WriteLine("5 MoveDistanceMaxValue: " & MoveDistanceMaxValue.ToString)
                Else
                    MoveDistanceMaxValue = CStr(PD(0).DistanceData(PD(0).NumPoints))
                    Distance.Text = VB6.Format(PD(0).DistanceData(PD(0).NumPoints), "0.000")
                    MoveDistance.Text = MoveDistanceMaxValue.ToString
                    Console.WriteLine("6 MoveDistanceMaxValue: " & MoveDistanceMaxValue.ToString)
                End If
            Else
                If InsertMode = True Or EditMode = True Then
                    MoveDistanceMaxValue = CStr(PR.Stroke)
                    Distance.Text = VB6.Format(PR.Stroke, "0.000")
                    MoveDistance.Text = MoveDistanceMaxValue.ToString
                    Console.WriteLine("7 MoveDistanceMaxValue: " & MoveDistanceMaxValue.ToString)
                Else
                    MoveDistanceMaxValue = CStr(PR.Stroke - PD(0).DistanceData(PD(0).NumPoints))
                    Distance.Text = VB6.Format(PR.Stroke - PD(0).DistanceData(PD(0).NumPoints), "0.000")
                    MoveDistance.Text = MoveDistanceMaxValue.ToString
                    Console.WriteLine("8 MoveDistanceMaxValue: " & MoveDistanceMaxValue.ToString)
                End If
            End If

            If Reverse2.Checked = True Then
                MD(Needed).Distance = Math.Abs(MD(Needed).Distance) * -1
                Console.WriteLine("3 MD(Needed).Distance: " & MD(Needed).Distance.ToString)
            Else
                MD(Needed).Distance = Math.Abs(MD(Needed).Distance)
                Console.WriteLine("4 MD(Needed).Distance: " & MD(Needed).Distance.ToString)
            End If

        Catch ex As Exception
            MsgBox("Caught something: AllBasPrf Reverse_Change")
            Console.WriteLine("Caught something: AllBasPrf Reverse_Change")
            Common.report_error("AllBasPrf.Reverse_Change", "Exception", "Exception: " & ex.ToString)

        End Try
    End Sub
End Class
