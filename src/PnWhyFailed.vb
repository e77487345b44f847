' Dialog that explains a pass or fail result for SelectedSA. On load it centers itself and fills
' its labels with the reason messages, actual and spec values for three moments and two forces,
' and the load-factor verdict. Done closes it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class pnWhyFailed
	Inherits System.Windows.Forms.Form
    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try
            Me.Close()
        Catch excep As Exception
            ' Errors are logged through Common.report_error under this method's name, not
            ' rethrown.
            Common.report_error("pnWhyFailed.Done_Click", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub
    Private Sub pnWhyFailed_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Common.CenterForm(Me)
            LookingAt.Text = SelectedSA.ConfigString
            ' The nine messages appear one per line in this fixed order.
            Reasons.Text = SelectedSA.Moment(0) & vbCrLf & SelectedSA.Moment(1) & vbCrLf & SelectedSA.Moment(2) & vbCrLf & SelectedSA.Force(1) & vbCrLf & SelectedSA.Force(2) & vbCrLf & SelectedSA.StrokeLength & vbCrLf & SelectedSA.Pressure & vbCrLf & SelectedSA.AuxCarrierError & vbCrLf & SelectedSA.BetweenSafety
            ' Each value shows one decimal, so 12.345 becomes "12.3".
            MxAct.Text = VB6.Format(SelectedSA.MomentValues(0), "0.0")
            MxSpec.Text = VB6.Format(SelectedSA.ActuatorValues(0), "0.0")
            MyAct.Text = VB6.Format(SelectedSA.MomentValues(1), "0.0")
            MySpec.Text = VB6.Format(SelectedSA.ActuatorValues(1), "0.0")
            MzAct.Text = VB6.Format(SelectedSA.MomentValues(2), "0.0")
            MzSpec.Text = VB6.Format(SelectedSA.ActuatorValues(2), "0.0")
            ' Force indices start at 1, while the spec values continue in ActuatorValues at
            ' indices 3 and 4.
            FyAct.Text = VB6.Format(SelectedSA.ForceValues(1), "0.0")
            FySpec.Text = VB6.Format(SelectedSA.ActuatorValues(3), "0.0")
            FzAct.Text = VB6.Format(SelectedSA.ForceValues(2), "0.0")
            FzSpec.Text = VB6.Format(SelectedSA.ActuatorValues(4), "0.0")
            ' The check is a case-sensitive search for "Failed". Any other message, including an
            ' empty one, shows Passed with "<=".
            If InStr(SelectedSA.LoadFactorMessage, "Failed") > 0 Then
                Didit.Text = "Failed"
                sign.Text = ">"
            Else
                Didit.Text = "Passed"
                sign.Text = "<="
            End If
            Factor.Text = VB6.Format(SelectedSA.LoadFactor, "0.0")
        Catch excep As Exception
            Common.report_error("pnWhyFailed.pnWhyFailed_Load", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub
End Class
