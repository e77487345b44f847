' Lets the user choose accessories for the actuator in SelectedSA: supports, mount plates, T-nuts,
' float mount, ports, port thread, APF and shocks. Load copies the values stored in PR into the
' controls and hides the options the actuator does not allow. Each control's change handler writes
' its value straight back into PR, so PR holds the choices and the form keeps only the Loading
' flag. ShockChecks sets which shock and cushion details are visible; it runs once after Load and
' again whenever a shock radio button becomes checked. btnNext_Click blocks advancing until shock
' alignment is chosen where the sizing requires it, then closes the form and shows PneumSwitches.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports PneumSize.Common
Friend Class PneumAcc
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set only while Load copies PR into the controls. Those assignments raise the change
    ''' handlers, and ShockChecks returns at once while this is True, so visibility is worked out
    ''' only after every control holds its value.
    ''' </summary>
    Dim Loading As Boolean

	''' <summary>
	''' Sets the MDI parent and shows it before this form appears.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = PnMDIForm
		PnMDIForm.Show()
		' Load is attached here rather than by a Handles clause, so PneumAcc_Load runs when this
		' instance is first shown.
		AddHandler Me.Load, AddressOf PneumAcc_Load
	End Sub

    ''' <summary>
    ''' Shows the choices kept in PR for the actuator in SelectedSA and only the options that
    ''' actuator offers. Setting the controls fires their handlers, which write the same values
    ''' back into PR; ShockChecks waits until Loading is cleared and then runs once.
    ''' </summary>
    Private Sub PneumAcc_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim CushPercent As Single
        Try
            Loading = True
            CenterForm(Me)
            PR.CurrentScreen = 40

            ChosenActuator.Text = SelectedSA.BriefConfig

            ' Supports, plates and T-nuts are shown only where the actuator offers them, with the
            ' count the sizing found beside the box for the count ordered.
            TubeSupport.Visible = SelectedSA.AllowTS
            QtyTube2.Visible = SelectedSA.AllowTS
            DisplaySupports.Visible = SelectedSA.AllowTS
            DisplaySupports.Text = SelectedSA.Supports & " Required"
            ' Setting each box's text raises its TextChanged handler, which parses the text back
            ' into the same PR field. A value already within range therefore comes back unchanged.
            QtyTube2.Text = CStr(PR.TubeSupport)
            QtyFoot2.Text = CStr(PR.FootMount)
            MP.Visible = SelectedSA.AllowMount
            MountPlates2.Visible = SelectedSA.AllowMount
            IncludedPlates.Visible = SelectedSA.AllowMount
            IncludedPlates.Text = SelectedSA.Supports & " Required"
            MountPlates2.Text = CStr(PR.MountPlates)
            ' CalculateTnuts counts T-nuts only when AllowTNuts is 0.
            AdditionalTNuts.Visible = (SelectedSA.AllowTNuts = 0)
            TNuts2.Visible = (SelectedSA.AllowTNuts = 0)
            DisplayTNuts.Visible = (SelectedSA.AllowTNuts = 0)
            DisplayTNuts.Text = SelectedSA.TNuts & " Included"
            TNuts2.Text = CStr(PR.AddTNuts)

            FloatMount.Visible = SelectedSA.AllowFloat
            ' Only a stored 1 checks the box; any other value leaves it unchecked.
            If PR.FloatMount = 1 Then FloatMount.CheckState = System.Windows.Forms.CheckState.Checked Else FloatMount.CheckState = System.Windows.Forms.CheckState.Unchecked
            If PR.SingleEnd Then SingleEnd.CheckState = System.Windows.Forms.CheckState.Checked Else SingleEnd.CheckState = System.Windows.Forms.CheckState.Unchecked
            Ports.Visible = SelectedSA.Allow4Port
            ' The port boxes are only ever checked here, never cleared. When PR holds False, each
            ' box keeps the state it already had.
            If PR.FourPort(0) Then LeftPort.CheckState = System.Windows.Forms.CheckState.Checked
            If PR.FourPort(1) Then RightPort.CheckState = System.Windows.Forms.CheckState.Checked

            ' MXP actuators choose their ports in MXPorts; the others use the metric option and
            ' its port group. GetConfigurator reads PR.MetricAct and PR.Taper the same way.
            If SelectedSA.Actuator.Contains("MXP") Then
                MetricOption.Visible = False
                MetricPort.Visible = False
                MXPorts.Visible = True
                SingleEnd.Visible = True
                ' MetricAct 0 selects NPT whatever Taper holds. Otherwise Taper chooses between
                ' the two metric buttons. Each button's handler rewrites both PR.MetricAct and
                ' PR.Taper. For example, MetricAct 1 with Taper nonzero checks MetrTaperButton,
                ' which stores Taper 1 and MetricAct 1 and also checks TaperOption.
                If PR.MetricAct = 0 Then
                    NPTButton.Checked = True
                ElseIf PR.Taper Then
                    MetrTaperButton.Checked = True
                Else
                    MetrParButton.Checked = True
                End If
            Else
                MXPorts.Visible = False
                SingleEnd.Visible = (SelectedSA.AllowSingleEnd = 2)
                ' Any nonzero MetricAct checks the box, and the box's handler stores exactly 1 or
                ' 0.
                If PR.MetricAct <> 0 Then MetricOption.CheckState = System.Windows.Forms.CheckState.Checked Else MetricOption.CheckState = System.Windows.Forms.CheckState.Unchecked
                ' Same test as MetricOption_CheckStateChanged, so the port group shows only for
                ' metric actuators that allow parallel threads.
                MetricPort.Visible = (PR.MetricAct = 1 And SelectedSA.AllowParallel = True)
                If PR.Taper Then TaperOption.Checked = True Else ParallelOption.Checked = True
            End If

            ' APF is offered on BC3 actuators other than the dual BC3D, as in ShockChecks.
            frmAPF.Visible = InStr(SelectedSA.Actuator, "BC3") > 0 And InStr(SelectedSA.ConfigString, "BC3D") = 0
            ' chkAPF_CheckStateChanged stores the CheckState as a number, and Checked is 1, so
            ' this reads back the value that handler writes.
            If PR.APF = 1 Then chkAPF.CheckState = System.Windows.Forms.CheckState.Checked

            ' Shocks: the cushion share is worked out as in btnNext_Click, a zero KE counting as
            ' over capacity.
            If SelectedSA.KE = 0 Then
                CushPercent = 101
            Else
                ' Example: CushionValue 30 and KE 40 give 75, shown as "75%". UseShocks stays
                ' hidden and CushionMessage is enabled. With KE 0 the label reads "101%" and
                ' UseShocks shows, but ExceedsCapacity stays hidden because KE is zero.
                CushPercent = (SelectedSA.CushionValue / SelectedSA.KE) * 100
            End If
            Percentnone.Text = VB6.Format(CushPercent, "0") & "%"
            UseShocks.Visible = (CushPercent > 100)
            ExceedsCapacity.Visible = (CushPercent > 100 And SelectedSA.KE <> 0)
            CushionMessage.Enabled = (CushPercent <= 100)
            ' Both start hidden here; only ShockChecks shows them.
            TellNoShocks.Visible = False
            ShockSpecs.Visible = False
            ' Shocks can be chosen only when the sizing found one for this actuator.
            LightDuty.Enabled = (SelectedSA.ShockSelected <> "Failed" And SelectedSA.ShockSelected <> "None")
            If PR.ShockAlignment = 1 Then AlignmentNeeded.CheckState = System.Windows.Forms.CheckState.Checked
            ' These assignments run the quantity handlers, which cap each stored count at 2.
            RigidQuantity2.Text = CStr(PR.ShockQuantity(0))
            AdjQuantity2.Text = CStr(PR.ShockQuantity(1))
            ' When checking a radio changes its state, its handler makes that ShocksType entry the
            ' only True one and calls ShockChecks, which returns because Loading is still set.
            ' Checking NoShocks this way also writes "0" into both quantity boxes.
            If PR.ShocksType(0) Then
                LightDuty.Checked = True
            ElseIf PR.ShocksType(1) Then
                ShockHardware.Checked = True
            Else
                NoShocks.Checked = True
            End If

            ' Loading must be cleared before ShockChecks runs, or it would return without doing
            ' anything.
            Loading = False
            ShockChecks()
            PnMDIForm.UpdateMenus()
        Catch ex As Exception
            ' Cleared here too, so that after a failed load the shock radios can still run
            ' ShockChecks.
            Loading = False
            report_error("PneumAcc.PneumAcc_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub chkAPF_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAPF.CheckStateChanged
        Try

            ' Stores the CheckState enum as its number: Unchecked 0, Checked 1, Indeterminate 2.
            PR.APF = chkAPF.CheckState

        Catch ex As Exception
            report_error("PneumAcc.chkAPF_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    Private Sub AdjQuantity2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdjQuantity2.TextChanged
        Try
            ' Val reads the leading number of the text, so "3x" gives 3 and "" gives 0. CShort
            ' raises an overflow above 32767, which the Catch reports. Any count above 2 is stored
            ' as 2, and the box is rewritten to "2". Rewriting the box raises this handler once
            ' more, and that second pass stores 2. For example, typing 5 stores 5 and then 2.
            PR.ShockQuantity(1) = CShort(Val(AdjQuantity2.Text))
            If Val(AdjQuantity2.Text) > 2 Then
                PR.ShockQuantity(1) = 2
                AdjQuantity2.Text = 2.ToString
            End If

        Catch ex As Exception
            report_error("PneumAcc.AdjQuantity2_Change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Private Sub AlignmentNeeded_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AlignmentNeeded.CheckStateChanged
        Try

            ' btnNext_Click refuses to advance while this is 0 and the shock mount check reported
            ' "Failed".
            If AlignmentNeeded.CheckState = System.Windows.Forms.CheckState.Checked Then
                PR.ShockAlignment = 1
            Else
                PR.ShockAlignment = 0
            End If

        Catch ex As Exception
            report_error("PneumAcc.AlignmentNeeded_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub FloatMount_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FloatMount.CheckStateChanged
        Try
            Console.WriteLine("FloatMount.CheckState: " & FloatMount.CheckState.ToString)
            If FloatMount.CheckState = System.Windows.Forms.CheckState.Checked Then
                PR.FloatMount = 1
            Else
                PR.FloatMount = 0
            End If
        Catch ex As Exception
            report_error("PneumAcc.FloatMount_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Private Sub PneumAcc_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' When neither shock quantity is above zero, the stored type is reset to no shocks
            ' whatever radio button was chosen. Closing through btnNext_Click or RemoteUnload also
            ' runs this handler.
            If PR.ShockQuantity(0) = 0 And PR.ShockQuantity(1) = 0 Then
                PR.ShocksType(2) = True
                PR.ShocksType(1) = False
                PR.ShocksType(0) = False
            End If
        Catch ex As Exception
            report_error("PneumAcc.PneumAcc_FormClosed", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub LeftPort_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LeftPort.CheckStateChanged
        Try
            ' CBool maps Unchecked to False and both Checked and Indeterminate to True.
            PR.FourPort(0) = CBool(LeftPort.CheckState)
        Catch ex As Exception
            report_error("PneumAcc.LeftPort_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub LightDuty_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LightDuty.CheckedChanged

        Try
            ' With Option Strict Off, Checked is read late-bound from the sender. CheckedChanged
            ' fires for the radio being checked and for the one being cleared; only the checked
            ' one acts, so ShocksType changes once per switch.
            If eventSender.Checked Then
                PR.ShocksType(0) = True
                PR.ShocksType(1) = False
                PR.ShocksType(2) = False

                ShockChecks()
            End If
        Catch ex As Exception
            report_error("PneumAcc.LightDuty_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Private Sub MetricOption_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MetricOption.CheckStateChanged

        Try
            If MetricOption.CheckState = System.Windows.Forms.CheckState.Checked Then
                PR.MetricAct = 1
            Else
                PR.MetricAct = 0
            End If
            ' Same condition Load uses, so the metric port group follows the box whenever it
            ' changes.
            If PR.MetricAct = 1 And SelectedSA.AllowParallel = True Then
                MetricPort.Visible = True
            Else
                MetricPort.Visible = False
            End If


        Catch ex As Exception
            report_error("PneumAcc.MetricOption_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Private Sub MountPlates2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountPlates2.TextChanged
        Try

            ' Parsed like the shock quantities but with no upper limit.
            PR.MountPlates = CShort(Val(MountPlates2.Text))
        Catch ex As Exception
            report_error("PneumAcc.MountPlates2_Change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub NoShocks_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NoShocks.CheckedChanged
        Try
            If eventSender.Checked Then
                PR.ShocksType(2) = True
                PR.ShocksType(1) = False
                PR.ShocksType(0) = False
                ' These assignments run the quantity handlers, which store 0 in both ShockQuantity
                ' entries. FormClosed then keeps the no-shock type.
                RigidQuantity2.Text = "0"
                AdjQuantity2.Text = "0"
                ShockChecks()
            End If
        Catch ex As Exception
            report_error("PneumAcc.NoShocks_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub


    Private Sub ParallelOption_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ParallelOption.CheckedChanged
        Try
            ' ParallelOption and TaperOption share a group. Only the button that became checked
            ' writes Taper, as 0 here and 1 in TaperOption_CheckedChanged.
            If eventSender.Checked Then
                PR.Taper = 0
            End If
        Catch ex As Exception
            report_error("PneumAcc.ParallelOption_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Private Sub QtyFoot2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QtyFoot2.TextChanged
        Try
            PR.FootMount = CShort(Val(QtyFoot2.Text))
            ' Any count above 2 is stored as 2; for example, typing 5 stores 2 in PR.FootMount.
            If Val(QtyFoot2.Text) > 2 Then
                PR.FootMount = 2
            End If

        Catch ex As Exception
            report_error("PneumAcc.QtyFoot2_Change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub QtyTube2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QtyTube2.TextChanged
        Try
            ' Stored as parsed, with no cap.
            PR.TubeSupport = CShort(Val(QtyTube2.Text))
        Catch ex As Exception
            report_error("PneumAcc.QtyTube2_Change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
    Private Sub RightPort_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RightPort.CheckStateChanged
        Try
            ' Same mapping as LeftPort, for the second entry of FourPort.
            PR.FourPort(1) = CBool(RightPort.CheckState)
        Catch ex As Exception
            report_error("PneumAcc.RightPort_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Private Sub RigidQuantity2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RigidQuantity2.TextChanged
        Try
            ' Same parsing and cap of 2 as AdjQuantity2_TextChanged, for the first ShockQuantity
            ' entry.
            PR.ShockQuantity(0) = CShort(Val(RigidQuantity2.Text))
            If Val(RigidQuantity2.Text) > 2 Then
                PR.ShockQuantity(0) = 2
                RigidQuantity2.Text = 2.ToString
            End If
        Catch ex As Exception
            report_error("PneumAcc.RigidQuantity2_Change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub ShockHardware_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ShockHardware.CheckedChanged

        Try
            ' Makes hardware-only the single True entry of ShocksType before ShockChecks redraws
            ' the panel.
            If eventSender.Checked Then
                PR.ShocksType(1) = True
                PR.ShocksType(2) = False
                PR.ShocksType(0) = False
                ShockChecks()
            End If
        Catch ex As Exception
            report_error("PneumAcc.ShockHardware_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub ShockSpecs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ShockSpecs.Click

        Dim AnswerFromMsgBox As Short

        Try

            ' Both figures come from SizeShock: entry 5 is shown as the force and entry 4 as the
            ' energy. In metric they are converted to N and Nm first. The ".0" format keeps one
            ' decimal; for example, 12.345 shows as "12.3".
            If UserSettings.Units = "Metric" Then
                AnswerFromMsgBox = MsgBox("Data to size shocks: Propelling Force " & VB6.Format(LbftoNewton(SelectedSA.SizeShock(5)), ".0") & " N  Kinetic Energy " & VB6.Format(InLbtoNewtonM(SelectedSA.SizeShock(4)), ".0") & " Nm")
            Else
                AnswerFromMsgBox = MsgBox("Data to size shocks: Propelling Force " & VB6.Format(SelectedSA.SizeShock(5), ".0") & " lbs  Kinetic Energy " & VB6.Format(SelectedSA.SizeShock(4), ".0") & " in-lbs")
            End If

        Catch ex As Exception
            report_error("PneumAcc.ShockSpecs_Click", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    Private Sub SingleEnd_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SingleEnd.CheckStateChanged
        Try

            If SingleEnd.CheckState = System.Windows.Forms.CheckState.Checked Then
                PR.SingleEnd = True
            Else
                PR.SingleEnd = False
            End If

        Catch ex As Exception
            report_error("PneumAcc.SingleEnd_CheckStateChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause and takes no arguments, so it runs only when called directly. Closing
    ''' first runs FormClosed before PneumResults is shown.
    ''' </summary>
    Public Sub btnPrevious_Click()
        Try

            Me.Close()
            PneumResults.Show()
            ' The new results form is the current screen again, so New, Open and the next sizing
            ' close it rather than show its old list.
            CurrentForm = PneumResults

        Catch ex As Exception
            report_error("PneumAcc.btnPrevious_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Public Sub btnNext_Click()

        Try
            Dim CushPercent As Single
            ' Same cushion share as Load. Because a zero KE gives 101 here, the check below also
            ' applies when no cushion value can be worked out.
            If SelectedSA.KE = 0 Then
                CushPercent = 101
            Else
                CushPercent = ((SelectedSA.CushionValue / SelectedSA.KE) * 100)
            End If
            Console.WriteLine("PR.Taper: " & PR.Taper.ToString)
            Console.WriteLine("PR.MetricAct: " & PR.MetricAct.ToString)
            ' Example: ShockMountError "Failed", AlignmentNeeded unchecked and LightDuty chosen
            ' shows the message, sets DoNotAdvance and leaves the form open. With NoShocks and a
            ' 75% cushion share, the check passes.
            If SelectedSA.ShockMountError = "Failed" And PR.ShockAlignment = 0 And (PR.ShocksType(0) Or PR.ShocksType(1) Or CushPercent > 100) Then
                MsgBox("A moment is created which is greater than the actuator's specifications when stopping the load with the shock.  You need to choose to align the shocks to the load's center of gravity")
                DoNotAdvance = True
                Exit Sub
            End If
            ' Cleared before closing so that an earlier refusal does not keep blocking the move to
            ' the next screen.
            DoNotAdvance = False


            ' Close runs FormClosed, which may reset the shock type, before PneumSwitches is
            ' shown.
            Me.Close()
            PneumSwitches.Show()
            Console.WriteLine("PR.FloatMount: " & PR.FloatMount.ToString)
        Catch ex As Exception
            report_error("PneumAcc.btnNext_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
    Private Sub TaperOption_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TaperOption.CheckedChanged
        Try
            ' The pair to ParallelOption_CheckedChanged; only the newly checked button writes
            ' Taper.
            If eventSender.Checked Then
                PR.Taper = 1
            End If
        Catch ex As Exception
            report_error("PneumAcc.TaperOption_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Private Sub TNuts2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TNuts2.TextChanged
        Try
            ' Stored as parsed, with no cap.
            PR.AddTNuts = CShort(Val(TNuts2.Text))
        Catch ex As Exception
            report_error("PneumAcc.TNuts2_Change", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub ShockChecks()
        'The purpose of this routine is to keep track of what primary opions the user selects
        'and decides what if any shocks are needed
        Try
            ' Also reached from the shock radio handlers while Load sets controls; returning here
            ' leaves the final pass to Load.
            If Loading = True Then Exit Sub


            ' Choosing either shock type hides and unchecks FloatMount and chkAPF. Their own
            ' handlers then store 0 in PR.FloatMount and PR.APF.
            If (PR.ShocksType(0) = True Or PR.ShocksType(1) = True) Then
                FloatMount.Visible = False
                FloatMount.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkAPF.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkAPF.Visible = False
            Else

                ' Same BC3 test as Load.
                If InStr(SelectedSA.Actuator, "BC3") > 0 And InStr(SelectedSA.ConfigString, "BC3D") = 0 Then 'If the BC3 is selected
                    chkAPF.Visible = True
                Else
                    chkAPF.Visible = False
                    ' PR.APF is zeroed directly as well as through the box's handler, which runs
                    ' only if the box was checked.
                    PR.APF = 0
                    chkAPF.CheckState = System.Windows.Forms.CheckState.Unchecked
                End If
                ' This branch only shows FloatMount; it is hidden in the shocks branch above and
                ' by Load.
                If SelectedSA.AllowFloat = True Then
                    FloatMount.Visible = True
                End If
            End If


            'Integers 0, 1, or 2 were used for ease of development.
            'where "0" is light duty shocks, "1" are hardware shocks, and "2" is no shock
            'ShockChecks will also display useful information on the form

            If PR.ShocksType(0) = True Then 'light duty shocks
                ShockQuantity.Visible = True ' Display the question of quantity
                FloatMount.CheckState = System.Windows.Forms.CheckState.Unchecked 'shocks do not compensate for mold shift
                None.Visible = False 'hide information not needed
                CushionMoment.Visible = False
                CushionMessage.Visible = False
                Percentnone.Visible = False
                InternalUsage.Visible = False
                EnergyBar.Visible = True
                ShockLbl.Visible = True

                ' AlignmentNeeded shows only when the shock mount check reported "Failed", the
                ' same condition btnNext_Click enforces.
                If SelectedSA.ShockMountError = "Failed" Then AlignmentNeeded.Visible = True Else AlignmentNeeded.Visible = False  'See if the shock needs to be aligned

            ElseIf PR.ShocksType(1) = True Then 'Shock hardware only
                ShockQuantity.Visible = True ' Display the question of quantity
                FloatMount.CheckState = System.Windows.Forms.CheckState.Unchecked 'shocks do not compensate for mold shift
                CushionMoment.Visible = False 'hide cushion information
                None.Visible = False
                CushionMessage.Visible = False
                Percentnone.Visible = False
                InternalUsage.Visible = False
                EnergyBar.Visible = False
                ShockLbl.Visible = False

                ' Load disables LightDuty when the sizing found no shock ("Failed" or "None"). In
                ' that case the sizing data button and notice are shown for hardware-only shocks.
                If LightDuty.Enabled = True Then
                    ShockLbl.Visible = False
                    EnergyBar.Visible = False
                Else
                    TellNoShocks.Visible = True
                    ShockSpecs.Visible = True
                End If


                If SelectedSA.ShockMountError = "Failed" Then AlignmentNeeded.Visible = True Else AlignmentNeeded.Visible = False 'see if the shock needs to be aligned
            ElseIf PR.ShocksType(2) = True Then 'no shocks

                ShockQuantity.Visible = False ' No quantity needed
                If LightDuty.Enabled = True Then
                    ShockLbl.Visible = False
                    EnergyBar.Visible = False
                Else
                    ' LightDuty is disabled only for "Failed" or "None", so this notice shows only
                    ' for "Failed".
                    If SelectedSA.ShockSelected <> "None" Then TellNoShocks.Visible = True
                    ShockSpecs.Visible = True
                End If
                ' A nonzero KE also guards the division below.
                If (SelectedSA.KE <> 0) Then
                    None.Visible = True
                    If SelectedSA.CushionMountError = "Failed" Then
                        CushionMoment.Visible = True
                    Else
                        CushionMoment.Visible = False
                    End If
                    ' Load enables the message only for a cushion share of 100% or less.
                    If CushionMessage.Enabled = True Then CushionMessage.Visible = True
                    Percentnone.Visible = True
                    InternalUsage.Visible = True

                    ' Example: CushionValue 50 and KE 40 give 125. When the shock mount check
                    ' reported "Failed", AlignmentNeeded is shown because the cushion alone is
                    ' over capacity.
                    If ((SelectedSA.CushionValue / SelectedSA.KE) * 100) > 100 And SelectedSA.ShockMountError = "Failed" Then
                        AlignmentNeeded.Visible = True
                    Else
                        AlignmentNeeded.Visible = False
                    End If
                Else
                    CushionMoment.Visible = False
                End If


            End If

        Catch ex As Exception
            report_error("PneumAcc.ShockChecks", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Public so the form can be closed by a direct call. FormClosed still runs.
    ''' </summary>
    Public Sub RemoteUnload()
        Try

            Me.Close()
        Catch ex As Exception
            report_error("PneumAcc.RemoteUnload", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub NPTButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NPTButton.CheckedChanged
        Try
            ' NPT stores MetricAct 0 and Taper 1. Load maps MetricAct 0 back to this button
            ' whatever Taper holds.
            PR.Taper = 1
            PR.MetricAct = 0
        Catch ex As Exception
            report_error("PneumAcc.NPTButton_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub MetrParButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetrParButton.CheckedChanged
        Try
            PR.Taper = 0
            PR.MetricAct = 1
            ' Checking ParallelOption runs its handler, which stores Taper 0 again. The non-MXP
            ' port buttons therefore stay in step with the MXP choice.
            ParallelOption.Checked = True
        Catch ex As Exception
            report_error("PneumAcc.MetrParButton_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub MetrTaperButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetrTaperButton.CheckedChanged
        Try
            PR.Taper = 1
            PR.MetricAct = 1
            ' Likewise, checking TaperOption stores Taper 1 through its own handler.
            TaperOption.Checked = True
        Catch ex As Exception
            report_error("PneumAcc.MetrTaperButton_CheckedChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
End Class
