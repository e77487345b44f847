Option Strict Off
Option Explicit On

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    ''' <summary>
    ''' After `Start`, `exitprogram` stays False, the main window, File menu and New button are
    ''' visible, and message 26 is the new-application question.
    ''' </summary>
    <Fact>
    Sub AcceptingTheDisclaimerShowsTheMainWindowWithItsMenusAndToolbar()
        Wizard.Start()
        Assert.False(PneumSize.exitprogram)
        Assert.True(Wizard.Main.Visible)
        Assert.True(Wizard.Main.mnuFile.Visible)
        Assert.True(Wizard.Main.btnNew.Visible)
        Assert.Equal("Start a New Application?", PneumSize.FailedMessages(26))
    End Sub
End Class
