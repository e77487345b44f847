' Shows a motion profile as a chart and as a table of segments, for viewing and printing inside
' the MDI parent. On load it reads segment times and velocities from Common.PD and plots
' cumulative time against velocity. It then fills DataGridView1 with acceleration, distance and
' running totals worked out from the same arrays, in English or metric units. When the user's
' language is French, the labels come from PneumaticData.LangRetrieve. The public Next, Previous
' and Print routines close this form and open the neighbouring print screens, or open the print
' options dialog.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Friend Class PrintMotion
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Column captions for the motion table. Only indexes 0 to 6 are filled, and the French branch
    ''' of the load handler overwrites them.
    ''' </summary>
    Dim Headers(9) As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'This form is an MDI child.
        Me.MdiParent = My.Forms.PnMDIForm
        ' Shows the parent so that this child has a visible container.
        My.Forms.PnMDIForm.Show()
    End Sub

    Private Sub PrintMotion_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try

            Dim TotalTime As Single

            ' One row for each profile point, from 0 to Numpoints. Columns 2 and 3 carry time and
            ' velocity, and column 0 stays at zero.
            Dim ChartData(Common.PD(Common.Needed).Numpoints, 3) As Single


            Common.Loading = True
            Common.CenterForm(Me)
            PneumStruct.PR.CurrentScreen = 100
            TotalTime = 0
            ' Timedata holds each segment's duration, so column 2 is the running end time.
            ' Durations 0, 0.5 and 0.3 give X values 0, 0.5 and 0.8. Values are rounded to four
            ' places before they are plotted and before they are added to the total.
            For Z As Short = 0 To Common.PD(Common.Needed).Numpoints
                ChartData(Z, 1) = 0
                ChartData(Z, 2) = Math.Round(Common.PD(Common.Needed).Timedata(Z) + TotalTime, 4)
                ChartData(Z, 3) = Math.Round(Common.PD(Common.Needed).Velocitydata(Z), 4)
                TotalTime = TotalTime + Math.Round(Common.PD(Common.Needed).Timedata(Z), 4)
            Next Z
            Profile.Plot.UniformAxis = False
            Profile.ChartData = VB6.CopyArray(ChartData)

            Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdX).ValueScale.Auto = True

            Headers(0) = "Segment Number"
            Headers(1) = "Acceleration"
            Headers(2) = "Ending Velocity"
            Headers(3) = "Time"
            Headers(4) = "Distance Moved"
            Headers(5) = "Absolute Distance"
            Headers(6) = "Absolute Time"

            ' Only French is translated here. Otherwise the English headers above and the
            ' designer's axis titles stay. The PData instance is created just for these lookups
            ' and is released afterwards.
            If Common.UserSettings.Language = "French" Then
                PneumBandandLS.PData = New PneumaticData
                Motionlbl.Text = PneumBandandLS.PData.LangRetrieve(196) '"Profil de Mouvement du Vérin"
                Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdX).AxisTitle._Text = PneumBandandLS.PData.LangRetrieve(332) & " (s)"
                Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).AxisTitle._Text = PneumBandandLS.PData.LangRetrieve(386) & " " & Common.User.Velocity

                Me.Text = PneumBandandLS.PData.LangRetrieve(195) '"Données de Mouvement"
                Headers(0) = PneumBandandLS.PData.LangRetrieve(296)  '"Numéro de Segment"
                Headers(1) = PneumBandandLS.PData.LangRetrieve(29)   '"Accélération"
                Headers(2) = PneumBandandLS.PData.LangRetrieve(125)  '"Vitesse Finale"
                Headers(3) = PneumBandandLS.PData.LangRetrieve(332)  '"Temps"
                Headers(4) = PneumBandandLS.PData.LangRetrieve(109)  '"Distance Déplacé"
                Headers(5) = PneumBandandLS.PData.LangRetrieve(22)   '"Position Totale"
                Headers(6) = PneumBandandLS.PData.LangRetrieve(23)   '"Temps Total"

                PneumBandandLS.PData = Nothing
            End If
            FillTableMotion()
            FillDataGrid()

            ' When printing, the header shows the page count from HowManyPages and the current
            ' date and time.
            If PrintingIt = True Then
                Header.Text = "p. " & HowManyPages & "  " & VB6.Format(Now, "General Date")
            End If

            Dim Texte As String = ""
            Texte = Texte & "Caution: Because the specific deceleration conditions for your application are unknown, this software does" & vbNewLine
            Texte = Texte & "NOT calculate the additional inertia moments that are generated during deceleration.  Consideration of the" & vbNewLine
            Texte = Texte & "magnitude of deceleration moments should be part of the final selection of an actuator for your application." & vbNewLine
            Texte = Texte & "To learn more about inertia loads read our article on this topic:"

            Disclaimer.Text = Texte

            PnMDIForm.UpdateMenus()

            ' An exception skips this line and leaves Common.Loading set to True.
            Common.Loading = False
        Catch ex As Exception
            report_error("PrintMotion.PrintMotion_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Builds one table row for each segment, starting at index 1, so point 0 is charted but not
    ''' listed. PreviousVel starts at zero, so the first segment accelerates from rest. Acceleration
    ''' is the change in velocity over the segment time, and distance is the trapezoid area. For
    ''' t=0.5 and v=10 the row shows 20 and 2.5. A following segment with t=0.3 at v=10 gives 0 and
    ''' a total of 5.5, with absolute time 0.8.
    ''' </summary>
    Private Sub FillDataGrid()
        Try
            Dim Sum As Single
            Dim TotalTime As Single
            Dim PreviousVel As Single
            Dim row As String()
            For q As Short = 1 To Common.PD(PneumStruct.SelectedSA.ActinList).Numpoints
                ' Distance is added up from the raw arrays in both branches. The metric branch
                ' converts acceleration, velocity and total distance through InchtoMM only when
                ' formatting, and times stay unchanged.
                If Common.UserSettings.Units = "English" Then
                    Sum = Sum + 0.5 * Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(q) * (PreviousVel + Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(q))
                    ' A zero segment time makes the floating-point division give Infinity or NaN
                    ' instead of throwing.
                    row = New String() {VB6.Format(q, "0"), VB6.Format((Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(q) - PreviousVel) / Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(q), "0.00"), VB6.Format(Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(q), "0.00"), VB6.Format(Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(q), "0.0#"), VB6.Format(Sum, "0.0#"), VB6.Format(Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(q) + TotalTime, "0.00")}
                    Me.DataGridView1.Rows.Add(row)
                Else    'metric
                    Sum = Sum + 0.5 * Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(q) * (PreviousVel + Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(q))
                    row = New String() {VB6.Format(q, "0"), VB6.Format(Common.InchtoMM((Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(q) - PreviousVel) / Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(q)), "0.00"), VB6.Format(Common.InchtoMM(Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(q)), "0.00"), VB6.Format(Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(q), "0.0#"), VB6.Format(Common.InchtoMM(Sum), "0.00"), VB6.Format(Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(q) + TotalTime, "0.00")}
                    Me.DataGridView1.Rows.Add(row)
                End If

                ' Carried forward after the row is added, so the next segment's acceleration and
                ' trapezoid use this end velocity.
                PreviousVel = Common.PD(PneumStruct.SelectedSA.ActinList).Velocitydata(q)
                TotalTime = Common.PD(PneumStruct.SelectedSA.ActinList).Timedata(q) + TotalTime

            Next
        Catch ex As Exception
            report_error("PrintMotion.FillDataGrid", "Exception", "Exception: " + ex.ToString)
        End Try

    End Sub
    Private Sub FillTableMotion()

    End Sub
    Public Sub btnNext_Click()

        Try
            ' The form is closed before the next print screen, PrintLoads, is shown.
            Me.Close()
            PrintLoads.Show()
        Catch ex As Exception
            report_error("PrintMotion.btnNext_Click", "Exception", "Exception: " + ex.ToString)
        End Try

    End Sub

    Public Sub btnPrevious_Click()
        Try
            ' Steps back to AllData in the same close-then-show order.
            Me.Close()
            AllData.Show()
        Catch ex As Exception
            report_error("PrintMotion.btnPrevious_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Lets other forms close this one through a public call.
    ''' </summary>
    Public Sub RemoteUnload()
        Try
            Me.Close()
        Catch ex As Exception
            report_error("PrintMotion.RemoteUnload", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub


    ' cmd for the toolbar
    Public Sub btnPrint_Click()
        Try
            ' The options dialog is modal, so this form is shown again only after the dialog is
            ' dismissed.
            PnPrintOptions.ShowDialog()
            Me.Show()
        Catch ex As Exception
            report_error("PrintMotion.btnPrint_Click", "Exception", "Exception: " + ex.ToString)
        End Try

    End Sub

End Class
