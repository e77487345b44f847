' Lets the user choose English or Metric units before the pneumatic actuator screens. Loading
' resets the actuator record, checks the radio button that matches the saved units, and copies the
' current record and motion data into backups. Next resets the record again, applies the chosen
' units, closes this form and opens PneumLoadOrient.
Option Strict Off
Option Explicit On

Friend Class PASelect
	Inherits System.Windows.Forms.Form

    Private Sub ChooseEnglish_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChooseEnglish.CheckedChanged

        Try
            If Not IsHandleCreated Then Exit Sub ' a value the Designer gives while the form is built is not stored
            If CBool(eventSender.Checked) Then
                UserSettings.Units = "English"
            End If
        Catch ex As Exception
            report_error("PASelect.ChooseEnglish_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try


	End Sub

    Private Sub ChooseMetric_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChooseMetric.CheckedChanged

        Try
            ' Any check stores "Metric", including one set by the Load handler.
            If CBool(eventSender.Checked) Then
                UserSettings.Units = "Metric"
            End If
        Catch ex As Exception
            report_error("PASelect.ChooseMetric_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub


    Sub btnNext_Click()

        Try
            'initializes all values this sub changes to start values
            PneumBandandLS.InitializeRecord()


            ' Runs after the reset, so the units apply to the fresh record.
            DefineUnits()
            Me.Close()

            ' Showing the next form after Close still works because this method keeps running
            ' after the close.
            PneumLoadOrient.Show()

            FromWhat = 0

        Catch ex As Exception
            report_error("PASelect.btnNext_Click", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    Private Sub PASelect_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            helpProvider1 = New System.Windows.Forms.HelpProvider
            helpProvider1.SetShowHelp(Me, True)
            helpProvider1.HelpNamespace = "pneums.chm"
            'sets default parameters for pneumatic actuator
            PneumBandandLS.InitializeRecord()


            CenterForm(Me)

            PneumStruct.PR.CurrentScreen = 0
            PneumStruct.PR.FurthestScreen = 0

            ' Any stored value other than "English", such as an empty one, checks Metric. The
            ' checkbox handler then writes "Metric" back to UserSettings.Units.
            If UserSettings.Units = "English" Then
                ChooseEnglish.Checked = True
            Else
                ChooseMetric.Checked = True
            End If


            ' The backup is taken after both screen counters are set to 0, so it holds them at 0.
            PneumStruct.BPR = PneumStruct.PR.Copy()

            If NumberMotions >= 0 Then ReDim BMD(NumberMotions)
            ' BMD and BNumberMotions together hold the motion list as it was when the form opened.
            BMD = CType(Microsoft.VisualBasic.Compatibility.VB6.CopyArray(MD), MotionData())

            BNumberMotions = NumberMotions


            PnMDIForm.UpdateMenus()

        Catch ex As Exception
            report_error("PASelect.PASelect_Load", "Exception", "Exception: " & ex.ToString)
        End Try


	End Sub

    ''' <summary>
    ''' Lets other code close this form, passing any error to report_error.
    ''' </summary>
    Sub RemoteUnload()
        Try
            Me.Close()
        Catch ex As Exception
            report_error("PASelect.RemoteUnload", "Exception", "Exception: " & ex.ToString)
        End Try


	End Sub
End Class
