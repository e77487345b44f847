' Shows one motion profile as a velocity-over-time chart and lists every motion's loads in a grid,
' for printing. On load it builds the chart points from PD(Needed), switches labels to French when
' the user setting asks for it, and fills the grid from MD. When PrintingIt is set it also stamps
' a page number and timestamp header. The public button methods close this form to go back to
' PrintMotion, or open the print options dialog.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class PrintLoads
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Column titles in slots 0 to 3; the French branch of the load handler overwrites all four.
	''' </summary>
	Dim Headers(5) As String
	
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = PnMDIForm

        PnMDIForm.Show()
	End Sub
	
	Private Sub PrintLoads_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try

            Dim i As Short
            Dim TempAccTime As Single
            ' One row per profile point 0 to Numpoints; column 1 stays zero, column 2 holds
            ' elapsed time and column 3 holds velocity.
            Dim ProfArray(PD(Needed).Numpoints, 3) As Single

            Loading = True
            CenterForm(Me)

            PR.CurrentScreen = 110

            ' Time is cumulative. For segment durations 0.5 and 1.0, row 0 gets 0.5 and row 1 gets
            ' 1.5, so each point sits at the end of its segment.
            TempAccTime = 0
            For i = 0 To PD(Needed).Numpoints
                ProfArray(i, 1) = 0
                ProfArray(i, 2) = System.Math.Round(PD(Needed).Timedata(i) + TempAccTime, 4)
                ProfArray(i, 3) = System.Math.Round(PD(Needed).Velocitydata(i), 4)
                TempAccTime = TempAccTime + System.Math.Round(PD(Needed).Timedata(i), 4)
            Next i

            Profile.Plot.UniformAxis = False
            Profile.ChartData = VB6.CopyArray(ProfArray)
            With Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdX)
                .ValueScale.Auto = True
            End With

            Headers(0) = "Profile #"
            Headers(1) = "Segments"
            Headers(2) = "Load"
            Headers(3) = "Description"

            ' PData is created only for the LangRetrieve lookups and is released once the labels
            ' are set.
            If UserSettings.Language = "French" Then
                PData = New PneumaticData
                With Profile.Plot
                    .Axis(MSChart20Lib.VtChAxisId.VtChAxisIdX).AxisTitle.Text = PData.LangRetrieve(332) & " (s)"
                    .Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).AxisTitle.Text = PData.LangRetrieve(386) & " " & User.Velocity
                End With
                Motionlbl.Text = PData.LangRetrieve(181)
                Me.Text = PData.LangRetrieve(195)

                Headers(0) = PData.LangRetrieve(259)
                Headers(1) = PData.LangRetrieve(297)
                Headers(2) = PData.LangRetrieve(176)
                Headers(3) = PData.LangRetrieve(322)

                PData = Nothing
            End If

            FillTableLoads()

            FillDataGrid()

            ' The header is filled only while printing and shows the page count followed by the
            ' current date and time.
            If PrintingIt Then Header.Text = "p. " & HowManyPages & "  " & VB6.Format(Now, "General Date")

            PnMDIForm.UpdateMenus()
            Loading = False

        Catch ex As Exception
            report_error("PrintLoads.PrintLoads_Load", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub
    Private Sub FillDataGrid()
        Try
            Dim i, series As Short
            Dim tempstring As String
            ' The loop bound is inclusive, so motions 0 to NumberMotions are covered, though each
            ' is shown numbered from 1.
            For series = 0 To NumberMotions
                ' Collects the profile points, starting at 1, that belong to this motion. For
                ' example, points 1, 2 and 5 in series 0 give "1 2 5 ".
                tempstring = ""
                For i = 1 To PD(Needed).Numpoints
                    If PD(Needed).WhatSeries(i) = series Then
                        tempstring = tempstring & i & " "
                    End If
                Next i
                ' Adds one grid row per load 0 to NumberLoads, in column order: motion, segments,
                ' load, three force values, three COG values, description.
                For i = 0 To MD(series).NumberLoads
                    Dim row() As String = {VB6.Format(series + 1, "0"), tempstring, VB6.Format(MD(series).LFD(i).ActLoad, "0.00"), _
                    VB6.Format(MD(series).LFD(i).Force(0), "0.0"), VB6.Format(MD(series).LFD(i).Force(1), "0.0"), _
                    VB6.Format(MD(series).LFD(i).Force(2), "0.0"), _
                    VB6.Format(MD(series).LFD(i).COG(0), "0.0"), VB6.Format(MD(series).LFD(i).COG(1), "0.0"), _
                    VB6.Format(MD(series).LFD(i).COG(2), "0.0"), _
                    MD(series).LFD(i).Description}
                    DataGridView1.Rows.Add(row)
                Next i
            Next series
        Catch ex As Exception
            report_error("PrintLoads.FillDataGrid", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
    Private Sub FillTableLoads()
    End Sub
    Public Sub btnPrevious_Click()
        Try
            ' The form closes first, then the previous print page is shown.
            Close()
            PrintMotion.Show()
        Catch ex As Exception
            report_error("PrintLoads.btnPrevious_Click", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub
    Public Sub RemoteUnload()
        Try
            Close()
        Catch ex As Exception
            report_error("PrintLoads.RemoteUnload", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub
    Public Sub btnPrint_Click()
        Try
            ' ShowDialog blocks until the options dialog closes, and then this form is shown
            ' again.
            PnPrintOptions.ShowDialog()
            Me.Show()
        Catch ex As Exception
            report_error("PrintLoads.btnPrint_Click", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try

        Catch ex As Exception
            report_error("PrintLoads.DataGridView1_CellContentClick", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub
End Class
