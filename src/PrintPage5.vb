' Draws a bar chart that compares application values (blue) with actuator maximum ratings (red)
' for the selected item in PneumStruct, both on screen and optionally on paper. On load, FillData
' copies and rounds the values into the Columns and User arrays. It also computes one vertical
' scale for the three moment bars and another for the two load bars. DrawOutput then renders
' everything from those fields, and it runs both from the form's Paint handler and from the
' PrintPage handler of a PrintDocument. Each method catches its exceptions and passes them to
' report_error.
Imports System.Drawing.Printing
Public Class PrintPage5

    ''' <summary>
    ''' Pixel height of a full-scale bar; the largest value in each group maps to exactly this many
    ''' pixels. The tick marks in DrawOutput assume 300 through their fixed offsets of 75, 150 and
    ''' 225.
    ''' </summary>
    Private MaxSizeY As Integer = 300
    ''' <summary>
    ''' Base width for the two frames: the moments frame adds 68 to span three columns, and the
    ''' loads frame adds 4 to span two.
    ''' </summary>
    Private MaxSizeX As Integer = 150
    ''' <summary>
    ''' Top-left corners of the moments chart and the loads chart, both set in FillData.
    ''' </summary>
    Private loc1, loc2 As Point
    ''' <summary>
    ''' Largest of entries 0 to 2 of Columns and User; largest2 covers entries 3 and 4. Each is the
    ''' full-scale value printed at the top of its axis.
    ''' </summary>
    Private largest As Single = 0
    Private largest2 As Single = 0
    ''' <summary>
    ''' Pixels per unit for each group: MaxSizeY divided by that group's largest value.
    ''' </summary>
    Private scale1, scale2 As Single
    Private rectwidth As Integer = 10
    ''' <summary>
    ''' Actuator ratings (red bars) and application values (blue bars). Entries 0 to 2 are the
    ''' moment group and entries 3 to 4 the load group.
    ''' </summary>
    Private Columns(4) As Single
    Private User(4) As Single

    ''' <summary>
    ''' Must run before any drawing, because it sets the chart positions, the data and both scales
    ''' that DrawOutput reads.
    ''' </summary>
    Private Sub FillData()
        Try
            loc1.X = 200
            loc1.Y = 100
            loc2.X = 500
            loc2.Y = 100

            ' Each value is rounded to zero decimals, and the String from CStr is converted back
            ' to Single on assignment.
            Columns(0) = CStr(Math.Round(PneumStruct.SelectedSA.ActuatorValues(0), 0))
            Columns(1) = CStr(Math.Round(PneumStruct.SelectedSA.ActuatorValues(1), 0))
            Columns(2) = CStr(Math.Round(PneumStruct.SelectedSA.ActuatorValues(2), 0))
            ' Entries 3 and 4 take source indices 4 and 3 in that order, and User(3) and User(4)
            ' take ForceValues(2) and ForceValues(1). This places each red bar beside the blue bar
            ' under the same Fz or Fy label.
            Columns(3) = CStr(Math.Round(PneumStruct.SelectedSA.ActuatorValues(4), 0))
            Columns(4) = CStr(Math.Round(PneumStruct.SelectedSA.ActuatorValues(3), 0))

            User(0) = CStr(Math.Round(PneumStruct.SelectedSA.MomentValues(0), 0))
            User(1) = CStr(Math.Round(PneumStruct.SelectedSA.MomentValues(1), 0))
            User(2) = CStr(Math.Round(PneumStruct.SelectedSA.MomentValues(2), 0))
            User(3) = CStr(Math.Round(PneumStruct.SelectedSA.ForceValues(2), 0))
            User(4) = CStr(Math.Round(PneumStruct.SelectedSA.ForceValues(1), 0))

            ' Reset before scanning so that a repeated call doesn't keep an older maximum.
            ' Starting at 0 also means negative values never become the maximum.
            largest = 0
            For I As Integer = 0 To 2
                If Columns(I) > largest Then largest = Columns(I)
            Next
            For I As Integer = 0 To 2
                If User(I) > largest Then largest = User(I)
            Next
            ' Example: with a largest moment of 600, scale1 is 300 / 600 = 0.5, so a value of 240
            ' draws a bar 120 pixels tall.
            scale1 = MaxSizeY / largest

            largest2 = 0
            For I As Integer = 3 To 4
                If Columns(I) > largest2 Then largest2 = Columns(I)
            Next
            For I As Integer = 3 To 4
                If User(I) > largest2 Then largest2 = User(I)
            Next
            scale2 = MaxSizeY / largest2
        Catch ex As Exception
            report_error("PrintPage5.FillData", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Fills the data once; the screen copy is then drawn by the Paint handler whenever the form
    ''' repaints.
    ''' </summary>
    Private Sub PrintPage5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            FillData()

            Dim pd As New PrintDocument()
            AddHandler pd.PrintPage, AddressOf pd_PrintPage

            ' The document is always created and hooked, but a page goes to the printer only when
            ' PrintMode is True. Print raises PrintPage, which draws the same layout through
            ' DrawOutput.
            If PrintMode Then
                pd.Print()
            End If
        Catch ex As Exception
            report_error("PrintPage5.PrintPage5_Load", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Renders the whole page onto whatever Graphics it is given, so the form and the printer share
    ''' one layout in fixed coordinates relative to loc1 and loc2.
    ''' </summary>
    Private Sub DrawOutput(ByVal g As Graphics)
        Try

            Dim LargeFont As New Font("Arial", 13, FontStyle.Bold)
            Dim SmallFont As New Font("Arial", 9)
            Dim NormalFont As New Font("Arial", 12)
            Dim blackPen As New Pen(Color.Black, 2)
            Dim grayPen As New Pen(Color.Gray, 1)
            Dim redPen As New Pen(Color.Red, 1)
            Dim bluePen As New Pen(Color.Blue, 1)
            Dim height As Single

            ' The frame spans the three moment columns, with gray dividers at 70 and 142 pixels
            ' separating Mx, My and Mz.
            g.DrawRectangle(blackPen, loc1.X - 2, loc1.Y - 2, MaxSizeX + 68, MaxSizeY + 4)
            g.DrawLine(grayPen, loc1.X + 70, loc1.Y, loc1.X + 70, loc1.Y + MaxSizeY)
            g.DrawLine(grayPen, loc1.X + 142, loc1.Y, loc1.X + 142, loc1.Y + MaxSizeY)
            g.DrawString("Mx", NormalFont, Brushes.Black, loc1.X + 20, loc1.Y + MaxSizeY + 10)
            g.DrawString("My", NormalFont, Brushes.Black, loc1.X + 95, loc1.Y + MaxSizeY + 10)
            g.DrawString("Mz", NormalFont, Brushes.Black, loc1.X + 170, loc1.Y + MaxSizeY + 10)

            g.DrawString("Fz", NormalFont, Brushes.Black, loc2.X + 20, loc2.Y + MaxSizeY + 10)
            g.DrawString("Fy", NormalFont, Brushes.Black, loc2.X + 95, loc2.Y + MaxSizeY + 10)

            ' Ticks sit at quarter steps of the 300-pixel axis and are labelled with the matching
            ' fractions of largest, so the top tick reads the full-scale value.
            g.DrawLine(blackPen, loc1.X - 10, loc1.Y - 0, loc1.X - 1, loc1.Y - 0)
            g.DrawLine(blackPen, loc1.X - 10, loc1.Y - 3 + 75, loc1.X - 2, loc1.Y - 3 + 75)
            g.DrawLine(blackPen, loc1.X - 10, loc1.Y - 3 + 150, loc1.X - 2, loc1.Y - 3 + 150)
            g.DrawLine(blackPen, loc1.X - 10, loc1.Y - 3 + 225, loc1.X - 2, loc1.Y - 3 + 225)
            g.DrawString(largest, SmallFont, Brushes.Black, loc1.X - 40, loc1.Y - 10)
            g.DrawString(largest * 0.75, SmallFont, Brushes.Black, loc1.X - 40, loc1.Y + 75 - 10)
            g.DrawString(largest / 2, SmallFont, Brushes.Black, loc1.X - 40, loc1.Y + 150 - 10)
            g.DrawString(largest * 0.25, SmallFont, Brushes.Black, loc1.X - 40, loc1.Y + 225 - 10)

            g.DrawLine(blackPen, loc2.X - 10, loc2.Y - 0, loc2.X - 1, loc2.Y - 0)
            g.DrawLine(blackPen, loc2.X - 10, loc2.Y - 3 + 75, loc2.X - 2, loc2.Y - 3 + 75)
            g.DrawLine(blackPen, loc2.X - 10, loc2.Y - 3 + 150, loc2.X - 2, loc2.Y - 3 + 150)
            g.DrawLine(blackPen, loc2.X - 10, loc2.Y - 3 + 225, loc2.X - 2, loc2.Y - 3 + 225)
            g.DrawString(largest2, SmallFont, Brushes.Black, loc2.X - 40, loc2.Y - 10)
            g.DrawString(largest2 * 0.75, SmallFont, Brushes.Black, loc2.X - 40, loc2.Y + 75 - 10)
            g.DrawString(largest2 / 2, SmallFont, Brushes.Black, loc2.X - 40, loc2.Y + 150 - 10)
            g.DrawString(largest2 * 0.25, SmallFont, Brushes.Black, loc2.X - 40, loc2.Y + 225 - 10)

            ' A zero becomes 0.1 so that it still draws a visible sliver. The field keeps its
            ' value, so later repaints and the printed page still show 0.
            height = scale1 * If(User(0) = 0, 0.1F, User(0))
            ' Bars grow upward from the frame's bottom edge at loc1.Y + MaxSizeY. With loc1.Y =
            ' 100, a 120-pixel bar fills from y = 280 to 400, and its number sits 20 pixels above
            ' the top.
            g.FillRectangle(Brushes.Blue, loc1.X + 10, loc1.Y + (MaxSizeY - height), 10, height)
            g.DrawString(User(0), NormalFont, Brushes.Black, loc1.X + 7, loc1.Y + (MaxSizeY - height) - 20)

            height = scale1 * If(User(1) = 0, 0.1F, User(1))
            g.FillRectangle(Brushes.Blue, loc1.X + 85, loc1.Y + (MaxSizeY - height), 10, height)
            g.DrawString(User(1), NormalFont, Brushes.Black, loc1.X + 82, loc1.Y + (MaxSizeY - height) - 20)

            height = scale1 * If(User(2) = 0, 0.1F, User(2))
            g.FillRectangle(Brushes.Blue, loc1.X + 160, loc1.Y + (MaxSizeY - height), 10, height)
            g.DrawString(User(2), NormalFont, Brushes.Black, loc1.X + 157, loc1.Y + (MaxSizeY - height) - 20)

            ' Unlike the blue bars, the red ones write 0.1 back into Columns, so after the first
            ' draw the stored rating stays 0.1 for every later paint or print.
            If Columns(0) = 0 Then Columns(0) = 0.1
            height = scale1 * Columns(0)
            g.FillRectangle(Brushes.Red, loc1.X + 40, loc1.Y + (MaxSizeY - height), 10, height)
            If Columns(1) = 0 Then Columns(1) = 0.1
            height = scale1 * Columns(1)
            g.FillRectangle(Brushes.Red, loc1.X + 110, loc1.Y + (MaxSizeY - height), 10, height)
            If Columns(2) = 0 Then Columns(2) = 0.1
            height = scale1 * Columns(2)
            g.FillRectangle(Brushes.Red, loc1.X + 185, loc1.Y + (MaxSizeY - height), 10, height)


            ' The loads frame covers two columns only, with bars at offsets 10/40 under Fz and
            ' 85/110 under Fy, scaled by scale2.
            g.DrawRectangle(blackPen, loc2.X - 2, loc2.Y - 2, MaxSizeX + 4, MaxSizeY + 4)
            height = scale2 * If(User(3) = 0, 0.1F, User(3))
            g.FillRectangle(Brushes.Blue, loc2.X + 10, loc2.Y + (MaxSizeY - height), 10, height)
            g.DrawString(User(3), NormalFont, Brushes.Black, loc2.X + 7, loc2.Y + (MaxSizeY - height) - 20)

            height = scale2 * If(User(4) = 0, 0.1F, User(4))
            g.FillRectangle(Brushes.Blue, loc2.X + 85, loc2.Y + (MaxSizeY - height), 10, height)
            g.DrawString(User(4), NormalFont, Brushes.Black, loc2.X + 82, loc2.Y + (MaxSizeY - height) - 20)

            If Columns(3) = 0 Then Columns(3) = 0.1
            height = scale2 * Columns(3)
            g.FillRectangle(Brushes.Red, loc2.X + 40, loc2.Y + (MaxSizeY - height), 10, height)
            If Columns(4) = 0 Then Columns(4) = 0.1
            height = scale2 * Columns(4)
            g.FillRectangle(Brushes.Red, loc2.X + 110, loc2.Y + (MaxSizeY - height), 10, height)

            ' The legend uses absolute page coordinates, and the caution text uses loc1.X with
            ' fixed y values, so moving loc2 or loc1.Y doesn't move them.
            g.FillRectangle(Brushes.Blue, 300, 500, 15, 15)
            g.DrawString("Application Values", SmallFont, Brushes.Black, 325, 502)
            g.FillRectangle(Brushes.Red, 300, 525, 15, 15)
            g.DrawString("Actuator's Maximum Rating", SmallFont, Brushes.Black, 325, 527)


            g.DrawString("Caution: Because the specific deceleration conditions for your application are", SmallFont, Brushes.Black, loc1.X, 550)
            g.DrawString("unknown, this software does NOT calculate the additional inertia moments that are", SmallFont, Brushes.Black, loc1.X, 560)
            g.DrawString("generated during deceleration.  Consideration of the magnitude of deceleration", SmallFont, Brushes.Black, loc1.X, 570)
            g.DrawString("moments should be part of the final selection of an actuator for your application.", SmallFont, Brushes.Black, loc1.X, 580)
            g.DrawString("To learn more about inertia loads read our article on this topic:", SmallFont, Brushes.Black, loc1.X, 590)
            g.DrawString("http://www.vendor.example/rodlesstips/RodlessTips.cfm", SmallFont, Brushes.Black, loc1.X, 600)

            Dim units1, units2 As String
            ' Any Units value other than exactly "English" gets the metric captions.
            If UserSettings.Units = "English" Then
                units1 = " (inLb)" : units2 = " (Lbs)"
            Else
                units1 = " (inKG)" : units2 = " (KGs)"
            End If
            g.DrawString("Moments" & units1, LargeFont, Brushes.Black, loc1.X + 20, loc1.Y - 30)
            g.DrawString("Loads" & units2, LargeFont, Brushes.Black, loc2.X + 20, loc2.Y - 30)
            ' Fonts and pens are created on each draw and released here, because DrawOutput runs
            ' on every repaint and every print.
            LargeFont.Dispose() : SmallFont.Dispose() : NormalFont.Dispose()
            blackPen.Dispose() : grayPen.Dispose() : redPen.Dispose() : bluePen.Dispose()
        Catch ex As Exception
            report_error("PrintPage5.DrawOutput", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Called for each printed page. It never sets HasMorePages, so the document ends after this
    ''' single page.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Try
            DrawOutput(e.Graphics)
        Catch ex As Exception
            report_error("PrintPage5.pd_PrintPage", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Redraws from the stored fields on every paint, so the chart relies on FillData having
    ''' already run in Load.
    ''' </summary>
    Private Sub PrintPage5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            DrawOutput(e.Graphics)
        Catch ex As Exception
            report_error("PrintPage5.PrintPage5_Paint", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
End Class
