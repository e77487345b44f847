' Builds the same cumulative velocity-versus-time graph as PrintPage3, but into Common.GData2 and
' Common.table2, and draws a per-segment motion table with acceleration, end velocity, time,
' distance and running distance. On load, FillGraph sets the shared graph and table settings,
' Common.GraphThis renders GData2, and the page prints when Common.PrintMode is set. The Paint
' handler and the print handler both call DrawOutput. The table rows come from the profile picked
' by PneumStruct.SelectedSA.ActinList, not PD(0), and the Units setting decides whether values are
' shown as stored or passed through Common.InchtoMM.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Public Class PrintPage4


  ''' <summary>
  ''' Each x value adds one segment time to the last, starting at 0, so x is elapsed time. Index i+1
  ''' reaches Numpoints+1, so Numpoints must be at most 9 for these 11-slot arrays.
  ''' </summary>
  Private Sub FillGraph()
    Try

      Dim i As Integer
      Dim j As Integer
      Dim k As Integer

      Dim xa(10) As Single
      Dim ya(10) As Single


      j = 3
      k = 7
      xa(0) = 0
      ya(0) = 0
      For i = 0 To Common.PD(0).Numpoints
        xa(i + 1) = xa(i) + Common.PD(0).Timedata(i)
        ya(i + 1) = Common.PD(0).Velocitydata(i)

      Next

      Common.GData2.size = Common.PD(0).Numpoints + 1
      Common.GData2.Initialize()
      Common.GData2.graphtype = 1
      Common.GData2.wsizex = 300
      Common.GData2.wsizey = 150
      Common.GData2.wherex = 190
      Common.GData2.wherey = 100

      Common.GData2.datax = xa
      Common.GData2.datay = ya
      Common.GData2.Namex = "Time"
      Common.GData2.Name2x = "  (s)"
      Common.GData2.Namey = "Velocity"
      ' The y unit label becomes "  (cm/s)" only for the exact value "Metric" and stays "  (in/s)"
      ' otherwise.
      Common.GData2.Name2y = "  (in/s)"
      If Common.UserSettings.Units = "Metric" Then
        Common.GData2.Name2y = "  (cm/s)"
      End If

      Common.GData2.unitEnglish = True
      If Common.UserSettings.Units = "Metric" Then
        Common.GData2.unitEnglish = False
      End If

      ' DrawOutput reads both TitleLocation and TableLoc from table2, so changing these values
      ' moves the printed text.
      Common.table2.Title = "Motion data Based upon Segment in Motion profile"
      Common.table2.TitleLocation.X = 50
      Common.table2.TitleLocation.Y = 20

      Common.table2.TableLoc.X = 75
      Common.table2.TableLoc.Y = 400
      Common.table2.TotalColumns = j
      Common.table2.TotalRows = k

    Catch ex As System.Exception
      Call Common.report_error("PrintPage4.FillGraph", "Exception", "Exception: " + ex.ToString())
    End Try


  End Sub

  Private Sub PrintPage4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      Dim pd As Printing.PrintDocument = New System.Drawing.Printing.PrintDocument()
      AddHandler pd.PrintPage, AddressOf pd_PrintPage

      FillGraph()

      ' GraphThis runs only after FillGraph has filled GData2, and DrawOutput checks
      ' GData2.graphtype later.
      Common.GraphThis(Common.GData2)

      If Common.PrintMode Then
        pd.Print()
      End If

    Catch ex As System.Exception
      Call Common.report_error("PrintPage4.PrintPage4_Load", "Exception", "Exception: " + ex.ToString())
    End Try

  End Sub
  Private Sub DrawOutput(ByVal g As Graphics)

    Try
      Dim drawFont As Font = New Font("Arial", 12)
      Dim drawFont2 As Font = New Font("New Times Roman", 13, FontStyle.Bold)
      Dim drawFont4 As Font = New Font("Arial", 9)

      Dim pen As New Pen(Color.Blue, 3)
      Dim pen2 As New Pen(Color.Black, 1)
      Dim pen3 As New Pen(Color.Red, 2)


      ' The table and image are drawn only while graphtype is 1, the value FillGraph sets; any
      ' other value leaves the page blank.
      If Common.GData2.graphtype = 1 Then
        g.DrawImage(Common.zgbitmap, 50, 80, 500, 275)

        g.DrawString(Common.table2.Title, drawFont2, Brushes.Black, Common.table2.TitleLocation.X, Common.table2.TitleLocation.Y)
        ' Headers sit at TableLoc.Y itself and row i sits at Y + 10 + 20*i starting from i = 1, so
        ' with Y 400 the first row is at 430.
        g.DrawString("Segment", drawFont4, Brushes.Black, Common.table2.TableLoc.X, Common.table2.TableLoc.Y)
        g.DrawString("Acceleration", drawFont4, Brushes.Black, Common.table2.TableLoc.X + 55, Common.table2.TableLoc.Y)
        g.DrawString("End Velocity", drawFont4, Brushes.Black, Common.table2.TableLoc.X + 125, Common.table2.TableLoc.Y)
        g.DrawString("Time  (s)", drawFont4, Brushes.Black, Common.table2.TableLoc.X + 195, Common.table2.TableLoc.Y)
        g.DrawString("Distance", drawFont4, Brushes.Black, Common.table2.TableLoc.X + 265, Common.table2.TableLoc.Y)
        g.DrawString("Abs Distance", drawFont4, Brushes.Black, Common.table2.TableLoc.X + 335, Common.table2.TableLoc.Y)


        ' prevvelocity and dist start at 0, so the first segment is treated as starting from rest.
        Dim prevvelocity As Single
        Dim i As Integer
        Dim dist As Single

        ' Segments are numbered from 1 through Numpoints inclusive.
        For i = 1 To Common.PD(PneumStruct.SelectedSA.ActinList).Numpoints
          ' Only the exact value "English" shows values as stored; every other Units value takes
          ' the converted branch.
          If Common.UserSettings.Units = "English" Then
            ' Segment distance uses the trapezoid rule, 0.5 * time * (start velocity + end
            ' velocity). For example, going from 0 to 4 in 0.5 s gives 1.0, with acceleration (4 -
            ' 0) / 0.5 = 8.
            dist = dist + 0.5 * Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(i) * (prevvelocity + Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(i))
            g.DrawString(i, drawFont4, Brushes.Black, Common.table2.TableLoc.X + 5, Common.table2.TableLoc.Y + 10 + 20 * i)
            g.DrawString(VB6.Format((Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(i) - prevvelocity) / Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(i), "0.00"), drawFont4, Brushes.Black, Common.table2.TableLoc.X + 55, Common.table2.TableLoc.Y + 10 + 20 * i)
            g.DrawString(VB6.Format(Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(i), "0.00"), drawFont4, Brushes.Black, Common.table2.TableLoc.X + 125, Common.table2.TableLoc.Y + 10 + 20 * i)
            ' The "0.0#" format shows one or two decimals, so 0.5 prints as 0.5 and 0.25 as 0.25.
            g.DrawString(VB6.Format(Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(i), "0.0#"), drawFont4, Brushes.Black, Common.table2.TableLoc.X + 195, Common.table2.TableLoc.Y + 10 + 20 * i)
            g.DrawString(VB6.Format(0.5 * Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(i) * (prevvelocity + Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(i)), "0.0#"), drawFont4, Brushes.Black, Common.table2.TableLoc.X + 265, Common.table2.TableLoc.Y + 10 + 20 * i)
            ' Abs Distance is the running total dist of the segment distances. For example,
            ' 2.5 and then 1.5 show 2.5 and 4.0.
            g.DrawString(VB6.Format(dist, "0.00"), drawFont4, Brushes.Black, Common.table2.TableLoc.X + 335, Common.table2.TableLoc.Y + 10 + 20 * i)

          Else
            ' dist builds up in the stored units, and the conversion is applied only when values
            ' are displayed, so the running total is never converted twice.
            dist = dist + 0.5 * Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(i) * (prevvelocity + Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(i))
            g.DrawString(i, drawFont4, Brushes.Black, Common.table2.TableLoc.X + 5, Common.table2.TableLoc.Y + 10 + 20 * i)
            ' Acceleration and velocity are computed from the stored values first, and the result
            ' is then passed through InchtoMM.
            g.DrawString(VB6.Format(Common.InchtoMM((Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(i) - prevvelocity) / Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(i)), "0.00"), drawFont4, Brushes.Black, Common.table2.TableLoc.X + 55, Common.table2.TableLoc.Y + 10 + 20 * i)
            g.DrawString(VB6.Format(Common.InchtoMM(Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(i)), "0.00"), drawFont4, Brushes.Black, Common.table2.TableLoc.X + 125, Common.table2.TableLoc.Y + 10 + 20 * i)
            g.DrawString(VB6.Format(Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(i), "0.0#"), drawFont4, Brushes.Black, Common.table2.TableLoc.X + 195, Common.table2.TableLoc.Y + 10 + 20 * i)
            g.DrawString(VB6.Format(Common.InchtoMM(dist), "0.00"), drawFont4, Brushes.Black, Common.table2.TableLoc.X + 265, Common.table2.TableLoc.Y + 10 + 20 * i)
            g.DrawString(VB6.Format(Common.InchtoMM(dist), "0.00"), drawFont4, Brushes.Black, Common.table2.TableLoc.X + 335, Common.table2.TableLoc.Y + 10 + 20 * i)


          End If
          ' This is updated after the row is drawn, so the next segment starts from this
          ' segment's end velocity.
          prevvelocity = Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(i)
        Next


      End If

      ' These releases run only when drawing finishes without an exception.
      drawFont.Dispose()
      drawFont2.Dispose()
      drawFont4.Dispose()
      pen.Dispose()
      pen2.Dispose()
      pen3.Dispose()

    Catch ex As System.Exception
      Call Common.report_error("PrintPage4.DrawOutput", "Exception", "Exception: " + ex.ToString())
    End Try

  End Sub

  ''' <summary>
  ''' This handler is attached in the Load handler, and because HasMorePages stays unset, a single
  ''' page is printed.
  ''' </summary>
  Private Sub pd_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
    Try
      DrawOutput(e.Graphics)
    Catch ex As System.Exception
      Call Common.report_error("PrintPage4.pd_PrintPage", "Exception", "Exception: " + ex.ToString())
    End Try

  End Sub

  ''' <summary>
  ''' Repainting redraws the table from the current PneumStruct.SelectedSA.ActinList selection each
  ''' time.
  ''' </summary>
  Private Sub PrintPage4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
    Try
      DrawOutput(e.Graphics)
    Catch ex As System.Exception
      Call Common.report_error("PrintPage4.PrintPage4_Paint", "Exception", "Exception: " + ex.ToString())
    End Try

  End Sub
End Class
