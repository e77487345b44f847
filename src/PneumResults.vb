' Shows the outcome of actuator sizing as two list boxes: passing actuators (ListActuators) and
' failing ones (NoMatch). On load it may rerun SizeActuators, then LoadList sorts the SA entries
' by price and fills both lists. Each list item stores its SA index as item data, so the selection
' handlers, spec and why-failed dialogs, and btnNext can map a row back to its SA entry.
' PR.ActuatorSelected carries the chosen list row between visits so it can be restored, and two
' buttons switch which list and its label and buttons are visible.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility.VB6

''' <summary>
''' Results screen whose lists are rebuilt from the SA entries on every load and on Button1.
''' </summary>
Friend Class PneumResults
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Counts how many times the Load handler has run on this instance.
    ''' </summary>
    Public Loaded As Integer = 0

    Public Sub PneumResults_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try

            CenterForm(Me)

            Loaded += 1

            ' Each DoEvents handles pending window messages, so the Waiting form is painted before
            ' the possibly lengthy sizing and list filling.
            System.Windows.Forms.Application.DoEvents()
            Waiting.Show()
            System.Windows.Forms.Application.DoEvents()
            Console.WriteLine("PneumResults Load PR.CurrentScreen: " & PR.CurrentScreen.ToString)
            ' Screens below 51, or exactly 200, rerun sizing first; any other value only rebuilds
            ' the lists from the existing SA results.
            If PR.CurrentScreen < 51 Or PR.CurrentScreen = 200 Then

                System.Windows.Forms.Application.DoEvents()

                SizeActuators()

                System.Windows.Forms.Application.DoEvents()
                Console.WriteLine("PR.CurrentScreen: " & PR.CurrentScreen.ToString)
                ' Only when coming from screen 200 is the earlier row selection kept; otherwise it
                ' is reset to -1 so that no row is preselected after fresh sizing.
                If PR.CurrentScreen <> 200 Then
                    PR.ActuatorSelected = -1
                End If
                Console.WriteLine("PR.ActuatorSelected: " & PR.ActuatorSelected.ToString)

            LoadList()

            System.Windows.Forms.Application.DoEvents()


            ' With no passing actuators, the failed list and its WhyNoGood button are shown
            ' instead, so the user can see why each one failed.
            If ListActuators.Items.Count < 1 Then
                MsgBox("There were no matching actuators based upon given criteria")
                ListNoMatch.Visible = True
                ListMatch.Visible = False
                ListActuators.Visible = False
                NoMatch.Visible = True
                ViewNoMatch.Visible = True
                ViewMatching.Visible = False
                WhyNoGood.Visible = True
            Else
                ListActuators.Visible = True
                NoMatch.Visible = False
                ViewNoMatch.Visible = True
                ViewMatching.Visible = False
                ListNoMatch.Visible = False
                ListMatch.Visible = True
                WhyNoGood.Visible = False
                ' Restores the earlier row only when it is still in range, for example row 4 is
                ' skipped when just 3 actuators pass.
                If PR.ActuatorSelected >= 0 And PR.ActuatorSelected < ListActuators.Items.Count Then
                    ListActuators.SelectedIndex = PR.ActuatorSelected
                End If
            End If

        Else

            ' Keeps PR.ActuatorSelected as it is, so a previous choice is restored if its row
            ' still exists.
            LoadList()

            System.Windows.Forms.Application.DoEvents()


            If ListActuators.Items.Count < 1 Then
                MsgBox("There were no matching actuators based upon given criteria")
                ListNoMatch.Visible = True
                ListMatch.Visible = False
                ListActuators.Visible = False
                NoMatch.Visible = True
                ViewNoMatch.Visible = True
                ViewMatching.Visible = False
                WhyNoGood.Visible = True
            Else
                ListActuators.Visible = True
                NoMatch.Visible = False
                ViewNoMatch.Visible = True
                ViewMatching.Visible = False
                ListNoMatch.Visible = False
                ListMatch.Visible = True
                WhyNoGood.Visible = False
                If PR.ActuatorSelected >= 0 And PR.ActuatorSelected < ListActuators.Items.Count Then
                    ListActuators.SelectedIndex = PR.ActuatorSelected
                End If
            End If

        End If

        ' With no failed actuators listed, the toggle to the failed view is hidden because that
        ' list would be empty.
        If NoMatch.Items.Count = 0 Then
                ViewNoMatch.Visible = False
            End If

            ' Both values are set before UpdateMenus so that the menu refresh sees this screen's
            ' position; the test on the next line is always true, so FurthestScreen always becomes
            ' 30.
            PR.CurrentScreen = 30
            If PR.CurrentScreen > 20 Then PR.FurthestScreen = 30

            LatestActText.Text = PR.LatestAct


            PnMDIForm.UpdateMenus()

            Waiting.Hide()

            Dim disc As String
            disc = "Caution: Because the specific deceleration conditions for your application are" & vbCrLf & _
                   "unknown, this software does NOT calculate the additional inertia moments that" & vbCrLf & _
                   "are generated during deceleration.  Consideration of the magnitude of" & vbCrLf & _
                   "deceleration moments should be part of the final selection of an actuator for" & vbCrLf & _
                   "your application." & vbCrLf & vbCrLf & _
                   "To learn more about inertia loads read our article on this topic:"
            ' The caution text is set on each load and is the same whatever the results.
            Disclaimer.Text = disc

        Catch ex As Exception
            report_error("PneumResults.PneumResults_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Adds items without clearing either list, so callers that reload must clear first, as Button1
    ''' does.
    ''' </summary>
    Private Sub LoadList()
        Try
            ' After sorting by ascending price, the cap below keeps the cheapest passing
            ' actuators, not the first ones sized.
            SortByPrice()
            Dim I As Short

            ' Sizing Settings decide how many of the cheapest passing actuators are listed and
            ' whether the failed ones are.
            For I = 0 To MatchedActuators
                If SA(I).Passed Then
                    ' Example: with FirstSoMany = 3 and five passing entries, the three cheapest
                    ' are listed and the other two are skipped; failed entries still go on to the
                    ' NoMatch branch.
                    If ListActuators.Items.Count >= UserSettings.FirstSoMany Then Continue For
                    ListActuators.Items.Add((SA(I).BriefConfig))
                    ' The SA index is stored per row because rows are a filtered subset: if SA(0)
                    ' failed and SA(1) passed, row 0 holds index 1.
                    SetItemData(ListActuators, ListActuators.Items.Count - 1, I)
                ElseIf UserSettings.FailedOnes <> 0 Then
                    NoMatch.Items.Add((SA(I).BriefConfig))
                    SetItemData(NoMatch, NoMatch.Items.Count - 1, I)
                End If
            Next I
        Catch ex As Exception
            report_error("PneumResults.LoadList", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Sets DoNotAdvance so that its caller can tell whether navigation happened.
    ''' </summary>
    Public Sub btnNext_Click()
        Try
            If ListActuators.SelectedIndex > -1 Then
                ' The selection is read before Close so that SelectedSA and PR hold the choice
                ' when PneumAcc opens.
                SelectedSA = SA(GetItemData(ListActuators, ListActuators.SelectedIndex))
                ' The row index is saved here, not the SA index, because Load uses it as a
                ' ListActuators row to restore.
                PR.ActuatorSelected = ListActuators.SelectedIndex
                PR.LatestAct = SelectedSA.BriefConfig
                Close()
                PneumAcc.Show()
                DoNotAdvance = False
            ElseIf ListActuators.Items.Count < 1 Then
                MsgBox("There are no matching actuators")
                DoNotAdvance = True
            Else
                MsgBox("Need to select a matching actuator")
                DoNotAdvance = True
            End If
        Catch ex As Exception
            report_error("PneumResults.btnNext_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps PR.ActuatorSelected in step with the visible selection, so Previous or Next and a
    ''' later reload restore the same row.
    ''' </summary>
    Private Sub ListActuators_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListActuators.SelectedIndexChanged
        Try
            PR.ActuatorSelected = ListActuators.SelectedIndex
            Needed = GetItemData(ListActuators, ListActuators.SelectedIndex)
        Catch ex As Exception
            report_error("PneumResults.ListActuators_SelectedIndexChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub NoMatch_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NoMatch.SelectedIndexChanged
        Try
            ' Failed-list selections set Needed but leave PR.ActuatorSelected alone, so they are
            ' never restored as the chosen actuator.
            Needed = GetItemData(NoMatch, NoMatch.SelectedIndex)
        Catch ex As Exception
            report_error("PneumResults.NoMatch_SelectedIndexChanged", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' ViewMatching and ViewNoMatch switch the same seven controls in opposite states; a control
    ''' added to one view must be added to both handlers.
    ''' </summary>
    Private Sub ViewMatching_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ViewMatching.Click

        Try

            ListActuators.Visible = True
            NoMatch.Visible = False
            ViewNoMatch.Visible = True
            ViewMatching.Visible = False
            ListMatch.Visible = True
            ListNoMatch.Visible = False
            WhyNoGood.Visible = False
        Catch ex As Exception
            report_error("PneumResults.ViewMatching_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub ViewNoMatch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ViewNoMatch.Click

        Try
            ListActuators.Visible = False
            NoMatch.Visible = True
            ViewNoMatch.Visible = False
            ViewMatching.Visible = True
            ListNoMatch.Visible = True
            ListMatch.Visible = False
            WhyNoGood.Visible = True
        Catch ex As Exception
            report_error("PneumResults.ViewNoMatch_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Public Sub btnPrevious_Click()
        Try
            Close()
            AllAdvPrf.Show()
        Catch ex As Exception
            report_error("PneumResults.btnPrevious_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub ViewProfile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ViewProfile.Click
        Try
            ' PR.ActuatorSelected may still be set from an earlier load or selection, so the
            ' dialog can open even when neither list has a row selected now.
            If PR.ActuatorSelected > -1 Or NoMatch.SelectedIndex > -1 Then ViewMotion.ShowDialog()
        Catch ex As Exception
            report_error("PneumResults.ViewProfile_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub ViewSpecs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ViewSpecs.Click
        Try
            ' Visibility is checked too, so when both lists have a selection, the one on screen
            ' decides which SA entry the specs dialog shows.
            If ListActuators.SelectedIndex > -1 And ListActuators.Visible = True Then
                SelectedSA = SA(GetItemData(ListActuators, ListActuators.SelectedIndex))
                pneumActuatorSpecs.ShowDialog()
            ElseIf NoMatch.SelectedIndex > -1 And NoMatch.Visible = True Then
                SelectedSA = SA(GetItemData(NoMatch, NoMatch.SelectedIndex))
                pneumActuatorSpecs.ShowDialog()
            Else
                MsgBox("Need to select an actuator")
            End If
        Catch ex As Exception
            report_error("PneumResults.ViewSpecs_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub WhyNoGood_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WhyNoGood.Click
        Try
            ' Only failed actuators have a failure explanation, so a hidden NoMatch list or no
            ' selection shows a message instead.
            If NoMatch.SelectedIndex > -1 And NoMatch.Visible = True Then
                SelectedSA = SA(GetItemData(NoMatch, NoMatch.SelectedIndex))
                pnWhyFailed.ShowDialog()
            Else
                MsgBox("Need to select an actuator")
            End If
        Catch ex As Exception
            report_error("PneumResults.WhyNoGood_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Exchange sort, ascending by IndividualPrice, over indexes 0 to MatchedActuators inclusive;
    ''' it moves SA entries, so item data stored before a sort points to the wrong entries
    ''' afterwards.
    ''' </summary>
    Sub SortByPrice()
        Try

            Dim Temp As SizedActuators
            Dim I As Short
            Dim J As Short
            Temp = New SizedActuators

            For I = 0 To MatchedActuators - 1
                For J = I + 1 To MatchedActuators
                    ' Strict less-than means equal prices are not swapped at this step, though
                    ' later swaps can still reorder them.
                    If SA(J).IndividualPrice < SA(I).IndividualPrice Then
                        Temp = SA(I)
                        SA(I) = SA(J)
                        SA(J) = Temp
                    End If
                Next J
            Next I

        Catch ex As Exception
            report_error("PneumResults.SortByPrice", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Public Sub btnPrint_Click()
        Try
        Catch ex As Exception
            report_error("PneumResults.btnPrint_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    Public Sub RemoteUnload()
        Try
            Close()
        Catch ex As Exception
            report_error("PneumResults.RemoteUnload", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Reruns sizing and rebuilds both lists; the clears are needed because LoadList only appends
    ''' and the re-sort changes which SA index each row refers to.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            SizeActuators()
            ListActuators.Items.Clear()
            NoMatch.Items.Clear()
            LoadList()
        Catch ex As Exception
            report_error("PneumResults.Button1_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' VisitLink has no Try of its own, so a failure to start the browser is caught and reported
    ''' here.
    ''' </summary>
    Private Sub RodlessTipsLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles RodlessTipsLinkLabel.LinkClicked
        Try
            VisitLink()
        Catch ex As Exception
            report_error("PneumResults.RodlessTipsLinkLabel_LinkClicked", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
    Public Sub VisitLink()
        ' Change the color of the link text by setting LinkVisited
        ' to True.
        RodlessTipsLinkLabel.LinkVisited = True
        '  Call the Process.Start method to open the default browser
        '  with a URL:
        System.Diagnostics.Process.Start("http://www.actuatorsupplier.example/rodlesstips/RodlessTips.cfm")
    End Sub
End Class
