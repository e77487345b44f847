' Edits one load of one segment in place: the form reads MD(WhichSegment).LFD(EditWhichLoad) and
' shows its forces, centre-of-gravity coordinates, support flags and description. Each control's
' change handler writes straight back into that same entry. Load must run first, because it grows
' the LFD array and raises NumberLoads when EditWhichLoad lies past the last load, and it
' initialises the entry unless EditLoads is set. WhichSegment, EditWhichLoad, EditLoads and
' FromWhat come from shared state, and Load clears EditLoads. Closing needs no save step, since
' every edit is already stored.
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class AllVertF
	Inherits System.Windows.Forms.Form
    Private Sub AllVertF_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Try
            ' Asc gives the character code, and 34 is the double quote. It is turned into Chr(0)
            ' and marked handled so it is dropped. Every other key is written back unchanged.
            Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
            If KeyAscii = 34 Then
                KeyAscii = 0
            End If
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                eventArgs.Handled = True
            End If
        Catch ex As Exception
            report_error("AllVertF.AllVertF_KeyPress", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Added to allow editing text for load description.
    ''' </summary>
	Private Sub BrDescription_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BrDescription.TextChanged
        Try
            ' Stores the whole current text on every change. Load's own filling of this box also
            ' fires it, which writes the same value back.
            MD(WhichSegment).LFD(EditWhichLoad).Description = BrDescription.Text
        Catch ex As Exception
            report_error("AllVertF.BrDescription_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
	End Sub

    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try
            ' Closing is enough because the change handlers have already copied every field into
            ' MD.
            Me.Close()
        Catch ex As Exception
            report_error("AllVertF.Done_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub AllVertF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Common.CenterForm(Me)

            'Trap language here
            PData = New PneumaticData
            If UserSettings.Language = "French" Then
                DefineForceLbl.Text = PData.LangRetrieve(98)
                DescrLabel.Text = PData.LangRetrieve(76) 'Brief Description
                ForceComment.Text = PData.LangRetrieve(132)
                Done.Text = PData.LangRetrieve(113)
                GuidesMoments.Text = PData.LangRetrieve(151)
                frameCG.Text = PData.LangRetrieve(97) 'Define Center of Gravity
                ArrowMessage.Text = PData.LangRetrieve(59)
                Prevent(0).Text = PData.LangRetrieve(252)
                Prevent(1).Text = PData.LangRetrieve(253)
                Prevent(2).Text = PData.LangRetrieve(254)
                Me.Text = PData.LangRetrieve(144)
                GuidesRod.Text = PData.LangRetrieve(150)
            End If
            PData = Nothing

            ' With FromWhat 1, GSAFV is shown and the force boxes and unit labels move onto it.
            ' With 0, ImageF keeps the designer positions. Any other value changes neither
            ' picture.
            If FromWhat = 1 Then 'from Graphic Screen access
                GSAFV.Visible = True
                ImageF.Visible = False

                ' The twip values are converted with the screen's DPI. At 96 DPI a pixel is 15
                ' twips, so 945 twips puts Fz 63 pixels from the left.
                Fz.Left = VB6.TwipsToPixelsX(945)
                Fz.Top = VB6.TwipsToPixelsY(5535)
                Fy.Left = VB6.TwipsToPixelsX(2640)
                Fy.Top = VB6.TwipsToPixelsY(5430)
                Fx.Left = VB6.TwipsToPixelsX(1980)
                Fx.Top = VB6.TwipsToPixelsY(5805)

                ForceUnit(0).Left = VB6.TwipsToPixelsX(2835) 'Fx units
                ForceUnit(0).Top = VB6.TwipsToPixelsY(5835)
                ForceUnit(1).Left = VB6.TwipsToPixelsX(3495) 'Fy units
                ForceUnit(1).Top = VB6.TwipsToPixelsY(5475)
                ForceUnit(2).Left = VB6.TwipsToPixelsX(1785) 'Fz units
                ForceUnit(2).Top = VB6.TwipsToPixelsY(5565)
            ElseIf FromWhat = 0 Then
                GSAFV.Visible = False
                ImageF.Visible = True
            End If

            Loading = True

            Dim i As Short
            For i = 0 To 2
                LengthUnit(i).Text = User.Length
            Next i

            For i = 0 To 2
                ForceUnit(i).Text = User.Force
            Next i

            PR.Incline = 90 '(somewhere centered, 90 or -90 are the only choices)

            ' Example: with NumberLoads 2 and EditWhichLoad 3, the else branch sets NumberLoads to
            ' 3 and grows LFD to upper bound 3. The new entry's IsLoad flag is set False.
            If EditWhichLoad <= MD(WhichSegment).NumberLoads Then
                If Not EditLoads Then MD(WhichSegment).LFD(EditWhichLoad).Initialize()
            Else
                MD(WhichSegment).NumberLoads = EditWhichLoad
                ReDim Preserve MD(WhichSegment).LFD(EditWhichLoad)
                MD(WhichSegment).LFD(EditWhichLoad).IsLoad = False
            End If
            BrDescription.Text = MD(WhichSegment).LFD(EditWhichLoad).Description
            ' FromWhat 0 hides GuidesRod. Any other value hides GuidesMoments instead.
            If FromWhat = 0 Then
                GuidesRod.Visible = False
            Else
                GuidesMoments.Visible = False
            End If
            ' The entry is resized again if the array is shorter and, unless it is being edited,
            ' reinitialized before its Supported flags are copied to the check boxes below.
            If UBound(MD(WhichSegment).LFD) < EditWhichLoad Then ReDim Preserve MD(WhichSegment).LFD(EditWhichLoad)
            If Not EditLoads Then MD(WhichSegment).LFD(EditWhichLoad).Initialize()

            ' Assigning CheckState from Supported relies on Option Strict Off for the conversion.
            ' It also fires the CheckStateChanged handlers, which store the value again. GuidesRod
            ' and Prevent(0) both show Supported(0).
            Prevent(0).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(0)
            Prevent(1).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(1)
            Prevent(2).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(2)
            GuidesRod.CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(0)

            ' The boxes are refilled from the load, edited or new (its zeros once initialised),
            ' and EditLoads is cleared for the next opening. Setting Text fires the TextChanged
            ' handlers, which parse the shown text back into the load. Because of the "0.00"
            ' format, a stored force of 1.234 is written back as 1.23.
            Fx.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).Force(0), "0.00")
            Fy.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).Force(1), "0.00")
            Fz.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).Force(2), "0.00")
            CGfX.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(0), "0.00")
            CGFY.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(1), "0.00")
            CGFZ.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(2), "0.00")
            ' Cleared so that the next opening initialises its entry unless the caller sets it
            ' again.
            EditLoads = False

            Loading = False

        Catch ex As Exception
            report_error("AllVertF.AllVertF_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub GuidesRod_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GuidesRod.CheckStateChanged
        Try
            ' Writes the same flag as Prevent(0). Changing one box does not update the other on
            ' screen.
            MD(WhichSegment).LFD(EditWhichLoad).Supported(0) = GuidesRod.CheckState
        Catch ex As Exception
            report_error("AllVertF.GuidesRod_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub Prevent_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Prevent.CheckStateChanged
        Try
            ' Prevent is a control array, so GetIndex maps the clicked box i to Supported(i).
            Dim Index As Short = Prevent.GetIndex(eventSender)
            MD(WhichSegment).LFD(EditWhichLoad).Supported(Index) = Prevent(Index).CheckState
        Catch ex As Exception
            report_error("AllVertF.Prevent_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
        End Try
	End Sub

    Private Sub Fy_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fy.TextChanged
        Try
            ' If parsing fails, TryParse stores 0. A blank or non-numeric box therefore sets the
            ' force to 0, while a partly typed "1." gives 1. Parsing follows the current culture's
            ' number format.
            Single.TryParse(Fy.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(1))
        Catch ex As Exception
            report_error("AllVertF.Fy_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
	End Sub

	Private Sub Fz_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fz.TextChanged
        Try
            ' Same parsing rule as Fy, stored into Force(2).
            Single.TryParse(Fz.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(2))
        Catch ex As Exception
            report_error("AllVertF.Fz_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

	Private Sub Fx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fx.TextChanged
        Try
            ' Same parsing rule as Fy, stored into Force(0).
            Single.TryParse(Fx.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(0))
        Catch ex As Exception
            report_error("AllVertF.Fx_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub CGfX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGfX.TextChanged
        Try
            ' The centre-of-gravity boxes follow the force rule. Unparseable text stores 0 into
            ' the matching COG element.
            Single.TryParse(CGfX.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(0))
        Catch ex As Exception
            report_error("AllVertF.CGfX_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub CGFY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGFY.TextChanged
        Try
            ' Stores into COG(1), with 0 when the text does not parse.
            Single.TryParse(CGFY.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(1))
        Catch ex As Exception
            report_error("AllVertF.CGFY_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub CGFZ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGFZ.TextChanged
        Try
            ' Stores into COG(2), with 0 when the text does not parse.
            Single.TryParse(CGFZ.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(2))
        Catch ex As Exception
            report_error("AllVertF.CGFZ_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

End Class
