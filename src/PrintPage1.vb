' Draws a one-page quote sheet: a header block, ruled sections, the configurator number,
' reference, expiry date and one row for each selected option, read from the global PR record. The
' same DrawOutput routine serves both outputs: Form1_Paint passes it the form's Graphics for the
' on-screen view, and pd_PrintPage passes it the printer's Graphics when the Load handler prints.
' Each handler catches its own exceptions and hands them to report_error, so a drawing failure is
' logged rather than raised.
Option Explicit On
Imports System.Drawing.Printing
Imports System.IO
Imports Microsoft.VisualBasic.Compatibility

Public Class PrintPage1

    ''' <summary>
    ''' Builds a PrintDocument wired to pd_PrintPage and prints only when the global PrintMode is
    ''' true; otherwise the form shows the sheet through Paint alone. The handler never sets
    ''' HasMorePages, so a print job is exactly one page.
    ''' </summary>
    Private Sub PrintPage1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Dim pdoc As New PrintDocument()
            AddHandler pdoc.PrintPage, AddressOf Me.pd_PrintPage
            If (PrintMode) Then
                pdoc.Print()
            End If

        Catch ex As Exception
            report_error("PrintPage1.PrintPage1_Load", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Every position is a fixed coordinate, so a change here shows up identically on screen and on
    ''' paper.
    ''' </summary>
    Private Sub DrawOutput(ByVal g As System.Drawing.Graphics)

        Dim ft As System.Drawing.Font
        Dim ft1 As System.Drawing.Font
        Dim i As Integer
        Dim line_color As System.Drawing.Pen
        Dim abv As Point
        Dim description As Point

        Try

            ft = New Font("Arial", 20, FontStyle.Underline)
            ft1 = New Font("Arial", 9)
            line_color = New Pen(Color.Black, 2)

            g.DrawString("Fenlenex, Inc", ft, Brushes.Black, 25, 30)
            g.DrawString("100 Example Road", ft1, Brushes.Black, 25, 60)
            g.DrawString("Sampletown, ST 00000", ft1, Brushes.Black, 25, 75)
            g.DrawString("1-800-555-0100", ft1, Brushes.Black, 25, 90)

            g.DrawString("EXCELLENCE IN MOTION", ft1, Brushes.Black, 375, 30)
            g.DrawString("Pneumatic Products", ft1, Brushes.Black, 375, 50)
            g.DrawString("EMail: Help@Fenlenex.example", ft1, Brushes.Black, 375, 65)
            g.DrawString("HTTP://WWW.FENLENEX.EXAMPLE", ft1, Brushes.Black, 375, 80)

            ' These rules bound the sections; the band between y=400 and y=430 holds the
            ' Option/Description column headings.
            g.DrawLine(line_color, 25, 160, 750, 160)
            g.DrawLine(line_color, 25, 350, 750, 350)
            g.DrawLine(line_color, 25, 375, 750, 375)
            g.DrawLine(line_color, 25, 400, 750, 400)
            g.DrawLine(line_color, 25, 430, 750, 430)

            g.DrawString("Date", ft1, Brushes.Black, 25, 130)
            g.DrawString("File:", ft1, Brushes.Black, 375, 130)

            g.DrawString("Distributor", ft1, Brushes.Black, 25, 175)
            g.DrawString("Customer", ft1, Brushes.Black, 25, 265)
            g.DrawString("Quote Expires:", ft1, Brushes.Black, 375, 265)
            g.DrawString("Configurator:", ft1, Brushes.Black, 25, 355)
            g.DrawString("Price:        $", ft1, Brushes.Black, 25, 380)

            g.DrawString("Option", ft1, Brushes.Black, 25, 407)
            g.DrawString("Description", ft1, Brushes.Black, 275, 407)

            'Configurator number
            g.DrawString(PR.Configurator, ft1, Brushes.Black, 115, 355)

            'Load reference number
            g.DrawString(PR.Reference, ft1, Brushes.Black, 420, 130)

            'Expiration date
            g.DrawString(VB6.Format(PR.Expires, "Short Date"), ft1, Brushes.Black, 480, 265)

            'Stick in CBD options

            abv.X = 25
            ' Option rows start at y=435, just below the last rule at 430.
            abv.Y = 435
            description.X = 275
            description.Y = 435

            ' The bound is inclusive, so NumberOptions+1 rows are drawn, each 20 units lower than
            ' the last; for example i=3 lands at y=435+60=495. A negative NumberOptions draws no
            ' rows.
            For i = 0 To PR.NumberOptions

                g.DrawString(PR.CBD(i).Abbrev, ft1, Brushes.Black, abv.X, abv.Y + (i * 20))
                g.DrawString(PR.CBD(i).Description, ft1, Brushes.Black, description.X, description.Y + (i * 20))

            Next i

        Catch ex As Exception
            ' An exception stops drawing at that point, leaving what was already drawn, and is
            ' logged instead of rethrown.
            report_error("PrintPage1.DrawOutput", "Exception", "Exception: " & ex.ToString)
        Finally
            ' Fonts and the pen are GDI resources created on every call, so they are released
            ' here; the Nothing checks cover a constructor that throws before assignment.
            If ft IsNot Nothing Then ft.Dispose()
            If ft1 IsNot Nothing Then ft1.Dispose()
            If line_color IsNot Nothing Then line_color.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Runs once for the single printed page and forwards the printer surface to DrawOutput.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, _
                            ByVal e As PrintPageEventArgs)

        Try

            DrawOutput(e.Graphics)

        Catch ex As Exception
            report_error("PrintPage1.pd_PrintPage", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every repaint of the form, so the sheet is redrawn from the current PR values each
    ''' time.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        Try

            DrawOutput(e.Graphics)

        Catch ex As Exception
            report_error("PrintPage1.Form1_Paint", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

End Class
