Option Strict Off
Option Explicit On
Imports System.Collections.Generic

''' <summary>
''' Test driver: brings the program to a known wizard step the way a user does, through the main
''' window's menus, toolbar and Next button and the dialogs' own controls. Each call starts from
''' whatever state the previous test left in the main window.
''' </summary>
Friend Module Wizard

    ''' <summary>The program's default form instances.</summary>
    ReadOnly Property Forms As PneumSize.My.MyProject.MyForms
        Get
            Return PneumSize.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property Main As PneumSize.PnMDIForm
        Get
            Return Forms.PnMDIForm
        End Get
    End Property

    ''' <summary>
    ''' Runs the step while every modal dialog it opens is answered after the dialog has started:
    ''' message boxes with reply(text) (OK when no reply is given), other dialogs with dialogs(form)
    ''' (closed when none is given). Returns the message box texts seen.
    ''' </summary>
    Function Run(ByVal stepToRun As Action, Optional ByVal dialogs As Action(Of Form) = Nothing,
                 Optional ByVal reply As Func(Of String, DialogResult) = Nothing) As List(Of String)
        Return Ui.Answering(Sub(f)
                                If Ui.IsMessageBox(f) Then
                                    Ui.Reply(f, If(reply Is Nothing, DialogResult.OK, reply(Ui.MessageText(f))))
                                ElseIf dialogs IsNot Nothing Then
                                    dialogs(f)
                                Else
                                    f.Close()
                                End If
                            End Sub, stepToRun)
    End Function

    ''' <summary>
    ''' Clicks a control as the mouse does: check boxes and ribbons toggle, then Click runs. (Under
    ''' Mono, setting CheckBox.Checked in code raises CheckedChanged but not CheckStateChanged, which
    ''' the program's check boxes handle; a click raises both.)
    ''' </summary>
    Sub Click(ByVal c As Control)
        If TypeOf c Is Button Then
            DirectCast(c, Button).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>The control of the given name on a form, at any depth.</summary>
    Function Find(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True).FirstOrDefault()
    End Function

    ''' <summary>Main window shown once per process, the disclaimer accepted.</summary>
    Sub Start()
        If Main.Visible Then Return
        Ui.Answering(Sub(f) If TypeOf f Is PneumSize.LogoDiscl Then CType(f, PneumSize.LogoDiscl).Accept.PerformClick(),
                     Sub() Main.Show())
    End Sub

    ''' <summary>
    ''' File > New (or the toolbar New), No to saving, Yes to a new application; PASelect's units
    ''' ("English" or "Metric"), Next to step 2. Returns the messages seen.
    ''' </summary>
    Function NewApplication(Optional ByVal units As String = "English", Optional ByVal toolbar As Boolean = True) As List(Of String)
        Start()
        Dim seen = Run(Sub()
                           If toolbar Then Main.btnNew.PerformClick() Else Main.mnuNew.PerformClick()
                       End Sub, reply:=Function(t) If(t = PneumSize.FailedMessages(26), DialogResult.Yes, DialogResult.No))
        If units = "Metric" Then Forms.PASelect.ChooseMetric.Checked = True Else Forms.PASelect.ChooseEnglish.Checked = True
        seen.AddRange(Run(Sub() Main.btnNext.PerformClick()))
        Return seen
    End Function

    ''' <summary>
    ''' Step 2: the series ticked (names as on the screen: BC2, BC3, BC4, LS, and the InfoLookup boxes
    ''' such as MXP-N), the carriers (Standard and others by control name), the orientation ribbon
    ''' (1 … 5; 0 lets them all up), the stroke typed; with next, Next to step 3. Dialogs the choices open (AllWhichisup,
    ''' PnAuCarrier, pnTwoDual) go to dialogs, or are closed.
    ''' </summary>
    Function Step2(Optional ByVal series As String = "BC3 LS", Optional ByVal orientation As Integer = 1,
                   Optional ByVal stroke As String = "20", Optional ByVal carriers As String = "Standard",
                   Optional ByVal dialogs As Action(Of Form) = Nothing, Optional ByVal [next] As Boolean = True) As List(Of String)
        Dim f = Forms.PneumLoadOrient
        Dim names = series.Split(" "c)
        Dim boxes As New Dictionary(Of String, CheckBox) From {{"BC2", f.BC2}, {"BC3", f.BC3}, {"BC4", f.BC4}, {"LS", f.LinearSlides}}
        Return Run(Sub()
                       For Each c As CheckBox In f.ActSelection.Controls.OfType(Of CheckBox)()
                           Dim name = If(boxes.ContainsValue(c), boxes.First(Function(p) p.Value Is c).Key, c.Text)
                           If c.Checked <> names.Contains(name) Then Click(c)
                       Next
                       For Each name In {"Standard", "AuxCarrier", "Dual180", "TwoDual180", "LongCarrier"}
                           Dim c = DirectCast(Find(f, name), CheckBox)
                           If c.Checked <> carriers.Split(" "c).Contains(name) Then Click(c)
                       Next
                       For i = 1 To 5
                           Dim ribbon = DirectCast(Find(f, {"HorizontalUp", "HorizontalDown", "Side", "Other", "Vertical"}(i - 1)), CheckBox)
                           If ribbon.Checked <> (i = orientation) Then Click(ribbon)
                       Next
                       f.Strokelength2.Text = stroke
                       If [next] Then Main.btnNext.PerformClick()
                   End Sub, dialogs)
    End Function

    ''' <summary>
    ''' Step 3: Add Motion, a move of distance in time at the pressure in AllBasPrf, Done; in the
    ''' loads dialog that follows, Add Load with the load typed (or, with load 0, the previous
    ''' segment's loads kept), Done.
    ''' </summary>
    Function AddMotion(ByVal distance As String, ByVal time As String, Optional ByVal load As String = "5",
                       Optional ByVal pressure As String = "60", Optional ByVal answer As LoadAnswer = Nothing) As List(Of String)
        If answer Is Nothing Then answer = New LoadAnswer(load)
        answer.Motion = Move(distance, time, pressure)
        Return Run(Sub() Forms.AllAdvPrf.AddVel.PerformClick(), AddressOf answer.Answer)
    End Function

    ''' <summary>
    ''' Add Motion on step 3, 10 in in 1 s; in AllLoading, loads clicks its buttons, then Done. Each
    ''' force dialog those open goes to force, then Done.
    ''' </summary>
    Sub AddMotionWithForces(ByVal loads As Action(Of PneumSize.AllLoading), ByVal force As Action(Of Form))
        Run(Sub() Forms.AllAdvPrf.AddVel.PerformClick(),
            Sub(f)
                If TypeOf f Is PneumSize.AllBasPrf Then
                    Move("10", "1")(f)
                    CType(f, PneumSize.AllBasPrf).Done.PerformClick()
                ElseIf TypeOf f Is PneumSize.AllLoading Then
                    loads(CType(f, PneumSize.AllLoading))
                    CType(f, PneumSize.AllLoading).Done.PerformClick()
                Else
                    force(f)
                    CType(Find(f, "Done"), Button).PerformClick()
                End If
            End Sub)
    End Sub

    ''' <summary>Add Dwell on step 3: the time typed in AllDwell, Done, then the loads as AddMotion.</summary>
    Function AddDwell(ByVal time As String, Optional ByVal load As String = "5") As List(Of String)
        Dim answer As New LoadAnswer(load) With {.Dwell = time}
        Return Run(Sub() Forms.AllAdvPrf.AddDwell.PerformClick(), AddressOf answer.Answer)
    End Function

    ''' <summary>
    ''' Answers the dialogs of step 3: Motion types into AllBasPrf (or Dwell into AllDwell), then
    ''' Done; in AllLoading, Add Load (unless the load is 0), then Done; in the load dialog the
    ''' load is typed, LoadDialog may tick more, then Done. A dialog still open after its Done
    ''' (a refusal) is cancelled or closed. Seen lists the dialogs met, by type name.
    ''' </summary>
    Class LoadAnswer
        ReadOnly load As String
        Public Motion As Action(Of Form)
        Public Dwell As String
        Public LoadDialog As Action(Of Form)
        Public Seen As New List(Of String)
        ''' <summary>The Loads column of AllLoading's list as it stood before Done.</summary>
        Public Listed As List(Of String)
        Sub New(ByVal load As String)
            Me.load = load
        End Sub
        Sub Answer(ByVal f As Form)
            Seen.Add(f.GetType().Name)
            If TypeOf f Is PneumSize.AllBasPrf Then
                If Motion IsNot Nothing Then Motion(f)
            ElseIf TypeOf f Is PneumSize.AllDwell Then
                DirectCast(f, PneumSize.AllDwell).DwellTime.Text = Dwell
            ElseIf TypeOf f Is PneumSize.AllLoading Then
                Dim l = DirectCast(f, PneumSize.AllLoading)
                If Val(load) <> 0 Then l.AddLoad.PerformClick()
                Listed = l.Loads.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToList()
            ElseIf Find(f, "Load_Renamed") IsNot Nothing Then
                Find(f, "Load_Renamed").Text = load
                If LoadDialog IsNot Nothing Then LoadDialog(f)
            End If
            Dim done = TryCast(Find(f, "Done"), Button)
            If done IsNot Nothing Then done.PerformClick()
            If Not f.IsDisposed AndAlso f.Visible Then
                Dim cancel = TryCast(Find(f, "Cancel"), Button)
                If cancel IsNot Nothing Then cancel.PerformClick() Else f.Close()
            End If
        End Sub
    End Class

    ''' <summary>Types the move into AllBasPrf: by time (distance, time) and the pressure.</summary>
    Function Move(ByVal distance As String, ByVal time As String, Optional ByVal pressure As String = "60") As Action(Of Form)
        Return Sub(f)
                   Dim m = DirectCast(f, PneumSize.AllBasPrf)
                   m.ByTime.Checked = True
                   m.MoveDistance.Text = distance
                   m.MoveTime.Text = time
                   m.PressureAvail.Text = pressure
               End Sub
    End Function

    ''' <summary>Step 3: the cycles per hour typed (unless Nothing), Next: sizing, then the results (step 4).</summary>
    Function SizeIt(Optional ByVal cycles As String = "360") As List(Of String)
        If cycles IsNot Nothing Then Forms.AllAdvPrf.NumberCycles2.Text = cycles
        Return Run(Sub() Main.btnNext.PerformClick())
    End Function

    ''' <summary>
    ''' The whole way to the results (step 4): new English application, BC3 + LS, standard carrier,
    ''' horizontal, stroke 20, one move of 10 in 1 s at 60 psi with the given load, 360 cycles.
    ''' </summary>
    Function ToResults(Optional ByVal load As String = "5") As List(Of String)
        Dim seen = NewApplication()
        seen.AddRange(Step2())
        seen.AddRange(AddMotion("10", "1", load))
        seen.AddRange(SizeIt())
        Return seen
    End Function

    ''' <summary>Step 4 → 5: picks the row of the matching list, then Next.</summary>
    Function ToAccessories(Optional ByVal row As Integer = 0) As List(Of String)
        Forms.PneumResults.ListActuators.SelectedIndex = row
        Return Run(Sub() Main.btnNext.PerformClick())
    End Function

    ''' <summary>Next from the current step, dialogs closed and message boxes answered OK.</summary>
    Function NextStep(Optional ByVal dialogs As Action(Of Form) = Nothing) As List(Of String)
        Return Run(Sub() Main.btnNext.PerformClick(), dialogs)
    End Function

    ''' <summary>A sized application on the sizing report (step 7): LS06 chosen, configurator "LS06 SK20.000".</summary>
    Sub ToReport()
        ToResults()
        ToAccessories()
        NextStep()
        NextStep()
        Assert.Equal(7, CInt(PneumSize.WhereAt))
    End Sub
End Module
