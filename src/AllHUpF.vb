' Edits one load entry, MD(WhichSegment).LFD(EditWhichLoad): its description, three forces, centre
' of gravity and support flags. The Load handler first makes sure the slot exists, then copies the
' entry into the controls. Each control's change handler writes its value straight back into the
' same entry, so there is no separate save step and Done only closes the form. WhichSegment,
' EditWhichLoad, EditLoads and FromWhat are shared values that must be set before the form is
' shown, and FromWhat picks the picture, layout and guide checkbox.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class AllHUpF
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Turns a typed double-quote character (code 34) into Chr(0) and marks the key handled, so the
	''' quote is never entered. Every other key passes through unchanged.
	''' </summary>
	Private Sub AllHUpF_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Try
            Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
            If KeyAscii = 34 Then
                KeyAscii = 0
            End If
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                eventArgs.Handled = True
            End If
        Catch ex As Exception
            report_error("AllHUpF.AllHUpF_KeyPress", "Exception", "Exception: " + ex.ToString)
        End Try

	End Sub
	
    ''' <summary>
    ''' Copies each text change into the entry. This also runs when Load fills the box, which writes
    ''' the stored description back unchanged.
    ''' </summary>
    Private Sub BrDescription_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BrDescription.TextChanged
        Try

            MD(WhichSegment).LFD(EditWhichLoad).Description = BrDescription.Text

        Catch ex As Exception
            report_error("AllHUpF.BrDescription_TextChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
	
	Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try

            Me.Close()

        Catch ex As Exception
            report_error("AllHUpF.Done_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
	
	''' <summary>
	''' Fills the form from the selected entry and creates or resets that entry first, so every
	''' later change handler has a valid slot to write to.
	''' </summary>
	Private Sub AllHUpF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
        Dim index As Short
        Try
            CenterForm(Me)
            ' PData is needed only for the French label lookups below and is released once the
            ' labels are set.
            PData = New PneumaticData()
            'language stuff
            If UserSettings.Language = "French" Then
                'labels
                GuidesRod.Text = PData.LangRetrieve(150) 'Guides to Prevent Deflection
                DefineForceLbl.Text = PData.LangRetrieve(98) 'Define Force on Actuator
                Me.DescrLabel.Text = PData.LangRetrieve(76) 'Brief Description
                ForceComment.Text = PData.LangRetrieve(132) 'Enter forces (not load) applied to carrier
                Done.Text = PData.LangRetrieve(113) 'Done
                GuidesMoments.Text = PData.LangRetrieve(151) 'Guides to Prevent Moments
                frameCG.Text = PData.LangRetrieve(97) 'Define Center of Gravity
                ArrowMessage.Text = PData.LangRetrieve(59) 'Arrows show positive direction of forces and distances
                Prevent(0).Text = PData.LangRetrieve(252) 'PreventMx
                Prevent(1).Text = PData.LangRetrieve(253) 'PreventMy
                Prevent(2).Text = PData.LangRetrieve(254) 'PreventMz
                'Form
                Me.Text = PData.LangRetrieve(144) 'Define Hold Down Loads
            End If

            If FromWhat = 1 Then
                GSAFH.Visible = True
                ImageF.Visible = False

                ' Twips are converted to pixels at the screen's DPI. At 96 DPI there are 15 twips
                ' per pixel, so 3255 twips places Fz at 217 pixels.
                Fz.Left = VB6.TwipsToPixelsX(3255)
                Fz.Top = VB6.TwipsToPixelsY(1410)
                Fy.Left = VB6.TwipsToPixelsX(4320)
                Fy.Top = VB6.TwipsToPixelsY(1785)
                Fx.Left = VB6.TwipsToPixelsX(4375)
                Fx.Top = VB6.TwipsToPixelsY(2715)
                ForceUnit(0).Left = VB6.TwipsToPixelsX(5220)
                ForceUnit(0).Top = VB6.TwipsToPixelsY(2775)
                ForceUnit(1).Left = VB6.TwipsToPixelsX(5190)
                ForceUnit(1).Top = VB6.TwipsToPixelsY(1830)
                ForceUnit(2).Left = VB6.TwipsToPixelsX(4125)
                ForceUnit(2).Top = VB6.TwipsToPixelsY(1410)
            ElseIf FromWhat = 0 Then
                GSAFH.Visible = False
                ImageF.Visible = True
            End If

            Loading = True


            For index = 0 To 2
                LengthUnit(index).Text = User.Length
            Next index
            For index = 0 To 2
                ForceUnit(index).Text = User.Force
            Next

            'get existing info; the text boxes are filled from it below
            If EditWhichLoad <= MD(WhichSegment).NumberLoads Then
                If Not EditLoads Then
                    If UBound(MD(WhichSegment).LFD) < EditWhichLoad Then ReDim Preserve MD(WhichSegment).LFD(EditWhichLoad)
                    MD(WhichSegment).LFD(EditWhichLoad).Initialize()
                End If
            Else
                ' Past the current count, the slot becomes the new last load. For example,
                ' NumberLoads 2 and EditWhichLoad 3 gives NumberLoads 3 and LFD upper bound 3. The
                ' new entry is initialised and flagged as not a load.
                MD(WhichSegment).NumberLoads = EditWhichLoad
                ReDim Preserve MD(WhichSegment).LFD(EditWhichLoad)
                MD(WhichSegment).LFD(EditWhichLoad).Initialize()
                MD(WhichSegment).LFD(EditWhichLoad).IsLoad = False
            End If

            BrDescription.Text = MD(WhichSegment).LFD(EditWhichLoad).Description
            ' FromWhat 0 shows only GuidesMoments. Any other value shows only GuidesRod.
            If FromWhat = 0 Then
                GuidesRod.Visible = False
            Else
                GuidesMoments.Visible = False
            End If
            ' Setting CheckState raises Prevent_CheckStateChanged, which writes the same value
            ' back to Supported.
            Prevent(0).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(0)
            Prevent(1).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(1)
            Prevent(2).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(2)

            ' GuidesRod and Prevent(0) both read and write Supported(0), so changing either one
            ' changes the shared flag.
            GuidesRod.CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(0)

            PData = Nothing
            ' The boxes show the entry, edited or new, not what was last typed on this reused
            ' form. Clearing the flag means a later open of an in-range slot reinitialises it
            ' unless EditLoads is set again.
            Fx.Text = MD(WhichSegment).LFD(EditWhichLoad).Force(0).ToString
            ' Assigning the text raises Fy_TextChanged, which parses the value straight back into
            ' Force(1).
            Fy.Text = MD(WhichSegment).LFD(EditWhichLoad).Force(1).ToString
            Fz.Text = MD(WhichSegment).LFD(EditWhichLoad).Force(2).ToString

            ' Two-decimal formatting feeds back through the TextChanged handlers. A COG(0) of
            ' 1.234 shows as "1.23", and 1.23 is stored back.
            CGfX.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(0), "0.00")
            CGFY.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(1), "0.00")
            CGFZ.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(2), "0.00")
            EditLoads = False
            Loading = False
        Catch ex As Exception
            report_error("AllHUpF.AllHUpF_Load", "Exception", "Exception: " + ex.ToString)
        End Try
	End Sub
	
	''' <summary>
	''' Writes the guide choice into Supported(0), the same flag that Prevent(0) edits.
	''' </summary>
	Private Sub GuidesRod_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GuidesRod.CheckStateChanged
        Try

            MD(WhichSegment).LFD(EditWhichLoad).Supported(0) = GuidesRod.CheckState

        Catch ex As Exception
            report_error("AllHUpF.GuidesRod_CheckStateChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
	
	Private Sub Prevent_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Prevent.CheckStateChanged
        Try
            ' GetIndex maps the sender to its control-array position 0 to 2, which is also the
            ' index into Supported.
            Dim Index As Short = Prevent.GetIndex(eventSender)

            MD(WhichSegment).LFD(EditWhichLoad).Supported(Index) = Prevent(Index).CheckState

        Catch ex As Exception
            report_error("AllHUpF.Prevent_CheckStateChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub

    Private Sub Fy_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fy.TextChanged
        Try

            ' TryParse writes directly into Force(1). When the text does not parse, for example
            ' empty or a lone "-", TryParse sets its result to 0, so the stored force becomes 0.
            Dim bOK As Boolean = Single.TryParse(Fy.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(1))

        Catch ex As Exception
            report_error("AllHUpF.Fy_TextChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub

    Private Sub Fz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fz.TextChanged
        Try

            ' Fz maps to Force(2). As with Fy, text that does not parse stores 0.
            Single.TryParse(Fz.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(2))

        Catch ex As Exception
            report_error("AllHUpF.Fz_TextChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub

    Private Sub Fx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fx.TextChanged
        Try

            ' Fx maps to Force(0). As with Fy, text that does not parse stores 0.
            Single.TryParse(Fx.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(0))

        Catch ex As Exception
            report_error("AllHUpF.Fx_TextChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub

    Private Sub CGfX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGfX.TextChanged
        Try

            ' Centre-of-gravity boxes map X, Y and Z to COG(0), COG(1) and COG(2). Text that does
            ' not parse stores 0 here too.
            Single.TryParse(CGfX.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(0))

        Catch ex As Exception
            report_error("AllHUpF.CGfX_TextChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub

    Private Sub CGFY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGFY.TextChanged
        Try

            Single.TryParse(CGFY.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(1))

        Catch ex As Exception
            report_error("AllHUpF.CGFY_TextChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub

    Private Sub CGFZ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGFZ.TextChanged
        Try

            Single.TryParse(CGFZ.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(2))

        Catch ex As Exception
            report_error("AllHUpF.CGFZ_TextChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
End Class
