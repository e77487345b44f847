' A dialog that shows and edits PR.GoingUp through the WhereGoing radio-button array: loading
' checks the button whose index equals the current value, and checking a button stores its index
' back.
Option Strict Off
Option Explicit On

Friend Class AllWhichisup
	Inherits System.Windows.Forms.Form


	
	Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
		Try
			
			'Close the form
			Me.Close()
			
		Catch ex As Exception
			
			report_error("AllWhichisup.Done_Click", "Exception", "Exception: " & ex.ToString)
			
		End Try
	End Sub

	Private Sub AllWhichisup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			
			'Center the form on the screen
			CenterForm(Me)
			
			'Get current value of PR.GoingUp
			WhereGoing.Item(PR.GoingUp).Checked = True
			
		Catch ex As Exception
			
			report_error("AllWhichisup.AllWhichisup_Load", "Exception", "Exception: " & ex.ToString)
			
		End Try
	End Sub

	Private Sub WhereGoing_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WhereGoing.CheckedChanged
		Try
			
			' CheckedChanged fires both for the button losing its check and for the one gaining
			' it, so only the newly checked sender is handled; reading Checked here is late-bound
			' under Option Strict Off.
			If eventSender.Checked Then
				
				Dim Index As Short = WhereGoing.GetIndex(eventSender)
				
				If WhereGoing(Index).Checked Then PR.GoingUp = Index
				
			End If
		Catch ex As Exception
			
			report_error("AllWhichisup.WhereGoing_CheckedChanged", "Exception", "Exception: " & ex.ToString)
			
		End Try
	End Sub
End Class
