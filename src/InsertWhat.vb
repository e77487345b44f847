Option Strict Off
Option Explicit On
''' <summary>
''' Pop-up that records which kind of step to insert: Profile, Segment or Dwell.
''' </summary>
Friend Class InsertWhat
	Inherits System.Windows.Forms.Form
	
	Private Sub Choose_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Choose_Renamed.Click
        Try


            ' The index comes from SetIndex in the designer: 0 is Profile, 1 is Segment, 2 is
            ' Dwell.
            Dim Index As Short = Choose_Renamed.GetIndex(eventSender)

            ' The choice outlives this form only through EditWhichLoad.
            EditWhichLoad = Index

            Me.Close() 'Pop up menu closes.

        Catch ex As Exception
            report_error("InsertWhat.Choose_Renamed_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
	
	
    Private Sub InsertWhat_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try

            CenterForm(Me)

            'If the language has been changed to the secondary language, this code sets the field values to the appropriate secondary language values
            If UserSettings.Language = "French" Then
                PData = New PneumaticData
                ' Segment is relabelled too, although its button starts hidden.
                Me.Choose_Renamed(0).Text = PData.LangRetrieve(258)
                Me.Choose_Renamed(1).Text = PData.LangRetrieve(295)
                Me.Choose_Renamed(2).Text = PData.LangRetrieve(118)
                Me.Insertlbl.Text = PData.LangRetrieve(418)
                PData = Nothing 'Done with LangXref object and construct
            End If


        Catch ex As Exception
            report_error("InsertWhat.InsertWhat_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

End Class
