' Edits one load record, MD(WhichSegment).LFD(EditWhichLoad): its centre of gravity, actual load,
' percent share, description and support flags. The Load handler either fills the controls from an
' existing record or appends a new one. Each control's change handler then writes straight back
' into that same record, so there is no separate save step and Done only closes the form.
' WhichSegment and EditWhichLoad are shared state that must be set before the form opens, because
' every handler indexes the record through them.
Imports VB = Microsoft.VisualBasic
Partial Friend Class AllHUpL
	Inherits System.Windows.Forms.Form
    Dim IsitForce As Boolean

    ''' <summary>
    ''' Swallows the double-quote keystroke (ASCII 34): the key becomes Chr(0) and is marked
    ''' Handled. Every other key passes through unchanged.
    ''' </summary>
    Private Sub AllHUpL_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
		Try
			Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
			If KeyAscii = 34 Then
				KeyAscii = 0
			End If
			eventArgs.KeyChar = Chr(KeyAscii)
			If KeyAscii = 0 Then
				eventArgs.Handled = True
			End If
		Catch excep As Exception
			report_error("Allhori.AllHUpL_KeyPress", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
    ''' <summary>
    ''' Writes the description back on every keystroke, so the record always matches the box. This
    ''' also fires when Load fills the box.
    ''' </summary>
    Private Sub BrDescription_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BrDescription.TextChanged

        Try
            MD(WhichSegment).LFD(EditWhichLoad).Description = BrDescription.Text
        Catch excep As Exception
            report_error("Allhori.AllHUpL_KeyPress", "Exception", "Exception: " & excep.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Val reads only the leading numeric part of the text, so "12abc" stores 12 and "abc" stores
    ''' 0.
    ''' </summary>
    Private Sub CGX_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Try
            MD(WhichSegment).LFD(EditWhichLoad).COG(0) = CSng(Val(CGX.Text))
        Catch excep As Exception
            report_error("Allhori.AllHUpL_KeyPress", "Exception", "Exception: " & excep.ToString)
        End Try

	End Sub
    Private Sub CGY_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Try
            MD(WhichSegment).LFD(EditWhichLoad).COG(1) = CSng(Val(CGY.Text))
        Catch excep As Exception
            report_error("Allhori.AllHUpL_KeyPress", "Exception", "Exception: " & excep.ToString)
        End Try

    End Sub
	Private Sub CGZ_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Try
            MD(WhichSegment).LFD(EditWhichLoad).COG(2) = CSng(Val(CGZ.Text))
        Catch excep As Exception
            report_error("Allhori.AllHUpL_KeyPress", "Exception", "Exception: " & excep.ToString)
        End Try

    End Sub

    Private Sub Deflection_Change()
        Try
            Dim DefVal As New Object
            PR.Deflection = CSng(Val(DefVal.Text))
        Catch excep As Exception
            report_error("Allhori.Deflection_Change", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Only closes the form. Every edit has already been written to the record by the change
    ''' handlers.
    ''' </summary>
    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try
            Me.Close()
        Catch excep As Exception
            report_error("Allhori.Done_Click", "Exception", "Exception: " & excep.ToString)
        End Try

	End Sub

    Private Sub AllHUpL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

		Try
			Call CenterForm(Me)
            ' Replaces captions with text looked up by id. PData is created just for this and
            ' released afterwards.
            If UserSettings.Language = "French" Then       ' Changing to French
                PData = New PneumaticData
                DefineLoadActLbl.Text = PData.LangRetrieve(99) 'DefLoad
                DescrLabel.Text = PData.LangRetrieve(76) 'BrDescr
                Done.Text = PData.LangRetrieve(113) 'Done
                GuidesMoments.Text = PData.LangRetrieve(151)
                frameCG.Text = PData.LangRetrieve(97)
                ArrowMessage.Text = PData.LangRetrieve(60)
                Prevent(0).Text = PData.LangRetrieve(252)
                Prevent(1).Text = PData.LangRetrieve(253)
                Prevent(2).Text = PData.LangRetrieve(254)
                Me.Text = PData.LangRetrieve(179) 'Hor. Mount
                PercentMessage.Text = PData.LangRetrieve(3)
                Loadlbl.Text = PData.LangRetrieve(134) 'Ent. Load
                GuidesRod.Text = PData.LangRetrieve(150)
                PData = Nothing
            End If
            ' FromWhat picks the layout. A value of 1 shows GSAHL and hides the image and percent
            ' controls, 0 shows the image, and any other value leaves the designer's visibility.
            If FromWhat = 1 Then
                GSAHL.Visible = True
                ImageW.Visible = False
                PercentLoad.Visible = False
                PercentMessage.Visible = False
            ElseIf FromWhat = 0 Then
                GSAHL.Visible = False
                ImageW.Visible = True
            End If
            For i = 0 To 2
                LengthUnit(i).Text = User.Length
            Next i
            WeightUnit.Text = User.Load

            ' An index at or below NumberLoads means an existing record. Setting each box's text
            ' here fires its TextChanged handler, which parses the value back into the same field.
            If EditWhichLoad <= MD(WhichSegment).NumberLoads Then
                With MD(WhichSegment).LFD(EditWhichLoad)
                    CGX.Text = CStr(.COG(0))
                    CGY.Text = CStr(.COG(1))
                    CGZ.Text = CStr(.COG(2))
                    Load_Renamed.Text = CStr(.ActLoad)
                    ' Opening an existing load keeps its stored share. The box filled below then
                    ' shows that stored value.
                End With
            Else
                ' Appends a new record. For example, with NumberLoads = 2 and EditWhichLoad = 3,
                ' NumberLoads becomes 3 and LFD is grown to upper bound 3, keeping entries 0 to 2.
                MD(WhichSegment).NumberLoads = EditWhichLoad
                ReDim Preserve MD(WhichSegment).LFD(EditWhichLoad)
                MD(WhichSegment).LFD(EditWhichLoad).Initialize()
                MD(WhichSegment).LFD(EditWhichLoad).IsLoad = True
                ' A new load starts with its full 100 percent share. Clearing Load_Renamed next
                ' makes TryParse fail in its handler, so ActLoad becomes 0.
                MD(WhichSegment).LFD(EditWhichLoad).PercentLoad = 100.0!
                CGX.Text = CStr(0)
                CGY.Text = CStr(0)
                CGZ.Text = CStr(0)
                Load_Renamed.Text = ""
                PercentLoad.Text = CStr(100)

            End If
            BrDescription.Text = MD(WhichSegment).LFD(EditWhichLoad).Description
            ' Only one of the two guide checkboxes stays visible: GuidesRod when FromWhat is
            ' nonzero, GuidesMoments when it is 0.
            If FromWhat = 0 Then GuidesRod.Visible = False Else GuidesMoments.Visible = False
            ' Each assignment fires Prevent_CheckStateChanged, which writes the same state back to
            ' Supported.
            Prevent(0).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(0)
            Prevent(1).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(1)
            Prevent(2).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(2)
            ' GuidesRod and Prevent(0) both map to Supported(0). Toggling either one overwrites
            ' the value set by the other.
            GuidesRod.CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(0)


            PercentLoad.Text = CStr(MD(WhichSegment).LFD(EditWhichLoad).PercentLoad)
        Catch excep As Exception
            report_error("Allhori.AllHUpL_Load", "Exception", "Exception: " & excep.ToString)
        End Try


	End Sub
    Private Sub Load_Renamed_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Try
            MD(WhichSegment).LFD(EditWhichLoad).ActLoad = CSng(Val(Load_Renamed.Text))
        Catch excep As Exception
            report_error("Allhori.Load_Renamed_Change", "Exception", "Exception: " & excep.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Stores the CheckState enum as a Short: 0 for unchecked, 1 for checked, 2 for indeterminate.
    ''' </summary>
    Private Sub GuidesRod_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GuidesRod.CheckStateChanged
        Try
            MD(WhichSegment).LFD(EditWhichLoad).Supported(0) = CShort(GuidesRod.CheckState)
        Catch excep As Exception
            report_error("Allhori.GuidesRod_CheckStateChanged", "Exception", "Exception: " & excep.ToString)
        End Try

    End Sub
    Private Sub Prevent_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Prevent.CheckStateChanged
        Try
            ' The control array's index of the clicked box selects the matching Supported slot, 0
            ' to 2.
            Dim Index As Short = Prevent.GetIndex(eventSender)
            MD(WhichSegment).LFD(EditWhichLoad).Supported(Index) = CShort(Prevent(Index).CheckState)
        Catch excep As Exception
            report_error("Allhori.Prevent_CheckStateChanged", "Exception", "Exception: " & excep.ToString)
        End Try

    End Sub
	Private Sub PercentLoad_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Try
        Catch excep As Exception
            report_error("Allhori.PercentLoad_Change", "Exception", "Exception: " & excep.ToString)
        End Try

    End Sub
    Private Sub CGX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGX.TextChanged
        Try
            ' The return value is ignored. Text that does not parse, such as an empty box or
            ' "1,5x", leaves 0 in the field.
            Call Single.TryParse(CGX.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(0))
        Catch excep As Exception
        report_error("Allhori.CGX_TextChanged", "Exception", "Exception: " & excep.ToString)

        End Try
    End Sub

    Private Sub CGY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGY.TextChanged
        Try
            Call Single.TryParse(CGY.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(1))
        Catch excep As Exception
            report_error("Allhori.CGY_TextChanged", "Exception", "Exception: " & excep.ToString)

        End Try
    End Sub

    Private Sub CGZ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGZ.TextChanged
        Try
            Call Single.TryParse(CGZ.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(2))
        Catch excep As Exception
            report_error("Allhori.CGZ_TextChanged", "Exception", "Exception: " & excep.ToString)

        End Try
    End Sub

    Private Sub Load_Renamed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load_Renamed.TextChanged
        Try
            ' Same parse as for COG, so clearing the load box sets ActLoad to 0.
            Call Single.TryParse(Load_Renamed.Text, MD(WhichSegment).LFD(EditWhichLoad).ActLoad)
        Catch excep As Exception
            report_error("Allhori.Load_Renamed_TextChanged", "Exception", "Exception: " & excep.ToString)

        End Try

    End Sub

    Private Sub PercentLoad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PercentLoad.TextChanged
        Try
            ' Val and TryParse read text differently. With "150", Val gives 150, so the message
            ' shows and the box becomes "100". That assignment re-enters this handler, which then
            ' stores 100. With "50%", Val gives 50, which passes the check, but TryParse rejects
            ' the percent sign and stores 0.
            If Val(PercentLoad.Text) > 100 Then
                MsgBox("Percent Load can not be greater than 100%")
                PercentLoad.Text = 100
            End If
            ' This runs after any clamp, so the stored share never exceeds 100 when the text
            ' parses.
            Call Single.TryParse(PercentLoad.Text, MD(WhichSegment).LFD(EditWhichLoad).PercentLoad)
        Catch excep As Exception
            report_error("Allhori.PercentLoad_TextChanged", "Exception", "Exception: " & excep.ToString)

        End Try

    End Sub
End Class
