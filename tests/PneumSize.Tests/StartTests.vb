Option Strict Off
Option Explicit On

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Sub AcceptingTheDisclaimerShowsTheMainWindowWithSettingsRead()
        Dim main = PneumSize.My.MyProject.Forms.PnMDIForm
        Ui.Answering(Sub(f) If TypeOf f Is PneumSize.LogoDiscl Then CType(f, PneumSize.LogoDiscl).Accept.PerformClick(),
                     Sub() main.Show())
        Assert.False(PneumSize.exitprogram)
        Assert.True(main.Visible)
        Assert.Equal("English", PneumSize.UserSettings.Units)
        Assert.Equal("US Dollars", PneumSize.UserSettings.Monetary)
    End Sub
End Class
