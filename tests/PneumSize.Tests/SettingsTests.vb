Option Strict Off
Option Explicit On
Imports System.Collections.Generic

''' <summary>
''' Jobs 15 to 18: Program Settings (Monetary, Sizing Settings, Report Setup, Enter Password), French
''' labels, About and Exit. The settings a test changes are put back after it.
''' </summary>
Public Class SettingsTests

    ''' <summary>Runs the test body and puts the user settings back afterwards.</summary>
    Shared Sub KeepingSettings(ByVal body As Action)
        ' Starts the wizard before saving, so `saved` is the value in use after start-up. The
        ' `Finally` assigns it back even when an assertion in `body` throws, so later tests begin
        ' from the same settings.
        Wizard.Start()
        Dim saved = PneumSize.UserSettings
        Try
            body()
        Finally
            PneumSize.UserSettings = saved
            ' Runs again after the restore, so that labels follow the restored settings. This
            ' undoes a body that switched `Language` and reloaded.
            Wizard.Main.LoadLanguages()
        End Try
    End Sub

    ''' <summary>Program Settings > Enter Password with the text typed into the input box.</summary>
    Shared Function EnterPassword(ByVal typed As String, Optional ByVal title As List(Of String) = Nothing) As List(Of String)
        ' The list returned is what callers compare against message-box texts such as "Password is
        ' invalid".
        Return Wizard.Run(Sub() Wizard.Main.mnuPassword.PerformClick(),
                          Sub(f)
                              ' Records the dialog's caption when asked. Job16 uses this to check
                              ' the password title's translation.
                              If title IsNot Nothing Then title.Add(f.Text)
                              ' The typed text goes into the first `TextBox` on the dialog. The
                              ' `AcceptButton` click then submits it as Enter would.
                              f.Controls.OfType(Of TextBox)().First().Text = typed
                              f.AcceptButton.PerformClick()
                          End Sub)
    End Function

    ''' <summary>Program Settings > Report Setup: the defaults typed, then Done answered with answer.</summary>
    Shared Function ReportSetup(ByVal answer As DialogResult, Optional ByVal priceBox As List(Of Boolean) = Nothing) As List(Of String)
        ' The reply function ignores the message text and answers every message box with `answer`.
        ' Yes and No lead to different results, compared in Job15 and
        ' `ReportSetupAnsweredNoKeepsTheDefaultsButLeavesTheApplication`.
        Return Wizard.Run(Sub() Wizard.Main.mnuReportSetup.PerformClick(),
                          Sub(f)
                              Dim r = DirectCast(f, PneumSize.reportSetup)
                              ' Records whether the price checkbox is visible before anything is
                              ' typed.
                              If priceBox IsNot Nothing Then priceBox.Add(r.DisplaythePrice.Visible)
                              r.txtEngineer.Text = "J. Smith"
                              r.txtCustomer.Text = "Acme Tools"
                              r.txtDistributor.Text = "Motion Supply"
                              r.txtDescript.Text = "Pick and place"
                              ' `Done` raises the "Apply the Default Settings into the current
                              ' Application" question, which the reply function answers.
                              r.Done.PerformClick()
                          End Sub, Function(t) answer)
    End Function

    <Fact>
    Sub Job15_SettingsReachTheReportAndTheApplication()
        ' Covers three paths: system settings feeding the report's price line, sizing options
        ' feeding `UserSettings`, and report defaults copied both into the settings and into the
        ' open application.
        KeepingSettings(
            Sub()
                ' `SystemSettings` is driven without `Wizard.Run`, because this click returns
                ' before `Done` is pressed.
                Wizard.Main.mnuLanguage.PerformClick()
                Dim s = Wizard.Forms.SystemSettings
                s.Equiv.Text = "1.35"
                s.Monetary.Text = "Euros"
                s.Done.PerformClick()
                Wizard.Run(Sub() Wizard.Main.mnuSystem.PerformClick(),
                           Sub(f)
                               Dim o = DirectCast(f, PneumSize.SizingOptions)
                               o.FirstSoMany.Text = "10"
                               ' `DisplayFailed` is toggled only when its `Value` is 1. This
                               ' leaves it off whatever its starting state, which is what the
                               ' `FailedOnes` 0 assertion needs.
                               If o.DisplayFailed.Value = 1 Then Wizard.Click(o.DisplayFailed)
                               o.Done.PerformClick()
                           End Sub)
                Assert.Equal(10S, PneumSize.UserSettings.FirstSoMany)
                Assert.Equal(0S, PneumSize.UserSettings.FailedOnes)

                Wizard.ToReport()
                Dim rep = Wizard.Forms.AllReport
                Assert.Equal("1.35", rep.ExRate.Text)
                Assert.Equal("Euros", rep.Monetary.Text)
                Assert.True(rep.ExData.Visible)
                ' Expects the total converted at the typed rate in single precision, with two
                ' decimals and the currency name appended. For example, a `TotalPrice` of 100
                ' gives "135.00 Euros".
                Assert.Equal((PneumSize.PR.TotalPrice * 1.35F).ToString("0.00") & " Euros", rep.Price.Text)

                Dim priceBox As New List(Of Boolean)
                ' Answering Yes gives exactly one message box, the apply question.
                Assert.Equal({"Apply the Default Settings into the current Application"}, ReportSetup(DialogResult.Yes, priceBox))
                Assert.Equal({False}, priceBox)
                ' With Yes, engineer and description reach both `UserSettings` and `PR`. Customer
                ' and distributor show in the open report's text boxes.
                Assert.Equal("J. Smith", PneumSize.UserSettings.Engineer)
                Assert.Equal("Pick and place", PneumSize.UserSettings.AppDescription)
                Assert.Equal("J. Smith", PneumSize.PR.Engineer)
                Assert.Equal("Pick and place", PneumSize.PR.ApplicationDescr)
                Assert.Equal("Acme Tools", rep.txtCustom.Text)
                Assert.Equal("Motion Supply", rep.txtDistrib.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Job16_FrenchLabelsComeFromLangXref()
        ' The program reads the language once, at start, before these dialogs are first made.
        Dim fresh = Sub()
                        ' Clearing the cached dialogs makes the next menu click build them anew.
                        ' They then read the language set inside the test.
                        Wizard.Forms.ElAbout = Nothing
                        Wizard.Forms.SizingOptions = Nothing
                    End Sub
        ' Runs once before the switch so the dialogs are built in French, and again afterwards.
        ' That way later tests do not reuse these French-labelled instances.
        fresh()
        KeepingSettings(
            Sub()
                PneumSize.UserSettings.Language = "French"
                ' Reloads after setting `Language`, since only a load picks up the change.
                Wizard.Main.LoadLanguages()
                Dim seen As New List(Of String)
                Wizard.Run(Sub() Wizard.Main.mnuVersion.PerformClick(),
                           Sub(f)
                               Dim a = DirectCast(f, PneumSize.ElAbout)
                               seen.AddRange({a.Text, a.ToProduct.Text})
                               a.Done.PerformClick()
                           End Sub)
                Wizard.Run(Sub() Wizard.Main.mnuSystem.PerformClick(),
                           Sub(f)
                               Dim o = DirectCast(f, PneumSize.SizingOptions)
                               seen.AddRange({o.Text, o.Displaylbl.Text, o.Matchlbl.Text, o.DisplayFailed.Text, o.Done.Text})
                               o.Done.PerformClick()
                           End Sub)
                ' Types nothing; the call is made only to capture the password dialog's title into
                ' `seen`.
                EnterPassword("", seen)
                ' Eight entries in click order: two from About, five from Sizing Options, then the
                ' password title.
                Assert.Equal({"À propos de Fenlenex", "Visitez notre site web", "Options de tri", "Afficher les premiers ",
                              "Vérins correspondants", "Afficher les vérins hors limites", "Terminé", "Mot de passe"}, seen)
            End Sub)
        fresh()
    End Sub

    <Fact>
    Sub FrenchMessageBoxesAskAndRefuseInFrench()
        KeepingSettings(
            Sub()
                PneumSize.UserSettings.Language = "French"
                Wizard.Main.LoadLanguages()
                ' `NewApplication` returns the message texts seen, and the new-application
                ' question must be among them in French.
                Assert.Contains("Commencer une nouvelle application ?", Wizard.NewApplication())
                Wizard.Step2()
                ' The first `SizeIt` runs with no profile, `AddDwell("0")` adds a zero dwell, and
                ' `SizeIt("0")` runs after a motion is added. The three refusals must arrive in
                ' that order.
                Dim seen = Wizard.SizeIt()
                seen.AddRange(Wizard.AddDwell("0"))
                Wizard.AddMotion("10", "1")
                seen.AddRange(Wizard.SizeIt("0"))
                Assert.Equal({"Il faut entrer un profil en ajoutant un profil ou un segment",
                              "Un temps d'arrêt ne peut pas être de 0", "Le nombre de cycles doit être supérieur à 0"}, seen)
            End Sub)
    End Sub

    <Fact>
    Sub Job17_AboutShowsTheVersion()
        Wizard.Start()
        Dim seen As New List(Of String)
        Wizard.Run(Sub() Wizard.Main.mnuVersion.PerformClick(),
                   Sub(f)
                       Dim a = DirectCast(f, PneumSize.ElAbout)
                       seen.AddRange({a.Text, a.Vers.Text})
                       a.Done.PerformClick()
                   End Sub)
        Assert.Equal({"About Fenlenex", "Vers. 4.0.1"}, seen)
        ' After `Done`, no visible About form may remain among the open forms.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is PneumSize.ElAbout AndAlso f.Visible)
    End Sub

    <Fact>
    Sub Job18_ExitWritesTheSettingsAndEndsWithoutAPromptWhenNothingChanged()
        ' Runs the real program as its own process. Typing the held password in lower case is
        ' refused, and the refusal empties the held password.
        Using p As New Child(StoredSettings)
            p.AcceptDisclaimer()
            p.Menu(125, 14, 149, 103)                  ' Program Settings > Enter Password
            p.WaitFor("^PneumSize$")
            p.Xdo("type --delay 30 w123c5q")
            p.Xdo("key Return")
            ' Gives the input box time to close. Otherwise the next search could match the closing
            ' input box, which has the same title, instead of the message box.
            Threading.Thread.Sleep(1000)
            p.WaitFor("^PneumSize$")                   ' Password is invalid
            p.Xdo("key Return")
            Threading.Thread.Sleep(500)
            p.Menu(29, 14, 62, 212)                    ' File > Exit
            Assert.True(p.Ended(20000), "the program should end at Exit without a prompt")
            ' Exit writes the settings back unchanged except for the password line, the 15th,
            ' which becomes empty quotes.
            Dim expected = StoredSettings.Replace("""W123C5Q""", """""")
            ' `StoredSettings` is joined with `vbLf`, so CRLF in the written file is folded to LF
            ' before comparing.
            Assert.Equal(expected, IO.File.ReadAllText(p.Folder & "/Settings.Txt").Replace(vbCrLf, vbLf))
        End Using
    End Sub

    ' ---- Rules the settings rest on ----

    ''' <summary>Settings.Txt as a user who chose euros, 10 actuators and typed an old password left it.</summary>
    Friend Shared ReadOnly StoredSettings As String = String.Join(vbLf, {""" """, "1", """ """, "1.35", "0", "10", """English""", """Euros""", "1", """ """, "0", """English""", """""", """""", """W123C5Q""", ""})

    <Fact>
    Sub ExitAsksToSaveOnlyAfterTheApplicationChanged()
        Using p As New Child(StoredSettings)
            p.AcceptDisclaimer()
            ' The click positions below are fixed, so the main window is sized to put the toolbar
            ' buttons where they are expected.
            p.Xdo("windowsize " & p.Main & " 1270 1000")
            Threading.Thread.Sleep(500)
            p.Click(23, 58)                            ' toolbar New: no save prompt, only "Start a New Application?"
            p.WaitFor("^PneumSize$")
            p.Xdo("key Return")                        ' Yes
            Threading.Thread.Sleep(1500)
            p.Click(1200, 60)                          ' Next: step 2, the application has changed
            Threading.Thread.Sleep(1500)
            p.Menu(29, 14, 62, 212)                    ' File > Exit
            p.WaitFor("^PneumSize$")                   ' Do you want to save your application?
            ' A one-second wait that does not see the process exit shows the prompt is holding it.
            Assert.False(p.Ended(1000), "the save prompt should hold the program")
            p.Xdo("key Tab Return")                    ' No
            Assert.True(p.Ended(20000))
            ' Declining the save must leave no `.tsb` file in the folder.
            Assert.Empty(IO.Directory.GetFiles(p.Folder, "*.tsb"))
        End Using
    End Sub

    <Fact>
    Sub WithoutSettingsTxtTheLogoAndDescriptionAreWrittenEmpty()
        ' `Nothing` means no `Settings.Txt` is written, so the program starts without one and
        ' creates it at Exit.
        Using p As New Child(Nothing)
            p.AcceptDisclaimer()
            p.Menu(29, 14, 62, 212)                    ' File > Exit
            Assert.True(p.Ended(20000))
            ' `Skip(12).Take(2)` reads the 13th and 14th lines, the positions that hold empty
            ' quotes in `StoredSettings`.
            Assert.Equal({"""""", """"""}, IO.File.ReadAllLines(p.Folder & "/Settings.Txt").Skip(12).Take(2))
        End Using
    End Sub

    <Fact>
    Sub AWrongOrExpiredPasswordIsRefusedAndClearsTheOneHeld()
        KeepingSettings(
            Sub()
                ' The four tries are lower case, the last character changed, the first character
                ' changed, and a shorter text.
                For Each typed In {"w123c5q", "W123C5H", "Z123C5Q", "WXYZ"}
                    ' Set again each time because every refusal clears it, as asserted just below.
                    PneumSize.UserSettings.Password = "W123C5Q"
                    Assert.Equal({"Password is invalid"}, EnterPassword(typed))
                    Assert.Equal("", PneumSize.UserSettings.Password)
                Next
                ' A refused password must neither create this file nor set the internal-use flag.
                Assert.False(IO.File.Exists(IO.Path.Combine(PneumSize.AppPath, "fjribk35.txt")))
                Assert.False(PneumSize.forInternalUseOnly)
            End Sub)
    End Sub

    <Fact>
    Sub ReportSetupAnsweredNoKeepsTheDefaultsButLeavesTheApplication()
        KeepingSettings(
            Sub()
                Wizard.ToReport()
                Dim customer = PneumSize.PR.Customer
                ' Answered No. The question is still asked, and the typed customer and distributor
                ' still become the defaults, but `PR` and the open report keep their earlier
                ' customer.
                Assert.Equal({"Apply the Default Settings into the current Application"}, ReportSetup(DialogResult.No))
                Assert.Equal("Acme Tools", PneumSize.UserSettings.Customer)
                Assert.Equal("Motion Supply", PneumSize.UserSettings.Distributor)
                Assert.Equal(customer, PneumSize.PR.Customer)
                Assert.Equal(customer, Wizard.Forms.AllReport.txtCustom.Text)
            End Sub)
    End Sub

    <Fact>
    Sub StoredValuesSurviveTheFormsBeingBuilt()
        KeepingSettings(
            Sub()
                PneumSize.UserSettings.Units = "Metric"
                ' Clearing the cached form makes it be built under Metric. The checks show that
                ' building it neither ignores nor overwrites the stored units.
                Wizard.Forms.PASelect = Nothing
                ' Answers Yes only to the new-application question, which `StartTests` shows is
                ' `FailedMessages(26)`, and No to any other message box.
                Wizard.Run(Sub() Wizard.Main.mnuNew.PerformClick(), reply:=Function(t) If(t = PneumSize.FailedMessages(26), DialogResult.Yes, DialogResult.No))
                Assert.True(Wizard.Forms.PASelect.ChooseMetric.Checked)
                Assert.Equal("Metric", PneumSize.UserSettings.Units)

                PneumSize.UserSettings.Monetary = "Euro"
                ' Same check for the currency: a freshly built `SystemSettings` shows the stored
                ' value, and `Done` keeps it.
                Wizard.Forms.SystemSettings = Nothing
                Wizard.Main.mnuLanguage.PerformClick()
                Assert.Equal("Euro", Wizard.Forms.SystemSettings.Monetary.Text)
                Wizard.Forms.SystemSettings.Done.PerformClick()
                Assert.Equal("Euro", PneumSize.UserSettings.Monetary)

                Wizard.NewApplication()
                Wizard.Step2()
                Wizard.AddMotion("10", "1")
                Wizard.SizeIt("600")
                ' After sizing with 600 cycles, `Previous` must return to step 3 with the cycle
                ' count still in the text box and in `PR`.
                Wizard.Run(Sub() Wizard.Main.btnPrevious.PerformClick())
                Assert.Equal(3, PneumSize.WhereAt)
                Assert.Equal("600", Wizard.Forms.AllAdvPrf.NumberCycles2.Text)
                Assert.Equal(600.0!, PneumSize.PR.Cycles)
            End Sub)
    End Sub

    <Fact>
    Sub TheDistributorLogoShowsOnTheSizingReport()
        Dim logo = IO.Path.Combine(IO.Path.GetTempPath(), "pneumsize-logo.png")
        ' A 40 by 20 bitmap is written as a PNG, so the report image can be recognised by its size
        ' alone.
        Using picture As New Drawing.Bitmap(40, 20)
            picture.Save(logo, Drawing.Imaging.ImageFormat.Png)
        End Using
        KeepingSettings(
            Sub()
                PneumSize.UserSettings.LogoFile = logo
                Wizard.ToReport()
                Dim shown = Wizard.Forms.AllReport.DistLogo.Image
                Assert.NotNull(shown)
                Assert.Equal(New Drawing.Size(40, 20), shown.Size)
            End Sub)
    End Sub

    <Fact>
    Sub AnExchangeRateOfOneHidesTheRateLine()
        KeepingSettings(
            Sub()
                Wizard.Main.mnuLanguage.PerformClick()
                ' A rate of "1" must hide the exchange-rate line, while the price still ends with
                ' the currency name.
                Wizard.Forms.SystemSettings.Equiv.Text = "1"
                Wizard.Forms.SystemSettings.Done.PerformClick()
                Wizard.ToReport()
                Assert.False(Wizard.Forms.AllReport.ExData.Visible)
                Assert.EndsWith(PneumSize.UserSettings.Monetary, Wizard.Forms.AllReport.Price.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' The program run as its own process (PnMDIForm_FormClosed ends with End) from a copy of the test
    ''' folder with the given Settings.Txt (none for Nothing), on an X server of its own, driven with
    ''' xdotool; it is killed if still running at the end.
    ''' </summary>
    Class Child
        Implements IDisposable
        ''' <summary>
        ''' The virtual X server the program draws on, killed in `Dispose`.
        ''' </summary>
        ReadOnly server As Diagnostics.Process
        ReadOnly program As Diagnostics.Process
        ReadOnly display As String
        ''' <summary>
        ''' The fresh working folder holding the copied program and its `Settings.Txt`, deleted in
        ''' `Dispose`.
        ''' </summary>
        Public ReadOnly Folder As String
        ''' <summary>
        ''' The main window's id, set by `AcceptDisclaimer`. `Click` and `Menu` use coordinates
        ''' relative to it, so they need `AcceptDisclaimer` to have run first.
        ''' </summary>
        Public Main As String

        ''' <summary>Starts the program in a fresh folder with the settings given, and with application on its command line.</summary>
        Sub New(ByVal settings As String, Optional ByVal application As String = "")
            ' A GUID in "N" form (32 hex digits) gives each run its own folder, so runs never
            ' share a `Settings.Txt`.
            Folder = IO.Path.Combine(IO.Path.GetTempPath(), "pneumsize-exit-" & Guid.NewGuid().ToString("N"))
            IO.Directory.CreateDirectory(Folder)
            Dim here = AppDomain.CurrentDomain.BaseDirectory
            For Each file In IO.Directory.GetFiles(here)
                ' Copies only `.exe`, `.dll`, `.db` and `.config` files, compared
                ' case-insensitively. Everything else starts absent in the folder.
                If {".exe", ".dll", ".db", ".config"}.Contains(IO.Path.GetExtension(file).ToLower()) Then
                    IO.File.Copy(file, IO.Path.Combine(Folder, IO.Path.GetFileName(file)))
                End If
            Next
            If settings IsNot Nothing Then IO.File.WriteAllText(IO.Path.Combine(Folder, "Settings.Txt"), settings)
            ' With `-displayfd 1`, Xvfb writes its display number to standard output once it is
            ' ready. The next line reads that number.
            server = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("Xvfb", "-displayfd 1 -screen 0 1280x1024x24") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            display = ":" & server.StandardOutput.ReadLine().Trim()
            ' The program starts once the display takes a client (up to 10 s), so that it never finds none.
            Dim ready = Now.AddSeconds(10)
            Do While Xdo("getdisplaygeometry") = "" AndAlso Now < ready
                Threading.Thread.Sleep(100)
            Loop
            ' `Trim` drops the trailing space when `application` is empty. Standard error is
            ' redirected so `WaitFor` can report it if the program ends early.
            Dim start As New Diagnostics.ProcessStartInfo("mono", ("PneumSize.exe " & application).Trim()) With {.UseShellExecute = False, .WorkingDirectory = Folder, .RedirectStandardError = True}
            start.EnvironmentVariables("DISPLAY") = display
            ' Makes Mono resolve file paths without regard to case or backslashes.
            start.EnvironmentVariables("MONO_IOMAP") = "all"
            program = Diagnostics.Process.Start(start)
        End Sub

        ''' <summary>
        ''' Runs xdotool against this instance's display. All output is read before `WaitForExit`,
        ''' so a full pipe cannot stall the child. The result is trimmed, and is empty when nothing
        ''' was printed.
        ''' </summary>
        Function Xdo(ByVal args As String) As String
            Dim start As New Diagnostics.ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
            start.EnvironmentVariables("DISPLAY") = display
            Using x = Diagnostics.Process.Start(start)
                Dim output = x.StandardOutput.ReadToEnd()
                x.WaitForExit()
                Return output.Trim()
            End Using
        End Function

        ''' <summary>Waits (up to 30 s) for a window whose name matches; returns its id.</summary>
        Function WaitFor(ByVal name As String) As String
            Dim deadline = Now.AddSeconds(30)
            Do
                Dim found = Xdo("search --onlyvisible --name """ & name & """")
                ' A search prints one window id per line; the last one is taken.
                If found <> "" Then Return found.Split(ChrW(10)).Last()
                ' Stops waiting when the program has exited or 30 seconds have passed. The failure
                ' includes the exit code and standard error when the program ended.
                If program.HasExited OrElse Now > deadline Then Throw New Xunit.Sdk.XunitException("no window " & name & If(program.HasExited, ", the program ended: " & program.ExitCode & " " & program.StandardError.ReadToEnd(), ""))
                Threading.Thread.Sleep(200)
            Loop
        End Function

        ''' <summary>
        ''' Presses Enter on the window titled "Accept", then stores the main window's id in `Main`.
        ''' </summary>
        Sub AcceptDisclaimer()
            WaitFor("^Accept$")
            Threading.Thread.Sleep(1000)
            Xdo("key Return")
            Main = WaitFor("^Fenlenex Pneumatic Sizing")
            Threading.Thread.Sleep(1500)
        End Sub

        Sub Click(ByVal x As Integer, ByVal y As Integer)
            ' The coordinates are relative to the main window, not the screen.
            Xdo("mousemove --window " & Main & " " & x & " " & y & " click 1")
        End Sub

        ''' <summary>Opens the menu at (x, y) of the main window and clicks its item at (ix, iy).</summary>
        Sub Menu(ByVal x As Integer, ByVal y As Integer, ByVal ix As Integer, ByVal iy As Integer)
            Click(x, y)
            ' Gives the menu time to drop down before its item is clicked.
            Threading.Thread.Sleep(700)
            Click(ix, iy)
        End Sub

        Function Ended(ByVal milliseconds As Integer) As Boolean
            ' True only if the process exits within the given milliseconds.
            Return program.WaitForExit(milliseconds)
        End Function

        Sub Dispose() Implements IDisposable.Dispose
            ' Kills the program if still running and the X server, waiting for the server to exit,
            ' then deletes the folder with everything in it.
            If Not program.HasExited Then program.Kill()
            server.Kill()
            server.WaitForExit()
            IO.Directory.Delete(Folder, True)
        End Sub
    End Class
End Class
