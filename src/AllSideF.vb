' Edits one load entry of the current segment, MD(WhichSegment).LFD(EditWhichLoad), through a form
' whose controls write straight into that record as they change. On load the form sets French
' captions when chosen, shows the user's units, and appends a fresh entry when the index is past
' the segment's load count. It then fills the boxes from the record. The record holds a
' description, three support check states, three force components and a three-part centre of
' gravity. Closing the form is the only other action, since every edit is already stored.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class AllSideF
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Swallows the double-quote key: code 34 becomes 0, the character is replaced by Chr(0) and
    ''' marked handled so it is not inserted, while every other key passes through unchanged.
    ''' </summary>
    Private Sub AllSideF_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Try
            Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
            If KeyAscii = 34 Then KeyAscii = 0
            eventArgs.KeyChar = Chr(KeyAscii)
            If (KeyAscii = 0) Then
                eventArgs.Handled = True
            End If
        Catch ex As Exception
            Call report_error("AllSideF.AllSideF_KeyPress", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

	''' <summary>
	''' Each keystroke is written into the load record at once, so there is no separate save step
	''' for the description.
	''' </summary>
	Private Sub BrDescription_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles BrDescription.TextChanged
        Try
            If Not IsHandleCreated Then Exit Sub ' a value the Designer gives while the form is built is not stored
            MD(WhichSegment).LFD(EditWhichLoad).Description = BrDescription.Text
        Catch ex As Exception
            Call report_error("AllSideF.BrDescription_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
	End Sub
	
    ''' <summary>
    ''' Only closes the form; the boxes have already written their values into MD, so nothing is
    ''' committed or discarded here.
    ''' </summary>
    Private Sub Done_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try
            Me.Close()
        Catch ex As Exception
            Call report_error("AllSideF.Done_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
	
    Private Sub AllSideF_Load(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Dim i As Short

            Call CenterForm(Me)
            PData = New PneumaticData
            ' Captions change only for French; for any other language the form keeps its designer
            ' text.
            If UserSettings.Language = "French" Then
                Me.DefineForceLbl.Text = PData.LangRetrieve(98)

                Me.DescrLabel.Text = PData.LangRetrieve(76)
                Me.ForceComment.Text = PData.LangRetrieve(132)
                Me.Done.Text = PData.LangRetrieve(113)
                Me.GuidesMoments.Text = PData.LangRetrieve(151)
                Me.frameCG.Text = PData.LangRetrieve(97)
                Me.ArrowMessage.Text = PData.LangRetrieve(59)

                Me.Prevent(0).Text = PData.LangRetrieve(252)
                Me.Prevent(1).Text = PData.LangRetrieve(253)
                Me.Prevent(2).Text = PData.LangRetrieve(254)

                Me.Text = PData.LangRetrieve(144)
            End If

            ' Loading is raised while the controls are filled below and lowered at the end of this
            ' method.
            Loading = True

            For i = 0 To 2
                Me.LengthUnit(i).Text = User.Length
            Next
            For i = 0 To 2
                Me.ForceUnit(i).Text = User.Force
            Next
            ' The incline in PR is reset to zero every time this form opens.
            PR.Incline = 0.0F
            ' An index past NumberLoads marks a new entry, e.g. NumberLoads 3 and EditWhichLoad 4
            ' grows LFD to 0..4 with ReDim Preserve, keeping entries 0 to 3 and initializing entry
            ' 4 with IsLoad False.
            If EditWhichLoad > MD(WhichSegment).NumberLoads Then
                MD(WhichSegment).NumberLoads = EditWhichLoad
                ReDim Preserve MD(WhichSegment).LFD(EditWhichLoad)
                MD(WhichSegment).LFD(EditWhichLoad).Initialize()
                MD(WhichSegment).LFD(EditWhichLoad).IsLoad = False
            End If
            ' Setting the text fires BrDescription_TextChanged, which writes the same description
            ' back into the record.
            Me.BrDescription.Text = MD(WhichSegment).LFD(EditWhichLoad).Description

            ' Each assignment fires Prevent_CheckStateChanged, which stores the state back into
            ' Supported, so the record ends up holding what the boxes show.
            Me.Prevent(0).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(0)
            Me.Prevent(1).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(1)
            Me.Prevent(2).CheckState = MD(WhichSegment).LFD(EditWhichLoad).Supported(2)
            ' PData is needed only for the captions above, so it is released before the boxes are
            ' filled.
            PData = Nothing

            ' The boxes show the entry, edited or new, and not what was last typed on this reused
            ' form; EditLoads is cleared for the next opening. Setting the text fires the matching
            ' TextChanged handler, which parses the rounded text back into the record. Opening the
            ' form therefore rounds stored values to two decimals, e.g. a force of 1.234 is shown
            ' as "1.23" and saved back as 1.23.
            Me.Fx.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).Force(0), "0.00")
            Me.Fy.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).Force(1), "0.00")
            Me.Fz.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).Force(2), "0.00")
            Me.CGfX.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(0), "0.00")
            Me.CGFY.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(1), "0.00")
            Me.CGFZ.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(2), "0.00")
            EditLoads = False
            Loading = False
        Catch ex As Exception
            Call report_error("AllSideF.AllSideF_Load", "Exception", "Exception: " & ex.ToString)
        End Try
	End Sub
	
	
	''' <summary>
	''' The sender's index in the Prevent control array selects the axis, 0 to 2, and the CheckState
	''' number is stored as is: 0 unchecked, 1 checked, 2 indeterminate.
	''' </summary>
	Private Sub Prevent_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Prevent.CheckStateChanged
        Try
            Dim Index As Short = Prevent.GetIndex(eventSender)
            MD(WhichSegment).LFD(EditWhichLoad).Supported(Index) = Prevent(Index).CheckState
        Catch ex As Exception
            Call report_error("AllSideF.Prevent_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
        End Try
	End Sub

    ''' <summary>
    ''' TryParse writes into Force(1) directly; text that does not parse, such as an empty box or a
    ''' lone "-" while typing a negative, sets the stored value to 0 until a number is complete.
    ''' </summary>
    Private Sub Fy_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fy.TextChanged
        Try
            Single.TryParse(Fy.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(1))
        Catch ex As Exception
            Call report_error("AllSideF.Fy_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for Force(2): unparsable text stores 0.
    ''' </summary>
    Private Sub Fz_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fz.TextChanged
        Try
            Single.TryParse(Fz.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(2))
        Catch ex As Exception
            Call report_error("AllSideF.Fz_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for Force(0), the X component.
    ''' </summary>
    Private Sub Fx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fx.TextChanged
        Try
            Single.TryParse(Fx.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(0))
        Catch ex As Exception
            Call report_error("AllSideF.Fx_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Centre-of-gravity X goes into COG(0); as with the forces, unparsable text leaves 0 in the
    ''' record.
    ''' </summary>
    Private Sub CGfX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGfX.TextChanged
        Try
            Single.TryParse(CGfX.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(0))
        Catch ex As Exception
            Call report_error("AllSideF.CGfX_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes COG(1) with the same parse-or-zero rule.
    ''' </summary>
    Private Sub CGFY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGFY.TextChanged
        Try
            Single.TryParse(CGFY.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(1))
        Catch ex As Exception
            Call report_error("AllSideF.CGFY_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes COG(2) with the same parse-or-zero rule.
    ''' </summary>
    Private Sub CGFZ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGFZ.TextChanged
        Try
            Single.TryParse(CGFZ.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(2))
        Catch ex As Exception
            Call report_error("AllSideF.CGFZ_TextChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

End Class
