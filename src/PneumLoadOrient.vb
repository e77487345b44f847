' Collects one step of a pneumatic actuator sizing wizard inside the PnMDIForm container: which
' actuator series and carrier types to size, the mounting orientation and the stroke length. Each
' checkbox, orientation button and the stroke box writes its value straight into the shared PR
' record as soon as it changes, so no save step is needed. Two Load handlers run on opening: one
' builds a checkbox for each catalogue series read from the SQLite InfoLookup table and stacks the
' fixed series boxes below them, the other restores every control from PR while the Loading flag
' mutes the handlers that check it. Catalogue ticks carry over to the next instance of the form
' through the shared listDyn list and dynIsClicked flag. Next validates PR and moves on to
' AllAdvPrf; Back returns to PASelect.
Option Strict Off
Option Explicit On
Friend Class PneumLoadOrient
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only while PneumLoadOrient_Load copies PR into the controls. The AuxCarrier, BC3, BC4
    ''' and orientation handlers and the TwoDual180 dialog check it; BC2, LinearSlides, Dual180,
    ''' LongCarrier and Standard do not, so restoring those writes the same value back to PR.
    ''' </summary>
    Private Loading As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Parent the form to the main MDI form
        Me.MdiParent = PnMDIForm
        ' Shows the MDI container so this child has a visible parent to appear in.
        PnMDIForm.Show()


    End Sub

    ''' <summary>
    ''' Asks for confirmation only when StartingNew is false; answering No leaves this form open,
    ''' Yes closes it and shows PASelect.
    ''' </summary>
    Public Sub btnBack_Click()
        Dim Answer As Short
        Dim MsgBackBeforeFinish As Object
        Dim FormInstance As Object
        ' Held as Object, so the later Show call is late-bound, which Option Strict Off allows.
        FormInstance = PASelect
        MsgBackBeforeFinish = Nothing
        Try
            If Not StartingNew Then
                Answer = MsgBox("If you go back all the information on the current application will be lost." & Chr(13) & Chr(13) & "Do you still want to go back?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBackBeforeFinish)
                If Answer = MsgBoxResult.No Then Exit Sub
            End If
            Me.Close()
            FormInstance.Show()

        Catch e As Exception
            MsgBox("Caught something: szPenum btnBack_Click()")
            Console.WriteLine("Caught something: szPenum btnBack_Click()")
            Common.report_error("szPneum.btnBack_Click", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Runs three checks in order and stops at the first failure with a message, leaving the form
    ''' open; only when all pass are the menus updated and AllAdvPrf shown.
    ''' </summary>
    Public Sub btnNext_Click()
        Try
            Dim temp As Short
            Dim Error_Renamed As Boolean = True
            ' Keeps this form's catalogue boxes in listDyn so that Form1_Load in the next instance
            ' can copy their ticks.
            listDyn = catalogueBoxes
            ' Series(0) to Series(3) are written by the BC2, BC3, BC4 and LinearSlides boxes, and
            ' Series(4) to Series(6) by the catalogue boxes. Only 1 (Checked) passes;
            ' Indeterminate (2) does not count.
            For temp = 0 To 6
                If PR.Series(temp) = 1 Then
                    Error_Renamed = False
                End If
            Next
            ' dynIsClicked alone passes the series test; CatalogueSeries_Click sets it only when
            ' at least one catalogue box was ticked.
            If dynIsClicked Then
                Error_Renamed = False
            End If
            If Error_Renamed = False Then
                Error_Renamed = True
                ' CarrierSizing(0) to (4) are written by Standard, AuxCarrier, Dual180, TwoDual180
                ' and LongCarrier; one of them must hold 1.
                For temp = 0 To 4
                    If PR.CarrierSizing(temp) = 1 Then
                        Error_Renamed = False
                    End If
                Next
            End If
            If Error_Renamed Then
                MsgBox("At least one actuator series needs to be selected and one carrier type")
            ElseIf PR.Orientation = 0 Or PR.Stroke = 0 Then
                MsgBox("An orientation needs to be selected and stroke must be greater than 0")
            Else
                PnMDIForm.UpdateMenus()
                Me.Close()
                AllAdvPrf.Show()
            End If

        Catch e As Exception
            MsgBox("Caught something: szPenum btnNext_Click")
            Console.WriteLine("Caught something: szPenum btnNext_Click")
            Common.report_error("szPneum.btnNext_Click", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    Private Sub AdvanceSizing_Click()
        Try
            PR.AdvanceSizing = True

        Catch e As Exception
            MsgBox("Caught something: szPenum AdvanceSizing_Click")
            Console.WriteLine("Caught something: szPenum AdvanceSizing_Click")
            Common.report_error("szPneum.AdvanceSizing_Click", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the box state as a number (0 unchecked, 1 checked, 2 indeterminate) and opens the
    ''' PnAuCarrier dialog modally each time the user ticks it; during restore neither happens.
    ''' </summary>
    Private Sub AuxCarrier_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AuxCarrier.CheckStateChanged
        Try
            If Not Loading Then
                PR.CarrierSizing(1) = AuxCarrier.CheckState
                If AuxCarrier.CheckState = System.Windows.Forms.CheckState.Checked Then
                    PnAuCarrier.ShowDialog()
                End If
            End If

        Catch e As Exception
            MsgBox("Caught something: szPenum AuxCarrier_CheckStateChanged")
            Console.WriteLine("Caught something: szPenum AuxCarrier_CheckStateChanged")
            Common.report_error("szPneum.AuxCarrier_CheckStateChanged", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    Private Sub BasicSizing_Click()
        Try
            PR.AdvanceSizing = False

        Catch e As Exception
            Common.report_error("szPneum.BasicSizing_Click", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Loading check, so the restore in PneumLoadOrient_Load writes the same value back.
    ''' </summary>
    Private Sub BC2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BC2.CheckStateChanged
        Try

            PR.Series(0) = BC2.CheckState

        Catch e As Exception
            MsgBox("Caught something: szPenum BC2_CheckStateChanged")
            Console.WriteLine("Caught something: szPenum BC2_CheckStateChanged")
            Common.report_error("szPneum.BC2_CheckStateChanged", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Dual180 and TwoDual180 are offered only while BC3 is checked. Disabling them leaves their
    ''' ticks and their CarrierSizing values as they were.
    ''' </summary>
    Private Sub BC3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BC3.CheckStateChanged
        Try
            If Not Loading Then
                PR.Series(1) = BC3.CheckState
                If BC3.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Dual180.Enabled = True
                    TwoDual180.Enabled = True
                Else
                    Dual180.Enabled = False
                    TwoDual180.Enabled = False

                End If
            End If

        Catch e As Exception
            MsgBox("Caught something: szPenum BC3_CheckStateChanged")
            Console.WriteLine("Caught something: szPenum BC3_CheckStateChanged")
            Common.report_error("szPneum.BC3_CheckStateChanged", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' LongCarrier is offered only while BC4 is checked; unticking BC4 disables it without clearing
    ''' CarrierSizing(4).
    ''' </summary>
    Private Sub BC4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BC4.CheckStateChanged
        Try
            If Not Loading Then
                PR.Series(2) = BC4.CheckState
                If BC4.CheckState = System.Windows.Forms.CheckState.Checked Then
                    LongCarrier.Enabled = True

                Else
                    LongCarrier.Enabled = False
                End If
            End If

        Catch e As Exception
            MsgBox("Caught something: szPenum BC4_CheckStateChanged")
            Console.WriteLine("Caught something: szPenum BC4_CheckStateChanged")
            Common.report_error("szPneum.BC4_CheckStateChanged", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub
    Dim ActNames(2) As String
    ''' <summary>
    ''' One CheckBox per catalogue series, in database order; index y lines up with
    ''' WhichActuators(y), HowManyActuators(y) and listDyn.Item(y).
    ''' </summary>
    Dim catalogueBoxes As New ArrayList
    ''' <summary>
    ''' Builds the catalogue checkboxes, places the fixed series boxes under them and sets Series(4)
    ''' to (6) either to their fresh defaults or from the restored ticks.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim y As Integer
        Dim yPos As Integer = Nothing
        Dim TempChk As CheckBox
        Dim TempChkNew As CheckBox
        Dim formFont As Font

        Try

            ' GetActuators returns 0 when the query fails or finds no row, and then no catalogue
            ' boxes are built.
            NumActuators = GetActuators()
            y = 0
            ' ReDim without Preserve empties both arrays; an upper bound of NumActuators gives one
            ' slot more than the loop below uses.
            ReDim WhichActuators(NumActuators)
            ReDim HowManyActuators(NumActuators)

            y = 0
            For y = 0 To NumActuators - 1
                TempChk = New CheckBox
                TempChkNew = New CheckBox
                ' GetActuatorSeriesNames adds one again, so box y reads the row with ID1 = y + 2;
                ' box 0 reads ID1 2, because ID1 1 holds the count.
                TempChk.Text = GetActuatorSeriesNames(y + 1)
                If dynIsClicked Then
                    ' Relies on listDyn holding at least NumActuators boxes in the same order;
                    ' those boxes belong to an earlier instance of this form and still keep their
                    ' Checked state.
                    TempChkNew = listDyn.Item(y)
                    If TempChkNew.Checked = True Then
                        TempChk.Checked = True
                    Else
                        TempChk.Checked = False

                    End If
                End If
                ' Rows are 20 pixels apart from a top of 20: box 0 at 20, box 1 at 40, box 2 at
                ' 60.
                TempChk.Location = New Point(12, 20 + y * 20)
                TempChk.Size = New Size(100, 20)
                formFont = New Font("Arial", 8)
                TempChk.Font = formFont
                Me.catalogueBoxes.Add(TempChk)
                AddHandler TempChk.Click, AddressOf CatalogueSeries_Click
                ' On a first visit, with no earlier ticks, every catalogue series starts ticked.
                If Not dynIsClicked Then TempChk.Checked = True
                ' Ends as the top of the last row; with 3 series it is 60. With no series it stays
                ' 0.
                yPos = 20 + y * 20

            Next
            For y = 0 To NumActuators - 1
                ' The boxes go into the ActSelection container only after all are built, in index
                ' order.
                Me.ActSelection.Controls.Add(DirectCast(catalogueBoxes.Item(y), Control))
            Next

            ' With 3 series, BC2 lands at 80, BC3 at 100, BC4 at 120 and LinearSlides at 140; with
            ' none, BC2 lands at 20.
            BC2.Location = New Point(12, yPos + 20)
            BC3.Location = New Point(12, yPos + 40)
            BC4.Location = New Point(12, yPos + 60)
            LinearSlides.Location = New Point(12, yPos + 80)

            Standard.Checked = True
            ' Setting Checked raises BC3_CheckStateChanged, which stores Series(1) only if Loading
            ' is false at that moment.
            BC3.Checked = True
            ' These values match every dynamic box being checked at creation, before any click
            ' runs CatalogueSeries_Click. After a click the boxes keep the user's ticks, which
            ' CatalogueSeries_Click reads back.
            If dynIsClicked Then
                ' Needed because the ReDim above emptied WhichActuators and HowManyActuators; the
                ' handler refills them and Series(4) to (6) from the restored ticks. Its arguments
                ' are not used, so Nothing is passed.
                CatalogueSeries_Click(Nothing, Nothing)
            Else
                PR.Series(4) = 1
                PR.Series(5) = 1
                PR.Series(6) = 1
            End If

        Catch e1 As Exception
            MsgBox("Caught something: szPenum Form1_Load")
            Console.WriteLine("Caught something: szPenum Form1_Load")
            Common.report_error("szPneum.Form1_Load", "Exception", "Exception: " & e1.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Handles a click on any catalogue box, but rebuilds the state from every box, not only the
    ''' clicked one. dynIsClicked ends True only if at least one box is ticked.
    ''' </summary>
    Private Sub CatalogueSeries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            dynIsClicked = False
            Dim temp As Integer
            Dim chk As CheckBox
            For temp = 0 To NumActuators - 1
                chk = New CheckBox
                chk = DirectCast(catalogueBoxes.Item(temp), Control)
                If chk.Checked = True Then
                    WhichActuators(temp) = True
                    ' Quantity comes from the Data2 column of the same row that named the box. A
                    ' result of "error" or "" makes CInt throw, which lands in the Catch and
                    ' leaves later boxes unprocessed.
                    HowManyActuators(temp) = CInt(GetActuatorQuantity(temp + 1))
                    dynIsClicked = True
                    ' Series(4) to (6) hold the CheckState of the MXP-N, MXP-S and MXP-P boxes. In
                    ' this ticked branch the MXP-N test matches any text containing it; the other
                    ' tests here and all tests in the unticked branch need the exact text. Boxes
                    ' with other names leave Series unchanged.
                    If chk.Text.Contains("MXP-N") Then
                        PR.Series(4) = chk.CheckState
                    ElseIf chk.Text = "MXP-S" Then
                        PR.Series(5) = chk.CheckState
                    ElseIf chk.Text = "MXP-P" Then
                        PR.Series(6) = chk.CheckState
                    End If
                End If
                ' An unticked box clears its slot and quantity, and its Series entry becomes 0.
                If chk.Checked = False Then
                    WhichActuators(temp) = False
                    HowManyActuators(temp) = 0
                    If chk.Text = "MXP-N" Then
                        PR.Series(4) = chk.CheckState
                    ElseIf chk.Text = "MXP-S" Then
                        PR.Series(5) = chk.CheckState
                    ElseIf chk.Text = "MXP-P" Then
                        PR.Series(6) = chk.CheckState
                    End If
                End If
            Next
            ' When nothing is ticked, listDyn keeps the list it held before.
            If dynIsClicked Then
                ' Assigning an ArrayList copies the reference, so listDyn and catalogueBoxes are
                ' the same list and both see later changes.
                listDyn = catalogueBoxes
            End If
        Catch e1 As Exception
            MsgBox("Caught something: szPenum test1_click")
            Console.WriteLine("Caught something: szPenum test1_click")
            Common.report_error("szPneum.test1_click", "Exception", "Exception: " & e1.ToString)

        End Try
    End Sub
    ''' <summary>
    ''' Has no Loading check, so restoring CarrierSizing(2) writes the same value back.
    ''' </summary>
    Private Sub Dual180_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Dual180.CheckStateChanged
        Try

            PR.CarrierSizing(2) = Dual180.CheckState

        Catch e As Exception
            MsgBox("Caught something: szPenum Dual180_CheckStateChanged")
            Console.WriteLine("Caught something: szPenum Dual180_CheckStateChanged")
            Common.report_error("szPneum.Dual180_CheckStateChanged", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Restores every control from PR under the Loading flag, then disables the carriers whose
    ''' series is unticked.
    ''' </summary>
    Private Sub PneumLoadOrient_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Common.CenterForm(Me)
            ' Screen 10 marks this step for the menus; FurthestScreen is raised to 10 but never
            ' lowered, so a later step reached earlier is kept.
            PR.CurrentScreen = 10
            LengthUnit.Text = User.Length
            ' A zero stroke leaves the box empty instead of showing "0"; setting Text fires
            ' Strokelength2_TextChanged, which parses the same value back into PR.Stroke.
            If PR.Stroke <> 0 Then
                Strokelength2.Text = CStr(PR.Stroke)
            End If
            PR.CurrentScreen = 10
            If PR.FurthestScreen < 10 Then PR.FurthestScreen = 10
            Loading = True 'Turns off the value changed events
            'Set the orientation
            Select Case PR.Orientation
                Case 1
                    HorizontalUp.Value = True
                Case 2
                    HorizontalDown.Value = True
                Case 3
                    Side.Value = True
                Case 4
                    Other.Value = True
                Case 5
                    Vertical.Value = True
                Case Else
                    HorizontalUp.Value = False
                    HorizontalDown.Value = False
                    Side.Value = False
                    Other.Value = False
                    Vertical.Value = False
                    PR.Orientation = 0
            End Select
            'Set the carriers
            Standard.CheckState = PR.CarrierSizing(0)
            AuxCarrier.CheckState = PR.CarrierSizing(1)

            LinearSlides.CheckState = PR.Series(3)
            BC2.CheckState = PR.Series(0)
            BC3.CheckState = PR.Series(1)
            BC4.CheckState = PR.Series(2)

            Dual180.CheckState = PR.CarrierSizing(2)
            TwoDual180.CheckState = PR.CarrierSizing(3)
            LongCarrier.CheckState = PR.CarrierSizing(4)


            ' Needed because the BC3 and BC4 handlers skip their enabling logic while Loading is
            ' true. Only disabling is done here; when the series is checked the carriers keep the
            ' enabled state they were created with.
            If BC3.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                Dual180.Enabled = False
                TwoDual180.Enabled = False
            End If
            If BC4.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                LongCarrier.Enabled = False
            End If

            Loading = False 'Turn on value changed events
            PnMDIForm.UpdateMenus()
        Catch excep As Exception
            MsgBox("Caught something: szPenum PneumLoadOrient_Load")
            Console.WriteLine("Caught something: szPenum PneumLoadOrient_Load")
            Common.report_error("szPneum.PneumLoadOrient_Load", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub HighSafetyFactor_Change()
        Dim SafetyFactor2 As Object
        SafetyFactor2 = New Object
        Try
            PR.SafetyFactor(1) = Val(SafetyFactor2.Text)
        Catch e As Exception
            MsgBox("Caught something: szPenum HighSafetyFactor_Change")
            Console.WriteLine("Caught something: szPenum HighSafetyFactor_Change")
            Common.report_error("szPneum.HighSafetyFactor_Change", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Incline, tilt and the three loads are cleared only when the orientation actually changes:
    ''' going from 1 to 2 clears them, clicking 2 again keeps them.
    ''' </summary>
    Private Sub HorizontalDown_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxThreed.ISSRICtrlEvents_ClickEvent) Handles HorizontalDown.ClickEvent
        Try
            If Not Loading Then
                If HorizontalDown.Value = True Then
                    If PR.Orientation <> 2 Then
                        PR.Incline = 0
                        PR.Tilt = 0
                        PR.Load(0) = 0
                        PR.Load(1) = 0
                        PR.Load(2) = 0
                    End If
                    PR.Orientation = 2
                End If
            End If

        Catch e As Exception
            MsgBox("Caught something: szPenum HorizontalDown_ClickEvent")
            Console.WriteLine("Caught something: szPenum HorizontalDown_ClickEvent")
            Common.report_error("szPneum.HorizontalDown_ClickEvent", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Because Orientation is set to 0 first, the test below always passes, so incline and tilt are
    ''' reset on every click, even when HorizontalUp was already chosen. Load values are kept here,
    ''' unlike Down, Other and Vertical. If the button ends up off, the orientation stays 0.
    ''' </summary>
    Private Sub HorizontalUp_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxThreed.ISSRICtrlEvents_ClickEvent) Handles HorizontalUp.ClickEvent
        Try

            If Not Loading Then
                PR.Orientation = 0
                If HorizontalUp.Value = True Then
                    If PR.Orientation <> 1 Then
                        PR.Incline = 0
                        PR.Tilt = 0
                    End If
                    PR.Orientation = 1
                End If
            End If
        Catch e As Exception
            MsgBox("Caught something: szPenum HorizontalUp_ClickEvent")
            Console.WriteLine("Caught something: szPenum HorizontalUp_ClickEvent")
            Common.report_error("szPneum.HorizontalUp_ClickEvent", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    Private Sub LinearSlides_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LinearSlides.CheckStateChanged
        Try
            PR.Series(3) = LinearSlides.CheckState

        Catch e As Exception
            MsgBox("Caught something: szPenum LinearSlides_CheckStateChanged")
            Console.WriteLine("Caught something: szPenum LinearSlides_CheckStateChanged")
            Common.report_error("szPneum.LinearSlides_CheckStateChanged", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    Private Sub LowSafetyFactor_Change()
        Dim SafetyFactor1 As Object
        SafetyFactor1 = New Object
        Try
            PR.SafetyFactor(0) = Val(SafetyFactor1.Text)
        Catch e As Exception
            MsgBox("Caught something: szPenum LowSafetyFactor_Change")
            Console.WriteLine("Caught something: szPenum LowSafetyFactor_Change")
            Common.report_error("szPneum.LowSafetyFactor_Change", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    Private Sub LongCarrier_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LongCarrier.CheckStateChanged
        Try
            PR.CarrierSizing(4) = LongCarrier.CheckState

        Catch e As Exception
            MsgBox("Caught something: szPenum LongCarrier_CheckStateChanged")
            Console.WriteLine("Caught something: szPenum LongCarrier_CheckStateChanged")
            Common.report_error("szPneum.LongCarrier_CheckStateChanged", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    Private Sub NumberCycles_Change()
        Dim NumberCycles1 As Object
        NumberCycles1 = New Object
        Try
            PR.Cycles = NumberCycles1.Value
        Catch e As Exception
            MsgBox("Caught something: szPenum NumberCycles_Change")
            Console.WriteLine("Caught something: szPenum NumberCycles_Change")
            Common.report_error("szPneum.NumberCycles_Change", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Works like HorizontalDown for code 4, then opens AllWhichisup modally after every click that
    ''' leaves the button on.
    ''' </summary>
    Private Sub Other_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxThreed.ISSRICtrlEvents_ClickEvent) Handles Other.ClickEvent
        Try
            If Not Loading Then
                If Other.Value = True Then
                    If PR.Orientation <> 4 Then
                        PR.Incline = 0
                        PR.Tilt = 0
                        PR.Load(0) = 0
                        PR.Load(1) = 0
                        PR.Load(2) = 0
                    End If
                    PR.Orientation = 4
                    AllWhichisup.ShowDialog()
                End If
            End If
        Catch e As Exception
            MsgBox("Caught something: szPenum Other_ClickEvent")
            Console.WriteLine("Caught something: szPenum Other_ClickEvent")
            Common.report_error("szPneum.Other_ClickEvent", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    Private Sub SetDefault_Click()
        Dim Default_Renamed As Object
        Try
            Default_Renamed = PR.SafetyFactor(1)

        Catch e As Exception
            MsgBox("Caught something: szPenum SetDefault_Click")
            Console.WriteLine("Caught something: szPenum SetDefault_Click")
            Common.report_error("szPneum.SetDefault_Click", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Resets only incline and tilt when the orientation changes to 3; the three loads are kept.
    ''' </summary>
    Private Sub Side_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxThreed.ISSRICtrlEvents_ClickEvent) Handles Side.ClickEvent
        Try
            If Not Loading Then
                If Side.Value = True Then
                    If PR.Orientation <> 3 Then
                        PR.Incline = 0
                        PR.Tilt = 0
                    End If
                    PR.Orientation = 3
                End If
            End If
        Catch e As Exception
            MsgBox("Caught something: szPenum Side_ClickEvent")
            Console.WriteLine("Caught something: szPenum Side_ClickEvent")
            Common.report_error("szPneum.Side_ClickEvent", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub


    Private Sub Standard_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Standard.CheckStateChanged
        Try
            If Not IsHandleCreated Then Exit Sub ' a value the Designer gives while the form is built is not stored
            PR.CarrierSizing(0) = Standard.CheckState

        Catch e As Exception
            MsgBox("Caught something: szPenum Standard_CheckStateChanged")
            Console.WriteLine("Caught something: szPenum Standard_CheckStateChanged")
            Common.report_error("szPneum.Standard_CheckStateChanged", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the state even during restore, but opens the pnTwoDual dialog only when the user
    ''' ticks the box.
    ''' </summary>
    Private Sub TwoDual180_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TwoDual180.CheckStateChanged
        Try
            PR.CarrierSizing(3) = TwoDual180.CheckState
            If Not Loading And PR.CarrierSizing(3) = 1 Then
                pnTwoDual.ShowDialog()
            End If

        Catch e As Exception
            MsgBox("Caught something: szPenum TwoDual180_CheckStateChanged")
            Console.WriteLine("Caught something: szPenum TwoDual180_CheckStateChanged")
            Common.report_error("szPneum.TwoDual180_CheckStateChanged", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Works like Other for code 5, including the AllWhichisup dialog.
    ''' </summary>
    Private Sub Vertical_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxThreed.ISSRICtrlEvents_ClickEvent) Handles Vertical.ClickEvent
        Try
            If Not Loading Then
                If Vertical.Value = True Then
                    If PR.Orientation <> 5 Then
                        PR.Incline = 0
                        PR.Tilt = 0
                        PR.Load(0) = 0
                        PR.Load(1) = 0
                        PR.Load(2) = 0
                    End If
                    PR.Orientation = 5
                    AllWhichisup.ShowDialog()
                End If
            End If
        Catch e As Exception
            MsgBox("Caught something: szPenum Vertical_ClickEvent")
            Console.WriteLine("Caught something: szPenum Vertical_ClickEvent")
            Common.report_error("szPneum.Vertical_ClickEvent", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Public so other code can close this form.
    ''' </summary>
    Public Sub RemoteUnload()
        Try
            Me.Close()

        Catch e As Exception
            MsgBox("Caught something: szPenum RemoteUnload")
            Console.WriteLine("Caught something: szPenum RemoteUnload")
            Common.report_error("szPneum.RemoteUnload", "Exception", "Exception: " & e.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every edit. TryParse uses the current culture and writes 0 when parsing fails:
    ''' "12.5" stores 12.5, while "" or "abc" stores 0, which Next then rejects.
    ''' </summary>
    Private Sub Strokelength2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Strokelength2.TextChanged
        Try
            Single.TryParse(Strokelength2.Text, PR.Stroke)

        Catch e1 As Exception
            MsgBox("Caught something: szPenum Strokelength2_TextChanged")
            Console.WriteLine("Caught something: szPenum Strokelength2_TextChanged")
            Common.report_error("szPneum.Strokelength2_TextChanged", "Exception", "Exception: " & e1.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Returns the Data column of the last row with ID1 = 1 as an integer, the number of catalogue
    ''' series. No row or any failure returns 0.
    ''' </summary>
    Public Function GetActuators() As Integer

        Dim value1 As Integer
        Try

            Dim sqlQuery As String
            ' The series list lives in the SQLite catalogue beside the exe.
            Dim dbConnectionString As [String] = My.Settings.pneumaticConnectionString
            Dim dbConnection As New Mono.Data.Sqlite.SqliteConnection(dbConnectionString)
            dbConnection.Open()

            sqlQuery = "SELECT * FROM InfoLookup WHERE ID1=1"
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(sqlQuery, dbConnection)

            Dim reader As Mono.Data.Sqlite.SqliteDataReader = cmd.ExecuteReader
            While reader.Read()
                ' CInt on the text throws for a non-numeric value, which goes to the Catch.
                value1 = CInt(String.Format("{0}", reader("Data")))

            End While

            'clean up
            reader.Close()
            cmd.Dispose()
            dbConnection.Close()
        Catch e1 As Exception
            MsgBox("Caught something: szPenum GetActuators")
            Console.WriteLine("Caught something: szPenum GetActuators")
            Common.report_error("szPneum.GetActuators", "Exception", "Exception: " & e1.ToString)
        End Try
        Return value1
    End Function
    ''' <summary>
    ''' Returns the Data column of the row whose ID1 is key + 1: the last such row if there are
    ''' several, "error" if there is none, and "" if the query throws.
    ''' </summary>
    Public Function GetActuatorSeriesNames(ByVal key As Integer) As String
        Dim value As String = ""
        Try
            Dim dbConnectionString As [String] = My.Settings.pneumaticConnectionString
            value = "error"
            key = key + 1
            Dim dbConnection As New Mono.Data.Sqlite.SqliteConnection(dbConnectionString)
            dbConnection.Open()
            Dim cmd As Mono.Data.Sqlite.SqliteCommand
            Dim reader As Mono.Data.Sqlite.SqliteDataReader
            Dim sqlQuery As [String] = "SELECT * FROM InfoLookup WHERE ID1=?"
            cmd = New Mono.Data.Sqlite.SqliteCommand(sqlQuery, dbConnection)
            ' The key is sent as a command parameter, not pasted into the SQL text.
            cmd.Parameters.AddWithValue("@ID1", key)
            reader = cmd.ExecuteReader
            While reader.Read()
                value = String.Format("{0}", reader("Data"))
            End While
            reader.Close()
            cmd.Dispose()
            dbConnection.Close()
        Catch e1 As Exception
            MsgBox("Caught something: szPenum GetActuatorSeriesNames")
            Console.WriteLine("Caught something: szPenum GetActuatorSeriesNames")
            Common.report_error("szPneum.GetActuatorSeriesNames", "Exception", "Exception: " & e1.ToString)
            value = ""
        End Try
        Return value
    End Function
    ''' <summary>
    ''' Reads the Data2 column of the same row GetActuatorSeriesNames reads for that key; it returns
    ''' "error" when no row matches and "" on failure, and the caller's CInt throws for both.
    ''' </summary>
    Public Function GetActuatorQuantity(ByVal key As Integer) As String
        Dim value As String
        Try
            Dim dbConnectionString As [String] = My.Settings.pneumaticConnectionString
            value = "error"
            key = key + 1
            Dim dbConnection As New Mono.Data.Sqlite.SqliteConnection(dbConnectionString)
            dbConnection.Open()

            Dim sqlQuery As [String] = "SELECT * FROM InfoLookup WHERE ID1=?"
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(sqlQuery, dbConnection)
            cmd.Parameters.AddWithValue("@ID1", key)

            Dim reader As Mono.Data.Sqlite.SqliteDataReader = cmd.ExecuteReader
            While reader.Read()
                value = String.Format("{0}", reader("Data2"))
            End While

            'clean up
            reader.Close()
            cmd.Dispose()
            dbConnection.Close()
        Catch e1 As Exception
            MsgBox("Caught something: szPenum GetActuatorQuantity")
            Console.WriteLine("Caught something: szPenum GetActuatorQuantity")
            Common.report_error("szPneum.GetActuatorQuantity", "Exception", "Exception: " & e1.ToString)
            value = ""
        End Try
        Return value
    End Function

End Class
