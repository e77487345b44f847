Option Strict Off
Option Explicit On
''' <summary>
''' Load dialog for orientation 2, horizontal with the carrier down: the sibling of AllHUpL as
''' AllHDnF is of AllHUpF. It has one picture and no rod-guide option. Every field is written into
''' MD(WhichSegment).LFD(EditWhichLoad) as it changes.
''' </summary>
Partial Friend Class AllHDnL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' KeyPreview is on, so a double quote (code 34) is swallowed in every box.
    ''' </summary>
    Private Sub AllHDnL_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Only the character code is tested, so every other key goes back to the box unchanged;
        ' Chr(0) together with Handled stops the quote from reaching the focused box.
        Try
            Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
            If KeyAscii = 34 Then KeyAscii = 0
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                eventArgs.Handled = True
            End If
        Catch excep As Exception
            ' After an exception the key is left as typed, since KeyChar is written only on the
            ' line above.
            report_error("AllHDnL.AllHDnL_KeyPress", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub BrDescription_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BrDescription.TextChanged
        Try
            ' The description is stored on every keystroke. Setting BrDescription in AllHDnL_Load
            ' can also run this handler, which writes the shown text back into the same load.
            MD(WhichSegment).LFD(EditWhichLoad).Description = BrDescription.Text
        Catch excep As Exception
            report_error("AllHDnL.BrDescription_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try
            ' Every field is already stored, so closing needs no save step.
            Me.Close()
        Catch excep As Exception
            report_error("AllHDnL.Done_Click", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub AllHDnL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short
        Try
            ' The French labels come from a PneumaticData made only for these lookups and released
            ' at once; other languages keep the designer text.
            Call CenterForm(Me)
            If UserSettings.Language = "French" Then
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
                PData = Nothing
            End If
            ' The three length-unit labels follow the X, Y and Z centre-of-gravity boxes.
            For i = 0 To 2
                LengthUnit(i).Text = User.Length
            Next i
            WeightUnit.Text = User.Load

            ' A load index past NumberLoads is a new load: LFD grows to it, keeping the loads
            ' before it, as in AllHUpL.
            If EditWhichLoad <= MD(WhichSegment).NumberLoads Then
                With MD(WhichSegment).LFD(EditWhichLoad)
                    ' COG(0), COG(1) and COG(2) feed CGX, CGY and CGZ. The text handlers below
                    ' write them back to the same slots.
                    CGX.Text = CStr(.COG(0))
                    CGY.Text = CStr(.COG(1))
                    CGZ.Text = CStr(.COG(2))
                    Load_Renamed.Text = CStr(.ActLoad)
                End With
            Else
                ' NumberLoads and LFD must grow before any box is set here, because setting a
                ' box's text can run its TextChanged handler, which indexes LFD(EditWhichLoad).
                MD(WhichSegment).NumberLoads = EditWhichLoad
                ReDim Preserve MD(WhichSegment).LFD(EditWhichLoad)
                ' A new load starts as a full load with a 100 percent share. The Load box starts
                ' empty, so TryParse stores ActLoad as 0 until a number is typed.
                MD(WhichSegment).LFD(EditWhichLoad).Initialize()
                MD(WhichSegment).LFD(EditWhichLoad).IsLoad = True
                MD(WhichSegment).LFD(EditWhichLoad).PercentLoad = 100.0!
                CGX.Text = CStr(0)
                CGY.Text = CStr(0)
                CGZ.Text = CStr(0)
                Load_Renamed.Text = ""
            End If
            ' These fields are filled after both branches, so new and edited loads read them from
            ' the same LFD entry.
            BrDescription.Text = MD(WhichSegment).LFD(EditWhichLoad).Description
            ' Setting CheckState can raise Prevent_CheckStateChanged, which converts the state
            ' back to a Short and stores the same value in Supported.
            Prevent(0).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(0)
            Prevent(1).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(1)
            Prevent(2).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(2)
            PercentLoad.Text = CStr(MD(WhichSegment).LFD(EditWhichLoad).PercentLoad)
        Catch excep As Exception
            report_error("AllHDnL.AllHDnL_Load", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub Prevent_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Prevent.CheckStateChanged
        Try
            ' The control array index matches the Supported slot: 0 for Mx, 1 for My, 2 for Mz.
            Dim Index As Short = Prevent.GetIndex(eventSender)
            ' CShort of a CheckState gives 0 for unchecked, 1 for checked and 2 for indeterminate.
            MD(WhichSegment).LFD(EditWhichLoad).Supported(Index) = CShort(Prevent(Index).CheckState)
        Catch excep As Exception
            report_error("AllHDnL.Prevent_CheckStateChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' TryParse writes 0 for text that does not parse, so clearing a box stores 0.
    ''' </summary>
    Private Sub CGX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGX.TextChanged
        Try
            ' The parsed value goes straight into the COG slot, so no save step is needed.
            Single.TryParse(CGX.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(0))
        Catch excep As Exception
            report_error("AllHDnL.CGX_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub CGY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGY.TextChanged
        Try
            Single.TryParse(CGY.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(1))
        Catch excep As Exception
            report_error("AllHDnL.CGY_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub CGZ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGZ.TextChanged
        Try
            Single.TryParse(CGZ.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(2))
        Catch excep As Exception
            report_error("AllHDnL.CGZ_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub Load_Renamed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load_Renamed.TextChanged
        Try
            ' ActLoad takes whatever the box holds at close, and an empty box gives 0.
            Single.TryParse(Load_Renamed.Text, MD(WhichSegment).LFD(EditWhichLoad).ActLoad)
        Catch excep As Exception
            report_error("AllHDnL.Load_Renamed_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub PercentLoad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PercentLoad.TextChanged
        Try
            ' A share above 100 is refused; writing "100" raises this handler once more.
            If Val(PercentLoad.Text) > 100 Then
                MsgBox("Percent Load can not be greater than 100%")
                PercentLoad.Text = CStr(100)
            End If
            ' TryParse stores the share used later. Text such as "abc" passes the Val check, since
            ' Val gives 0, and then stores 0.
            Single.TryParse(PercentLoad.Text, MD(WhichSegment).LFD(EditWhichLoad).PercentLoad)
        Catch excep As Exception
            report_error("AllHDnL.PercentLoad_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub
End Class
