' Draws a one-page engineering summary for the chosen actuator, combining the global PR record,
' the selected actuator SelectedSA, the loading data in MD and the unit labels in User. The page
' is split into a left column of application inputs and peak loads and a right column of computed
' outputs, divided by a vertical rule. The load totals, pressure, weight and support warning are
' filled in only when FromWhat is 0; otherwise those rows show labels and units only. As with the
' first page, DrawOutput is shared by the form's Paint handler and the print handler set up on
' Load.
Option Explicit On
Imports System.Drawing.Printing
Imports System.IO
Imports Microsoft.VisualBasic.Compatibility

Public Class PrintPage2

    ''' <summary>
    ''' Prints one page through pd_PrintPage only when PrintMode is true; the form otherwise renders
    ''' through Paint.
    ''' </summary>
    Private Sub PrintPage2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Dim pdoc As New PrintDocument()
            AddHandler pdoc.PrintPage, AddressOf Me.pd_PrintPage
            If (PrintMode) Then
                pdoc.Print()
            End If

        Catch ex As Exception
            report_error("PrintPage2.PrintPage2_Load", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Values go in the x=175 column, units in x=315 (left) and x=700 (right), beside the labels at
    ''' x=40 and x=400.
    ''' </summary>
    Private Sub DrawOutput(ByVal g As System.Drawing.Graphics)

        Dim i As Integer
        ' moments holds three running totals, indices 0 to 2, filled from the Force components of
        ' each load.
        Dim moments(2) As Single
        Dim forces As Single
        Dim line_color As System.Drawing.Pen
        Dim ft As System.Drawing.Font
        Dim ft1 As System.Drawing.Font
        Dim ft2 As System.Drawing.Font

        Try

            ft = New Font("Arial", 20, FontStyle.Underline)
            ft1 = New Font("Arial", 9)
            ft2 = New Font("Arial", 13, FontStyle.Italic)
            line_color = New Pen(Color.Black, 2)

            g.DrawString("Fenlenex, Inc", ft, Brushes.Black, 40, 45)
            g.DrawString("100 Example Road", ft1, Brushes.Black, 40, 74)
            g.DrawString("Sampletown, ST 00000", ft1, Brushes.Black, 40, 90)
            g.DrawString("1-800-555-0100", ft1, Brushes.Black, 40, 105)

            g.DrawString("EXCELLENCE IN MOTION", ft1, Brushes.Black, 375, 60)
            g.DrawString("Pneumatic Products", ft1, Brushes.Black, 375, 80)
            g.DrawString("EMail: Help@Fenlenex.example", ft1, Brushes.Black, 375, 95)
            g.DrawString("HTTP://WWW.FENLENEX.EXAMPLE", ft1, Brushes.Black, 375, 110)

            'Stick on the engineering performed by and application description
            g.DrawString("Engineering Performed By", ft1, Brushes.Black, 15, 150)
            ' The File label is drawn but no file value is placed next to it in this routine.
            g.DrawString("Application Description", ft1, Brushes.Black, 15, 185)
            g.DrawString("File:", ft1, Brushes.Black, 415, 150)

            g.DrawString("Order String:", ft1, Brushes.Black, 25, 308)

            g.DrawString("Application Entered Data", ft2, Brushes.Black, 35, 350)
            g.DrawString("Peak Loading in Profile", ft2, Brushes.Black, 35, 530)
            g.DrawString("Computed Outputs", ft2, Brushes.Black, 390, 350)

            g.DrawString("Notes:", ft1, Brushes.Black, 15, 685)
            g.DrawString("Caution: Because the specific deceleration conditions for your application are unknown, this software does NOT", ft1, Brushes.Black, 15, 715)
            g.DrawString("calculate the additional inertia moments that are generated during deceleration.  Consideration of the", ft1, Brushes.Black, 15, 725)
            g.DrawString("magnitude of deceleration moments should be part of the final selection of an actuator for your application.", ft1, Brushes.Black, 15, 735)
            g.DrawString("To learn more about inertia loads read our article on this topic:", ft1, Brushes.Black, 15, 745)
            g.DrawString("http://www.fenlenex.example/rodlesstips/RodlessTips.cfm", ft1, Brushes.Black, 15, 755)

            g.DrawLine(line_color, 25, 140, 750, 140)
            g.DrawLine(line_color, 25, 300, 750, 300)
            g.DrawLine(line_color, 25, 335, 750, 335)
            g.DrawLine(line_color, 25, 675, 750, 675)
            ' The vertical rule from y=335 to 675 separates the entered-data column from the
            ' computed-outputs column.
            g.DrawLine(line_color, 375, 335, 375, 675)

            g.DrawString("Actuator Stroke", ft1, Brushes.Black, 40, 370)
            g.DrawString("Orientation", ft1, Brushes.Black, 40, 395)
            g.DrawString("Stroke Used", ft1, Brushes.Black, 40, 420)
            g.DrawString("Total Cycle Time", ft1, Brushes.Black, 40, 455)
            g.DrawString("Peak Speed", ft1, Brushes.Black, 40, 480)

            g.DrawString("Load", ft1, Brushes.Black, 40, 550)
            g.DrawString("Mx,My,Mz", ft1, Brushes.Black, 40, 570)
            g.DrawString("Fx,Fy,Fz", ft1, Brushes.Black, 40, 590)
            g.DrawString("Air Pressure", ft1, Brushes.Black, 40, 610)

            g.DrawString("Weight of Unit", ft1, Brushes.Black, 400, 390)
            g.DrawString("Estimated Peak Air Usage", ft1, Brushes.Black, 400, 410)

            'Need to display the units
            g.DrawString(User.Length, ft1, Brushes.Black, 315, 370)
            ' Actuator Stroke and Stroke Used share the same length unit label.
            g.DrawString(User.Length, ft1, Brushes.Black, 315, 420)
            g.DrawString("s", ft1, Brushes.Black, 315, 455)
            g.DrawString(User.Velocity, ft1, Brushes.Black, 315, 480)

            g.DrawString(User.Load, ft1, Brushes.Black, 315, 550)
            g.DrawString(User.Moment, ft1, Brushes.Black, 315, 570)
            g.DrawString(User.Force, ft1, Brushes.Black, 315, 590)
            g.DrawString(User.Pressure, ft1, Brushes.Black, 315, 610)

            g.DrawString(User.Load, ft1, Brushes.Black, 700, 390)
            g.DrawString(User.AirFlow, ft1, Brushes.Black, 700, 410)

            'Actuator stroke
            g.DrawString(CStr(Math.Round(CType(PR.Stroke, Double), 2)), ft1, Brushes.Black, 175, 370)

            'Orientation for the selected actuator
            If PR.Orientation = 1 Then
                ' Orientation codes 1 to 5 map to these names; any other value leaves the
                ' Orientation row blank.
                g.DrawString("Horizontal Up", ft1, Brushes.Black, 175, 395)
            ElseIf PR.Orientation = 2 Then
                g.DrawString("Horizontal Down", ft1, Brushes.Black, 175, 395)
            ElseIf PR.Orientation = 3 Then
                g.DrawString("Side", ft1, Brushes.Black, 175, 395)
            ElseIf PR.Orientation = 4 Then
                g.DrawString("Incline", ft1, Brushes.Black, 175, 395)
            ElseIf PR.Orientation = 5 Then
                g.DrawString("Vertical", ft1, Brushes.Black, 175, 395)
            End If

            'Stroke used for the selected actuator
            g.DrawString(VB6.Format(PR.StrokeUsed, "0.000"), ft1, Brushes.Black, 175, 420)

            'Peak total time
            g.DrawString(VB6.Format(SelectedSA.TotalTime, "0.000"), ft1, Brushes.Black, 175, 455)

            'Velocity
            g.DrawString(VB6.Format(Math.Round(CType(SelectedSA.MaxVel, Double), 1), ""), ft1, Brushes.Black, 175, 480)

            ' The totals start at zero before summing so that each redraw computes from scratch.
            moments(0) = 0
            moments(1) = 0
            moments(2) = 0
            forces = 0

            ' When FromWhat is not 0 the whole loading block is skipped and those value cells stay
            ' empty.
            If FromWhat = 0 Then

                'Forces and moments acting on the actuator
                For i = 0 To MD(PR.WorstLoading).NumberLoads

                    ' The sum covers loads 0 through NumberLoads inclusive of the worst-loading
                    ' case only. For example, two loads with Force(0) of 1.5 and 2.0 give
                    ' moments(0)=3.5, printed as "3.50".
                    If MD(PR.WorstLoading).LFD(i).Force(0) <> 0 Then

                        moments(0) = moments(0) + MD(PR.WorstLoading).LFD(i).Force(0)

                    End If

                    If MD(PR.WorstLoading).LFD(i).Force(1) <> 0 Then

                        moments(1) = moments(1) + MD(PR.WorstLoading).LFD(i).Force(1)

                    End If

                    If MD(PR.WorstLoading).LFD(i).Force(2) <> 0 Then

                        moments(2) = moments(2) + MD(PR.WorstLoading).LFD(i).Force(2)

                    End If

                    If MD(PR.WorstLoading).LFD(i).ActLoad <> 0 Then

                        forces = forces + MD(PR.WorstLoading).LFD(i).ActLoad

                    End If

                Next i

                ' The summed Force components go on the Fx,Fy,Fz row at y=590, not on the moments
                ' row.
                g.DrawString(VB6.Format(moments(0), "0.00") & ", " & VB6.Format(moments(1), "0.00") & ", " & VB6.Format(moments(2), "0.00"), ft1, Brushes.Black, 175, 590)

                ' The summed ActLoad goes on the Load row, and the moment row at y=570 is taken
                ' from SelectedSA.MomentValues instead of this loop.
                g.DrawString(VB6.Format(forces, "0.00"), ft1, Brushes.Black, 175, 550)
                g.DrawString(VB6.Format(SelectedSA.MomentValues(0), "0.0") & ", " & VB6.Format(SelectedSA.MomentValues(1), "0.0") & ", " & VB6.Format(SelectedSA.MomentValues(2), "0.0"), ft1, Brushes.Black, 175, 570)

                ' "##0.0#" keeps at least one decimal and at most two, so 80 prints as "80.0" and
                ' 80.25 as "80.25".
                g.DrawString(VB6.Format(MD(PR.WorstLoading).Pressure, "##0.0#"), ft1, Brushes.Black, 175, 610)

            End If

            'Weight of the actuator
            If FromWhat = 0 Then
                ' Weight is printed in the right column beside the Weight of Unit label.
                g.DrawString(VB6.Format(SelectedSA.TotalWeight, "0.00"), ft1, Brushes.Black, 575, 390)
            End If

            ' The warning shows when the actuator needs more tube supports than PR.TubeSupport
            ' records, and it is drawn at y=700, between the Notes label and the caution text.
            If FromWhat = 0 And SelectedSA.Supports > PR.TubeSupport Then
                g.DrawString("The number of tube supports required were not entered, deflection may occur", ft1, Brushes.Black, 40, 700)
            End If

        Catch ex As Exception
            ' An exception ends drawing at that point and is logged, so later rows stay blank.
            report_error("PrintPage2.DrawOutput", "Exception", "Exception: " & ex.ToString)
        Finally
            ' Fonts and the pen are created on every call and released here; the checks cover a
            ' constructor that fails before assignment.
            If ft IsNot Nothing Then ft.Dispose()
            If ft1 IsNot Nothing Then ft1.Dispose()
            If ft2 IsNot Nothing Then ft2.Dispose()
            If line_color IsNot Nothing Then line_color.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Forwards the printer's Graphics for the single page to DrawOutput.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, _
                            ByVal e As PrintPageEventArgs)

        Try

            DrawOutput(e.Graphics)

        Catch ex As Exception
            report_error("PrintPage2.pd_PrintPage", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Redraws the summary from the current global values on every repaint.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        Try

            DrawOutput(e.Graphics)

        Catch ex As Exception
            report_error("PrintPage2.Form1_Paint", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

End Class
