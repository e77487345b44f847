' Builds a velocity-versus-time graph from the first motion profile and lays out a page with that
' graph and a table of loads, forces and CA values for each motion. On load, FillGraph writes the
' graph settings into the shared Common.GData and the table layout into Common.Table1, and
' Common.GraphThis is then called with GData. If Common.PrintMode is set, a PrintDocument prints
' the page. Printing and on-screen painting both go through DrawOutput, so the printed page
' matches the form, and both draw the shared Common.zgbitmap image.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Public Class PrintPage3
  ''' <summary>
  ''' Turns segment times into cumulative x values, with each point's y set to that segment's
  ''' velocity. For example, Timedata 0.5, 1.0 and Velocitydata 4, 4 give points (0,0), (0.5,4),
  ''' (1.5,4). Index i+1 reaches Numpoints+1, so with these 11-slot arrays Numpoints must be at most
  ''' 9; a larger value raises an out-of-range error that goes to report_error.
  ''' </summary>
  Private Sub FillGraph()
    Try

      Dim i As Integer
      Dim j As Integer
      Dim k As Integer

      Dim xa(10) As Single
      Dim ya(10) As Single


      ' j and k end up as the column and row counts stored in Table1.
      j = 3
      k = 7
      xa(0) = 0
      ya(0) = 0
      For i = 0 To Common.PD(0).Numpoints
        xa(i + 1) = xa(i) + Common.PD(0).Timedata(i)
        ya(i + 1) = Common.PD(0).Velocitydata(i)

      Next

      ' Every setting goes into the shared Common.GData, which the Load handler passes to
      ' GraphThis right after this method returns.
      Common.GData.size = Common.PD(0).Numpoints + 1
      Common.GData.Initialize()
      Common.GData.graphtype = 1
      Common.GData.wsizex = 300
      Common.GData.wsizey = 150
      Common.GData.wherex = 250
      Common.GData.wherey = 125

      Common.GData.datax = xa
      Common.GData.datay = ya
      Common.GData.Namex = "Time"
      Common.GData.Name2x = "  (s)"
      Common.GData.Namey = "Velocity"
      ' The y-axis unit label is taken from Common.User.Velocity and is not fixed text.
      Common.GData.Name2y = Common.User.Velocity
      ' Only the exact value "Metric" switches the graph to metric; any other Units value leaves
      ' it English.
      Common.GData.unitEnglish = True
      If Common.UserSettings.Units = "Metric" Then
        Common.GData.unitEnglish = False
      End If

      Common.Table1.Title = "Loads and Forces Based upon Motion profile"
      Common.Table1.TitleLocation.X = 50
      Common.Table1.TitleLocation.Y = 20

      ' With TableLoc at (75,400), DrawOutput puts the header row at y 380 and the first load row
      ' at y 410.
      Common.Table1.TableLoc.X = 75
      Common.Table1.TableLoc.Y = 400
      Common.Table1.TotalColumns = j
      Common.Table1.TotalRows = k

    Catch ex As System.Exception
      ' The error is reported and not rethrown, so Load still calls GraphThis with whatever GData
      ' settings were written before the failure.
      Call Common.report_error("PrintPage3.FillGraph", "Exception", "Exception: " + ex.ToString())
    End Try


  End Sub

  Private Sub PrintPage3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      ' The PrintDocument lives only inside this handler and is wired to pd_PrintPage before Print
      ' is called.
      Dim pd As Printing.PrintDocument = New System.Drawing.Printing.PrintDocument()
      AddHandler pd.PrintPage, AddressOf pd_PrintPage

      FillGraph()
      Common.GraphThis(Common.GData)

      ' With PrintMode off, the page is only shown on the form through the Paint handler.
      If Common.PrintMode Then
        pd.Print()
      End If

    Catch ex As System.Exception
      Call Common.report_error("PrintPage3.PrintPage3_Load", "Exception", "Exception: " + ex.ToString())
    End Try


  End Sub
  ''' <summary>
  ''' Draws the title, scales the graph bitmap into a 500 by 275 box at (50,80), writes column
  ''' headers 20 units above TableLoc, and then draws one block of rows for each motion.
  ''' </summary>
  Private Sub DrawOutput(ByVal g As Graphics)

    Try
      Dim drawFont As Font = New Font("Arial", 12)
      Dim drawFont2 As Font = New Font("New Times Roman", 13, FontStyle.Bold)
      Dim drawFont3 As Font = New Font("Arial", 18)
      Dim drawFont4 As Font = New Font("Arial", 9)

      Dim pen As New Pen(Color.Blue, 3)
      Dim pen2 As New Pen(Color.Black, 2)
      Dim pen3 As New Pen(Color.Red, 2)

      g.DrawString(Common.Table1.Title, drawFont3, Brushes.Black, 50, 20)
      g.DrawImage(Common.zgbitmap, 50, 80, 500, 275)

      g.DrawString("Profile", drawFont4, Brushes.Black, Common.Table1.TableLoc.X, Common.Table1.TableLoc.Y - 20)
      g.DrawString("Segments", drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 55, Common.Table1.TableLoc.Y - 20)
      g.DrawString("Load", drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 125, Common.Table1.TableLoc.Y - 20)
      g.DrawString("Fx", drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 175, Common.Table1.TableLoc.Y - 20)
      g.DrawString("Fy", drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 225, Common.Table1.TableLoc.Y - 20)
      g.DrawString("Fz", drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 275, Common.Table1.TableLoc.Y - 20)
      g.DrawString("CA X", drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 325, Common.Table1.TableLoc.Y - 20)
      g.DrawString("CA Y", drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 375, Common.Table1.TableLoc.Y - 20)
      g.DrawString("CA Z", drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 425, Common.Table1.TableLoc.Y - 20)
      g.DrawString("Description", drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 475, Common.Table1.TableLoc.Y - 20)

      Dim j As Integer

      Dim segmentstring As String

      Dim i As Integer
      ' For each motion j, from 0 through NumberMotions inclusive, this collects the point numbers
      ' of the Needed profile whose WhatSeries equals j. For example, WhatSeries(1..4) = 0,0,1,1
      ' gives "1 2 " for motion 0 and "3 4 " for motion 1.
      For j = 0 To Common.NumberMotions
        segmentstring = ""

        For i = 1 To Common.PD(Common.Needed).Numpoints
          If Common.PD(Common.Needed).WhatSeries(i) = j Then
            segmentstring = segmentstring & i & " "
          End If
        Next

        ' Load i of motion j is drawn at y = TableLoc.Y + 10 + 20*j + 20*i. The motion number and
        ' segment list use only 20*j, so they are redrawn at the same spot for every load. For
        ' example, with Y 400, j=1 and i=2, the load row sits at 470 while the motion label is at
        ' 430.
        For i = 0 To Common.MD(j).NumberLoads
          ' j+1 shows motions numbered from 1 on the page.
          g.DrawString(j + 1, drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 5, Common.Table1.TableLoc.Y + 10 + 20 * j)
          g.DrawString(segmentstring, drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 55, Common.Table1.TableLoc.Y + 10 + 20 * j)

          ' ActLoad is shown with two decimals, while the force and COG values use one; the COG
          ' values fill the columns headed CA X, CA Y and CA Z.
          g.DrawString(VB6.Format(Common.MD(j).LFD(i).ActLoad, "0.00"), drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 125, Common.Table1.TableLoc.Y + 10 + 20 * j + 20 * i)
          g.DrawString(VB6.Format(Common.MD(j).LFD(i).Force(0), "0.0"), drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 175, Common.Table1.TableLoc.Y + 10 + 20 * j + 20 * i)
          g.DrawString(VB6.Format(Common.MD(j).LFD(i).Force(1), "0.0"), drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 225, Common.Table1.TableLoc.Y + 10 + 20 * j + 20 * i)
          g.DrawString(VB6.Format(Common.MD(j).LFD(i).Force(2), "0.0"), drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 275, Common.Table1.TableLoc.Y + 10 + 20 * j + 20 * i)
          g.DrawString(VB6.Format(Common.MD(j).LFD(i).COG(0), "0.0"), drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 325, Common.Table1.TableLoc.Y + 10 + 20 * j + 20 * i)
          g.DrawString(VB6.Format(Common.MD(j).LFD(i).COG(1), "0.0"), drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 375, Common.Table1.TableLoc.Y + 10 + 20 * j + 20 * i)
          g.DrawString(VB6.Format(Common.MD(j).LFD(i).COG(2), "0.0"), drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 425, Common.Table1.TableLoc.Y + 10 + 20 * j + 20 * i)
          g.DrawString(Common.MD(j).LFD(i).Description, drawFont4, Brushes.Black, Common.Table1.TableLoc.X + 475, Common.Table1.TableLoc.Y + 10 + 20 * j + 20 * i)
        Next

      Next

      ' Fonts and pens are released here on success; an exception jumps past these lines to the
      ' handler.
      drawFont.Dispose()
      drawFont2.Dispose()
      drawFont3.Dispose()
      drawFont4.Dispose()
      pen.Dispose()
      pen2.Dispose()
      pen3.Dispose()

    Catch ex As System.Exception
      Call Common.report_error("PrintPage3.DrawOutput", "Exception", "Exception: " + ex.ToString())
    End Try

  End Sub

  ''' <summary>
  ''' HasMorePages is never set, so each print job produces exactly one page.
  ''' </summary>
  Private Sub pd_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
    Try
      DrawOutput(e.Graphics)
    Catch ex As System.Exception
      Call Common.report_error("PrintPage3.pd_PrintPage", "Exception", "Exception: " + ex.ToString())
    End Try
  End Sub

  ''' <summary>
  ''' DrawOutput runs again on every repaint, so the form always reflects the current shared data.
  ''' </summary>
  Private Sub PrintPage3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
    Try
      DrawOutput(e.Graphics)
    Catch ex As System.Exception
      Call Common.report_error("PrintPage3.PrintPage3_Paint", "Exception", "Exception: " + ex.ToString())
    End Try
  End Sub


End Class
