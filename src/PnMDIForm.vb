' Main window of a step-by-step actuator sizing wizard: at start it reads user settings from
' Settings.Txt, and on close it writes them back. It also moves the user between the wizard's
' child screens. The shared counter WhereAt, from 1 to 10, records the current step. NextScreen
' validates and advances it, and btnPrevious_Click steps it back; for the later steps both pass
' the move to the current child form's own btnNext_Click or btnPrevious_Click, and NextScreen
' advances only while DoNotAdvance stays False. CurrentForm holds the screen being shown, NullTest
' tells NextScreen whether to show it, and CloseScreens uses the outgoing WhereAt to close that
' step's screens. PR.CurrentScreen and PR.FurthestScreen hold codes in steps of ten that
' UpdateMenus turns into enabled menu items, while the private FarthestScreen gates the toolbar
' jump buttons.
Option Strict Off
Option Explicit On

Imports ZedGraph
Imports Microsoft.VisualBasic.Compatibility.VB6

Friend Class PnMDIForm
	Inherits System.Windows.Forms.Form
	
	Private Sub btnCutSegs_Click()
		
	End Sub
	
	Private Sub ElToolbar_ButtonClick(ByVal Button As System.Windows.Forms.ToolStripButton)
		
		
	End Sub
	
	Private Sub PnMDIForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim Intern As Boolean
		' The array has 101 elements, indices 0 to 100, and is created before any screen or loaded
		' file can use it.
		PR.CBD = New ConfigBreakDown(100) {}
		PR.ApplicationDescr = " "
		
		PR.CBD.Initialize()
		
		
		' The wizard starts at step 1, the selection screen that NextScreen leaves first.
		WhereAt = 1
		
		ElToolbar.ImageList = PAImageList
		
		AppPath = My.Application.Info.DirectoryPath
		
		DoNotAdvance = False
		LoadingFile = False
		NullTest = False
		Dim i As Short
		Dim strbox As String
		strbox = String.Empty
		' GetInternalExternal reads AppPath, so AppPath must be set above before this call; the
		' result is kept in the shared forInternalUseOnly flag.
		Intern = GetInternalExternal()
		If Intern Then
			strbox = "Internal "
			forInternalUseOnly = True
		Else
			strbox = "External "
			forInternalUseOnly = False
		End If
		
		' The help file is looked up in the program folder, so F1 on this form opens pneums.chm
		' from there.
		helpProvider1 = New System.Windows.Forms.HelpProvider
		helpProvider1.SetShowHelp(Me, True)
		helpProvider1.HelpNamespace = AppPath & "\pneums.chm"
		
		' The image list order does not follow the button order: btnSize takes image 7 and
		' btnOptions takes image 6.
		btnNew.Image = PAImageList.Images.Item(0)
		btnOpen.Image = PAImageList.Images.Item(1)
		btnSave.Image = PAImageList.Images.Item(2)
		btnPrint.Image = PAImageList.Images.Item(3)
		btnActuator.Image = PAImageList.Images.Item(4)
		btnMotion.Image = PAImageList.Images.Item(5)
		btnSize.Image = PAImageList.Images.Item(7)
		btnOptions.Image = PAImageList.Images.Item(6)
		
		
		PR.Initialize()
		BPR.Initialize()
		
		' From here on any runtime error, not only a missing settings file, jumps to L0, which
		' then overwrites the settings with defaults.
		On Error GoTo L0
		
		Dim ScreenSize As Integer
		
		ScreenSize = Screen.PrimaryScreen.Bounds.Width
		' The two navigation buttons are anchored from the right edge only on wide screens; at 15
		' twips per pixel a 1024-pixel screen gives 15360 twips, so btnPrevious goes to 12260/15,
		' about 817 pixels, and btnNext to 13770/15, 918 pixels.
		If Support.PixelsToTwipsX(ScreenSize) > 8250 Then
			btnPrevious.Left = Support.TwipsToPixelsX(Support.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - 3100)
			btnNext.Left = Support.TwipsToPixelsX(Support.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - 1590)
		End If
		
		
		'*********GET USER SETTINGS STORED IN THE FILE SETTING.TXT *********
		i = FreeFile
		' The fields are read in a fixed order that must match the WriteLine order in
		' PnMDIForm_FormClosed; a file with fewer fields raises an error in Input and falls to L0.
		FileOpen(i, My.Application.Info.DirectoryPath & "\Settings.Txt", OpenMode.Input, , OpenShare.Shared)
		Input(i, UserSettings.Customer)
		Input(i, UserSettings.DisplayPrice)
		Input(i, UserSettings.Distributor)
		Input(i, UserSettings.Equiv)
		Input(i, UserSettings.FailedOnes)
		Input(i, UserSettings.FirstSoMany)
		Input(i, UserSettings.Language)
		Input(i, UserSettings.Monetary)
		Input(i, UserSettings.OptInertia)
		Input(i, UserSettings.Engineer)
		Input(i, UserSettings.SortOption)
		Input(i, UserSettings.Units)
		Input(i, UserSettings.LogoFile)
		Input(i, UserSettings.AppDescription)
		Input(i, UserSettings.Password)
		FileClose(i)
		
		
		' The dialog runs modally, and exitprogram is read only after it closes to decide whether
		' the whole form closes.
		LogoDiscl.ShowDialog()
		If exitprogram Then
			Me.Close()
		Else
			' A non-empty command line is passed whole to LoadPneumApp as the file to load, before
			' the message texts are filled by LoadLanguages.
			If Command() <> "" Then
				LoadPneumApp(Command())
			End If
			LoadLanguages()
		End If
		
		
		Exit Sub
