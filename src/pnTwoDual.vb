' A dialog that edits the dual 180 distance settings held on the shared PR object. The load
' handler copies PR into the unit label, distance box and radio buttons. The change handlers write
' each edit straight back to PR. The Loading flag keeps the distance handler from writing while
' the load handler fills the box. Done only closes the form, since edits are already stored.
Option Strict Off
Option Explicit On
Friend Class pnTwoDual
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' True only while pnTwoDual_Load fills the controls, so Distance_Change skips writing back to
	''' PR.
	''' </summary>
	Private Loading As Boolean
	Private Sub btnCancel_Click()
		Try
			
			Me.Close()
			
		Catch excep As Exception
			report_error("PnTwoDual.btnCancel_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub btnDone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDone.Click
		Try
			
			Me.Close()
			
		Catch excep As Exception
			report_error("PnTwoDual.btnDone_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub DefineDistance_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DefineDistance.CheckedChanged
		Try
			' Checked is read late-bound, which Option Strict Off allows; only the button becoming
			' checked updates the flag.
			If eventSender.Checked Then
				If DefineDistance.Checked Then
					PR.DefaultDistanceDual180 = False
				Else
					PR.DefaultDistanceDual180 = True
				End If
			End If
		Catch excep As Exception
			report_error("PnTwoDual.DefineDistance_CheckedChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub Distance_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Distance.Change
		Try
			If Not Loading Then
				' Val reads the leading number, so "12.5 ft" stores 12.5 and text with no number
				' stores 0.
				PR.Dual180Distance = Val(Distance.Text)
				' Typing a distance also resyncs the default flag with the selected radio button.
				If DefineDistance.Checked Then
					PR.DefaultDistanceDual180 = False
					Distance.Focus()
				Else
					PR.DefaultDistanceDual180 = True
				End If
			End If
		Catch excep As Exception
			report_error("PnTwoDual.Distance_Change", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	'UPGRADE_WARNING: Event pnTwoDual.Load may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub pnTwoDual_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			CenterForm(Me)
			Loading = True
			' Both branches set the same text; any other Units value leaves the label as it was.
			If UserSettings.Units = "English" Then
				LengthUnit.Text = User.Length
			ElseIf UserSettings.Units = "Metric" Then 
				LengthUnit.Text = User.Length
			End If
			
			Distance.Text = CStr(PR.Dual180Distance)
			
			' Checking a button here raises its CheckedChanged handler, which writes the same
			' value back to PR.
			If PR.DefaultDistanceDual180 Then
				UseDefault.Checked = True
			Else
				DefineDistance.Checked = True
			End If
			
			Loading = False
		Catch excep As Exception
			report_error("PnTwoDual.pnTwoDual_Load", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub UseDefault_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UseDefault.CheckedChanged
		Try
			If eventSender.Checked Then
				If UseDefault.Checked Then
					PR.DefaultDistanceDual180 = True
				Else
					PR.DefaultDistanceDual180 = False
				End If
			End If
		Catch excep As Exception
			report_error("PnTwoDual.UseDefault_CheckedChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
End Class
