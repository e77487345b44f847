Option Strict Off
Option Explicit On
Imports PneumSize
Imports Microsoft.VisualBasic.Compatibility.VB6

''' <summary>Job 6 (sizing and results) through the wizard, and the ratings it rests on.</summary>
Public Class SizingTests
    <Fact>
    Sub SizingListsPassingActuatorsByPrice()
        Wizard.ToResults("5")
        Dim r = Wizard.Forms.PneumResults
        Assert.Equal(4, WhereAt)
        ' Seven passing actuators and no failures are expected at the results step (`WhereAt` 4).
        Assert.Equal(7, r.ListActuators.Items.Count)
        Assert.Equal(0, r.NoMatch.Items.Count)
        Dim prices = Enumerable.Range(0, 7).Select(Function(i) SA(Support.GetItemData(r.ListActuators, i)).IndividualPrice).ToList()
        Assert.Equal(prices.OrderBy(Function(p) p), prices)
        Assert.StartsWith("LS06", CStr(r.ListActuators.Items(0)))
    End Sub

    <Fact>
    Sub SizingSettingsListTheFirstSoManyCheapestAndTheFailedOnlyWhenAsked()
        SettingsTests.KeepingSettings(
            Sub()
                ' With `FirstSoMany` at 3, the list must show the first three passing `SA` indexes
                ' in `SA` order, and with `FailedOnes` at 0 the failed list stays empty.
                UserSettings.FirstSoMany = 3
                UserSettings.FailedOnes = 0
                Wizard.ToResults("100")
                Dim r = Wizard.Forms.PneumResults
                ' `SA` runs from 0 to `MatchedActuators` inclusive, so there are `MatchedActuators
                ' + 1` candidates.
                Dim passing = Enumerable.Range(0, MatchedActuators + 1).Where(Function(i) SA(i).Passed).ToList()
                Assert.True(passing.Count > 3)
                Assert.Equal(passing.Take(3), Enumerable.Range(0, r.ListActuators.Items.Count).Select(Function(i) CInt(Support.GetItemData(r.ListActuators, i))))
                Assert.Empty(r.NoMatch.Items)
                UserSettings.FailedOnes = 1
                ' Goes back and sizes again, so the new `FailedOnes` value takes effect.
                Wizard.Run(Sub() Wizard.Main.btnPrevious.PerformClick())
                Wizard.SizeIt()
                r = Wizard.Forms.PneumResults
                Assert.NotEmpty(r.NoMatch.Items)
                ' Every candidate that did not pass is listed. For example, if `MatchedActuators`
                ' is 6 and 4 pass, 3 are listed.
                Assert.Equal(MatchedActuators + 1 - passing.Count, r.NoMatch.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Sub ResultsShownAgainByPreviousGiveWayToTheNextSizing()
        Wizard.ToResults("5")
        Wizard.ToAccessories()
        Wizard.Run(Sub() Wizard.Main.btnPrevious.PerformClick())
        Assert.Equal(4, WhereAt)
        Wizard.ToResults("500")
        Assert.Equal(2, Wizard.Forms.PneumResults.ListActuators.Items.Count)
        Assert.Single(Application.OpenForms.OfType(Of PneumResults)())
    End Sub

    <Fact>
    Sub AHeavyLoadMakesTheSmallBoresFailWithTheirReasons()
        Wizard.ToResults("500")
        Dim r = Wizard.Forms.PneumResults
        Assert.Equal(4, WhereAt)
        ' The heavier load leaves two passing actuators and five failures, seven candidates as
        ' with the light load. The two are compared by their first five characters, sorted.
        Assert.Equal({"BC320", "BC325"}, r.ListActuators.Items.Cast(Of String)().Select(Function(s) s.Substring(0, 5)).OrderBy(Function(s) s))
        Assert.Equal(5, r.NoMatch.Items.Count)
        r.ViewNoMatch.PerformClick()
        ' Selects the first failure and opens its explanation dialog. The verdict and reasons are
        ' read there before closing it.
        r.NoMatch.SelectedIndex = 0
        Dim verdict = "", reasons = ""
        Wizard.Run(Sub() r.WhyNoGood.PerformClick(), Sub(f)
                                                         verdict = CType(f, pnWhyFailed).Didit.Text
                                                         reasons = CType(f, pnWhyFailed).Reasons.Text
                                                         CType(f, pnWhyFailed).Done.PerformClick()
                                                     End Sub)
        Assert.Equal("Failed", verdict)
        Assert.Contains("Fail", reasons)
    End Sub

    <Fact>
    Sub AMetricLiftAfterAFirstMoveDownMustRaiseTheWeight()
        ' Vertical with the first move down, so the reversed second move lifts the 15 kg (147 N),
        ' more than the MXP16N's bore gives at 6 bar.
        Wizard.NewApplication("Metric")
        Wizard.Step2("MXP-N", 5, "300", dialogs:=Sub(f)
                                                     ' Sets the first move to go down, as the
                                                     ' `PR.GoingUp` check confirms. `Close` dismisses
                                                     ' every other dialog `Step2` opens.
                                                     If TypeOf f Is AllWhichisup Then CType(f, AllWhichisup).WhereGoing(1).Checked = True
                                                     f.Close()
                                                 End Sub)
        Assert.Equal(1S, PR.GoingUp)
        Wizard.AddMotion("200", "1", "15", "6")
        ' Fills the motion as `Wizard.Move` does, then reverses the second move. The assertion
        ' below checks that `MD(1)` ends with a negative distance.
        Dim up As New Wizard.LoadAnswer("0") With {.Motion = Sub(f)
                                                               Wizard.Move("200", "1", "6")(f)
                                                               DirectCast(f, AllBasPrf).Reverse2.Checked = True
                                                           End Sub}
        Wizard.Run(Sub() Wizard.Forms.AllAdvPrf.AddVel.PerformClick(), AddressOf up.Answer)
        Assert.True(MD(1).Distance < 0)
        Wizard.SizeIt()
        ' Finds the first candidate whose `BriefConfig` has the named prefix; it must fail on
        ' pressure force.
        Dim mxp16 = Enumerable.Range(0, MatchedActuators + 1).Select(Function(i) SA(i)).First(Function(a) a.BriefConfig.StartsWith("MXP16N"))
        Assert.False(mxp16.Passed)
        Assert.StartsWith("Force created by pressure is not greater than weight", mxp16.Pressure)
    End Sub

    <Fact>
    Sub AMetricMoveBySpeedTakesTwiceItsDistanceOverItsSpeed()
        Wizard.NewApplication("Metric")
        Wizard.Step2("MXP-N", 1, "300")
        Dim bySpeed As New Wizard.LoadAnswer("3") With {.Motion = Sub(f)
                                                                     Dim m = DirectCast(f, AllBasPrf)
                                                                     m.BySpeed.Checked = True
                                                                     m.MoveDistance.Text = "250"
                                                                     m.MaxVel.Text = "500"
                                                                     m.PressureAvail.Text = "6"
                                                                 End Sub}
        Wizard.Run(Sub() Wizard.Forms.AllAdvPrf.AddVel.PerformClick(), AddressOf bySpeed.Answer)
        Wizard.SizeIt()
        Assert.Equal(1.0, MD(0).TotalTime, 2)
    End Sub
End Class
