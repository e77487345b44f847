' Lets the user pick which result pages to print and how many copies, then prints them by opening
' and closing each page form in turn. PrintIt_Click clears the shared Pages flags and sets them
' from the check boxes. It then closes the on-screen report forms and drives the PrintPage forms
' once per copy, with the shared PrintingIt flag set to True. Afterwards it closes this dialog
' and, for a WhereAt value of 1 to 10, calls PnMDIForm.NextScreen. Each handler passes exceptions
' to report_error, tagged with its own name.
Option Strict Off
Option Explicit On
Partial Friend Class PnPrintOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the dialog without touching Pages, PrintingIt or WhereAt, so nothing prints and no
    ''' next screen is requested.
    ''' </summary>
    Private Sub ForgetIt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ForgetIt.Click
        Try
            '---      Abort printing
            Me.Close()
        Catch ex As Exception
            report_error("PnPrOpt.ForgetIt_Click", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    Private Sub PrintIt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrintIt.Click
        Try
            Dim ProgInd As Integer
            Dim j As Short
            ' ReDim without Preserve gives a fresh array of six False flags, indexes 0 to 5, so
            ' ticks from an earlier print run never carry over; only indexes 0 to 4 are set below.
            ReDim Pages(5)
            '---      Like the name says, let's print stuff
            PrintingIt = True
            ProgInd = PneumStruct.PR.CurrentScreen                     'Store current Screen because current screen gets messed up
            ' Each pass prints the ticked pages once, so each copy comes out whole. An empty, zero
            ' or non-numeric entry gives Val 0, the loop never runs and nothing prints. Values
            ' above 32767 make CShort throw into the handler below.
            For j = 1 To CShort(Val(HowMany.Text))
                ' The boxes are read again on every pass, and a flag once set stays True, so every
                ' copy prints the same set. ReportOption maps to Pages(0), BreakDownOption to
                ' Pages(1), GraphOption to Pages(2), MotionProfile to Pages(3) and LoadProfile to
                ' Pages(4).
                If ReportOption.CheckState = CheckState.Checked Then Pages(0) = True
                If BreakDownOption.CheckState = CheckState.Checked Then Pages(1) = True
                If GraphOption.CheckState = CheckState.Checked Then Pages(2) = True
                If MotionProfile.CheckState = CheckState.Checked Then Pages(3) = True
                If LoadProfile.CheckState = CheckState.Checked Then Pages(4) = True
            ' These five forms are closed on every pass, before any page form for that copy is
            ' shown.
            AllReport.Close()
            AllData.Close()
            pneumActuatorSpecs.Close()
            PrintMotion.Close()
            PrintLoads.Close()
            If NullTest Then
                CurrentForm.Hide()
            End If
            PrintMode = True
            If PrintMode Then
                ' Each ticked page form is shown modelessly and closed at once, in the order
                ' report, breakdown, graph, motion, load. The form numbers don't follow the flag
                ' order: Pages(2) drives PrintPage5, Pages(3) PrintPage4 and Pages(4) PrintPage3.
                If Pages(0) Then
                    PrintPage1.Show()
                    PrintPage1.Close()
                End If
                If Pages(1) Then
                    PrintPage2.Show()
                    PrintPage2.Close()
                End If
                If Pages(2) Then
                    PrintPage5.Show()
                    PrintPage5.Close()
                End If
                If Pages(3) Then
                    PrintPage4.Show()
                    PrintPage4.Close()
                End If
                If Pages(4) Then
                    PrintPage3.Show()
                    PrintPage3.Close()
                End If
            Else
                ' Here each page form is shown modally, so the next page opens only after the
                ' current one has been closed.
                If Pages(0) Then
                    PrintPage1.ShowDialog()
                    PrintPage1.Close()
                End If
                If Pages(1) Then
                    PrintPage2.ShowDialog()
                    PrintPage2.Close()
                End If
                If Pages(2) Then
                    PrintPage5.ShowDialog()
                    PrintPage5.Close()
                End If
                If Pages(3) Then
                    PrintPage4.ShowDialog()
                    PrintPage4.Close()
                End If
                If Pages(4) Then
                    PrintPage3.ShowDialog()
                    PrintPage3.Close()
                End If
            End If
            Next j
            ' The dialog closes only after every copy has been printed. The WhereAt checks below
            ' still run after Close.
            Me.Close()
            ' Each WhereAt value from 1 to 10 makes the same PnMDIForm.NextScreen call, and any
            ' other value makes no call. For example, WhereAt 5 (motion profile graph) calls
            ' NextScreen, while WhereAt 0 or 11 leaves the screen as it is.
            If WhereAt = 1 Then
                '---    Main menu
                PnMDIForm.NextScreen()
            ElseIf WhereAt = 2 Then
                '---    Configurator Report
                PnMDIForm.NextScreen()
            ElseIf WhereAt = 3 Then
                '---    Configurator breakdown report
                WhereAt = 3
                PnMDIForm.NextScreen()
            ElseIf WhereAt = 4 Then
                '---    selected actuator specs (step 1)
                PnMDIForm.NextScreen()
            ElseIf WhereAt = 5 Then
                '---      Step 2 motion profile graph
                PnMDIForm.NextScreen()
            ElseIf WhereAt = 6 Then
                '---      Step 2 load profile graph 
                PnMDIForm.NextScreen()
            ElseIf WhereAt = 7 Then
                '---      Pre-order form
                PnMDIForm.NextScreen()
            ElseIf WhereAt = 8 Then
                '---      Preference card screen
                PnMDIForm.NextScreen()
            ElseIf WhereAt = 9 Then
                '---      Custom Application Screen
                PnMDIForm.NextScreen()
            ElseIf WhereAt = 10 Then
                PnMDIForm.NextScreen()
            End If
            ' If anything above throws, this line is skipped and the handler below resets PrintingIt.
            PrintingIt = False
        Catch ex As Exception
            PrintingIt = False
            report_error("PnPrOpt.PrintIt_Click", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Shows a placeholder message only; no page setup is read or stored.
    ''' </summary>
    Private Sub PrintSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintSettings.Click

        Try
            MsgBox("This is where page setup info will be added")
        Catch ex As Exception
            report_error("PnPrOpt.PrintSettings_Click", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    Private Sub PnPrintOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
        Catch ex As Exception
            report_error("PnPrOpt.PnPrintOptions_Load", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub
End Class
