' Lets the user pick the position switches, their lead types, a magnet type, proximity sensor
' counts, a special price adjustment and APF cable options for the selected actuator, and writes
' each choice straight into the shared PR record. SelectedSA supplies the rules: whether the
' actuator name contains "MXP", whether Hall switches, called-out magnets or dual magnets are
' allowed, and whether proximity sensors apply. The Load handler fills the combos and rebuilds the
' switch list from PR.SD, then sets the magnet radio buttons from PR.Magnet. Add and Remove keep
' PR.SD and the SwitchesAdded list in the same order. Magnet codes are 0 none, 1 single reed, 2
' single Hall, 3 dual reed and 4 dual Hall.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class PneumSwitches
	Inherits System.Windows.Forms.Form
	
	Private Sub AddSwitch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AddSwitch.Click
		Try
			
			Dim SW As String
			Dim LT As String
			'needs selections in both switches and leeds
			If (SwitchSelection.SelectedIndex <> - 1) And (LeadTypes.SelectedIndex <> - 1) Then
				SW = SwitchSelection.Text
				LT = LeadTypes.Text
				'Must not be a hall for a standard actuator
				If (InStr(SW, "Hall") = 0) Or SelectedSA.AllowHall Then
					' PR.NumberSwitches is the highest index in PR.SD, and -1 means no switches;
					' adding the first switch takes it from -1 to 0, and ReDim gives a one-element
					' array.
					PR.NumberSwitches = PR.NumberSwitches + 1
					ReDim Preserve PR.SD(PR.NumberSwitches)
					PR.SD(PR.NumberSwitches).Lead = LeadTypes.SelectedIndex
					PR.SD(PR.NumberSwitches).Switches = SwitchSelection.SelectedIndex
					'Need to select a magnet type -- default
					If (InStr(SW, "Reed") > 0 Or InStr(SW, "Triac") > 0) And PR.Magnet = 0 Then
						SingleReedMagnet.Checked = True
						PR.Magnet = 1
					End If
					' A Hall switch overrides a reed magnet: with PR.Magnet = 1 and neither Hall
					' button checked, adding a Hall switch moves the magnet to 2.
					If InStr(SW, "Hall") > 0 And (PR.Magnet = 0 Or (SingleHallMagnet.Checked = False And DualHallMagnet.Checked = False)) Then
						SingleHallMagnet.Checked = True
						PR.Magnet = 2
					End If
					' The list entry is added last, so its index matches the new PR.SD element.
					SwitchesAdded.Items.Add(SW & " with a " & LT)
				Else
					MsgBox("Halls are not allowed with this actuator")
				End If
			End If
		Catch excep As Exception
			
			report_error("PneumSwitches.AddSwitch_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub chkAPFCable_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAPFCable.CheckStateChanged
		Try
			If Not IsHandleCreated Then Exit Sub ' a value the Designer gives while the form is built is not stored
			PR.APFCable = chkAPFCable.CheckState
		Catch excep As System.Exception
			
			report_error("PneumSwitches.chkAPFCable_CheckStateChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub DualHallMagnet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DualHallMagnet.CheckedChanged
		Try
			' CheckedChanged fires both on the button being cleared and on the one being set; only
			' the newly checked button writes PR.Magnet. eventSender.Checked is late bound under
			' Option Strict Off.
			If eventSender.Checked Then
				If DualHallMagnet.Checked Then
					PR.Magnet = 4
				Else
					PR.Magnet = 0
				End If
			End If
		Catch excep As System.Exception
			
			report_error("PneumSwitches.DualHallMagnet_CheckedChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub DualReedMagnet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DualReedMagnet.CheckedChanged
		Try
			If eventSender.Checked Then
				If DualReedMagnet.Checked Then
					PR.Magnet = 3
				Else
					PR.Magnet = 0
				End If
			End If
		Catch excep As System.Exception
			
			report_error("PneumSwitches.DualReedMagnet_CheckedChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub PneumSwitches_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			
			Dim I As Short
			Dim LT As String
			Dim SW As String
            ' Screen number 45 marks this form in PR.CurrentScreen.
            CenterForm(Me)
			'updates the current screen
			PR.CurrentScreen = 45
			'empty the combos
			SwitchSelection.Items.Clear()
			LeadTypes.Items.Clear()
			' MXP actuators get their own switch and lead lists and never show the magnet choices.
			If SelectedSA.Actuator.Contains("MXP") Then
				SwitchSelection.Items.Add("Reed Switch, N.O.")
				SwitchSelection.Items.Add("Reed Switch, N.C.")
				SwitchSelection.Items.Add("Solid State, N.O., Sourcing(PNP)")
				SwitchSelection.Items.Add("Solid State, N.O., Sinking(NPN)")
				SwitchSelection.Items.Add("Solid State, N.C., Sourcing(PNP)")
				SwitchSelection.Items.Add("Solid State, N.C., Sinking(NPN)")

				LeadTypes.Items.Add("5 m (16.4 ft) Lead")
				LeadTypes.Items.Add("5 m (16.4 ft) QD Lead")
				Magnets.Visible = False
				NoMagnet.Checked = True
				'fill combo
			Else
				SwitchSelection.Items.Add("Reed Switch - Form C")
				SwitchSelection.Items.Add("Reed Switch - Form A")
				SwitchSelection.Items.Add("AC Triac")
				SwitchSelection.Items.Add("Hall -Effect - Sinking")
				SwitchSelection.Items.Add("Hall -Effect - Sourcing")
				SwitchSelection.Items.Add("")
                LeadTypes.Items.Add("5 m (16.4 ft) Lead")
				LeadTypes.Items.Add("5 m (16.4 ft) Lead QD")
			End If

			'if switches exist then fill listbox
			If PR.NumberSwitches > - 1 Then
				' Each saved switch is shown by selecting its indices and reading back the combo
				' text, so afterwards the combos are left on the last saved switch.
				For I = 0 To PR.NumberSwitches
					SwitchSelection.SelectedIndex = PR.SD(I).Switches
					LeadTypes.SelectedIndex = PR.SD(I).Lead
					SW = SwitchSelection.Text
					LT = LeadTypes.Text
					SwitchesAdded.Items.Add(SW & " with a " & LT)
					'if a magnet is not selected then pick a default
                    If Not SelectedSA.Actuator.Contains("MXP") Then
                         ' Gives a default magnet when a saved switch needs one that is not yet
                         ' set, with the same reed and Hall rules as AddSwitch_Click.
                         If (InStr(SW, "Reed") > 0 Or InStr(SW, "Triac") > 0) And _
                         (PR.Magnet = 0 Or _
                         (SingleReedMagnet.Checked = False And DualReedMagnet.Checked = False)) Then
							SingleReedMagnet.Checked = True
							PR.Magnet = 1
                         End If
                         If InStr(SW, "Hall") > 0 And (PR.Magnet = 0 Or (SingleHallMagnet.Checked = False And DualHallMagnet.Checked = False)) Then
                             SingleHallMagnet.Checked = True
                             PR.Magnet = 2
                         End If
                    End If

				Next 
			End If
			
			
			' The magnet frame is shown only for actuators that call out a magnet, and Hall
			' buttons are hidden last so they stay hidden even when dual magnets are allowed.
			If SelectedSA.CallOutMagnet Then
				'hierarchy of switches
				If SelectedSA.AllowDualMagnets Then
					DualReedMagnet.Visible = True
					DualHallMagnet.Visible = True
				Else
					DualReedMagnet.Visible = False
					DualHallMagnet.Visible = False
				End If
				SingleHallMagnet.Visible = True
				SingleReedMagnet.Visible = True
				'may not allow halls
				If Not SelectedSA.AllowHall Then
					DualHallMagnet.Visible = False
					SingleHallMagnet.Visible = False
				End If
			Else
				Magnets.Visible = False
                ' With no called-out magnet the stored code is reset to 0, which the chain below
                ' turns into NoMagnet being checked.
                PR.Magnet = 0
			End If
			
			' Checking a radio button here fires its CheckedChanged handler, which writes the same
			' code back to PR.Magnet.
			If PR.Magnet = 1 Then
				SingleReedMagnet.Checked = True
			ElseIf PR.Magnet = 2 Then 
				SingleHallMagnet.Checked = True
			ElseIf PR.Magnet = 3 Then 
				DualReedMagnet.Checked = True
			ElseIf PR.Magnet = 4 Then 
				DualHallMagnet.Checked = True
			ElseIf PR.Magnet = 0 Then 
				NoMagnet.Checked = True
			End If
			
			
			' Proximity value 1 hides the sensor counts; any other value shows the sink count from
			' PR.Proximities(0) and the source count from PR.Proximities(1).
			If SelectedSA.Proximity <> 1 Then
				ProximitySensors.Visible = True
				SinkProx.Text = CStr(PR.Proximities(0))
				SourceProx.Text = CStr(PR.Proximities(1))
			Else
				ProximitySensors.Visible = False
			End If
			
			IsSpecial.CheckState = PR.Special
			If PR.Special Then
				PriceAdj.Visible = True
				PriceDescr.Visible = True
			Else
				PriceAdj.Visible = False
				PriceDescr.Visible = False
				Label3.Visible = False
				Label4.Visible = False
				Label5.Visible = False
			End If
			
			
			' Setting these texts raises their change handlers, which write the values back into
			' PR.
			PriceAdj.Text = CStr(PR.SpecialPrice)
			PriceDescr.Text = PR.SpecialDescription
			If Not forInternalUseOnly Then
				ModStandard.Visible = False
			End If
			
			
			
			chkAPFCable.CheckState = PR.APFCable
			' APF voltage 0 selects the first button and every other value selects the second,
			' matching the index that rbAPFVolt_CheckedChanged stores.
			If PR.APFVoltage = 0 Then
				rbAPFVolt(0).Checked = True
			Else
				rbAPFVolt(1).Checked = True
			End If
			
			' The APF options are only made visible here, never hidden, so their visibility
			' depends on the designer default.
			If PR.APF Then
				APFOptions.Visible = True
			End If
			
			
		Catch excep As System.Exception
			
			report_error("PneumSwitches.PneumSwitches_Load", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub IsSpecial_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IsSpecial.CheckStateChanged
		Try
			' Any nonzero CheckState counts as True, so an indeterminate state is treated as
			' special too.
			PR.Special = IsSpecial.CheckState
			
			If PR.Special Then
				PriceAdj.Visible = True
				PriceDescr.Visible = True
				Label3.Visible = True
				Label4.Visible = True
				Label5.Visible = True
			Else
				PriceAdj.Visible = False
				PriceDescr.Visible = False
				Label3.Visible = False
				Label4.Visible = False
				Label5.Visible = False
			End If
			
		Catch excep As System.Exception
			
			report_error("PneumSwitches.IsSpecial_CheckStateChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub PriceAdj_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PriceAdj.Change
		Try
			' Val reads the leading number and gives 0 for text that does not start with a number,
			' so a blank box stores a price of 0.
			PR.SpecialPrice = Val(PriceAdj.Text)
		Catch excep As System.Exception
			
			report_error("PneumSwitches.PriceAdj_Change", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub PriceDescr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PriceDescr.TextChanged
		Try
			PR.SpecialDescription = PriceDescr.Text
			
		Catch excep As System.Exception
			
			report_error("PneumSwitches.PriceDescr_TextChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub rbAPFVolt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbAPFVolt.CheckedChanged
		Try
			
			If eventSender.Checked Then
				' The index within the rbAPFVolt control array becomes the stored voltage code.
				Dim index As Short = rbAPFVolt.GetIndex(eventSender)
				
				PR.APFVoltage = index
				
			End If
		Catch excep As System.Exception
			
			report_error("PneumSwitches.rbAPFVolt_CheckedChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub SinkProx_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SinkProx.Change
		Try
			' CShort throws for counts beyond the Short range; the catch reports it and PR keeps
			' its previous value.
			PR.Proximities(0) = CShort(Val(SinkProx.Text))
		Catch excep As System.Exception
			
			report_error("PneumSwitches.SinkProx_Change", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub NoMagnet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NoMagnet.CheckedChanged
		Try
			If eventSender.Checked Then
				' With no switches, None can be chosen freely; once switches exist, clicking None
				' re-checks the button for the current PR.Magnet, so a magnet already chosen
				' cannot be cleared this way.
				If PR.NumberSwitches < 0 Then
					If NoMagnet.Checked Then
						PR.Magnet = 0
					End If
				Else
					If PR.Magnet = 1 Then
						SingleReedMagnet.Checked = True
					ElseIf PR.Magnet = 2 Then 
						SingleHallMagnet.Checked = True
					ElseIf PR.Magnet = 3 Then 
						DualReedMagnet.Checked = True
					ElseIf PR.Magnet = 4 Then 
						DualHallMagnet.Checked = True
					ElseIf PR.Magnet = 0 Then 
						NoMagnet.Checked = True
					End If
				End If
			End If
		Catch excep As System.Exception
			
			report_error("PneumSwitches.NoMagnet_CheckedChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub RemoveSwitch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RemoveSwitch.Click
		Try
			Dim Chg As Boolean
			Dim I As Short
			'no selections do nothing
			Chg = False
			If SwitchesAdded.SelectedIndex <> - 1 Then
				' Moves every element after the selected one down by one place. For example, with
				' three switches (NumberSwitches 2), removing index 0 copies SD(1) to SD(0) and
				' SD(2) to SD(1), and ReDim then trims the array to two elements.
				For I = 0 To PR.NumberSwitches - 1
					If I = SwitchesAdded.SelectedIndex Then Chg = True
					If Chg Then
						PR.SD(I) = PR.SD(I + 1)
					End If
				Next 
				PR.NumberSwitches = PR.NumberSwitches - 1
				' Removing the only switch erases the array, which matches the -1 "no switches"
				' state checked in the Load handler.
				If PR.NumberSwitches < 0 Then
					Erase PR.SD
				Else
					ReDim Preserve PR.SD(PR.NumberSwitches)
				End If
				' The list entry is removed after the array update, and PR.Magnet stays unchanged
				' even when no switches remain.
				SwitchesAdded.Items.RemoveAt((SwitchesAdded.SelectedIndex))
			End If
		Catch excep As Exception
			
			report_error("PneumSwitches.RemoveSwitch_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub SingleHallMagnet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SingleHallMagnet.CheckedChanged
		Try
			If eventSender.Checked Then
				If SingleHallMagnet.Checked Then
					PR.Magnet = 2
				Else
					PR.Magnet = 0
				End If
			End If
		Catch excep As System.Exception
			
			report_error("PneumSwitches.SingleHallMagnet_CheckedChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub SingleReedMagnet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SingleReedMagnet.CheckedChanged
		Try
			If eventSender.Checked Then
				If SingleReedMagnet.Checked Then
					PR.Magnet = 1
				Else
					PR.Magnet = 0
				End If
			End If
			
		Catch excep As System.Exception
			
			report_error("PneumSwitches.SingleReedMagnet_CheckedChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub SourceProx_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SourceProx.Change
		Try
			PR.Proximities(1) = CShort(Val(SourceProx.Text))
		Catch excep As System.Exception
			
			report_error("PneumSwitches.SourceProx_Change", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub SwitchInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SwitchInfo.Click
		Try
            If SelectedSA.Actuator.Contains("MXP") Then
                ' Opens the spec sheet for the actuator family as a modal dialog, so control
                ' returns here only after it closes.
                SWspecsMX.ShowDialog()
            Else
                pnSWspecs.ShowDialog()
            End If
		Catch excep As System.Exception
			
			report_error("PneumSwitches.SourceProx_Change", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	''' <summary>
	''' Public so the navigation can go forward: this form closes before the report form is shown.
	''' </summary>
	Public Sub btnNext_Click()
		Try
			Me.Close()
			AllReport.Show()

		Catch excep As System.Exception

			report_error("PneumSwitches.SourceProx_Change", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	''' <summary>
	''' Goes back to the accessory form, closing this one first.
	''' </summary>
	Public Sub btnPrevious_Click()
		Try
			Me.Close()
			PneumAcc.Show()

		Catch excep As System.Exception

			report_error("PneumSwitches.SourceProx_Change", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	Public Sub RemoteUnload()
		Try
			Me.Close()
		Catch excep As System.Exception

			report_error("PneumSwitches.SourceProx_Change", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
End Class
