' Shows the sizing options dialog. On load it translates its captions when the language setting is
' French, then copies the stored FirstSoMany and FailedOnes settings into its controls. After
' that, each control change writes its value straight back to UserSettings, so closing with Done
' needs no separate save step. Every handler reports exceptions through Common.report_error
' instead of raising them.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class SizingOptions
	Inherits System.Windows.Forms.Form
	
	Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click

        Try
            Me.Close()

        Catch ex As Exception
            Common.report_error("SizingOptions.Done_Click", "Exception", "Exception: " & ex.ToString)
        End Try
	End Sub
	
	Private Sub FirstSoMany_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FirstSoMany.Change
		
		Try
			' CShort narrows the control value; a value outside the Short range throws, is
			' reported below, and leaves the setting unchanged.
			UserSettings.FirstSoMany = CShort(FirstSoMany.Value)
		Catch ex As Exception
			Common.report_error("SizingOptions.FirstSoMany_Change", "Exception", "Exception: " & ex.ToString)
		End Try
		
	End Sub
	
	''' <summary>
	''' Hooked by AddHandler in New. The choice is stored on each click, as FirstSoMany is.
	''' </summary>
	Private Sub DisplayFailed_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Try
			UserSettings.FailedOnes = CShort(DisplayFailed.Value)
		Catch ex As Exception
			Common.report_error("SizingOptions.DisplayFailed_ClickEvent", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub SizingOptions_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Try
            
            'if language is french, transate the form controls
            If UserSettings.Language = "French" Then
                ' A PneumaticData instance is created only for these caption lookups and released
                ' as soon as they are set.
                PData = New PneumaticData
                Displaylbl.Text = PData.LangRetrieve(400)       'Display the first
                Done.Text = PData.LangRetrieve(113)             'Done
                Matchlbl.Text = PData.LangRetrieve(401)         'Matching Actuators
                DisplayFailed.Text = PData.LangRetrieve(402)    'Display OFF scale actuators
                Me.Text = PData.LangRetrieve(403)               'Sorting Options
                PData = Nothing
            End If

            ' With Option Strict Off, the string from CStr is implicitly converted when assigned
            ' to Value.
            FirstSoMany.Value = CStr(UserSettings.FirstSoMany)
			DisplayFailed.Value = UserSettings.FailedOnes
			
		Catch ex As Exception
			
			Common.report_error("SizingOptions.SizingOptions_Load", "Exception", "Exception: " & ex.ToString)
			
		End Try
		
	End Sub
End Class
