Option Strict Off
Option Explicit On
Imports System.Collections.Generic
Imports PneumSize

''' <summary>Jobs 2–5 (new application, step 2, profile, loads) and the rules they rest on.</summary>
Public Class WizardTests

    ''' <summary>
    ''' Reaching the results first leaves a stroke and a motion in the record, so the asserts below
    ''' show that a new application opened from the menu, not the toolbar, clears them.
    ''' </summary>
    <Fact>
    Sub NewApplicationTakesTheUnitsAndResetsTheRecord()
        Wizard.ToResults()
        Wizard.NewApplication("Metric", toolbar:=False)
        Assert.Equal(2, WhereAt)
        Assert.Equal("Metric", UserSettings.Units)
        ' NumberMotions is the index of the last segment: -1 for an empty profile, 0 for one
        ' segment, 1 for two.
        Assert.Equal(-1, NumberMotions)
        Assert.Equal(0, PR.Stroke)
        Assert.Equal("mm", Wizard.Forms.PneumLoadOrient.LengthUnit.Text)
        ' Switching back through the toolbar path checks that the unit label follows each new
        ' choice, not only the first.
        Wizard.NewApplication("English")
        Assert.Equal("in", Wizard.Forms.PneumLoadOrient.LengthUnit.Text)
    End Sub

    ''' <summary>
    ''' Ticks BC3, LS and the catalogue box MXP-N, picks orientation 3 and stroke 25, and checks
    ''' that step 2 writes each choice into the record.
    ''' </summary>
    <Fact>
    Sub StepTwoChoicesLandInTheRecord()
        Wizard.NewApplication()
        Dim f = Wizard.Forms.PneumLoadOrient
        ' The catalogue series boxes are read by their text, which is also the name Step2 matches
        ' them by.
        Dim extra = f.ActSelection.Controls.OfType(Of CheckBox)().Select(Function(c) c.Text).ToList()
        Assert.Contains("MXP-N", extra)
        Assert.Contains("MXP-P", extra)
        Dim seen = Wizard.Step2("BC3 LS MXP-N", 3, "25", "Standard Dual180")
        ' Run returns only message box texts, so an empty list means Next raised no refusal.
        Assert.Empty(seen)
        Assert.Equal(3, WhereAt)
        ' With BC2, BC3, BC4, LS at indexes 0 to 3, ticking BC3, LS and MXP-N gives 0,1,0,1 and
        ' then 1 at index 4 for MXP-N; the other two catalogue slots stay 0.
        Assert.Equal(New Short() {0, 1, 0, 1, 1, 0, 0}, PR.Series.Take(7).ToArray())
        ' The carrier flags follow Step2's order Standard, AuxCarrier, Dual180, TwoDual180,
        ' LongCarrier, so "Standard Dual180" gives 1,0,1,0,0.
        Assert.Equal(New Short() {1, 0, 1, 0, 0}, PR.CarrierSizing)
        Assert.Equal(3, PR.Orientation)
        Assert.Equal(25, PR.Stroke)
    End Sub

    ''' <summary>
    ''' Step2 sets every series, carrier, ribbon and the stroke on each call, so each case below
    ''' differs from a valid screen in one choice only.
    ''' </summary>
    <Fact>
    Sub StepTwoNextRefusesWithoutSeriesCarrierOrientationOrStroke()
        Wizard.NewApplication()
        ' Splitting "" gives one empty name, which matches no box, so every series box is
        ' unticked.
        Dim none = Wizard.Step2(series:="", carriers:="Standard")
        ' Carriers "" likewise unticks every carrier box while the series return to the default
        ' BC3 and LS.
        Dim noCarrier = Wizard.Step2(carriers:="")
        Assert.Equal({"At least one actuator series needs to be selected and one carrier type"}, none)
        Assert.Equal(none, noCarrier)
        ' Orientation 0 matches none of ribbons 1 to 5, so all of them are let up.
        Dim noOrientation = Wizard.Step2(orientation:=0)
        Dim noStroke = Wizard.Step2(stroke:="0")
        Assert.Equal({"An orientation needs to be selected and stroke must be greater than 0"}, noOrientation)
        Assert.Equal(noOrientation, noStroke)
        ' After four refusals the program is still on step 2, and the default choices then pass.
        Assert.Equal(2, WhereAt)
        Assert.Empty(Wizard.Step2())
        Assert.Equal(3, WhereAt)
    End Sub

    ''' <summary>
    ''' Builds a profile of one move and one dwell, then checks the segment record, the list rows
    ''' and the graph.
    ''' </summary>
    <Fact>
    Sub MotionsAndDwellsMakeTheProfileListAndGraph()
        Wizard.NewApplication()
        Wizard.Step2()
        ' With no segment yet, Next on step 3 is refused with message 37.
        Assert.Equal({FailedMessages(37)}, Wizard.SizeIt())
        Wizard.AddMotion("10", "1")
        Wizard.AddDwell("0.5")
        Dim p = Wizard.Forms.AllAdvPrf
        ' Two segments, one motion and one dwell, so the last index is 1.
        Assert.Equal(1, NumberMotions)
        Assert.True(MD(0).IsProfile)
        Assert.Equal(10, MD(0).Distance)
        Assert.False(MD(1).IsProfile)
        Assert.Equal(0.5!, MD(1).DwellTime)
        Assert.True(p.PrData.Items.Count >= 2)
        ' One two-point curve a pair of points, drawn afresh, and the scaling curve.
        Dim pane = p.ZedGraphControl1.GraphPane
        ' The graph holds one curve per point pair plus the scaling curve labelled "dummy", so its
        ' count is PD(0).Numpoints + 1.
        Assert.Equal(PD(0).Numpoints + 1, pane.CurveList.Count)
        Assert.All(pane.CurveList.Where(Function(c) c.Label.Text <> "dummy"), Sub(c) Assert.Equal(2, c.Points.Count))
        ' The application is in English units, so velocity is in in/s.
        Assert.Equal("Velocity (in/s)", pane.YAxis.Title.Text)
        ' Zero cycles per hour refuses sizing with message 65 and the screen stays on step 3.
        Assert.Equal({FailedMessages(65)}, Wizard.SizeIt("0"))
        Assert.Equal(3, WhereAt)
    End Sub

    <Fact>
    Sub ADwellOfZeroIsRefused()
        Wizard.NewApplication()
        Wizard.Step2()
        ' Contains rather than Equal: only message 35 matters here, whatever else the refused
        ' dwell dialog raises.
        Assert.Contains(FailedMessages(35), Wizard.AddDwell("0"))
        ' The refused dwell added no segment.
        Assert.Equal(-1, NumberMotions)
    End Sub

    <Fact>
    Sub ARefusedMotionLeavesTheProfileAsItWas()
        Wizard.NewApplication()
        Wizard.Step2()
        Wizard.AddMotion("10", "1")
        Dim rows = Wizard.Forms.AllAdvPrf.PrData.Items.Count
        ' A separate answer object lets the test read which dialogs were met.
        Dim answer As New Wizard.LoadAnswer("5")
        ' A zero distance is refused with message 56 when AllBasPrf's Done is pressed.
        Assert.Equal({FailedMessages(56)}, Wizard.AddMotion("0", "1", answer:=answer))
        ' The refused AllBasPrf stayed open, was cancelled or closed, and the loads dialog never
        ' opened.
        Assert.Equal({"AllBasPrf"}, answer.Seen)
        ' Still only the first segment (index 0), and the list has the same row count.
        Assert.Equal(0, NumberMotions)
        Assert.Equal(rows, Wizard.Forms.AllAdvPrf.PrData.Items.Count)
    End Sub

    ''' <summary>Types into the box key by key, at the caret, as a user does.</summary>
    Shared Sub Keys(ByVal box As TextBox, ByVal typed As String)
        ' Selecting everything first makes the first character replace the old text.
        box.SelectAll()
        For Each c In typed
            ' Each assignment replaces the selection with one character and leaves the caret after
            ' it, so "2.5" builds up as "2", "2.", "2.5", with the text changing at each step.
            box.SelectedText = c
        Next
    End Sub

    <Fact>
    Sub DecimalsCanBeTypedIntoMoveTimeAndMoveDistance()
        Wizard.NewApplication()
        Wizard.Step2()
        Dim typed As New List(Of String)
        Dim answer As New Wizard.LoadAnswer("5") With {.Motion = Sub(f)
                                                                    Dim m = DirectCast(f, AllBasPrf)
                                                                    m.ByTime.Checked = True
                                                                    Keys(m.MoveDistance, "2.5")
                                                                    Keys(m.MoveTime, "1.5")
                                                                    ' Read back before Done, so this shows what the
                                                                    ' boxes kept while typing, before any later
                                                                    ' formatting.
                                                                    typed.AddRange({m.MoveDistance.Text, m.MoveTime.Text})
                                                                End Sub}
        Wizard.Run(Sub() Wizard.Forms.AllAdvPrf.AddVel.PerformClick(), AddressOf answer.Answer)
        Assert.Equal({"2.5", "1.5"}, typed)
        ' The typed decimals also reach the stored segment as 2.5 and 1.5.
        Assert.Equal(2.5!, MD(0).Distance)
        Assert.Equal(1.5!, MD(0).TotalTime)
    End Sub

    <Fact>
    Sub EditingAForceShowsAndKeepsItsValues()
        ' Runs for orientations 2, 3 and 5, each of which opens its own force dialog.
        For Each orientation In {2, 3, 5}
            Wizard.NewApplication()
            Wizard.Step2(orientation:=orientation)
            Dim shown As New List(Of String)
            ' The force callback runs for both the new-force and the edit dialog; this flag tells
            ' them apart.
            Dim editing = False
            Wizard.AddMotionWithForces(Sub(l)
                                           l.AddForce.PerformClick()
                                           ' The focused row is the one EditIt reopens.
                                           l.Loads.Items(0).Focused = True
                                           editing = True
                                           l.EditIt.PerformClick()
                                       End Sub,
                                       Sub(f)
                                           Dim boxes = {"Fx", "Fy", "Fz"}.Select(Function(n) Wizard.Find(f, n)).ToList()
                                           If editing Then
                                               shown.AddRange(boxes.Select(Function(b) b.Text))
                                           Else
                                               boxes(0).Text = "5"
                                               boxes(1).Text = "3"
                                               boxes(2).Text = "8"
                                           End If
                                       End Sub)
            ' The edit dialog shows the stored force with two decimals.
            Assert.Equal({"5.00", "3.00", "8.00"}, shown)
            ' Force holds the x, y and z components of the first entry.
            Assert.Equal({5.0!, 3.0!, 8.0!}, MD(0).LFD(0).Force)
        Next
    End Sub

    <Fact>
    Sub EditingTheFirstOfTwoVerticalForcesKeepsTheSecond()
        Wizard.NewApplication()
        Wizard.Step2(orientation:=5)
        Dim editing = False
        Dim listed As New List(Of String)
        Wizard.AddMotionWithForces(Sub(l)
                                       ' Both new dialogs get Fx = 4; the edit of the first leaves
                                       ' its values as they are.
                                       l.AddForce.PerformClick()
                                       l.AddForce.PerformClick()
                                       l.Loads.Items(0).Focused = True
                                       editing = True
                                       l.EditIt.PerformClick()
                                       listed.AddRange(l.Loads.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                                   End Sub,
                                   Sub(f)
                                       If Not editing Then Wizard.Find(f, "Fx").Text = "4"
                                   End Sub)
        ' Editing adds no row: the list still has both forces.
        Assert.Equal(2, listed.Count)
        ' NumberLoads is the index of the last entry, so 1 means two entries and the second keeps
        ' its 4 in x.
        Assert.Equal(1, MD(0).NumberLoads)
        Assert.Equal(4.0!, MD(0).LFD(1).Force(0))
    End Sub

    <Fact>
    Sub EditingALoadKeepsItsPercentShare()
        ' Runs for orientations 1, 2 and 3.
        For Each orientation In {1, 2, 3}
            Wizard.NewApplication()
            Wizard.Step2(orientation:=orientation)
            Dim shown As String = Nothing
            Dim editing = False
            Dim listed = 0
            Wizard.AddMotionWithForces(Sub(l)
                                           l.AddLoad.PerformClick()
                                           l.Loads.Items(0).Focused = True
                                           editing = True
                                           l.EditIt.PerformClick()
                                           ' A force added after the edit is a new entry.
                                           l.AddForce.PerformClick()
                                           ' After the edit and one more force the list should
                                           ' hold two rows, not three.
                                           listed = l.Loads.Items.Count
                                       End Sub,
                                       Sub(f)
                                           ' Only the load dialog has a percent box; a dialog
                                           ' without one is the force dialog.
                                           Dim percent = Wizard.Find(f, "PercentLoad")
                                           If percent Is Nothing Then
                                               Wizard.Find(f, "Fx").Text = "4"
                                           ElseIf editing Then
                                               shown = percent.Text
                                           Else
                                               ' The new load gets 5 at 50 percent; the edit
                                               ' opening only records what it shows.
                                               Wizard.Find(f, "Load_Renamed").Text = "5"
                                               percent.Text = "50"
                                           End If
                                       End Sub)
            Assert.Equal("50", shown)
            Assert.Equal(50.0!, MD(0).LFD(0).PercentLoad)
            Assert.Equal(2, listed)
            Assert.Equal(4.0!, MD(0).LFD(1).Force(0))
        Next
    End Sub

    ''' <summary>
    ''' Builds move by time at 80 psi, move by speed and dwell, edits only the first move's time,
    ''' and checks that the later segments stay as they were.
    ''' </summary>
    <Fact>
    Sub EditingAnEarlierMotionKeepsTheMotionsAfterIt()
        Wizard.NewApplication()
        Wizard.Step2()
        Wizard.AddMotion("10", "1", pressure:="80")
        Dim bySpeed As New Wizard.LoadAnswer("5") With {.Motion = Sub(f)
                                                                     Dim m = DirectCast(f, AllBasPrf)
                                                                     m.BySpeed.Checked = True
                                                                     m.MoveDistance.Text = "2"
                                                                     m.MaxVel.Text = "8"
                                                                     m.PressureAvail.Text = "60"
                                                                 End Sub}
        Wizard.Run(Sub() Wizard.Forms.AllAdvPrf.AddVel.PerformClick(), AddressOf bySpeed.Answer)
        Wizard.AddDwell("0.5")
        Dim p = Wizard.Forms.AllAdvPrf
        ' Selecting the row alone is not enough; the list's Click runs as a mouse click would, so
        ' the screen takes row 0 as the selected segment.
        p.PrData.Items(0).Selected = True
        Wizard.Click(p.PrData)
        ' Load "0" keeps the segment's loads: Add Load is not pressed, only Done.
        Dim edit As New Wizard.LoadAnswer("0") With {.Motion = Sub(f) DirectCast(f, AllBasPrf).MoveTime.Text = "2"}
        Wizard.Run(Sub() p.EditMotion.PerformClick(), AddressOf edit.Answer)
        ' Still three segments, indexes 0 to 2.
        Assert.Equal(2, NumberMotions)
        Assert.Equal(2.0!, MD(0).TotalTime)
        ' The edit typed only a time, so the first move keeps its 80 psi.
        Assert.Equal(80.0!, MD(0).Pressure)
        ' The second move is still by speed, and the dwell at index 2 still lasts 0.5 s.
        Assert.False(MD(1).ByTime)
        Assert.Equal(0.5!, MD(2).DwellTime)
    End Sub

    <Fact>
    Sub BackFromStepTwoAsksFirstAndShowsTheUnitsScreen()
        Wizard.NewApplication()
        ' The Back handler is called directly and every message box is answered Yes.
        Dim seen = Wizard.Run(Sub() Wizard.Forms.PneumLoadOrient.btnBack_Click(), reply:=Function(t) DialogResult.Yes)
        Assert.Equal(1, seen.Count)
        ' StartsWith: the box may show more text after message 30.
        Assert.StartsWith(FailedMessages(30), seen(0))
        Assert.True(Wizard.Forms.PASelect.Visible)
        Assert.False(Wizard.Forms.PneumLoadOrient.Visible)
    End Sub

    <Fact>
    Sub AnAccelDecelMoveNeedsASteadyPhaseAndPeaksAtItsDistanceOverTheTimeLeft()
        Wizard.NewApplication()
        Wizard.Step2()
        Wizard.AddMotion("10", "1")
        ' As a file read in can hold it: the accel/decel method, whose buttons this screen hides.
        MD(0).Method = 2
        ' Limiter 0.25 on a 1 s move leaves 0.75 s.
        MD(0).Limiter = 0.25
        Dim p = Wizard.Forms.AllAdvPrf
        p.PrData.Items(0).Selected = True
        Wizard.Click(p.PrData)
        Dim peak As String = Nothing
        Dim edit As New Wizard.LoadAnswer("0") With {.Motion = Sub(f)
                                                                  Dim m = DirectCast(f, AllBasPrf)
                                                                  ' View fills MaxSpeed before the accel/decel time is
                                                                  ' changed.
                                                                  m.View.PerformClick()
                                                                  peak = m.MaxSpeed.Text
                                                                  m.AccDecTime.Text = "0.75"
                                                              End Sub}
        Dim seen = Wizard.Run(Sub() p.EditMotion.PerformClick(), AddressOf edit.Answer)
        ' The peak is the distance over the time left: 10 in / (1 s - 0.25 s) = 13.33 in/s.
        Assert.Equal("13.33", peak)
        ' An accel/decel time of 0.75 leaves the 1 s move no steady phase, so Done is refused with
        ' message 58.
        Assert.Equal({FailedMessages(58)}, seen)
        ' The refused edit leaves the stored limiter as it was.
        Assert.Equal(0.25!, MD(0).Limiter)
    End Sub

    <Fact>
    Sub CatalogueSeriesTicksSurvivePrevious()
        Wizard.NewApplication()
        Wizard.Step2("BC3 MXP-N MXP-P")
        ' Previous returns to step 2, where the catalogue ticks must still show.
        Wizard.Run(Sub() Wizard.Main.btnPrevious.PerformClick())
        Dim boxes = Wizard.Forms.PneumLoadOrient.ActSelection.Controls.OfType(Of CheckBox)().Where(Function(c) c.Text.StartsWith("MXP"))
        ' Exactly MXP-N and MXP-P are ticked, MXP-S is not.
        Assert.Equal({"MXP-N", "MXP-P"}, boxes.Where(Function(c) c.Checked).Select(Function(c) c.Text))
        ' Slots 4 to 6 read 1,0,1; with index 4 being MXP-N, index 6 holds MXP-P and the unticked
        ' MXP-S sits between.
        Assert.Equal(New Short() {1, 0, 1}, PR.Series.Skip(4).Take(3).ToArray())
    End Sub

    <Fact>
    Sub ANewApplicationTicksEveryCatalogueSeriesAgain()
        Wizard.NewApplication()
        Wizard.Step2("BC3 MXP-N MXP-P")
        Wizard.NewApplication()
        Dim boxes = Wizard.Forms.PneumLoadOrient.ActSelection.Controls.OfType(Of CheckBox)().Where(Function(c) c.Text.StartsWith("MXP"))
        ' Sorted by text so the check does not depend on the order of the controls on the panel.
        Assert.Equal({"MXP-N", "MXP-P", "MXP-S"}, boxes.Where(Function(c) c.Checked).Select(Function(c) c.Text).OrderBy(Function(t) t))
        ' A new application sets all three catalogue slots again, whatever the previous
        ' application chose.
        Assert.Equal(New Short() {1, 1, 1}, PR.Series.Skip(4).Take(3).ToArray())
    End Sub

    <Fact>
    Sub ASecondNewForceStartsFromZeroAndKeepsWhatIsTyped()
        For Each orientation In {1, 2, 3, 5}
            Wizard.NewApplication()
            Wizard.Step2(orientation:=orientation)
            Dim shown As New List(Of String)
            Dim forces = 0
            Wizard.AddMotionWithForces(Sub(l)
                                           l.AddForce.PerformClick()
                                           l.AddForce.PerformClick()
                                       End Sub,
                                       Sub(f)
                                           ' Counts force dialogs: the first gets Fx = 7, the
                                           ' second is read before Fy = 7 is typed.
                                           forces += 1
                                           If forces = 2 Then shown.AddRange({"Fx", "Fy", "Fz", "CGfX", "CGFY", "CGFZ"}.Select(Function(n) Wizard.Find(f, n).Text))
                                           Wizard.Find(f, If(forces = 1, "Fx", "Fy")).Text = "7"
                                       End Sub)
            Assert.Equal(6, shown.Count)
            ' Val accepts "0" and "0.00" alike, so any zero form passes.
            Assert.All(shown, Sub(t) Assert.Equal(0.0, Val(t)))
            Assert.Equal(1, MD(0).NumberLoads)
            ' The second force is only what was typed into it, 0,7,0; nothing carries over from
            ' the first.
            Assert.Equal({0.0!, 7.0!, 0.0!}, MD(0).LFD(1).Force)
        Next
    End Sub

    <Fact>
    Sub LoadsAndForcesShowsOneSetOfColumnsAtEachOpening()
        Dim counts As New List(Of Integer)
        Wizard.NewApplication()
        Wizard.Step2()
        Wizard.AddMotionWithForces(Sub(l)
                                       ' Column count at the first opening of the loads dialog,
                                       ' from Add Motion.
                                       counts.Add(l.Loads.Columns.Count)
                                       l.AddForce.PerformClick()
                                   End Sub, Sub(f) Wizard.Find(f, "Fx").Text = "5")
        Dim p = Wizard.Forms.AllAdvPrf
        p.PrData.Items(0).Selected = True
        Wizard.Click(p.PrData)
        ' Edit Load on the profile screen reopens the same dialog for the selected segment.
        Wizard.Run(Sub() p.EditLoad.PerformClick(), Sub(f)
                                                        counts.Add(CType(f, AllLoading).Loads.Columns.Count)
                                                        CType(f, AllLoading).Done.PerformClick()
                                                    End Sub)
        ' Nine columns both times: reopening the dialog does not add its columns a second time.
        Assert.Equal({9, 9}, counts)
    End Sub

    <Fact>
    Sub MaxSpeedIsCappedAtTheLimitOfTheUnitsInUse()
        Dim speeds As New List(Of String)
        For Each units In {"Metric", "English"}
            Wizard.NewApplication(units)
            Wizard.Step2()
            Dim answer As New Wizard.LoadAnswer("5") With {.Motion = Sub(f)
                                                                        Dim m = DirectCast(f, AllBasPrf)
                                                                        m.BySpeed.Checked = True
                                                                        m.MoveDistance.Text = "10"
                                                                        ' 300 in metric, 150 in English; each value is
                                                                        ' recorded as typed, then the stored cap.
                                                                        m.MaxVel.Text = If(units = "Metric", "300", "150")
                                                                        speeds.Add(m.MaxVel.Text)
                                                                    End Sub}
            Wizard.Run(Sub() Wizard.Forms.AllAdvPrf.AddVel.PerformClick(), AddressOf answer.Answer)
            speeds.Add(CStr(MD(0).Cap))
        Next
        ' The metric 300 is kept; the English 150 is stored as 100.
        Assert.Equal({"300", "300", "100", "100"}, speeds)
    End Sub

    <Fact>
    Sub LoadsLandOnTheSegmentAndTheLoadDialogFollowsTheOrientation()
        Wizard.NewApplication()
        Wizard.Step2(orientation:=2)
        Dim answer As New Wizard.LoadAnswer("7")
        Wizard.AddMotion("10", "1", answer:=answer)
        ' Orientation 2 opens AllHDnL as the load dialog after AllLoading.
        Assert.Equal({"AllBasPrf", "AllLoading", "AllHDnL"}, answer.Seen)
        ' One load (index 0) holds the typed 7, and AllLoading listed it as "7.00" before Done.
        Assert.Equal(0, MD(0).NumberLoads)
        Assert.Equal(7, MD(0).LFD(0).ActLoad)
        Assert.Equal({"7.00"}, answer.Listed)
    End Sub

    <Fact>
    Sub ALoadDialogTickBoxSetsItsOwnSupport()
        Wizard.NewApplication()
        Wizard.Step2()
        ' Ticks Prevent(1) in the horizontal-up load dialog before Done.
        Dim answer As New Wizard.LoadAnswer("5") With {.LoadDialog = Sub(f) Wizard.Click(CType(f, AllHUpL).Prevent(1))}
        Wizard.AddMotion("10", "1", answer:=answer)
        ' Only support slot 1 is set; the other two stay 0.
        Assert.Equal(New Short() {0, 1, 0}, MD(0).LFD(0).Supported.Take(3).ToArray())
    End Sub

    <Fact>
    Sub LoadsDoneRefusesASegmentWithoutLoads()
        Wizard.NewApplication()
        Wizard.Step2()
        ' Load "0" makes Done on AllLoading run with no load added, which is refused with message
        ' 62.
        Assert.Contains(FailedMessages(62), Wizard.AddMotion("10", "1", load:="0"))
    End Sub

    <Fact>
    Sub ClickingARowAfterTheLastDwellLeavesOnlyItsEntrySelected()
        Wizard.NewApplication()
        Wizard.Step2()
        Wizard.AddMotion("10", "1")
        Wizard.AddDwell("0.5")
        Dim p = Wizard.Forms.AllAdvPrf
        Dim last = p.PrData.Items.Count - 1
        ' Selecting the dwell's row marks MD(1) as the selected segment.
        p.PrData.Items(last).Selected = True
        Wizard.Click(p.PrData)
        Assert.True(MD(1).SelSegs)
        p.PrData.Items(last).Selected = False
        p.PrData.Items(0).Selected = True
        ' Moving the selection to row 0 must clear the dwell's mark and its row, leaving the move
        ' alone selected and Edit Motion on.
        Wizard.Click(p.PrData)
        Assert.True(MD(0).SelSegs)
        Assert.False(MD(1).SelSegs)
        Assert.False(p.PrData.Items(last).Selected)
        Assert.True(p.EditMotion.Enabled)
    End Sub

    <Fact>
    Sub BreakApartSplitsATrapezoidalMoveIntoTwoRamps()
        Wizard.NewApplication()
        Wizard.Step2()
        Dim answer As New Wizard.LoadAnswer("5") With {.Motion = Sub(f)
                                                                    Wizard.Move("10", "1")(f)
                                                                    ' MethodTime(0) picks method 0, which the test
                                                                    ' treats as the trapezoidal move.
                                                                    DirectCast(f, AllBasPrf).MethodTime(0).Checked = True
                                                                End Sub}
        Wizard.Run(Sub() Wizard.Forms.AllAdvPrf.AddVel.PerformClick(), AddressOf answer.Answer)
        Assert.Equal(0S, MD(0).Method)
        Dim p = Wizard.Forms.AllAdvPrf
        p.PrData.Items(0).Selected = True
        Wizard.Click(p.PrData)
        ' Breaking apart the selected move reports message 48.
        Assert.Equal({FailedMessages(48)}, Wizard.Run(Sub() Wizard.Main.mnuBreakApart.PerformClick()))
        ' One move becomes two segments, neither a profile, whose distances still add up to 10
        ' within three decimals.
        Assert.Equal(1, NumberMotions)
        Assert.False(MD(0).IsProfile)
        Assert.False(MD(1).IsProfile)
        Assert.Equal(10.0!, MD(0).DistTraveled + MD(1).DistTraveled, 3)
    End Sub

    <Fact>
    Sub InsertWhatButtonsPickWhatIsInserted()
        Wizard.NewApplication()
        Wizard.Step2()
        Wizard.AddMotion("10", "1")
        Dim p = Wizard.Forms.AllAdvPrf
        p.PrData.Items(0).Selected = True
        Wizard.Click(p.PrData)
        Dim answer As New Wizard.LoadAnswer("5") With {.Dwell = "0.5"}
        Wizard.Run(Sub() Wizard.Main.mnuInsertProfile.PerformClick(),
                   Sub(f)
                       ' Choice 2 in InsertWhat inserts a dwell; the dwell and loads dialogs that
                       ' follow go to the answer object with a 0.5 s dwell.
                       If TypeOf f Is InsertWhat Then CType(f, InsertWhat).Choose_Renamed(2).PerformClick() Else answer.Answer(f)
                   End Sub)
        ' The dwell is inserted before the selected move: MD(0) is the dwell and the move moves to
        ' MD(1).
        Assert.Equal(1, NumberMotions)
        Assert.False(MD(0).IsProfile)
        Assert.Equal(0.5!, MD(0).DwellTime)
        Assert.True(MD(1).IsProfile)
    End Sub
End Class
