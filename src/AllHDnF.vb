' Edits a single load entry, LFD(EditWhichLoad) of segment MD(WhichSegment), through a form with a
' description, three force components, three centre-of-gravity coordinates and three support check
' boxes. The shared indexes WhichSegment and EditWhichLoad, and the EditLoads flag, must be set
' before the form opens. Load grows the entry array when needed, fills the controls and clears
' EditLoads. After that, each change handler writes its parsed value straight into the shared
' entry, so there is no separate save step and Done only closes the form.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class AllHDnF
	Inherits System.Windows.Forms.Form
	
	Private Sub AllHDnF_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
		Try
			' Code 34 is the double-quote character. It is replaced by 0 and marked Handled, so
			' the key is swallowed wherever this event sees it.
			Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
			If KeyAscii = 34 Then KeyAscii = 0
			eventArgs.KeyChar = Chr(KeyAscii)
			If KeyAscii = 0 Then
				eventArgs.Handled = True
			End If
		Catch ex As Exception
			report_error("AllHDnF.AllHDnF_KeyPress", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub BrDescription_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BrDescription.TextChanged
		Try
			' Every keystroke overwrites the stored description, and so does the initial fill from
			' Load.
			MD(WhichSegment).LFD(EditWhichLoad).Description = BrDescription.Text
		Catch ex As Exception
			report_error("AllHDnF.AllHDnF_KeyPress", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
		Try
			Me.Close()
		Catch ex As Exception
			report_error("AllHDnF.Done_Click", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub AllHDnF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			CenterForm(Me)
			PData = New PneumaticData
			' Captions are replaced only for French. Otherwise the designer texts stay.
			If UserSettings.Language = "French" Then
				DefineForceLbl.Text = PData.LangRetrieve(98)
				DescrLabel.Text = PData.LangRetrieve(76)
				ForceComment.Text = PData.LangRetrieve(132)
				Done.Text = PData.LangRetrieve(113)
				GuidesMoments.Text = PData.LangRetrieve(151)
				frameCG.Text = PData.LangRetrieve(97)
				ArrowMessage.Text = PData.LangRetrieve(59)
				Prevent(0).Text = PData.LangRetrieve(252)
				Prevent(1).Text = PData.LangRetrieve(253)
				Prevent(2).Text = PData.LangRetrieve(254)
				Me.Text = PData.LangRetrieve(144)
			End If
			Loading = True
			Dim I As Short
			' The three length labels sit beside the three coordinate boxes, and the three force
			' labels beside Fx, Fy and Fz.
			For I = 0 To 2
				LengthUnit.Item(I).Text = User.Length
			Next 
			
			For I = 0 To 2
				ForceUnit.Item(I).Text = User.Force
			Next 
			
			PR.Incline = 0
			' An index past the current count appends a new entry. For example, with NumberLoads 3
			' and EditWhichLoad 4, the array's upper bound and NumberLoads both become 4, and the
			' earlier entries are kept by Preserve.
			If EditWhichLoad > MD(WhichSegment).NumberLoads Then
				MD(WhichSegment).NumberLoads = EditWhichLoad
				ReDim Preserve MD(WhichSegment).LFD(EditWhichLoad)
				MD(WhichSegment).LFD(EditWhichLoad).IsLoad = False
			End If
			BrDescription.Text = MD(WhichSegment).LFD(EditWhichLoad).Description
			' Only a new entry is initialised; an edited one keeps its values.
			If Not EditLoads Then MD(WhichSegment).LFD(EditWhichLoad).Initialize()
			' Supported holds CheckState values: 0 is unchecked, 1 checked and 2 indeterminate.
			' Setting CheckState here fires Prevent_CheckStateChanged, which writes the same value
			' back.
			Prevent(0).CheckState = CType(MD(WhichSegment).LFD(EditWhichLoad).Supported(0), System.Windows.Forms.CheckState)
			Prevent(1).CheckState = CType(MD(WhichSegment).LFD(EditWhichLoad).Supported(1), System.Windows.Forms.CheckState)
			Prevent(2).CheckState = CType(MD(WhichSegment).LFD(EditWhichLoad).Supported(2), System.Windows.Forms.CheckState)
			' PData is needed only for the caption lookups above, so it is dropped once they are
			' done.
			PData = Nothing
			' The boxes are refilled from the entry, edited or new (its zeros once initialised), and
			' EditLoads is cleared for the next opening. Setting these texts fires the TextChanged
			' handlers, which parse them back into Force and COG. A stored 1.234 therefore comes
			' back as 1.23.
			Fx.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).Force(0), "0.00")
			Fy.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).Force(1), "0.00")
			Fz.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).Force(2), "0.00")
			CGfX.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(0), "0.00")
			CGFY.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(1), "0.00")
			CGFZ.Text = VB6.Format(MD(WhichSegment).LFD(EditWhichLoad).COG(2), "0.00")
			EditLoads = False
			Loading = False
		Catch ex As Exception
			report_error("AllHDnF.AllHDnF_Load", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub Fy_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fy.TextChanged
		Try
			' TryParse sets the target to 0 when parsing fails. Text such as "abc", or an empty
			' box, therefore stores 0 in Force(1) instead of keeping the old value.
			Single.TryParse(Fy.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(1))
		Catch ex As Exception
			report_error("AllHDnF.Fy_TextChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	
	Private Sub Fz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fz.TextChanged
		Try
			' Same rule as Fy: unparsable text stores 0 in Force(2).
			Single.TryParse(Fz.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(2))
		Catch ex As Exception
			report_error("AllHDnF.Fz_TextChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub Fx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fx.TextChanged
		Try
			' Same rule: unparsable text stores 0 in Force(0).
			Single.TryParse(Fx.Text, MD(WhichSegment).LFD(EditWhichLoad).Force(0))
		Catch ex As Exception
			report_error("AllHDnF.Fx_TextChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub CGfX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGfX.TextChanged
		Try
			' The COG boxes follow the force rule, so text that fails to parse stores 0 in the
			' coordinate.
			Single.TryParse(CGfX.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(0))
		Catch ex As Exception
			report_error("AllHDnF.CGfX_TextChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub CGFY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGFY.TextChanged
		Try
			' Unparsable text stores 0 in COG(1).
			Single.TryParse(CGFY.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(1))
		Catch ex As Exception
			report_error("AllHDnF.CGFY_TextChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub CGFZ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGFZ.TextChanged
		Try
			' Unparsable text stores 0 in COG(2).
			Single.TryParse(CGFZ.Text, MD(WhichSegment).LFD(EditWhichLoad).COG(2))
		Catch ex As Exception
			report_error("AllHDnF.CGFZ_TextChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
	
	Private Sub Prevent_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Prevent.CheckStateChanged
		Try
			' GetIndex returns the control-array position, 0 to 2, of the box that changed. That
			' position is also the index into Supported.
			Dim Index As Short = Prevent.GetIndex(eventSender)
			MD(WhichSegment).LFD(EditWhichLoad).Supported(Index) = Prevent(Index).CheckState
		Catch ex As Exception
			report_error("AllHDnF.Prevent_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
		End Try
	End Sub
End Class
