' Form for editing one load entry, MD(WhichSegment).LFD(EditWhichLoad), chosen by the shared
' globals WhichSegment and EditWhichLoad. Those globals must be set before the form loads, because
' every handler indexes by them. The Load handler fills the controls from the entry, or first
' appends and initialises a new entry when the index is past NumberLoads. After that, each
' TextChanged or CheckStateChanged handler writes its control straight back into the entry as the
' user edits, so there is no separate save step. Done only closes the form.
Option Strict Off
Option Explicit On
Friend Class AllSideL
	Inherits System.Windows.Forms.Form
	Private IsitForce As Boolean
	Private Sub AllSideL_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
		Try
			' Any typed double-quote (ASCII 34) is turned into Chr(0) and marked handled, so that
			' character never reaches the form.
			Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
			If KeyAscii = 34 Then
				KeyAscii = 0
			End If
			eventArgs.KeyChar = Chr(KeyAscii)
			If KeyAscii = 0 Then
				eventArgs.Handled = True
			End If
		Catch excep As Exception
			report_error("AllSideL.AllSideL_KeyPress", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub

    Private Sub BrDescription_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BrDescription.TextChanged
        Try
            ' The description is stored on every keystroke, so the entry always matches the box.
            MD(WhichSegment).LFD(EditWhichLoad).Description = BrDescription.Text
        Catch excep As Exception
            report_error("AllSideL.BrDescription_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub CGX_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        MD(WhichSegment).LFD(EditWhichLoad).COG(0) = Val(CGX.Text)
    End Sub

    Private Sub CGY_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        MD(WhichSegment).LFD(EditWhichLoad).COG(1) = Val(CGY.Text)
    End Sub

    Private Sub CGZ_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        MD(WhichSegment).LFD(EditWhichLoad).COG(2) = Val(CGZ.Text)
    End Sub

    Private Sub Deflection_Change()
        Try
            Dim val1 As New Object
            PR.Deflection = Val(val1.Text)
        Catch excep As Exception
            report_error("AllSideL.Deflection_Change", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try
            Me.Close()
        Catch excep As Exception
            report_error("AllSideL.Done_Click", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub


	Private Sub AllSideL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			' Translated captions are swapped in only for French; any other language keeps the
			' designer text.
			CenterForm(Me)
			Dim I As Short

			'This routine adds the language features for the all side load form
            If UserSettings.Language = "French" Then
                ' A PneumaticData instance is created just to look up the numbered strings, then
                ' released.
                PData = New PneumaticData
                DefineLoadActLbl.Text = PData.LangRetrieve(99)
                DescrLabel.Text = PData.LangRetrieve(76)
                Done.Text = PData.LangRetrieve(113)
                GuidesMoments.Text = PData.LangRetrieve(151)
                frameCG.Text = PData.LangRetrieve(97)
                ArrowMessage.Text = PData.LangRetrieve(60)
                Prevent(0).Text = PData.LangRetrieve(252)
                Prevent(1).Text = PData.LangRetrieve(253)
                Prevent(2).Text = PData.LangRetrieve(254)
                Me.Text = PData.LangRetrieve(179)
                PercentMessage.Text = PData.LangRetrieve(3)
                Loadlbl.Text = PData.LangRetrieve(134)
                PData = Nothing
            End If


			'End of the language additions
            If FromWhat = 1 Then
                ' Hide the Picture box if it is O and K. 
                ImageW.Visible = False
                ' With FromWhat = 1 the image and percent controls are hidden; with 0 only the
                ' image is shown. Any other value leaves the designer defaults.
                PercentLoad.Visible = False
                PercentMessage.Visible = False
            ElseIf FromWhat = 0 Then
                ImageW.Visible = True
            End If


			For I = 0 To 2
                LengthUnit(I).Text = User.Length
			Next I
            WeightUnit.Text = User.Load


			' An index at or below NumberLoads refers to an existing entry, so its values are
			' shown. Assigning each box also fires its TextChanged handler, which writes the same
			' value back.
			If EditWhichLoad <= MD(WhichSegment).NumberLoads Then

                CGX.Text = CStr(MD(WhichSegment).LFD(EditWhichLoad).COG(0))
                CGY.Text = CStr(MD(WhichSegment).LFD(EditWhichLoad).COG(1))
                CGZ.Text = CStr(MD(WhichSegment).LFD(EditWhichLoad).COG(2))
                Load_Renamed.Text = CStr(MD(WhichSegment).LFD(EditWhichLoad).ActLoad)
            Else
                ' A new entry is appended. For example, with NumberLoads = 3 and EditWhichLoad =
                ' 4, LFD is resized to hold index 4 and NumberLoads becomes 4. Preserve keeps the
                ' earlier entries.
                MD(WhichSegment).NumberLoads = EditWhichLoad
                ReDim Preserve MD(WhichSegment).LFD(EditWhichLoad)
                MD(WhichSegment).LFD(EditWhichLoad).Initialize()
                MD(WhichSegment).LFD(EditWhichLoad).IsLoad = True
                MD(WhichSegment).LFD(EditWhichLoad).PercentLoad = 100
                CGX.Text = CStr(0)
                CGY.Text = CStr(0)
                CGZ.Text = CStr(0)
                ' An empty load box makes Single.TryParse fail in Load_Renamed_TextChanged, so
                ' ActLoad is stored as 0.
                Load_Renamed.Text = ""
                PercentLoad.Text = CStr(100)
            End If

            BrDescription.Text = MD(WhichSegment).LFD(EditWhichLoad).Description

            ' Option Strict Off lets the stored Supported values convert implicitly to CheckState.
            ' Each assignment also fires Prevent_CheckStateChanged, which writes the value back.
            Prevent(0).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(0)
            Prevent(1).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(1)
            Prevent(2).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(2)

            ' PercentLoad is set last so it shows the stored share in both branches. This fires
            ' PercentLoad_TextChanged once.
            PercentLoad.Text = MD(WhichSegment).LFD(EditWhichLoad).PercentLoad


		Catch excep As Exception
			report_error("AllSideL.AllSideL_Load", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub

    Private Sub GuidesRod_Click()
        Try
            Dim Index As New Object
            MD(WhichSegment).LFD(EditWhichLoad).Supported(0) = Index.Value
        Catch excep As Exception
            report_error("AllSideL.GuidesRod_Click", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub Prevent_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Prevent.CheckStateChanged
        Try
            Dim Index As Short

            ' GetIndex maps the sender to its position in the Prevent control array, so one
            ' handler serves all three check boxes and sets the matching Supported slot.
            Index = Prevent.GetIndex(eventSender)
            MD(WhichSegment).LFD(EditWhichLoad).Supported(Index) = Prevent(Index).CheckState
        Catch excep As Exception
            report_error("AllSideL.Prevent_CheckStateChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub CGX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGX.TextChanged
        Try
            ' TryParse writes straight into the COG field and stores 0 when the text is not a
            ' number, for example while the box is empty or holds only "-".
            Single.TryParse(CGX.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(0))
        Catch excep As Exception
            report_error("AllSideL.CGX_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub Load_Renamed_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Load_Renamed.TextChanged
        Try
            ' The actual load follows the same rule: text that does not parse stores 0.
            Single.TryParse(Load_Renamed.Text, MD(WhichSegment).LFD(EditWhichLoad).ActLoad)
        Catch excep As Exception
            report_error("AllSideL.Load_Renamed_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub CGY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGY.TextChanged
        Try
            Single.TryParse(CGY.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(1))
        Catch excep As Exception
            report_error("AllSideL.CGY_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub CGZ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGZ.TextChanged
        Try
            Single.TryParse(CGZ.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(2))
        Catch excep As Exception
            report_error("AllSideL.CGZ_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub PercentLoad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PercentLoad.TextChanged
        Try
            'Lines below added to prevent the percent load from being
            'greater than 100%
            If Val(PercentLoad.Text) > 100 Then
                MsgBox("Percent Load can not be greater than 100%")
                PercentLoad.Text = CStr(100)
            End If
            'End of addition
            Single.TryParse(PercentLoad.Text, MD(WhichSegment).LFD(EditWhichLoad).PercentLoad)
        Catch excep As Exception
            report_error("AllSideL.PercentLoad_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub
End Class
