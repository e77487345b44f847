Option Strict Off
Option Explicit On
Imports System.Collections.Generic
Imports PneumSize

''' <summary>
''' Steps 5 to 10: accessories, switches, sizing report, data report, motion and load data, and back
''' with Previous, walked through the main window's Next and Previous buttons.
''' </summary>
Public Class ReportStepsTests

    ''' <summary>Results row whose text starts with the actuator name.</summary>
    Shared Function Row(ByVal actuator As String) As Integer
        Dim items = Wizard.Forms.PneumResults.ListActuators.Items
        For i = 0 To items.Count - 1
            ' The name must be followed by a space. For example, "BC3" does not match a row that
            ' starts "BC310 ". The first matching row wins.
            If items(i).ToString.StartsWith(actuator & " ") Then Return i
        Next
        ' The failure lists every row offered and the current step, so a sizing change that drops
        ' the actuator shows what appeared instead.
        Throw New Xunit.Sdk.XunitException(actuator & " is not among the matching actuators: " & String.Join(", ", items.Cast(Of Object)) & " at step " & WhereAt)
    End Function

    ''' <summary>
    ''' New English application (BC3 and LS, horizontal, stroke 20), one move of 10 in in the given
    ''' time at 60 psi with the load at a height cgz above the carrier, sized; then the actuator
    ''' picked and Next to the accessories (step 5).
    ''' </summary>
    Shared Function ToAccessories(ByVal actuator As String, Optional ByVal load As String = "5",
                                  Optional ByVal cgz As String = "0", Optional ByVal time As String = "1") As List(Of String)
        Wizard.NewApplication()
        Wizard.Step2()
        ' Move gives the 10 in move in the given time; the answer is applied to each dialog that
        ' the AddVel click opens.
        Dim answer As New Wizard.LoadAnswer(load) With {.Motion = Wizard.Move("10", time)}
        Wizard.Run(Sub() Wizard.Forms.AllAdvPrf.AddVel.PerformClick(),
                   Sub(f)
                       ' CGZ is filled only on a dialog that has that box, so the same answer
                       ' works for dialogs without it.
                       If Wizard.Find(f, "CGZ") IsNot Nothing Then Wizard.Find(f, "CGZ").Text = cgz
                       answer.Answer(f)
                   End Sub)
        Wizard.SizeIt()
        ' Row throws if sizing did not offer the named actuator, which stops the test before the
        ' accessories step.
        Dim seen = Wizard.ToAccessories(Row(actuator))
        ' A new application keeps the metric-actuator choice of the one before (InitializeRecord
        ' leaves PR.MetricAct): the user unticks it.
        If Wizard.Forms.PneumAcc.MetricOption.Checked Then Wizard.Click(Wizard.Forms.PneumAcc.MetricOption)
        ' The messages gathered while moving to step 5 are returned; the metric untick adds none.
        Return seen
    End Function

    ''' <summary>BC310 with two foot mounts, a tube support, four T-nuts and two rigid light duty shocks.</summary>
    Shared Sub ChooseAccessories()
        Dim a = Wizard.Forms.PneumAcc
        ' Job7 expects each of these quantities in the record as soon as it is typed, before Next
        ' is clicked.
        a.QtyFoot2.Text = "2"
        a.QtyTube2.Text = "1"
        a.TNuts2.Text = "4"
        a.LightDuty.Checked = True
        a.RigidQuantity2.Text = "2"
    End Sub

    ''' <summary>Adds a switch: the switch and lead by their places in the lists.</summary>
    Shared Function AddSwitch(ByVal switch As Integer, ByVal lead As Integer) As List(Of String)
        Dim w = Wizard.Forms.PneumSwitches
        ' Indices are positions in the lists as shown, so reordering either list changes which
        ' switch or lead a test adds.
        w.SwitchSelection.SelectedIndex = switch
        w.LeadTypes.SelectedIndex = lead
        ' The messages shown during the click are returned; the Hall test expects its refusal
        ' message here.
        Return Wizard.Run(Sub() w.AddSwitch.PerformClick())
    End Function

    ''' <summary>Two form C reed switches with plain leads, an AC triac with a QD lead, three sinking proximity sensors.</summary>
    Shared Sub ChooseSwitches()
        AddSwitch(0, 0)
        AddSwitch(0, 0)
        ' This third add is the one Job8 checks at index 2: switch 2 with lead 1, listed as the
        ' triac with a QD lead.
        AddSwitch(2, 1)
        Wizard.Forms.PneumSwitches.SinkProx.Text = "3"
    End Sub

    ''' <summary>Switches screen: no switches and no magnet, then Next to the report.</summary>
    Shared Sub NoSwitchesToReport()
        ' From accessories to switches, then NoMagnet, then on to the sizing report at step 7.
        Wizard.NextStep()
        Wizard.Forms.PneumSwitches.NoMagnet.Checked = True
        Wizard.NextStep()
    End Sub

    Shared Function Lines(ByVal t As String) As String()
        ' Empty entries are kept, so a leading and a trailing CRLF give the empty first and last
        ' items that Job9 expects.
        Return t.Split(New String() {vbCrLf}, StringSplitOptions.None)
    End Function

    ' ---- One test a job ----

    <Fact>
    Sub Job7_AccessoriesChosenGoIntoTheRecord()
        ToAccessories("BC310")
        Assert.Equal(5, WhereAt)
        Assert.Equal("BC310 1 inch bore with Single Carrier", Wizard.Forms.PneumAcc.ChosenActuator.Text)
        ChooseAccessories()
        ' The typed counts come back in the code in Job9: FM2, TS1, SH2 and TN4.
        Assert.Equal(2S, PR.FootMount)
        Assert.Equal(1S, PR.TubeSupport)
        Assert.Equal(4S, PR.AddTNuts)
        Assert.True(PR.ShocksType(0))
        Assert.Equal(2S, PR.ShockQuantity(0))
        Wizard.NextStep()
        Assert.Equal(6, WhereAt)
        Assert.True(Wizard.Forms.PneumSwitches.Visible)
    End Sub

    <Fact>
    Sub Job8_SwitchesLeadsMagnetAndSensorsGoIntoTheRecord()
        ToAccessories("BC310")
        Wizard.NextStep()
        ChooseSwitches()
        ' NumberSwitches holds the last index, not the count: three adds give 2 here, removing one
        ' of three gives 1, and none gives -1.
        Assert.Equal(2S, PR.NumberSwitches)
        ' Switches holds the list position passed to AddSwitch: 2 here, and 3 in the removal test.
        Assert.Equal(2S, PR.SD(2).Switches)
        Assert.Equal(1S, PR.SD(2).Lead)
        Assert.Equal(1S, PR.Magnet)
        Assert.Equal(3S, PR.Proximities(0))
        Assert.Equal("AC Triac with a 5 m (16.4 ft) Lead QD", Wizard.Forms.PneumSwitches.SwitchesAdded.Items(2))
        Dim shown As New List(Of String)
        ' The spec window is recorded by its type name and closed so the run can continue; exactly
        ' one pnSWspecs is expected.
        Wizard.Run(Sub() Wizard.Forms.PneumSwitches.SwitchInfo.PerformClick(), Sub(f)
                                                                                  shown.Add(f.GetType().Name)
                                                                                  f.Close()
                                                                              End Sub)
        Assert.Equal({"pnSWspecs"}, shown)
    End Sub

    <Fact>
    Sub Job9_SizingReportShowsTheCodeOptionsAndDates()
        ToAccessories("BC310")
        ChooseAccessories()
        Wizard.NextStep()
        ChooseSwitches()
        Wizard.NextStep()
        Assert.Equal(7, WhereAt)
        Dim r = Wizard.Forms.AllReport
        Assert.True(r.Visible)
        ' The counts chosen above reappear in the code: three sinking sensors as NP3, two reed
        ' switches as BT2, one triac as CM1, and then FM2, TS1, SH2 and TN4.
        Assert.Equal("BC310 SK20.000 NP3 BT2 CM1 FM2 TS1 SH2 TN4 ", r.Configurator.Text)
        Assert.Equal({"", "BASE", "SK20", "NP3", "MAGNET", "BT2", "CM1", "FM2", "TS1", "SHOCKSTOP", "SH2", "TN4", ""}, Lines(r.Abbrevs.Text))
        Assert.Equal("Reed switch, form C, 5 m lead", Lines(r.Descriptions.Text)(5))
        Assert.Equal(Today, CDate(r.DateSized.Text))
        Assert.Equal(Today.AddDays(30), CDate(r.Expires.Text))
    End Sub

    <Fact>
    Sub Job10_DataReportShowsTheApplicationAndComputedOutputs()
        ' No accessories or switches are chosen; three clicks on Next go from step 5 to the data
        ' report at step 8.
        ToAccessories("LS06", "7")
        Wizard.NextStep()
        Wizard.NextStep()
        Wizard.NextStep()
        Assert.Equal(8, WhereAt)
        Dim d = Wizard.Forms.AllData
        Assert.True(d.Visible)
        Assert.Equal("20", d.StrokeLength.Text)
        Assert.Equal("Horizontal Up", d.Orientation.Text)
        Assert.Equal("10.000", d.StrokeUsed.Text)
        Assert.Equal("1.00", d.CycleTime.Text)
        ' 10 in in 1 s averages 10 in/s, and the peak of 20.2 is about twice that.
        Assert.Equal("20.2", d.PeakSpeed.Text)
        Assert.Equal("7.00", d.Load_Renamed.Text)
        Assert.Equal("60.0", d.AirPressure.Text)
        Assert.Equal("3.00", d.Weight.Text)           ' 0.09 lb/in * 20 in + 1.2 lb
        Assert.True(CDbl(d.CVvalue.Text) > 0)
        Assert.Equal("LS06 SK20.000 ", d.Config.Text)
    End Sub

    <Fact>
    Sub Job11_MotionDataAndLoadData()
        ToAccessories("LS06", "7")
        For i = 1 To 4
            Wizard.NextStep()
        Next
        Assert.Equal(9, WhereAt)
        Dim m = Wizard.Forms.PrintMotion
        Assert.True(m.Visible)
        ' The grid's trailing placeholder row for new entries is filtered out, so only real rows
        ' are counted.
        Dim rows = m.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(x) Not x.IsNewRow).ToList()
        Assert.Equal(2, rows.Count)
        Assert.Equal("20.20", rows(0).Cells(2).Value)           ' ending velocity, in/s
        Assert.Equal("0.00", rows(1).Cells(2).Value)
        Assert.Equal("10.0", rows(1).Cells(4).Value)            ' absolute distance at the end of the move
        Wizard.NextStep()
        Assert.Equal(10, WhereAt)
        Dim l = Wizard.Forms.PrintLoads
        Assert.True(l.Visible)
        Dim loads = l.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(x) Not x.IsNewRow).ToList()
        Assert.Single(loads)
        ' The cell texts are compared exactly, including the trailing space in "1 2 ".
        Assert.Equal({"1", "1 2 ", "7.00"}, {loads(0).Cells(0).Value, loads(0).Cells(1).Value, loads(0).Cells(2).Value})
    End Sub

    ' ---- Accessories: shocks ----

    <Fact>
    Sub WhenNoShockFitsTheShockSizingDataIsOffered()
        ' 10 lb, 2 in above the carrier, 10 in in 0.2 s: no catalogue shock takes the BC310's stop.
        ToAccessories("BC310", "10", "2", "0.2")
        Dim a = Wizard.Forms.PneumAcc
        Assert.False(a.LightDuty.Enabled)
        Assert.True(a.TellNoShocks.Visible)
        Assert.True(a.ShockSpecs.Visible)
        Dim seen = Wizard.Run(Sub() a.ShockSpecs.PerformClick())
        ' Both values must be at least 1 before the message is compared, so two zero values cannot
        ' pass by matching each other.
        Assert.True(SelectedSA.SizeShock(4) >= 1 And SelectedSA.SizeShock(5) >= 1)
        ' The expected text is built from the same SizeShock values with one decimal, so only the
        ' wording and formatting are checked.
        Assert.Equal({"Data to size shocks: Propelling Force " & SelectedSA.SizeShock(5).ToString("0.0") &
                      " lbs  Kinetic Energy " & SelectedSA.SizeShock(4).ToString("0.0") & " in-lbs"}, seen)
    End Sub

    <Fact>
    Sub MetricShockSizingCountsTheLoadsWeightOnce()
        ' Vertical, 5 kg at 6 bar: the MXP16N's bore gives 118.8 N and the weight 49.0 N.
        Wizard.NewApplication("Metric")
        Wizard.Step2("BC2 BC3 BC4 LS MXP-N MXP-P MXP-S", 5, "300")
        Wizard.AddMotion("200", "1", "5", "6")
        Wizard.AddMotion("100", "0.5", "0", "6")
        Wizard.AddDwell("0.5", "0")
        Wizard.SizeIt("600")
        Wizard.ToAccessories(Row("MXP16N"))
        Dim a = Wizard.Forms.PneumAcc
        ' 118.8 N from the bore plus 49.0 N of weight gives 167.8, so the weight is counted once;
        ' the last argument compares to one decimal place.
        Assert.Equal(167.8, LbftoNewton(SelectedSA.SizeShock(5)), 1)
        Assert.True(a.LightDuty.Enabled)
        Assert.False(a.TellNoShocks.Visible)
    End Sub

    <Fact>
    Sub NextIsRefusedUntilTheShocksAreAlignedWithTheLoad()
        ' 20 lb, 3 in above the carrier: the LS06 cushions run over capacity and the stop moment fails.
        ToAccessories("LS06", "20", "3")
        Dim a = Wizard.Forms.PneumAcc
        Assert.True(a.AlignmentNeeded.Visible)
        ' The first Next returns the single alignment message and stays on step 5; after
        ' AlignmentNeeded is clicked, Next returns nothing and moves to step 6.
        Dim seen = Wizard.NextStep()
        Assert.Single(seen)
        Assert.StartsWith("A moment is created", seen(0))
        Assert.Equal(5, WhereAt)
        Assert.True(a.Visible)
        Wizard.Click(a.AlignmentNeeded)
        Assert.Empty(Wizard.NextStep())
        Assert.Equal(6, WhereAt)
        Assert.True(Wizard.Forms.PneumSwitches.Visible)
    End Sub

    <Fact>
    Sub NoShocksAfterShocksLeavesNoShockInTheCode()
        ToAccessories("BC310")
        ChooseAccessories()
        Wizard.Forms.PneumAcc.NoShocks.Checked = True
        ' Checking NoShocks must zero the shock quantity at once, and SH2 then drops out of the
        ' code that Job9 showed.
        Assert.Equal(0S, PR.ShockQuantity(0))
        NoSwitchesToReport()
        Assert.Equal("BC310 SK20.000 FM2 TS1 TN4 ", Wizard.Forms.AllReport.Configurator.Text)
    End Sub

    <Fact>
    Sub MetricPortsAndFourPortHeadsReachTheCode()
        ToAccessories("BC310")
        Dim a = Wizard.Forms.PneumAcc
        Wizard.Click(a.MetricOption)
        Assert.True(a.MetricPort.Visible)
        a.ParallelOption.Checked = True
        Wizard.Click(a.LeftPort)
        Wizard.Click(a.RightPort)
        NoSwitchesToReport()
        ' With metric ports the model becomes BC3MM10 instead of BC310, and the port clicks add
        ' HDB.
        Assert.Equal("BC3MM10 SK20.000 HDB ", Wizard.Forms.AllReport.Configurator.Text)
    End Sub

    ' ---- Switches ----

    <Fact>
    Sub HallSwitchesAreRefusedOnActuatorsWithoutThem()
        ToAccessories("LS06")
        Wizard.NextStep()
        Assert.False(Wizard.Forms.PneumSwitches.ProximitySensors.Visible)
        Assert.Equal({"Halls are not allowed with this actuator"}, AddSwitch(3, 0))
        ' Nothing was added, so the last-index count stays at -1 and the list stays empty.
        Assert.Equal(-1S, PR.NumberSwitches)
        Assert.Equal(0, Wizard.Forms.PneumSwitches.SwitchesAdded.Items.Count)
    End Sub

    <Fact>
    Sub RemovingASwitchShiftsTheOthersDownAndRecountsTheCode()
        ToAccessories("BC310")
        Wizard.NextStep()
        AddSwitch(0, 0)
        AddSwitch(1, 0)
        AddSwitch(3, 1)
        Dim w = Wizard.Forms.PneumSwitches
        w.SwitchesAdded.SelectedIndex = 1
        w.RemoveSwitch.PerformClick()
        Assert.Equal(1S, PR.NumberSwitches)
        ' After index 1 is removed, the entry added third moves down to index 1 and keeps its
        ' switch position 3.
        Assert.Equal(3S, PR.SD(1).Switches)
        Assert.Equal(2, w.SwitchesAdded.Items.Count)
        Wizard.NextStep()
        Assert.Equal("BC310 SK20.000 BT1 KM1 ", Wizard.Forms.AllReport.Configurator.Text)
    End Sub

    <Fact>
    Sub MxpActuatorsOfferTheirOwnSwitchesAndSpecs()
        Wizard.NewApplication()
        Wizard.Step2("MXP-N")
        Wizard.AddMotion("10", "1")
        Wizard.SizeIt()
        Wizard.ToAccessories(Row("MXP16N"))
        Wizard.Forms.PneumAcc.NPTButton.Checked = True
        Wizard.NextStep()
        Dim w = Wizard.Forms.PneumSwitches
        ' This actuator offers six switch choices and no magnet box, and its spec window is
        ' SWspecsMX instead of pnSWspecs.
        Assert.Equal(6, w.SwitchSelection.Items.Count)
        Assert.False(w.Magnets.Visible)
        AddSwitch(3, 1)
        Dim shown As New List(Of String)
        Wizard.Run(Sub() w.SwitchInfo.PerformClick(), Sub(f)
                                                          shown.Add(f.GetType().Name)
                                                          f.Close()
                                                      End Sub)
        Assert.Equal({"SWspecsMX"}, shown)
        Wizard.NextStep()
        Assert.Equal("MXP16N NP SK20.000 KK1 ", Wizard.Forms.AllReport.Configurator.Text)
    End Sub

    <Fact>
    Sub MetricApfAndDual180DistanceGoIntoTheCodeInInches()
        ' A 500 mm stroke prices the APF for 19.685 in, and a 400 mm dual 180 distance is DW15.748.
        Wizard.NewApplication("Metric")
        Wizard.Step2("BC3", 1, "500")
        Wizard.AddMotion("200", "1", "1", "6")
        Wizard.SizeIt()
        Wizard.ToAccessories()
        Wizard.Click(Wizard.Forms.PneumAcc.chkAPF)
        NoSwitchesToReport()
        ' Only the prefix APF19.68 is checked, so the rounding of the remaining digits is left
        ' open.
        Assert.Contains(Lines(Wizard.Forms.AllReport.Abbrevs.Text), Function(l) l.StartsWith("APF19.68"))
        Wizard.NewApplication("Metric")
        ' The TwoDual180 carrier opens a dialog in which the distance is defined and set to 400
        ' before Done.
        Wizard.Step2("BC3", 1, "500", carriers:="TwoDual180", dialogs:=Sub(f)
                                                                           Dim d = CType(f, pnTwoDual)
                                                                           Wizard.Click(d.DefineDistance)
                                                                           d.DefineDistance.Checked = True
                                                                           d.Distance.Text = "400"
                                                                           d.btnDone.PerformClick()
                                                                       End Sub)
        Wizard.AddMotion("200", "1", "1", "6")
        Wizard.SizeIt()
        Wizard.ToAccessories()
        NoSwitchesToReport()
        Assert.Contains("DW15.748 ", Wizard.Forms.AllReport.Configurator.Text)
    End Sub

    ' ---- Sizing report: prices and currency ----

    <Fact>
    Sub PricesStayHiddenWhenThePasswordIsRefused()
        Dim displayPrice = UserSettings.DisplayPrice
        ' DisplayPrice is saved and restored in Finally, so the setting of 1 does not carry into
        ' other tests.
        Try
            UserSettings.DisplayPrice = 1
            Wizard.Start()
            Dim seen = Ui.Answering(Sub(f)
                                        If Ui.IsMessageBox(f) Then
                                            Ui.Reply(f, DialogResult.OK)
                                        Else
                                            ' Any dialog that is not a message box is taken as the
                                            ' password prompt; its first text box gets a code that
                                            ' must be refused.
                                            f.Controls.OfType(Of TextBox).First().Text = "A1234B12C12D12"
                                            Ui.Reply(f, DialogResult.OK)
                                        End If
                                    End Sub, Sub() Wizard.Main.mnuPassword.PerformClick())
            Assert.Equal({FailedMessages(27)}, seen)
            Assert.Equal("", UserSettings.Password)
            ToAccessories("BC310")
            Wizard.NextStep()
            Wizard.NextStep()
            Dim r = Wizard.Forms.AllReport
            ' With the password refused, the price fields stay hidden, a quote box shows instead,
            ' and Expires is disabled.
            Assert.False(r.Price.Visible)
            Assert.True(r.txtQuote.Visible)
            Assert.False(r.Prices.Visible)
            Assert.False(r.TotalPrice.Visible)
            Assert.False(r.Expires.Enabled)
        Finally
            UserSettings.DisplayPrice = displayPrice
        End Try
    End Sub

    <Fact>
    Sub ExchangeRateAndCurrencyReachTheReport()
        Dim equiv = UserSettings.Equiv
        Dim monetary = UserSettings.Monetary
        Try
            Wizard.Start()
            ' The settings form opens from mnuLanguage; the Equiv and Monetary values typed there
            ' are saved first and put back in Finally.
            Wizard.Main.mnuLanguage.PerformClick()
            Dim s = Wizard.Forms.SystemSettings
            s.Equiv.Text = "1.5"
            s.Monetary.Text = "Euros"
            s.Done.PerformClick()
            ToAccessories("BC310")
            NoSwitchesToReport()
            Dim r = Wizard.Forms.AllReport
            Assert.True(r.ExData.Visible)
            Assert.Equal(1.5, CDbl(r.ExRate.Value))
            Assert.Equal("Euros", r.Monetary.Text)
            ' BASE 325 + SK 20 in at 6.40 = 453 dollars, times 1.5.
            Assert.Equal("679.50 Euros", r.Price.Text)
        Finally
            UserSettings.Equiv = equiv
            UserSettings.Monetary = monetary
        End Try
    End Sub

    ' ---- Metric data report, two motions ----

    <Fact>
    Sub MetricTwoMotionApplicationReportsInMetricUnits()
        Wizard.NewApplication("Metric")
        Wizard.Step2("MXP-N", 1, "500")
        Wizard.AddMotion("200", "1", "3", "5")
        ' The second motion reuses Move, then ticks Reverse2 and EditPrevious on the same dialog.
        Dim back As New Wizard.LoadAnswer("1.5") With {.Motion = Sub(f)
                                                                   Wizard.Move("200", "1", "5")(f)
                                                                   Dim b = DirectCast(f, AllBasPrf)
                                                                   b.Reverse2.Checked = True
                                                                   b.EditPrevious.Checked = True
                                                               End Sub}
        Wizard.Run(Sub() Wizard.Forms.AllAdvPrf.AddVel.PerformClick(), AddressOf back.Answer)
        Wizard.SizeIt()
        Wizard.ToAccessories(Row("MXP16N"))
        Wizard.NextStep()
        Wizard.NextStep()
        Wizard.NextStep()
        Dim d = Wizard.Forms.AllData
        Assert.Equal("200.000", d.StrokeUsed.Text)
        ' The data report shows one decimal while the motion grid below shows two: 404.0 and
        ' 404.04.
        Assert.Equal("404.0", d.PeakSpeed.Text)
        Assert.Equal("4.50", d.Load_Renamed.Text)          ' the reverse move carries 3 + 1.5 kg
        Assert.Equal("bars", d.PressureUnit(0).Text)
        Assert.True(CDbl(d.CVvalue.Text) > 0, "air usage " & d.CVvalue.Text)
        Wizard.NextStep()
        Dim motion = Wizard.Forms.PrintMotion.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(x) Not x.IsNewRow).ToList()
        Assert.Equal(4, motion.Count)
        Assert.Equal("404.04", motion(0).Cells(2).Value)    ' mm/s
        Assert.Equal("200.00", motion(1).Cells(4).Value)    ' mm
        ' The last motion row ends at 0.00 mm, back where the first move started, so the stroke
        ' used stays 200.
        Assert.Equal("0.00", motion(3).Cells(4).Value)
        Wizard.NextStep()
        Dim loads = Wizard.Forms.PrintLoads.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(x) Not x.IsNewRow).
            Select(Function(x) x.Cells(0).Value & "|" & x.Cells(1).Value & "|" & x.Cells(2).Value).ToList()
        ' The rows are joined as "first|second|third" so the whole load grid is compared in one
        ' assertion.
        Assert.Equal({"1|1 2 |3.00", "2|3 4 |3.00", "2|3 4 |1.50"}, loads)
    End Sub

    ' ---- Previous ----

    <Fact>
    Sub PreviousGoesBackOneStepAtATime()
        ToAccessories("LS06")
        For i = 1 To 5
            Wizard.NextStep()
        Next
        Assert.Equal(10, WhereAt)
        ' The forms are listed in the order Previous should show them, from step 9 down to step 4.
        Dim screens As Form() = {Wizard.Forms.PrintMotion, Wizard.Forms.AllData, Wizard.Forms.AllReport,
                                 Wizard.Forms.PneumSwitches, Wizard.Forms.PneumAcc, Wizard.Forms.PneumResults}
        For i = 0 To 5
            Wizard.Run(Sub() Wizard.Main.btnPrevious.PerformClick())
            Assert.Equal(9 - i, WhereAt)
            Dim shown = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f IsNot Wizard.Main).ToList()
            ' Each time, exactly one visible form besides the main window is allowed, compared by
            ' Name: PrintMotion when i is 0, down to PneumResults when i is 5.
            Assert.Equal({screens(i).Name}, shown.Select(Function(f) f.Name))
        Next
    End Sub
End Class
