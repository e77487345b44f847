' Lets the user choose how the auxiliary carrier distance is set and whether a piston is included.
' Each choice is written straight into the shared PR settings as the controls change. Load copies
' PR's current values into the controls while Loading is raised, then lowers it. Radio handlers
' act only for the button that became checked, so each cleared-and-checked pair writes once.
' Closing needs no save step.
Option Strict Off
Option Explicit On
Friend Class PnAuCarrier
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Set only during PnAuCarrier_Load; read only by DefineDistance_CheckedChanged.
	''' </summary>
	Private Loading As Boolean 'Do no act on control changes when True
	
	
	Private Sub Distance_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Distance.Change
		Try 
			' Typing a distance implies a custom distance, so the matching radio button is
			' selected.
			DefineDistance.Checked = True
			' Val reads the leading number and ignores the rest, so "12.5 in" stores 12.5 and an
			' empty box stores 0.
			PR.AuxCarrierDist = Val(Distance.Text)
		Catch ex As Exception 
			report_error("PnAuCari.Distance_Change", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub btnCancel_Click()
		Try 
			Close()
		Catch ex As Exception 
			report_error("PnAuCari.btnCancel_Click", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub btnDone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDone.Click
		Try
			Close()
		Catch ex As Exception
			report_error("PnAuCari.btnDone_Click", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub DefineDistance_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DefineDistance.CheckedChanged
		Try
			If eventSender.Checked Then ' Ignore events from deselected button
				' Skips the write and the focus move when Load, not the user, checks the button.
				If Not Loading Then
					If DefineDistance.Checked Then
						PR.DefaultDistanceAux = False
						' Puts the caret in the box so the distance can be typed at once.
						Distance.Focus()
					Else
						PR.DefaultDistanceAux = True
					End If
				End If
			End If
		Catch ex As Exception
			report_error("PnAuCari.DefineDistance_CheckedChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	
	Private Sub PnAuCarrier_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			CenterForm(Me)
			' Raised before any control is set, so handlers fired by these assignments can tell
			' the change came from code.
			Loading = True
			
			'get length units
			If UserSettings.Units = "English" Then
				LengthUnit.Text = User.Length
			ElseIf UserSettings.Units = "Metric" Then 
				LengthUnit.Text = User.Length
			End If
			
			Distance.Text = PR.AuxCarrierDist
			
			If PR.DefaultDistanceAux Then
				UseDefault.Checked = True
			Else
				DefineDistance.Checked = True
			End If
			
			If PR.AuxPiston Then
				WithPiston.Checked = True
			Else
				WithoutPiston.Checked = True
			End If
			
			Loading = False
		Catch ex As Exception
			report_error("PnAuCari.PnAuCarrier_Load", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub UseDefault_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UseDefault.CheckedChanged
		Try
			' During Load this button is checked only when PR.DefaultDistanceAux is already True,
			' so writing it back changes nothing.
			If eventSender.Checked Then
				If UseDefault.Checked Then
					PR.DefaultDistanceAux = True
				Else
					PR.DefaultDistanceAux = False
				End If
			End If
		Catch ex As Exception
			report_error("PnAuCari.UseDefault_CheckedChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub WithoutPiston_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WithoutPiston.CheckedChanged
		Try
			' WithoutPiston maps to AuxPiston = False; only the newly checked button's handler
			' writes.
			If eventSender.Checked Then
				If WithoutPiston.Checked Then
					PR.AuxPiston = False
				Else
					PR.AuxPiston = True
				End If
			End If
		Catch ex As Exception
			report_error("PnAuCari.WithoutPiston_CheckedChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	
	Private Sub WithPiston_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WithPiston.CheckedChanged
		Try
			If eventSender.Checked Then
				If WithPiston.Checked Then
					PR.AuxPiston = True
				Else
					PR.AuxPiston = False
				End If
			End If
		Catch ex As Exception
			report_error("PnAuCari.WithPiston_CheckedChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Public Sub btnShowHelp()
		Try
		Catch ex As Exception
			report_error("PnAuCari.btnShowHelp", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
End Class
