Option Strict Off
Option Explicit On
''' <summary>
''' Dialog that adds, inserts or edits one dwell, MD(Needed): a non-profile motion that stands still
''' for DwellTime seconds. LoadProfile draws it as a flat line at zero speed and the sizing counts
''' only its time. A new dwell is appended at NumberMotions; btnInsertMotion moves it into place.
''' </summary>
Friend Class AllDwell
    Inherits System.Windows.Forms.Form

    Private Sub AllDwell_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            CenterForm(Me)
            ' Loads are chosen only for a new dwell; an edited one keeps its own.
            Loads.Visible = Not EditMode

            If EditMode Then
                ' As in AllBasPrf, the first entry with SelSegs set is edited.
                For Needed = 0 To NumberMotions
                    If MD(Needed).SelSegs Then Exit For
                Next Needed
                DwellTime.Text = CStr(MD(Needed).DwellTime)
            Else
                ' The slot may still hold a motion left by a cancelled add, so it is cleared.
                NumberMotions = NumberMotions + 1
                Needed = NumberMotions
                ReDim Preserve MD(NumberMotions)
                MD(Needed) = New MotionData
                MD(Needed).NumberLoads = -1
                MD(Needed).IsProfile = False
                ' A dwell keeps the supply pressure of the motion before it.
                If Needed > 0 Then
                    MD(Needed).Pressure = MD(Needed - 1).Pressure
                ElseIf UserSettings.Units = "English" Then
                    MD(Needed).Pressure = 60
                Else
                    MD(Needed).Pressure = 6
                End If
                DwellTime.Text = "0"
            End If
        Catch ex As Exception
            Common.report_error("AllDwell.AllDwell_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try
            Dim Dwell As Single
            ' Text that does not parse gives 0, which is refused like a typed 0.
            Single.TryParse(DwellTime.Text, Dwell)
            If Dwell <= 0 Then
                MsgBox(Common.FailedMessages(35))
                DwellTime.Focus()
                Exit Sub
            End If

            ' The dwell starts and ends at rest, so it moves nothing and needs no acceleration.
            MD(Needed).DwellTime = Dwell
            MD(Needed).TotalTime = Dwell
            MD(Needed).FinalVel = 0
            MD(Needed).MaxAccel = 0
            MD(Needed).DistTraveled = 0
            MD(Needed).IsProfile = False

            If Not EditMode Then
                ' WhichSegment and UseExisting are set only for a new dwell, as in AllBasPrf.
                WhichSegment = Needed
                UseExisting = UsePrevious.Checked
            End If
            Cancelling = False
            Me.Close()
        Catch ex As Exception
            Common.report_error("AllDwell.Done_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
        Try
            ' Nothing is written before Done, so only a new dwell has anything to take back.
            If Not EditMode Then
                NumberMotions = NumberMotions - 1
                Cancelling = True
            End If
            Me.Close()
        Catch ex As Exception
            Common.report_error("AllDwell.Cancel_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
End Class
