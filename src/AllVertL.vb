' Edits a single load entry, MD(WhichSegment).LFD(EditWhichLoad), held in shared state. The caller
' must set WhichSegment, EditWhichLoad and FromWhat before the form loads. On load the form either
' redisplays an existing entry or grows the array and initializes a new one, then fills its
' controls. After that, each text box and check box writes its value straight back into that entry
' as it changes, so there is no separate save step and Done only closes the form. Because filling
' controls in Load fires those same change handlers, Load also writes the shown values into the
' entry.
Option Strict Off
Option Explicit On

Friend Class AllVertL
	Inherits System.Windows.Forms.Form
	
	'THIS IS THE CENTER OF GRAVITY LOAD PAGE LOAD SPECIFICATION.
	
	Dim IsitForce As Boolean
	
	''' <summary>
	''' A typed double quote (code 34) is turned into Chr(0) and marked handled, so it never reaches
	''' the focused control; every other key passes through unchanged.
	''' </summary>
	Private Sub AllvertL_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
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
            report_error("AllvertL.AllVertL_KeyPress", "Exception", "Exception: " & excep.ToString)
        End Try
	End Sub

    Private Sub BrDescription_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BrDescription.TextChanged
        Try
            ' The description is stored on every keystroke. Load's assignment of
            ' BrDescription.Text also fires this handler, which writes the same value back.
            MD(WhichSegment).LFD(EditWhichLoad).Description = BrDescription.Text
        Catch excep As Exception
            report_error("AllvertL.BrDescription_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
	End Sub
	
	''' <summary>
	''' Val reads only the leading numeric part, so "12abc" gives 12 and text with no leading number
	''' gives 0.
	''' </summary>
	Private Sub CGX_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		MD(WhichSegment).LFD(EditWhichLoad).COG(0) = CSng(Val(CGX.Text))
	End Sub
	
	Private Sub CGY_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		MD(WhichSegment).LFD(EditWhichLoad).COG(1) = CSng(Val(CGY.Text))
	End Sub
	
	Private Sub CGZ_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		MD(WhichSegment).LFD(EditWhichLoad).COG(2) = CSng(Val(CGZ.Text))
	End Sub
	
	Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click

        Try
            Me.Close()
        Catch excep As Exception
            report_error("AllvertL.Done_Click", "Exception", "Exception: " & excep.ToString)
        End Try
	End Sub

    Private Sub AllVertL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        Try
            CenterForm(Me)
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Added for Multi-Language Feature
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If UserSettings.Language = "French" Then

                PneumBandandLS.PData = New PneumaticData()

                DefineLoadActLbl.Text = PneumBandandLS.PData.LangRetrieve(99)
                DescrLabel.Text = PneumBandandLS.PData.LangRetrieve(76)
                Done.Text = PneumBandandLS.PData.LangRetrieve(113)
                GuidesMoments.Text = PneumBandandLS.PData.LangRetrieve(151)
                frameCG.Text = PneumBandandLS.PData.LangRetrieve(97)
                ArrowMessage.Text = PneumBandandLS.PData.LangRetrieve(60)

                Prevent(0).Text = PneumBandandLS.PData.LangRetrieve(252)
                Prevent(1).Text = PneumBandandLS.PData.LangRetrieve(253)
                Prevent(2).Text = PneumBandandLS.PData.LangRetrieve(254)
                Me.Text = PneumBandandLS.PData.LangRetrieve(179)

                Loadlbl.Text = PneumBandandLS.PData.LangRetrieve(134)

                PneumBandandLS.PData = Nothing


            End If
            ' FromWhat 1 hides the image and 0 shows it; any other value leaves ImageW's
            ' visibility as it already is.
            If FromWhat = 1 Then
                ImageW.Visible = False
            ElseIf FromWhat = 0 Then
                ImageW.Visible = True
            End If

            For i = 0 To 2
                LengthUnit(i).Text = User.Length
            Next i
            WeightUnit.Text = User.Load

            ' An index at or below NumberLoads is an existing entry; anything above is treated as
            ' new. For example, with NumberLoads = 2 and EditWhichLoad = 3, the Else branch runs:
            ' NumberLoads becomes 3 and LFD is resized to upper bound 3, keeping elements 0 to 2.
            If EditWhichLoad <= MD(WhichSegment).NumberLoads Then 'if defining an already existing load redisplay the old answers
                CGX.Text = CStr(MD(WhichSegment).LFD(EditWhichLoad).COG(0))
                CGY.Text = CStr(MD(WhichSegment).LFD(EditWhichLoad).COG(1))
                CGZ.Text = CStr(MD(WhichSegment).LFD(EditWhichLoad).COG(2))
                Load_Renamed.Text = CStr(MD(WhichSegment).LFD(EditWhichLoad).ActLoad)
                ' PercentLoad is reset to 100 even when an existing load is reopened.
                MD(WhichSegment).LFD(EditWhichLoad).PercentLoad = 100
            Else 'if defining a new load re-initialize all the inputs
                ' NumberLoads is set to the edited index rather than incremented by one.
                MD(WhichSegment).NumberLoads = EditWhichLoad
                ReDim Preserve MD(WhichSegment).LFD(EditWhichLoad) 'In case of new load, redefine the loads array for the number of loads
                ' Initialize is called on the freshly added slot before any of its fields are set.
                MD(WhichSegment).LFD(EditWhichLoad).Initialize()
                MD(WhichSegment).LFD(EditWhichLoad).IsLoad = True
                MD(WhichSegment).LFD(EditWhichLoad).PercentLoad = 100.0#
                ' These assignments fire the TextChanged handlers below, which write 0 into COG
                ' through parsing.
                CGX.Text = CStr(0)
                CGY.Text = CStr(0)
                CGZ.Text = CStr(0)
                ' Empty text fails Single.TryParse in Load_Renamed_TextChanged, so ActLoad is set
                ' to 0.
                Load_Renamed.Text = ""
            End If
            'general for new or old load
            BrDescription.Text = MD(WhichSegment).LFD(EditWhichLoad).Description
            ' Setting CheckState fires Prevent_CheckStateChanged, which stores the same value back
            ' into Supported.
            Prevent(0).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(0)
            Prevent(1).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(1)
            Prevent(2).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(2)

        Catch excep As Exception
            report_error("AllvertL.AllVertL_Load", "Exception", "Exception: " & excep.ToString)
        End Try
	End Sub
	
	''' <summary>
	''' GuidesRod is mirrored onto Prevent(0). That change then reaches Supported(0) through
	''' Prevent_CheckStateChanged.
	''' </summary>
	Private Sub GuidesRod_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GuidesRod.CheckStateChanged
        Try
            'makes calculations in the structure of answers from this form
            Prevent(0).CheckState = GuidesRod.CheckState
        Catch excep As Exception
            report_error("AllvertL.GuidesRod_CheckStateChanged", "Exception", "Exception: " & excep.ToString)
        End Try
	End Sub
	
	Private Sub Prevent_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Prevent.CheckStateChanged
        Try
            ' The sender's position in the Prevent control array (0 to 2) selects which Supported
            ' slot is updated.
            Dim Index As Short = Prevent.GetIndex(eventSender)
            MD(WhichSegment).LFD(EditWhichLoad).Supported(Index) = Prevent(Index).CheckState
        Catch excep As Exception
            report_error("AllvertL.Prevent_CheckStateChanged", "Exception", "Exception: " & excep.ToString)
        End Try
	End Sub
	
	Private Sub PercentLoad_Change()
        Try

            Dim TempPercent As Object = New Object
            MD(WhichSegment).LFD(EditWhichLoad).PercentLoad = TempPercent.Value
        Catch excep As Exception
            report_error("AllvertL.PercentLoad_Change", "Exception", "Exception: " & excep.ToString)
        End Try
	End Sub

    Private Sub CGX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGX.TextChanged
        Try
            ' Unlike Val, TryParse rejects partial input such as "12abc" or a lone "-" and stores
            ' 0. The coordinate therefore reads 0 until the text is a full number in the current
            ' culture's format.
            Single.TryParse(CGX.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(0))
        Catch excep As Exception
            report_error("AllvertL.CGX_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub Load_Renamed_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Load_Renamed.TextChanged
        Try
            ' The load value follows the same rule: any unparsable text, including empty text,
            ' leaves ActLoad at 0.
            Single.TryParse(Load_Renamed.Text, MD(WhichSegment).LFD(EditWhichLoad).ActLoad)
        Catch excep As Exception
            report_error("AllvertL.Load_Renamed_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub CGY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGY.TextChanged
        Try
            ' Same parse rule as CGX; the result goes into COG(1).
            Single.TryParse(CGY.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(1))
        Catch excep As Exception
            report_error("AllvertL.CGY_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub CGZ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGZ.TextChanged
        Try
            ' Same parse rule; the result goes into COG(2), the last of the three coordinates.
            Single.TryParse(CGZ.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(2))
        Catch excep As Exception
            report_error("AllvertL.CGZ_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

End Class