' These defaults apply when Settings.Txt is missing or short. LogoFile and AppDescription are set
' here only when nothing was read for them, so they keep any value read before the failure.
L0: 
		'********FOR SOME REASON cannot find settings. txt file
		
		If UserSettings.LogoFile Is Nothing Then UserSettings.LogoFile = ""
		' Each of the remaining settings is reset to a fixed default, even when some of them were
		' already read from the file before the error.
		If UserSettings.AppDescription Is Nothing Then UserSettings.AppDescription = ""
		UserSettings.Customer = " "
		UserSettings.DisplayPrice = 1
		UserSettings.Distributor = " "
		UserSettings.Equiv = 1#
		UserSettings.FailedOnes = 1
		UserSettings.FirstSoMany = 15
		UserSettings.Language = "English"
		UserSettings.Monetary = "US Dollars"
		UserSettings.OptInertia = 1#
		UserSettings.Engineer = " "
		UserSettings.SortOption = 0
		UserSettings.Units = "English"
		UserSettings.Password = " "
		' From here the failure path repeats the success path's dialog and command-line load, so a
		' start without Settings.Txt still reaches the wizard.
		LogoDiscl.ShowDialog()
		If exitprogram Then
			Me.Close()
		Else
			
			If Command() <> "" Then
				LoadPneumApp(Command())
			End If
		End If
		
		' The error is reported only after the dialog and any file load, and LoadLanguages runs
		' last; unlike the success path, it also runs when exitprogram is set.
		report_error("PNMDIForm.PnMDIForm_Load", "Exception", "Exception")
		LoadLanguages()
		
	End Sub
	
	''' <summary>
	''' Returns True only when a marker file exists in AppPath and its trimmed inner text equals a
	''' fixed string; any missing file, empty content or read error gives False.
	''' </summary>
	Private Function GetInternalExternal() As Boolean
		Dim pathstring As String
		Dim FILE_NAME As String
		
		pathstring = AppPath
		
		FILE_NAME = "\fjribk35.txt"
		
		' A missing file is not an error: the function just returns False without logging.
		If System.IO.File.Exists(pathstring & FILE_NAME) = False Then
			GetInternalExternal = False
		Else
			Try
				Dim str As String
				Dim fstr As System.IO.FileStream = New System.IO.FileStream(pathstring & FILE_NAME, IO.FileMode.OpenOrCreate, IO.FileAccess.Read)
				Dim Matching As String
				Dim sr As System.IO.StreamReader = New System.IO.StreamReader(fstr)
				str = sr.ReadToEnd
				Matching = "fjkwegjkl;eanlg;"
				If str.Length > 0 Then
					' The first and last characters are dropped before comparing, so a content of
					' "[abc]" is compared as "abc"; a one-character file makes Substring raise,
					' which lands in the Catch and returns False.
					str = str.Substring(1, str.Length - 2)
					' Both sides are trimmed, so leading or trailing spaces inside the brackets do
					' not change the result.
					If str.Trim.Equals(Matching.Trim) Then
						GetInternalExternal = True
					Else
						GetInternalExternal = False
					End If
				Else
					GetInternalExternal = False
				End If
			Catch ex As Exception
				GC.Collect()
				report_error("PNMDIForm.GetInternalExternal", "Exception", "Exception: " & ex.ToString)
				GetInternalExternal = False
			End Try
		End If
		
	End Function
	
	''' <summary>
	''' Advances the wizard by one step from the value in WhereAt; each branch either validates and
	''' moves on or shows a message and stays, and NullTest decides whether CurrentForm is shown at
	''' the end.
	''' </summary>
	Sub NextScreen()
		Try
			
			' NullTest is cleared first, so a branch that fails validation or passes the move to a
			' child form leaves the final Show skipped.
			NullTest = False
			' While Loading is True the whole call does nothing, so a Next press during a load
			' cannot change the step.
			If Not Loading Then
				If WhereAt = 1 Then
					'***from choose PA number screen to the actuator selection Screen
					NullTest = True
					Call PASelect.Hide()
					CurrentForm = PneumLoadOrient
					WhereAt = 2
					PR.FurthestScreen = 10
					PR.CurrentScreen = 10
					' When a file is being loaded the record already holds its data, so it is not
					' reset or given fresh units.
					If Not LoadingFile Then
						Call InitializeRecord()
						Call DefineUnits()
						FromWhat = 0
					End If
					' FarthestScreen only rises here; it never drops when the user steps back, so
					' the toolbar jumps stay open.
					If FarthestScreen < 2 Then FarthestScreen = 2
				ElseIf WhereAt = 2 Then
					Dim tst As Boolean
					'***from choose actuator and how much load to the profile
					Dim temp As Integer
					
					' tst stays True while nothing is chosen. The seven series flags (the four fixed
					' boxes and the catalogue boxes, ticked when shown) are checked first, and a click
					' on the dyn button counts as a series choice.
					tst = True
					For temp = 0 To 6
						If PR.Series(temp) = 1 Then
							tst = False
						End If
					Next 
					'see if the user has clicked on the dyn button
					If dynIsClicked Then
						tst = False
					End If
					' A carrier type among the first five CarrierSizing flags is also needed; for
					' example Series(3) = 1 with every CarrierSizing flag 0 turns tst back to True
					' and shows the message.
					If tst = False Then
						tst = True
						For temp = 0 To 4
							If PR.CarrierSizing(temp) = 1 Then
								tst = False
							End If
						Next 
					End If
					
					' Either failure keeps the user on the load and orientation screen with
					' NullTest False, so nothing new is shown.
					If tst Then
						MsgBox("At least one actuator series needs to be selected and one carrier type")
						CurrentForm = PneumLoadOrient
						
					ElseIf (PR.Orientation = 0) Or (PR.Stroke = 0) Then 
						MsgBox("An orientation needs to be selected and stroke must be greater than 0")
						CurrentForm = PneumLoadOrient
					Else
						NullTest = True
						
						' Nothing is current yet when a file saved at step 2 opens before any screen was shown.
						If CurrentForm IsNot Nothing Then CurrentForm.Close()
						CurrentForm = AllAdvPrf
						WhereAt = 3
						PR.FurthestScreen = 20
						PR.CurrentScreen = 20
						If FarthestScreen < 3 Then FarthestScreen = 3
					End If
					
				ElseIf WhereAt = 3 Then 
					'***from profile to see size results
					Dim load1 As Single
					Dim tempmotion As Short
					If UserSettings.Units = "English" Then
						load1 = 1
					Else
						load1 = 25.4
					End If
					' These checks run in order, and the first one that fails shows its
					' FailedMessages text and leaves WhereAt at 3.
					If NumberMotions < 0 Then
						
						tempmotion = MsgBox(FailedMessages(37))
						
					ElseIf (PR.Cycles = 0) Then 
						MsgBox(FailedMessages(65))
					ElseIf WhereAt = 10000 Then 
						tempmotion = MsgBox(FailedMessages(38))
					ElseIf WhereAt = 100000 Then 
						tempmotion = MsgBox(FailedMessages(65))
					Else

                        'store Zed image in common
                        zgbitmap = AllAdvPrf.ZedGraphControl1.GraphPane.GetImage
						
						'***do calculations and Display results
                        Try
                            ' This Close comes after the graph image is taken into zgbitmap,
                            ' because closing a modeless form disposes it with its graph control;
                            ' any failure of this Close is ignored so the move can go on.
                            CurrentForm.Close()
                        Catch
                        End Try

						' CloseScreens still sees WhereAt = 3 here, so it only closes CurrentForm
						' and touches none of the later screens.
						Call CloseScreens()
						CurrentForm = PneumResults
						WhereAt = 4
						' A CurrentScreen of 200 is left as it is; any other value becomes 30, the
						' results code that UpdateMenus reads.
						If PR.CurrentScreen <> 200 Then
							PR.CurrentScreen = 30
						End If
						PR.FurthestScreen = 30
						If FarthestScreen < 4 Then FarthestScreen = 4
						
						NullTest = True
						' Sizing runs only once the results form reports it has loaded, so a first
						' visit relies on that form to start its own sizing.
						If PneumResults.Loaded > 0 Then Call SizeActuators()
					End If
					
				ElseIf WhereAt = 4 Then 
					'***from sizing results to accessories
					PneumResults.btnNext_Click()
					
					' The results form's own Next handler does the work, and the step advances
					' only when DoNotAdvance is still False after it returns.
					If DoNotAdvance = False Then
						WhereAt = 5
						If FarthestScreen < 5 Then FarthestScreen = 5
					End If
				ElseIf WhereAt = 5 Then 
					PneumAcc.btnNext_Click()
					
					If DoNotAdvance = False Then
						WhereAt = 6
						If FarthestScreen < 6 Then FarthestScreen = 6
					End If
				ElseIf WhereAt = 6 Then 
					PneumSwitches.btnNext_Click()
					
					If DoNotAdvance = False Then
						WhereAt = 7
						If FarthestScreen < 7 Then FarthestScreen = 7
					End If
				ElseIf WhereAt = 7 Then 
					AllReport.btnNext_Click()
					
					
					If DoNotAdvance = False Then
						WhereAt = 8
						If FarthestScreen < 8 Then FarthestScreen = 8
					End If
				ElseIf WhereAt = 8 Then 
					AllData.btnNext_Click()
					
					If DoNotAdvance = False Then
						WhereAt = 9
						If FarthestScreen < 9 Then FarthestScreen = 9
					End If
				ElseIf WhereAt = 9 Then 
					PrintMotion.btnNext_Click()
					
					
					If DoNotAdvance = False Then
						WhereAt = 10
						If FarthestScreen < 10 Then FarthestScreen = 10
					End If
				Else
					' Any other WhereAt, in practice 10, keeps the step at 10 and passes the press
					' to PrintMotion.
					CurrentForm = PASelect
					
					If DoNotAdvance = False Then
						WhereAt = 10
						If FarthestScreen < 10 Then FarthestScreen = 10
					End If
					PrintMotion.btnNext_Click()
				End If
				' Only steps 1 to 3 set NullTest, so only they show CurrentForm here; later steps
				' leave showing to the child handlers.
				If NullTest = True Then
					
					CurrentForm.Show()
					If WhereAt = 4 Then
						If PneumResults.Loaded > 1 Then
						End If
					End If
				End If
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm NextScreen")
			Console.WriteLine("Caught something: PNMDIForm NextScreen")
			report_error("PNMDIForm.NextScreen", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	
	Public Sub btnNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnNext.Click
		Try
			Call NextScreen()
			
			
		Catch excep As Exception
			report_error("PNMDIForm.btnNext_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	''' <summary>
	''' Closes the screens that belong to the step being left; callers must call it before changing
	''' WhereAt, since it chooses by the current value.
	''' </summary>
	Sub CloseScreens()
		Try
			' CurrentForm is closed when NullTest says it was shown or when it is visible now.
			If NullTest = True Or (CurrentForm IsNot Nothing AndAlso CurrentForm.Visible) Then
				CurrentForm.Close()
			End If
			
			' Steps 6 and 10 close several later screens at once, while steps 5, 7 and 8 close
			' only their own form.
			If WhereAt = 5 Then
				PneumAcc.Close()
			ElseIf WhereAt = 6 Then 
				PneumSwitches.Close()
				AllData.Close()
				AllReport.Close()
				PrintMotion.Close()
				PrintLoads.Close()
			ElseIf WhereAt = 7 Then 
				AllReport.Close()
			ElseIf WhereAt = 8 Then 
				AllData.Close()
			ElseIf WhereAt = 9 Then 
				' PrintMotion is closed and then told to release its remote resources through
				' RemoteUnload.
				PrintMotion.Close()
				PrintMotion.RemoteUnload()
			ElseIf WhereAt = 10 Then 
				'Unload the motion screens and then print
				PneumSwitches.Close()
				AllData.Close()
				AllReport.Close()
				' At step 10 PrintMotion and PrintLoads are hidden rather than closed, and only
				' PrintLoads gets RemoteUnload.
				PrintMotion.Hide()
				PrintLoads.Hide()
				PrintLoads.RemoteUnload()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm CloseScreens")
			Console.WriteLine("Caught something: PNMDIForm CloseScreens")
			report_error("PNMDIForm.CloseScreens", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	''' <summary>
	''' Steps back one screen; steps 2 to 4 swap CurrentForm themselves and reset PR.CurrentScreen,
	''' while steps 5 to 10 lower WhereAt first and then pass the press to the current child form's
	''' own handler.
	''' </summary>
	Private Sub btnPrevious_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrevious.Click
		Try
			'********WITH NEW DATA HIERARCHY set the data for the current Page on the form at hand
			
			If Loading = True Then
			Else
				' Each branch closes the current screen, shows the one before it and sets
				' PR.CurrentScreen to that screen's code: 0, 10 or 20.
				If WhereAt = 2 Then
					'***if back to where it asks for actuator and mode
					CurrentForm.Close()
					CurrentForm = PASelect
					CurrentForm.Show()
					PR.CurrentScreen = 0
					WhereAt = 1
				ElseIf WhereAt = 3 Then 
					CurrentForm.Close()
					CurrentForm = PneumLoadOrient
					CurrentForm.Show()
					PR.CurrentScreen = 10
					WhereAt = 2
					
				ElseIf WhereAt = 4 Then 
					' Leaving the results step also closes PneumResults, so a later Next rebuilds
					' the results from the profile.
					WhereAt = 3
					CurrentForm.Close()
					PneumResults.Close()
					CurrentForm = AllAdvPrf
					CurrentForm.Show()
					PR.CurrentScreen = 20
				ElseIf WhereAt = 5 Then 
					' WhereAt is lowered before the child handler runs, so any code it calls
					' already sees the earlier step.
					WhereAt = 4
					PneumAcc.btnPrevious_Click()
				ElseIf WhereAt = 6 Then 
					'***closing the Switches screen to go back to the accessories screen
					WhereAt = 5
					PneumSwitches.btnPrevious_Click()
				ElseIf WhereAt = 7 Then 
					'***from report to
					WhereAt = 6
					AllReport.btnPrevious_Click()
				ElseIf WhereAt = 8 Then 
					'*** seeing actual data for screens
					WhereAt = 7
					AllData.btnPrevious_Click()
				ElseIf WhereAt = 9 Then 
					'***seeing Motion Profile
					WhereAt = 8
					PrintMotion.btnPrevious_Click()
				ElseIf WhereAt = 10 Then 
					'*** print selected actuator component
					WhereAt = 9
					PrintLoads.btnPrevious_Click()
				End If
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm btnPrevious_Click")
			Console.WriteLine("Caught something: PNMDIForm btnPrevious_Click")
			report_error("PNMDIForm.btnPrevious_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	''' <summary>
	''' End stops the process at once, with no further form events.
	''' </summary>
	Private Sub MDIForm_Terminate()
		Try
			End
			
		Catch excep As Exception
			report_error("PNMDIForm.MDIForm_Terminate", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	''' <summary>
	''' On close the user settings are written back, the user may save the application, and then End
	''' stops the process.
	''' </summary>
	Private Sub PnMDIForm_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Try
			
			Dim varsave As Short
			Dim i As Short
			
			PData = New PneumaticData
			PData = Nothing
			
			
			i = FreeFile
			' The fields are written with WriteLine in the same order that PnMDIForm_Load reads
			' them with Input; changing one order without the other shifts every value on the next
			' start.
			FileOpen(i, My.Application.Info.DirectoryPath & "\Settings.Txt", OpenMode.Output, , OpenShare.Shared)
			WriteLine(i, UserSettings.Customer)
			WriteLine(i, UserSettings.DisplayPrice)
			WriteLine(i, UserSettings.Distributor)
			WriteLine(i, UserSettings.Equiv)
			WriteLine(i, UserSettings.FailedOnes)
			WriteLine(i, UserSettings.FirstSoMany)
			WriteLine(i, UserSettings.Language)
			WriteLine(i, UserSettings.Monetary)
			WriteLine(i, UserSettings.OptInertia)
			WriteLine(i, UserSettings.Engineer)
			WriteLine(i, UserSettings.SortOption)
			WriteLine(i, UserSettings.Units)
			WriteLine(i, UserSettings.LogoFile)
			WriteLine(i, UserSettings.AppDescription)
			WriteLine(i, UserSettings.Password)
			
			FileClose(i)
			'save old file if needed
			
			If Not exitprogram And anychange() Then
				' The save prompt is skipped when exitprogram is set or when anychange reports
				' nothing to save; varsave then stays 0 and no save happens.
				varsave = MsgBox(FailedMessages(25), MsgBoxStyle.YesNo)
			End If
			' 6 is the Yes result of MsgBox, so only a Yes answer runs Save As.
			If varsave = 6 Then
				'call File save.click
				mnuSaveAs_Click(mnuSaveAs, New System.EventArgs())
			End If
			End
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm PnMDIForm_FormClosed")
			Console.WriteLine("Caught something: PNMDIForm PnMDIForm_FormClosed")
			report_error("PNMDIForm.PnMDIForm_FormClosed", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuBreakApart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuBreakApart.Click
		Try
			' The profile edit commands act only at step 3, where AllAdvPrf is the current screen;
			' at any other step they do nothing.
			If WhereAt = 3 Then
				AllAdvPrf.btnBreakApart()
				
			End If
			
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuBreakApart_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuBreakApart_Click")
			report_error("PNMDIForm.mnuBreakApart_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuCopySegs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCopySegs.Click
		Try
			
			'Copy the selected segments that are in the clip board to the tag
			If WhereAt = 3 Then
				' Same step 3 rule as the other profile edit menu items.
				AllAdvPrf.btnCopySegs()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuCopySegs_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuCopySegs_Click")
			report_error("PNMDIForm.mnuCopySegs_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuDeleteProfile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDeleteProfile.Click
		Try
			
			'delete the motion selected by user
			If WhereAt = 3 Then
				' Same step 3 rule; the deletion itself is done by AllAdvPrf.
				AllAdvPrf.btnDeleteMotion()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuDeleteProfile_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuDeleteProfile_Click")
			report_error("PNMDIForm.mnuDeleteProfile_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
		Try
			
			' Closing fires PnMDIForm_FormClosed, which saves the settings, offers to save the
			' application and ends the process.
			Me.Close()
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuExit_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuExit_Click")
			report_error("PNMDIForm.mnuExit_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuInsertProfile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuInsertProfile.Click
		Try
			
			If WhereAt = 3 Then
				' Same step 3 rule as the other profile edit menu items.
				AllAdvPrf.btnInsertMotion()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuInsertProfile_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuInsertProfile_Click")
			report_error("PNMDIForm.mnuInsertProfile_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuLanguage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuLanguage.Click
		Try
			
			' SystemSettings is shown modeless, so the wizard stays usable while it is open.
			SystemSettings.Show()
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuLanguage_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuLanguage_Click")
			report_error("PNMDIForm.mnuLanguage_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	''' <summary>
	''' Handles only the File menu New item. The toolbar New button uses btnNew_Click_2, which also
	''' clears the record and reinitializes PR.
	''' </summary>
	Public Sub btnNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNew.Click
		Try
			
			Dim varsave, varpass As Short
			' With unsaved changes the user is first offered a save through mnuSave_Click, which
			' falls back to Save As when no file name is known.
			If anychange() Then
				varsave = MsgBox(FailedMessages(25), MsgBoxStyle.YesNo)
				If varsave = 6 Then
					'call File save.click
					mnuSave_Click(mnuSave, New System.EventArgs())
				End If
			End If
			' The screens are closed and the step reset to 1 before the user is asked about a new
			' application, so a No answer still leaves the wizard at its start.
			Call CloseScreens()
			WhereAt = 1
			PR.FurthestScreen = 0
			'new application
			varpass = MsgBox(FailedMessages(26), MsgBoxStyle.YesNo, Nothing)
			' A Yes clears both dialog file names, so the next Save asks for a new name instead of
			' overwriting the old file.
			If varpass = 6 Then
				AllDialogsOpen.FileName = ""
				AllDialogsSave.FileName = ""
				btnNext.Visible = True
				Call PASelect.Show()
			End If
			
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm btnNew_Click")
			Console.WriteLine("Caught something: PNMDIForm btnNew_Click")
			report_error("PNMDIForm.btnNew_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Click
		Dim varsave As Short
		' Same save prompt as New: a Yes saves to the known file or asks for one.
		If anychange() Then
			varsave = MsgBox(FailedMessages(25), MsgBoxStyle.YesNo, Nothing)
			If varsave = 6 Then
				'call File save.click
				mnuSave_Click(mnuSave, New System.EventArgs())
			End If
		End If
		Call CloseScreens()
		' The error handler is set only after the save prompt and CloseScreens, so errors in those
		' two are not caught here.
		On Error GoTo ErrorHandler
		AllDialogsOpen.Filter = "All Files (*.*) |*.*| Sizing Files (*.tsb) |*.tsb"
		AllDialogsSave.Filter = "All Files (*.*) |*.*| Sizing Files (*.tsb) |*.tsb"
		' FilterIndex counts from 1, so 2 picks the Sizing Files (*.tsb) pair in both dialogs.
		AllDialogsOpen.FilterIndex = 2
		AllDialogsSave.FilterIndex = 2
		' Cancel is not an error: a result other than OK just leaves the sub.
		If AllDialogsOpen.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
		' The save dialog takes the same name, so a later Save As starts at the opened file.
		AllDialogsSave.FileName = AllDialogsOpen.FileName
		LoadPneumApp(AllDialogsOpen.FileName)
		
		' Menus are refreshed from the PR screen codes that the loaded file set.
		UpdateMenus()
		Exit Sub
ErrorHandler: 
		'User pressed Cancel button
		
		report_error("PNMDIForm.mnuOpen_Click", "Exception", "Exception")
		
	End Sub
	
	Public Sub mnuOrientation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOrientation.Click
		Try
			
			' The current screen is hidden rather than closed, and WhereAt is not changed, so Next
			' and Previous still act on the step recorded before.
			CurrentForm.Hide()
			CurrentForm = PneumLoadOrient
			CurrentForm.Show()
			PR.CurrentScreen = 10
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuOrientation_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuOrientation_Click")
			report_error("PNMDIForm.mnuOrientation_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuPassword_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPassword.Click
		Try
			
			Dim tstpassword As String
			Dim opres As Short
			Dim varpass As Boolean
			' Only French gets a titled prompt, with the title taken from PneumaticData's language
			' table; every other language uses the untitled English-style prompt.
			If UserSettings.Language = "French" Then
				PData = New PneumaticData
				tstpassword = UCase(InputBox(FailedMessages(28), PData.LangRetrieve(133), ""))
				PData = Nothing
			Else
				tstpassword = UCase(InputBox(FailedMessages(28)))
			End If
			' The entry is upper-cased before the check, so case does not matter to CheckPassword.
			varpass = CheckPassword(tstpassword)
			If varpass Then
				UserSettings.Password = tstpassword
			Else
				opres = MsgBox(FailedMessages(27))
				' A failed check clears the stored password to an empty string, which is written
				' to Settings.Txt on close.
				UserSettings.Password = ""
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuPassword_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuPassword_Click")
			report_error("PNMDIForm.mnuPassword_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuPasteEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPasteEnd.Click
		Try
			
			'paste at end of profile
			If WhereAt = 3 Then
				' Same step 3 rule as the other profile edit menu items.
				AllAdvPrf.btnPasteEnd()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuPasteEnd_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuPasteEnd_Click")
			report_error("PNMDIForm.mnuPasteEnd_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuPasteSegs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPasteSegs.Click
		Try
			
			'paste in segments before selected one in the motion
			If WhereAt = 3 Then
				' Same step 3 rule as the other profile edit menu items.
				AllAdvPrf.btnPasteSegs()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuPasteSegs_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuPasteSegs_Click")
			report_error("PNMDIForm.mnuPasteSegs_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuPDF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPDF.Click
		Try
			
			PDFOptions.Show()
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuPDF_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuPDF_Click")
			report_error("PNMDIForm.mnuPDF_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuPrintSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrintSetup.Click
		On Error GoTo ErrorHandler
		
		' Only a message is shown; no print setup dialog opens here.
		MsgBox("This feature is disabled right now")
		
		Exit Sub
		
ErrorHandler: 
		'User pressed Cancel button
		
		report_error("PNMDIForm.mnuPrintSetup_Click", "Exception", "Exception")
	End Sub
	
	Public Sub mnuProfile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuProfile.Click
		Try
			
			' Unlike mnuOrientation_Click, the current screen is closed, and WhereAt is again left
			' unchanged.
			CurrentForm.Close()
			CurrentForm = AllAdvPrf
			CurrentForm.Show()
			PR.CurrentScreen = 20
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuProfile_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuProfile_Click")
			report_error("PNMDIForm.mnuProfile_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuReportSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuReportSetup.Click
		Try
			
			reportSetup.ShowDialog()
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuReportSetup_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuReportSetup_Click")
			report_error("PNMDIForm.mnuReportSetup_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click
		Try
			
			MsgBox(WhereAt)
			' An empty file name in the open dialog means the application has no file yet, so Save
			' becomes Save As.
			If AllDialogsOpen.FileName <> "" Then
				SavePneumApp(AllDialogsOpen.FileName)
			Else
				mnuSaveAs_Click(mnuSaveAs, New System.EventArgs())
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuSave_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuSave_Click")
			report_error("PNMDIForm.mnuSave_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveAs.Click
		On Error GoTo ErrorHandler
		AllDialogsOpen.Filter = "All Files (*.*) |*.*|Sizing Files (*.tsb) |*.tsb"
		AllDialogsSave.Filter = "All Files (*.*) |*.*|Sizing Files (*.tsb) |*.tsb"
		AllDialogsOpen.FilterIndex = 2
		AllDialogsSave.FilterIndex = 2
		' Cancel leaves both dialog names unchanged; only an OK copies the chosen name into the
		' open dialog, which mnuSave_Click later saves to directly.
		If AllDialogsSave.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
		AllDialogsOpen.FileName = AllDialogsSave.FileName
		SavePneumApp(AllDialogsOpen.FileName)
		
		Exit Sub
		
ErrorHandler: 
		'User pressed Cancel button
		
		report_error("PNMDIForm.mnuSaveAs_Click", "Exception", "Exception")
	End Sub
	
	Public Sub mnuSizing_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSizing.Click
		Try
			
			' PneumResults is shown without any step change or validation.
			PneumResults.Show()
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuSizing_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuSizing_Click")
			report_error("PNMDIForm.mnuSizing_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuSystem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSystem.Click
		Try
			
			SizingOptions.ShowDialog()
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuSystem_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuSystem_Click")
			report_error("PNMDIForm.mnuSystem_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click
		Try
			
			PnPrintOptions.ShowDialog()
			
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuPrint_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuPrint_Click")
			report_error("PNMDIForm.mnuPrint_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	''' <summary>
	''' Sets menu items and navigation buttons from the two PR screen codes: FurthestScreen decides
	''' which jump menus are enabled, CurrentScreen decides the file, print and navigation items.
	''' </summary>
	Sub UpdateMenus()
		
		Try
			
			' Codes not listed here leave the three jump menus as they were.
			Select Case PR.FurthestScreen
				Case 0
					mnuOrientation.Enabled = False
					mnuProfile.Enabled = False
					mnuSizing.Enabled = False
				Case 10
					mnuOrientation.Enabled = True
					mnuProfile.Enabled = False
					mnuSizing.Enabled = False
				Case 20
					mnuOrientation.Enabled = True
					mnuProfile.Enabled = True
					mnuSizing.Enabled = False
				Case 30
					mnuOrientation.Enabled = True
					mnuProfile.Enabled = True
					mnuSizing.Enabled = True
				' Code 40 disables Sizing even though 30 and 50 enable it.
				Case 40
					mnuOrientation.Enabled = True
					mnuProfile.Enabled = True
					mnuSizing.Enabled = False
				Case 50
					mnuOrientation.Enabled = True
					mnuProfile.Enabled = True
					mnuSizing.Enabled = True
			End Select
			' A code with no case, such as 0 or 200, changes none of these items or buttons.
			Select Case PR.CurrentScreen
				Case 10
					mnuNew.Enabled = False
					mnuOpen.Enabled = True
					mnuSave.Enabled = False
					mnuSaveAs.Enabled = False
					mnuPrint.Enabled = False
					mnuReportSetup.Enabled = False
					mnuPDF.Enabled = False
					mnuProfileEdit.Enabled = False
					btnPrevious.Visible = False
					btnNext.Visible = True
				Case 20
					mnuNew.Enabled = True
					mnuOpen.Enabled = True
					mnuSave.Enabled = True
					mnuSaveAs.Enabled = True
					mnuPrint.Enabled = False
					mnuReportSetup.Enabled = False
					mnuPDF.Enabled = False
					mnuProfileEdit.Enabled = True
					btnPrevious.Visible = True
					btnNext.Visible = True
				' The range is inclusive, so every code from 30 to 70 gets the same settings.
				Case 30 To 70
					mnuNew.Enabled = True
					mnuOpen.Enabled = True
					mnuSave.Enabled = True
					mnuSaveAs.Enabled = True
					mnuPrint.Enabled = False
					mnuReportSetup.Enabled = False
					mnuPDF.Enabled = False
					mnuProfileEdit.Enabled = False
					btnPrevious.Visible = True
					btnNext.Visible = True
				Case 80
					mnuNew.Enabled = True
					mnuOpen.Enabled = True
					mnuSave.Enabled = True
					mnuSaveAs.Enabled = True
					mnuPrint.Enabled = True
					mnuReportSetup.Enabled = True
					mnuPDF.Enabled = True
					mnuProfileEdit.Enabled = False
					btnPrevious.Visible = True
					btnNext.Visible = True
				Case 90, 100
					mnuNew.Enabled = True
					mnuOpen.Enabled = True
					mnuSave.Enabled = True
					mnuSaveAs.Enabled = True
					mnuPrint.Enabled = True
					mnuReportSetup.Enabled = False
					mnuPDF.Enabled = True
					mnuProfileEdit.Enabled = False
					btnPrevious.Visible = True
					btnNext.Visible = True
				' Only code 110 hides Next, making it the last screen reachable by Next.
				Case 110
					mnuNew.Enabled = True
					mnuOpen.Enabled = True
					mnuSave.Enabled = True
					mnuSaveAs.Enabled = True
					mnuPrint.Enabled = True
					mnuReportSetup.Enabled = False
					mnuPDF.Enabled = True
					mnuProfileEdit.Enabled = False
					btnPrevious.Visible = True
					btnNext.Visible = False
			End Select
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm UpdateMenus")
			Console.WriteLine("Caught something: PNMDIForm UpdateMenus")
			report_error("PNMDIForm.UpdateMenus", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub mnuVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuVersion.Click
		Try
			
			ElAbout.ShowDialog()
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm mnuVersion_Click")
			Console.WriteLine("Caught something: PNMDIForm mnuVersion_Click")
			report_error("PNMDIForm.mnuVersion_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	''' <summary>
	''' Fills FailedMessages, indices 0 to 65, with French texts when the language setting is
	''' exactly "French" and with English texts otherwise; both branches must keep the same meaning
	''' at each index, since callers look messages up by number.
	''' </summary>
	Sub LoadLanguages()
		Try
			
			If UserSettings.Language = "French" Then
				'******FRENCH TRANSLATIONS********************************************
				FailedMessages(0) = "Échec du facteur combiné charge et moment  "
				FailedMessages(1) = "Échec de l'adaptation d'inertie. "
				FailedMessages(2) = "Échec : la vitesse maximale ne peut pas dépasser 100 po/s (ou 2540 mm/s)"
				FailedMessages(3) = "Échec. Couple de crête dépassé.  "
				FailedMessages(4) = "Échec. Couple continu dépassé trop longtemps.  "
				FailedMessages(5) = "Échec de la marge de couple.  "
				FailedMessages(6) = "Échec de la vitesse linéaire maximale de la courroie.  "
				FailedMessages(7) = "Échec de la poussée maximale de la courroie.  "
				FailedMessages(8) = "Échec. Réaction des paliers dépassée."
				FailedMessages(9) = "Échec. Facteur PV des paliers au-delà du maximum. "
				FailedMessages(10) = "Échec. Flèche supérieure à celle requise. "
				FailedMessages(11) = "Échec de la charge.  Charge non supportée "
				FailedMessages(12) = "Échec de la vitesse linéaire critique de la vis.  "
				FailedMessages(13) = "Échec de la poussée maximale de la vis.  "
				FailedMessages(14) = "Échec. Défaillance PV de l'écrou.  "
				
				FailedMessages(15) = " Échec de la force en Y"
				FailedMessages(16) = " Échec de la force en Z"
				FailedMessages(17) = " Échec du moment en X"
				FailedMessages(18) = " Échec du moment en Y"
				FailedMessages(19) = " Échec du moment en Z"
				
				FailedMessages(20) = "Échec du facteur combiné des charges  "
				FailedMessages(21) = "Échec du facteur combiné des moments  "
				
				FailedMessages(22) = "Un vérin à courroie ne peut pas dépasser un angle de 45 degrés, contactez Fenlenex"
				FailedMessages(23) = "La distance entre les chariots est inférieure au minimum"
				FailedMessages(24) = "Échec de la longueur de course"
				
				' Indices 25 to 28 are the prompts that this form's save, new and password
				' handlers show.
				FailedMessages(25) = "Voulez-vous enregistrer votre application ?"
				FailedMessages(26) = "Commencer une nouvelle application ?"
				FailedMessages(27) = "Le mot de passe n'est pas valide"
				FailedMessages(28) = "Veuillez entrer le mot de passe"
				FailedMessages(29) = "Désolé, nous n'avons pas pu travailler avec vous"
				FailedMessages(30) = "Si vous revenez en arrière, toutes les informations de l'application en cours seront perdues."
				FailedMessages(31) = "Voulez-vous quand même revenir en arrière ?"
				
				FailedMessages(32) = "Au moins une série de vérins doit être sélectionnée"
				FailedMessages(33) = "Une orientation doit être sélectionnée et la course doit être supérieure à 0"
				FailedMessages(34) = "La vitesse finale précédente doit être 0"
				
				FailedMessages(35) = "Un temps d'arrêt ne peut pas être de 0"
				FailedMessages(36) = "Appliquer les réglages par défaut à l'application en cours"
				FailedMessages(37) = "Il faut entrer un profil en ajoutant un profil ou un segment"
				FailedMessages(38) = "Erreurs dans le profil : cherchez les points d'exclamation dans la colonne Erreur"
				FailedMessages(39) = "Presque toute la longueur de course est utilisée."
				FailedMessages(40) = " Il ne restera pas de course pour les détecteurs, est-ce acceptable ? "
				FailedMessages(41) = "Sinon, commandez une course plus longue ou raccourcissez les mouvements."
				FailedMessages(42) = "Fenlenex recommande une marge de 0,5 pouce (12 mm) aux deux extrémités pour les détecteurs"
				FailedMessages(43) = "Il faut sélectionner un segment"
				FailedMessages(44) = "Course dépassée au mouvement"
				FailedMessages(45) = "La vitesse finale ne peut pas commencer positive et finir négative, ni l'inverse, au mouvement ; le déplacement n'est pas valide"
				FailedMessages(46) = "Confirmer la suppression de tous les mouvements sélectionnés"
				FailedMessages(47) = "Confirmer l'insertion avant les segments sélectionnés"
				FailedMessages(48) = "Décomposer les profils en surbrillance"
				FailedMessages(49) = "Les vitesses initiale et finale des segments copiés ou coupés doivent correspondre à l'endroit où ils seront placés"
				FailedMessages(50) = "Fenlenex ne propose aucun produit standard dans cette configuration"
				FailedMessages(51) = "Aucun vérin ne correspond aux critères donnés"
				FailedMessages(52) = "Le logiciel ou les critères de sélection ont changé, le vérin sélectionné dans l'application chargée"
				FailedMessages(53) = "n'est pas le même que le vérin à la même position dans la liste."
				FailedMessages(54) = "Il faut sélectionner un vérin correspondant"
				FailedMessages(55) = "Il faut sélectionner un vérin"
				
				FailedMessages(56) = " La distance du mouvement ne peut pas être 0"
				FailedMessages(57) = "La durée du mouvement ne peut pas être 0"
				FailedMessages(58) = "Le temps d'accélération/décélération ne peut pas être 0 ni égal à la durée du mouvement"
				FailedMessages(59) = "La vitesse maximale ne peut pas être 0"
				FailedMessages(60) = "La distance à vitesse constante ne peut pas être 0 ni égale à la distance du mouvement"
				FailedMessages(61) = "Il faut sélectionner un type de moteur pour chaque axe sauf le premier si un contrôleur SSC pour plus d'un axe est sélectionné"
				FailedMessages(62) = "Il faut au moins une charge ou une force"
				FailedMessages(63) = "Entraxe des chariots en pouces"
				FailedMessages(64) = "La pression doit être supérieure à 0"
				FailedMessages(65) = "Le nombre de cycles doit être supérieur à 0"
			Else
				'Failed Messages for load combination and moment of inertia in front of English translation
				FailedMessages(0) = "Failed Load and Moment Combination Factor  "
				FailedMessages(1) = "Failed Inertia Match. "
				FailedMessages(2) = "Failed Max Velocity cannot exceed 100 in/s( or 2540mm/s)"
				FailedMessages(3) = "Failed. Peak Torque exceeded.  "
				FailedMessages(4) = "Failed. Exceeded Cont. Torque for too long.  "
				FailedMessages(5) = "Failed Torque Margin.  "
				FailedMessages(6) = "Failed Belt Max Linear Speed.  "
				FailedMessages(7) = "Failed Belt Max Thrust.  "
				FailedMessages(8) = "Failed. Bearing Reaction exceeded."
				FailedMessages(9) = "Failed. PV Factor for bearings exceeded max. "
				FailedMessages(10) = "Failed. Deflection exceeded required. "
				FailedMessages(11) = "Failed Loading.  Non-Supported load "
				FailedMessages(12) = "Failed Screw Critical Linear Speed.  "
				FailedMessages(13) = "Failed Screw Max Thrust.  "
				FailedMessages(14) = "Failed. PV nut failure.  "
				
				'**********************************************************************
				
				'Failed Message if exceeded force in Y direction
				FailedMessages(15) = " Failed Force in Y"
				'Failed Message if exceeded force in Z direction
				FailedMessages(16) = " Failed Force in Z"
				'Failed Message if exceeded moment in X direction
				FailedMessages(17) = " Failed Moment in X"
				'Failed Message if exceeded moment in Y direction
				FailedMessages(18) = " Failed Moment in Y"
				'Failed Message if exceeded moment in Z direction
				FailedMessages(19) = " Failed Moment in Z"
				
				FailedMessages(20) = "Failed Load Combination Factor  "
				FailedMessages(21) = "Failed Moment Combination Factor  "
				
				FailedMessages(22) = "Belt actuator cannot exceed angle of 45 degrees, contact Fenlenex"
				FailedMessages(23) = "Distance between Carriers is less than minimum"
				FailedMessages(24) = "Failed Stroke Length"
				
				'Fill in strings to use in a msgbox
				FailedMessages(25) = "Do you want to save your application?"
				FailedMessages(26) = "Start a New Application?"
				FailedMessages(27) = "Password is invalid"
				FailedMessages(28) = "Please Enter Password"
				FailedMessages(29) = "Sorry we could not work with you"
				FailedMessages(30) = "If you go back all the information on the current application will be lost."
				FailedMessages(31) = "Do you still want to go back?"
				
				FailedMessages(32) = "At least one actuator series needs to be selected"
				FailedMessages(33) = "An orientation needs to be selected and stroke must be greater than 0"
				FailedMessages(34) = "Previous Final Velocity must be 0"
				
				FailedMessages(35) = "Cannot have a dwell of 0"
				FailedMessages(36) = "Apply the Default Settings into the current Application"
				FailedMessages(37) = "Need to Enter a Profile by adding a profile or a segment"
				FailedMessages(38) = "Errors in Profile : Check Error Column for Exclamation Points"
				FailedMessages(39) = "Almost all of the full length of stroke is being used."
				FailedMessages(40) = " There will be no stroke for switches, is this acceptable? "
				FailedMessages(41) = "If it is not, either order longer stroke or shorten moves."
				FailedMessages(42) = "Fenlenex recommends having a 0.5 inch (12 mm) margin on both ends for switches"
				FailedMessages(43) = "Need to select a segment"
				FailedMessages(44) = "Exceeding Stroke on Motion"
				FailedMessages(45) = "Final Velocity cannot start positive and end negative or vice versa at motion, move is not valid"
				FailedMessages(46) = "Confirm deletion of all selected motions"
				FailedMessages(47) = "Confirm Insertion Before SelectedSA Segments"
				FailedMessages(48) = "Break Apart Any Highlighted Profiles"
				FailedMessages(49) = "Beginning and Final Velocities of segments copied or cut must match the place where it will be placed"
				FailedMessages(50) = "Fenlenex does not offer any standard products in this configuration"
				FailedMessages(51) = "There were no matching actuators based upon given criteria"
				FailedMessages(52) = "Software or Selection criteria has changed, SelectedSA Actuator in the loading application"
				FailedMessages(53) = "is not the same as the actuator in the same position on the list."
				FailedMessages(54) = "Need to select a matching actuator"
				FailedMessages(55) = "Need to select an actuator"
				
				FailedMessages(56) = " Distance to move cannot be 0"
				FailedMessages(57) = "Time to Move cannot be 0"
				FailedMessages(58) = "Acceleration/Deceleration Time cannot be 0 and cannot be equal to move time"
				FailedMessages(59) = "Maximum Velocity cannot be 0"
				FailedMessages(60) = "Constant Speed Distance cannot be 0 or be equal to move distance"
				FailedMessages(61) = "Need to select a motor type for each axis except the first axis if a SSC controller for more than one axis is selected"
				FailedMessages(62) = "Need to have at least one load or force"
				FailedMessages(63) = "Center to Center Carrier Distance in Inches"
				FailedMessages(64) = "Pressure must be greater than 0"
				' Index 65 is also shown by NextScreen when PR.Cycles is 0, and 37 and 38 are its
				' other step 3 messages.
				FailedMessages(65) = "Number of Cycles must be greater than 0"
			End If
			
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm LoadLanguages")
			Console.WriteLine("Caught something: PNMDIForm LoadLanguages")
			report_error("PNMDIForm.LoadLanguages", "Exception", "Exception: " & excep.ToString)
		End Try
		
		
		Exit Sub
		
	End Sub
	
	''' <summary>
	''' Handles the toolbar New button; unlike btnNew_Click it also resets the record, hides the
	''' shown screen, places PASelect at a fixed point and reinitializes PR.
	''' </summary>
	Private Sub btnNew_Click_2(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.Click
		
		Try
			Dim varsave, varpass As Short
			If anychange() Then
				varsave = MsgBox(FailedMessages(25), MsgBoxStyle.YesNo)
				If varsave = 6 Then
					'call File save.click
					mnuSave_Click(mnuSave, New System.EventArgs())
				End If
			End If
			Call CloseScreens()
			WhereAt = 1
			PR.FurthestScreen = 0
			'new application
			varpass = MsgBox(FailedMessages(26), MsgBoxStyle.YesNo, Nothing)
			If varpass = 6 Then
				AllDialogsOpen.FileName = ""
				AllDialogsSave.FileName = ""
				' The record is reset only after the user agrees to start over, so a No answer
				' keeps the old data.
				Call InitializeRecord()
				' NullTest marks that CurrentForm was shown by NextScreen, so only then is it
				' hidden.
				If NullTest Then
					CurrentForm.Hide()
				End If
				
				PASelect.Location = New Point(200, 200)
				btnNext.Visible = True
				Call PASelect.Show()
				' PR is reinitialized after PASelect is shown, which also resets the screen codes
				' that UpdateMenus reads.
				PR.Initialize()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm btnNew_Click_2")
			Console.WriteLine("Caught something: PNMDIForm btnNew_Click_2")
			report_error("PNMDIForm.btnNew_Click_2", "Exception", "Exception: " & excep.ToString)
		End Try
		
	End Sub
	
	''' <summary>
	''' Same flow as mnuOpen_Click: save prompt, CloseScreens, then a load through LoadPneumApp.
	''' </summary>
	Private Sub btnOpen_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpen.Click
		Dim varsave As Short
		If anychange() Then
			varsave = MsgBox(FailedMessages(25), MsgBoxStyle.YesNo, Nothing)
			If varsave = 6 Then
				'call File save.click
				mnuSave_Click(mnuSave, New System.EventArgs())
			End If
		End If
		Call CloseScreens()
		
		On Error GoTo ErrorHandler
		AllDialogsOpen.Filter = "All Files (*.*) |*.*| Sizing Files (*.tsb) |*.tsb"
		AllDialogsSave.Filter = "All Files (*.*) |*.*| Sizing Files (*.tsb) |*.tsb"
		AllDialogsOpen.FilterIndex = 2
		AllDialogsSave.FilterIndex = 2
		If AllDialogsOpen.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
		AllDialogsSave.FileName = AllDialogsOpen.FileName
		LoadPneumApp(AllDialogsOpen.FileName)
		
		UpdateMenus()
		Exit Sub
		
ErrorHandler: 
		
		'User pressed Cancel button
		report_error("PNMDIForm.btnOpen_Click_1", "Exception", "Exception")
	End Sub
	
	Private Sub btnSave_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
		
		On Error GoTo ErrorHandler
		AllDialogsOpen.Filter = "All Files (*.*) |*.*|Sizing Files (*.tsb) |*.tsb"
		AllDialogsSave.Filter = "All Files (*.*) |*.*|Sizing Files (*.tsb) |*.tsb"
		AllDialogsOpen.FilterIndex = 2
		AllDialogsSave.FilterIndex = 2
		' Unlike mnuSave_Click, the toolbar Save always asks for a file name, like Save As.
		If AllDialogsSave.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
		AllDialogsOpen.FileName = AllDialogsSave.FileName
		SavePneumApp(AllDialogsOpen.FileName)
		
		Exit Sub
		
ErrorHandler: 
		'User pressed Cancel button
		report_error("PNMDIForm.btnSave_Click_1", "Exception", "Exception")

	End Sub
	
	Private Sub btnPrint_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
		Try
			
			' Same modal print options dialog as the Print menu item.
			PnPrintOptions.ShowDialog()
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm btnPrint_Click_1")
			Console.WriteLine("Caught something: PNMDIForm btnPrint_Click_1")
			report_error("PNMDIForm.btnPrint_Click_1", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Public Sub btnActuator_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnActuator.Click
		Try
			
			btnNext.Visible = True
			btnPrevious.Visible = True
			' The jump works only once the user has gone past step 2; CloseScreens runs while
			' WhereAt still holds the old step, then NextScreen replays the step 2 checks and,
			' when they pass, lands on the profile screen at step 3.
			If FarthestScreen > 2 Then
				Call CloseScreens()
				WhereAt = 2
				Call NextScreen()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm btnActuator_Click_1")
			Console.WriteLine("Caught something: PNMDIForm btnActuator_Click_1")
			report_error("PNMDIForm.btnActuator_Click_1", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Sub btnMotion_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMotion.Click
		Try
			btnNext.Visible = True
			btnPrevious.Visible = True
			If FarthestScreen > 3 Then
				Call CloseScreens()
				' The motion jump also restarts from step 2, so it lands on step 3 as well, but
				' only after FarthestScreen has passed 3.
				WhereAt = 2
				Call NextScreen()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm btnMotion_Click_1")
			Console.WriteLine("Caught something: PNMDIForm btnMotion_Click_1")
			report_error("PNMDIForm.btnMotion_Click_1", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Sub btnSize_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSize.Click
		Try
			btnNext.Visible = True
			btnPrevious.Visible = True
			' Needs FarthestScreen above 5; for example at 4 the press does nothing, while at 6
			' the step 3 checks run again and then the results screen opens at step 4.
			If FarthestScreen > 5 Then
				Call CloseScreens()
				WhereAt = 3
				Call NextScreen()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm btnSize_Click_1")
			Console.WriteLine("Caught something: PNMDIForm btnSize_Click_1")
			report_error("PNMDIForm.btnSize_Click_1", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Sub btnOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOptions.Click
		Try
			btnNext.Visible = True
			btnPrevious.Visible = True
			If FarthestScreen > 6 Then
				Call CloseScreens()
				' Needs FarthestScreen above 6; with WhereAt at 5, NextScreen passes the press to
				' PneumAcc and reaches step 6 only if DoNotAdvance stays False.
				WhereAt = 5
				Call NextScreen()
			End If
		Catch excep As Exception
			MsgBox("Caught something: PNMDIForm btnOptions_Click")
			Console.WriteLine("Caught something: PNMDIForm btnOptions_Click")
			report_error("PNMDIForm.btnOptions_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	''' <summary>
	''' The highest wizard step reached, from 1 to 10; in this form it is only raised, never
	''' lowered, even by New, and it gates the four toolbar jump buttons.
	''' </summary>
	Dim FarthestScreen As Integer = 1
	''' <summary>
	''' Created in PnMDIForm_Load and pointed at pneums.chm in the program folder.
	''' </summary>
	Private helpProvider1 As System.Windows.Forms.HelpProvider
End Class
