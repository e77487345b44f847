Option Strict Off
Option Explicit On
''' <summary>
''' About dialog. The version is set in code at load, and the title and link text switch to French
''' when that language is set.
''' </summary>
Friend Class ElAbout
	Inherits System.Windows.Forms.Form
	
    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try

            Me.Close()

        Catch ex As Exception
            report_error("ElAbout.Done_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
	
    Private Sub ElAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try


            ' The designer text is a placeholder, so the version shown always comes from this
            ' line.
            Vers.Text = "Vers. 4.0.1"


            'If the language has been changed to the secondary language, this code sets the field values to the appropriate secondary language values
            If UserSettings.Language = "French" Then
                PData = New PneumaticData
                Me.Text = PData.LangRetrieve(522)
                ToProduct.Text = PData.LangRetrieve(521)
                PData = Nothing 'Done with LangXref object and construct
            End If

        Catch ex As Exception
            report_error("ElAbout.ElAbout_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

End Class
