' Shows and edits an ordered list of motion entries, MD(0) to MD(NumberMotions), as a
' velocity-against-time profile, a table in PrData and two charts. LoadProfile is the hub: it
' rebuilds the point arrays of PD(0) from MD, fills one table row per point, flags stroke, speed
' and sign-change errors, feeds the Profile chart and ends by calling DrawGraph for the ZedGraph
' plot. Selection lives in MD(i).SelSegs and the NoSelSegs count, which the table handlers, the
' chart handlers, RefreshLines and DrawGraph all share. Each edit command changes MD first and
' then calls LoadProfile, so PD(0) matches MD only after that rebuild. btnNext_Click will not move
' on while the error flags from the last rebuild are set.
Option Explicit On
#Region "Imports"
Imports ZedGraph
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
#End Region
#Region "AllAdvPrf"
''' <summary>
''' The form works on shared state such as MD, PD, PR, NumberMotions, NoSelSegs and UserSettings;
''' its own fields below hold selection bookkeeping, a copy-and-paste snapshot and plot helpers.
''' </summary>
Friend Class AllAdvPrf
    Inherits System.Windows.Forms.Form
    'Random Collection of Variables
#Region "Variables"
    Dim isloading As Boolean
    ''' <summary>
    ''' Set by LoadProfile when the running distance, rounded to three decimals, goes below 0 or
    ''' past PR.Stroke at any point; btnNext_Click refuses to continue while it is set.
    ''' </summary>
    Public FlaggingError As Boolean
    ''' <summary>
    ''' Set by LoadProfile when a point's speed is over the limit (100, or InchtoMM(100) in Metric)
    ''' or when velocity flips sign between consecutive points; it also blocks btnNext_Click.
    ''' </summary>
    Public SpFlaggingError As Boolean
    ''' <summary>
    ''' True only while Profile_SeriesSelected is clearing a selection made from the chart.
    ''' </summary>
    Dim FromGraph As Boolean
    Dim ChosenItem As System.Windows.Forms.ListViewItem
    ''' <summary>
    ''' Arms PrData_Click: the ItemSelectionChanged handler sets it together with indexx, and the
    ''' click handler does nothing while it is False. Most edit commands reset it so a stale row
    ''' index is not applied later.
    ''' </summary>
    Dim GotOne As Boolean
    ''' <summary>
    ''' BMD, SS and BS hold what btnCopySegs and btnCutSegs take: a snapshot of MD, one selected
    ''' flag per snapshot entry, and the snapshot's last index. btnPasteSegs reads all three.
    ''' </summary>
    Dim BMD() As MotionData 'For saving SS and BS
    Dim SS() As Boolean 'For saving SS and BS
    Dim BS As Short 'For saving SS and BS
    ''' <summary>
    ''' True after btnCutSegs and False after btnCopySegs; neither of them changes MD.
    ''' </summary>
    Dim CutMode As Boolean
    ''' <summary>
    ''' Table row index of the last selection. Row r shows PD(0) point r + 1, so PrData_Click adds
    ''' one to reach the point.
    ''' </summary>
    Dim indexx As Integer
    ''' <summary>
    ''' When True, the ItemSelectionChanged handler leaves indexx and GotOne untouched.
    ''' </summary>
    Dim DoNotChange As Boolean = False
    Dim test1 As Boolean
    ''' <summary>
    ''' Reset on every load to a single (0, 0) point.
    ''' </summary>
    Dim actuatorpointlist As PointPairList
    Dim howmanyseries As Integer
    ''' <summary>
    ''' Holds the LineItem of each curve DrawGraph adds, at the index of that curve's first point;
    ''' it is rebuilt on every draw.
    ''' </summary>
    Dim list2 As New System.Collections.ArrayList
#End Region
#Region "Load/Close"
    ''' <summary>
    ''' Closes this form and returns to the load orientation form when FromWhat is 0; with FromWhat
    ''' 1 it only closes.
    ''' </summary>
    Public Sub btnPrevious_Click()
        Try

            'This calls the close method of the current form
            Me.Close()
            If FromWhat = 0 Then
                PneumLoadOrient.Show()
            ElseIf FromWhat = 1 Then
            End If

        Catch ex As Exception
            report_error("AllAdvPrf.btnPrevious_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Moves to the results form only after three checks pass in order: at least one entry exists,
    ''' the last LoadProfile raised no error flag, and PR.Cycles is above zero. Each failed check
    ''' shows its own message and keeps the form open.
    ''' </summary>
    Public Sub btnNext_Click()
        Try
            Dim Mconverter As Single

            If UserSettings.Units = "English" Then
                Mconverter = 1
            Else
                Mconverter = 25.4
            End If

            ' NumberMotions is the last index of MD, so -1 means the list is empty.
            If NumberMotions < 0 Then
                Dim msg As Short
                msg = MsgBox(FailedMessages(37))
            Else
                If FlaggingError Or SpFlaggingError Then
                    Dim msg As Short
                    msg = MsgBox(FailedMessages(38))
                Else
                    ' A zero or negative cycle count is rejected here. Text in either cycle box
                    ' that does not parse as a number leaves PR.Cycles at 0 and is caught by this
                    ' check.
                    If PR.Cycles <= 0 Then
                        Dim msg As Short
                        msg = MsgBox(FailedMessages(65), MsgBoxStyle.OKOnly)
                    Else
                        'This calls the close method of the current form
                        Me.Close()
                        If FromWhat = 0 Then
                            PneumResults.Show()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            report_error("AllAdvPrf.btnNext_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a dwell entry through the AllDwell dialog, then rebuilds the profile before asking for
    ''' loads, so the new entry already has its points when the load step runs.
    ''' </summary>
    Private Sub AddDwell_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AddDwell.Click
        Try

            EditMode = False
            AllDwell.ShowDialog()
            LoadProfile()
            ' With UseExisting set and at least two entries, the new last entry takes the loads of
            ' the entry before it without a dialog; otherwise the load dialog opens. A cancelled
            ' dialog skips both.
            If UseExisting And NumberMotions > 0 And Not Cancelling Then
                UsePreviousLoads()
            ElseIf Not Cancelling Then
                EditPreviousLoads()
            End If
            ' Cleared here so the next dialog starts out not cancelled.
            Cancelling = False
            RefreshLines()
        Catch ex As Exception
            report_error("AllAdvPrf.AddDwell_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Only opens the velocity dialog for a new entry. The rebuild and load steps that
    ''' AddDwell_Click runs inline are in AddVel2.
    ''' </summary>
    Private Sub AddVel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AddVel.Click
        Try
            advancetoAllLoading = False
            EditMode = False
            AllBasPrf.ShowDialog()
        Catch ex As Exception
            report_error("AllAdvPrf.AddVel_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same sequence as the tail of AddDwell_Click: rebuild from MD, take or edit loads
    ''' for the last entry unless cancelled, clear Cancelling, then bring the table selection and
    ''' plot back in line.
    ''' </summary>
    Public Sub AddVel2()
        Try
            LoadProfile()
            If UseExisting And NumberMotions > 0 And Not Cancelling Then
                UsePreviousLoads()
            ElseIf Not Cancelling Then
                EditPreviousLoads()
            End If
            Cancelling = False
            RefreshLines()
        Catch ex As Exception
            report_error("AllAdvPrf.AddVel2", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the load dialog in edit mode only when some entry is selected; EditMode goes back to
    ''' False afterwards in both cases.
    ''' </summary>
    Private Sub EditLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EditLoad.Click
        Try
            Dim cancel As Boolean = False
            Dim msg As Short
            EditMode = True
            ' A loop that never exits early leaves Needed one past NumberMotions. With
            ' NumberMotions 2 and no selection it ends at 3, which triggers message 43 below.
            For Needed = 0 To NumberMotions
                If MD(Needed).SelSegs = True Then
                    Exit For
                End If
            Next Needed
            If Needed = NumberMotions + 1 Then
                msg = MsgBox(FailedMessages(43))
                cancel = True
            End If
            If Not cancel Then
                AllLoading.ShowDialog()
            End If
            EditMode = False

            RefreshLines()

        Catch ex As Exception
            report_error("AllAdvPrf.EditLoad_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Edits only the first selected entry. A profile entry reopens the velocity dialog, any other
    ''' entry reopens the dwell dialog only when its DwellTime is positive, and an entry matching
    ''' neither gets no dialog. The profile is rebuilt in every case.
    ''' </summary>
    Private Sub EditMotion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EditMotion.Click
        Try
            Dim On1 As Short
            EditMode = True
            For On1 = 0 To NumberMotions
                If MD(On1).SelSegs = True Then
                    If MD(On1).IsProfile Then
                        AllBasPrf.ShowDialog()
                    Else
                        If MD(On1).DwellTime > 0 Then
                            AllDwell.ShowDialog()
                        End If
                    End If
                    Exit For
                End If
            Next
            EditMode = False
            LoadProfile()

        Catch ex As Exception
            report_error("AllAdvPrf.EditMotion_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' When the user units are not English, converts every PD(0) velocity and distance from index 0
    ''' to Numpoints with MMtoInch as the form closes; time values are left unchanged. RemoteUnload
    ''' and both navigation buttons close through Me.Close, so they all pass through here.
    ''' </summary>
    Private Sub AllAdvPrf_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dim ct As Short

            If UserSettings.Units <> "English" Then
                For ct = 0 To PD(0).Numpoints
                    PD(0).Velocitydata(ct) = MMtoInch(PD(0).Velocitydata(ct))
                    PD(0).DistanceData(ct) = MMtoInch(PD(0).DistanceData(ct))
                Next ct
            End If

        Catch ex As Exception
            report_error("AllAdvPrf.AllAdvPrf_FormClosed", "Exception", "Exception: " + ex.ToString)

        End Try

    End Sub
#End Region
    ''' <summary>
    ''' Val reads the leading number of the text and yields 0 when there is none, so PR.Cycles
    ''' becomes 0 in that case.
    ''' </summary>
    Private Sub NumberCycles_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NumberCycles.Change
        Try

            PR.Cycles = CSng(Val(NumberCycles.Text))

        Catch ex As Exception
            report_error("AllAdvPrf.NumberCycles_Change", "Exception", "Exception: " + ex.ToString)

        End Try
    End Sub
    Private Sub PrData_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrData.Leave
        Try

        Catch ex As Exception
            report_error("AllAdvPrf.PrData_Leave", "Exception", "Exception: " + ex.ToString)

        End Try
    End Sub
    ''' <summary>
    ''' Sets up the table columns, chart titles and screen markers and clears every selection. It
    ''' then builds the profile from MD or, with no entries, resets PD(0) and the Profile chart to a
    ''' single zero point. Loading stays True throughout so RefreshLines does not move focus while
    ''' the form is still being built.
    ''' </summary>
    Public Sub AllAdvPrf_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Dim On1 As Short

            NumberCycles.Hide()
            ' A count of 360 leaves the second cycle box showing its existing text; any other
            ' count is written into it.
            If PR.Cycles <> 360 Then
                NumberCycles2.Text = PR.Cycles
            End If

            Loading = True
            Call CenterToParent()
            Me.Height = 600
            'This Form does not automatically come up centered...
            CreateGraph(ZedGraphControl1)
            NumberCycles.CtlBackColor = Color.White

            ' The Profile chart's Y title uses the user's velocity unit, as does the ZedGraph
            ' title set in CreateGraph.
            Profile.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).AxisTitle.Text = "Velocity (" & User.Velocity & ")"

            PrData.View = View.Details
            ' LoadPneumApp adds the same columns, and runs this directly, before the form shows.
            PrData.Columns.Clear()
            ' LoadProfile looks up these column keys by name to place each sub-item, so renaming a
            ' key breaks row filling. Widths are given in twips and converted to pixels.
            PrData.Columns.Add("SegmentNo", "Segment", CInt(Compatibility.VB6.TwipsToPixelsX(900)))
            PrData.Columns.Add("Accel", "Acceleraton", CInt(Compatibility.VB6.TwipsToPixelsX(1300)))
            PrData.Columns.Add("Velocity", "Final Velocity", CInt(Compatibility.VB6.TwipsToPixelsX(1300)))
            PrData.Columns.Add("TimeMove", "Move Time", CInt(Compatibility.VB6.TwipsToPixelsX(1100)))
            PrData.Columns.Add("AbsTime", "Total Time", CInt(Compatibility.VB6.TwipsToPixelsX(1000)))
            PrData.Columns.Add("Distance", "This Move", CInt(Compatibility.VB6.TwipsToPixelsX(1100)))
            PrData.Columns.Add("AbsDist", "Abs Distance", CInt(Compatibility.VB6.TwipsToPixelsX(1300)))
            PrData.Columns.Add("Error", "Error", CInt(Compatibility.VB6.TwipsToPixelsX(650)))

            ' Records this as screen 20 and raises the furthest screen reached to at least 20.
            PR.CurrentScreen = 20 'current screen
            If PR.FurthestScreen < 20 Then PR.FurthestScreen = 20

            FlaggingError = False
            SpFlaggingError = False

            VelocityUnit.Text = User.Velocity
            AccUnit.Text = User.Accel

            ' Every entry starts unselected each time the form loads, so the NoSelSegs count that
            ' LoadProfile takes starts at 0.
            For On1 = 0 To NumberMotions
                MD(On1).SelSegs = False
            Next On1


            WarnMotion.Visible = False
            If NumberMotions >= 0 Then
                LoadProfile()
            Else
                ' With no entries, PD(0) is reduced to one point at distance 0 and the Profile
                ' chart to a single zero cell, so later drawing code still has index 0 to read.
                PD(0).Numpoints = 0
                ReDim Preserve PD(0).DistanceData(0)
                PD(0).DistanceData(0) = 0

                Profile.RowCount = 1
                Profile.ColumnCount = 1
                Profile.Data = 0
                AccelValue.Text = "0"
                SpeedValue.Text = "0"
                Dim NewPRData(0, 3) As Single
                Profile.Plot.UniformAxis = False
                Profile.ChartData = VB6.CopyArray(NewPRData)
            End If
            actuatorpointlist = New PointPairList
            actuatorpointlist.Clear()
            actuatorpointlist.Add(0, 0)

            NumberCycles.Value = PR.Cycles

            Loading = False
            PnMDIForm.UpdateMenus()

            ChosenItem = Nothing
            ' The form-level PData is cleared here; LoadProfile works with its own local of the
            ' same name.
            PData = Nothing 'Declared in PneumBandandLs
            GotOne = False
        Catch ex As Exception
            report_error("AllAdvPrf.AllAdvPrf_Load", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
#Region "Subroutine LoadProfile"
    ''' <summary>
    ''' Rebuilds PD(0) from scratch. Point 0 is (time 0, velocity 0, distance 0), and each entry
    ''' appends its points, each tagged in WhatSeries with the entry index. A profile entry adds a
    ''' ramp-up point, a constant-speed point when FirstTime is positive, and an end point; any
    ''' other entry adds one point. Time and distance accumulate across entries, each point gets a
    ''' table row, and the Profile chart data, totals and plot are refreshed at the end.
    ''' </summary>
    Public Sub LoadProfile()
        Try

            Dim NewPRData(,) As Single
            Dim MaxSpeed, FinalVel, MaxVel, FinalDist As Single
            Dim PData As System.Windows.Forms.ListViewItem
            Dim ct, ct2 As Short
            Dim ctr As Object
            Dim xct As Short
            Dim MaxStroke As Single
            ' Both branches give PR.Stroke, so the stroke limit is compared with no unit
            ' conversion.
            If UserSettings.Units = "English" Then
                MaxStroke = PR.Stroke
            Else
                MaxStroke = PR.Stroke
            End If

            ' The flags are recomputed on every rebuild. Each kind shows its message box only for
            ' the first offending point; later points only get a "!" in the Error column.
            SpFlaggingError = False
            FlaggingError = False

            PrData.Items.Clear()

            ' StrokeUsed becomes the largest absolute running distance reached at the end of any
            ' entry.
            PR.StrokeUsed = 0

            ' MaxVelo accumulates the absolute time of the last point added, and TotalDistance
            ' accumulates the running distance; both start at 0 below.
            Dim IDist, MaxAccel, MaxVelo, TotalTime, TotalDistance As Single
            Dim SegAccel, SegSpeed As Single
            Dim FirstTime, EndTime, MiddleTime, LastDist, IDDist As Single
            Dim CoIndex As Short
            CoIndex = 0
            MaxAccel = 0
            MaxSpeed = 0


            PrData.Items.Clear()

            FinalVel = 0
            MaxVelo = 0
            TotalDistance = 0

            If NumberMotions >= 0 Then
                ReDim PD(0).Timedata(0)
                ReDim PD(0).Velocitydata(0)
                ReDim PD(0).DistanceData(0)
                PD(0).Timedata(0) = 0
                PD(0).Velocitydata(0) = 0
                PD(0).DistanceData(0) = 0
                PD(0).Numpoints = 0
                For ct = 0 To NumberMotions
                    'ct is the index of MD.  PD also includes dwells and thinks of them as profiles.
                    'For the purposes of what follows, each dwell is actually a sideways trapezoid.
                    If ct = 0 Then
                        ' A profile entry's end point takes the final velocity of the entry before
                        ' it, or 0 for the first entry.
                        FinalVel = 0
                    Else
                        FinalVel = MD(ct - 1).FinalVel
                    End If
                    If MD(ct).IsProfile Then
                        FinalDist = MD(ct).Distance
                        ' By-time entries: the peak velocity is 2 * Distance / TotalTime, the
                        ' triangle whose area is the distance. Methods 0 and 1 ramp up for
                        ' TotalTime - 0.01 s and drop back in 0.01 s. Any other method ramps for
                        ' Limiter seconds each way, with TotalTime - 2 * Limiter at constant
                        ' speed. Example: Distance 10, TotalTime 2, method 0 gives MaxVel 10,
                        ' EndTime 1.99 and SegAccel about 5.03.
                        If MD(ct).ByTime Then
                            TotalTime = MD(ct).TotalTime
                            SegSpeed = 2 * FinalDist / TotalTime

                            If MD(ct).Method = 1 Then
                                FirstTime = 0
                                EndTime = TotalTime - 0.01
                                MiddleTime = 0.01
                            Else
                                If MD(ct).Method = 0 Then
                                    FirstTime = 0
                                    EndTime = TotalTime - 0.01
                                    MiddleTime = 0.01
                                Else
                                    EndTime = MD(ct).Limiter
                                    MiddleTime = MD(ct).Limiter
                                    FirstTime = TotalTime - 2 * MD(ct).Limiter
                                End If
                            End If


                            MaxVel = 2 * FinalDist / TotalTime

                            SegAccel = MaxVel / EndTime


                            ' The whole distance is booked on the ramp-up point; for by-time
                            ' entries the constant and end points add nothing to it.
                            IDist = FinalDist
                            LastDist = 0
                            IDDist = 0

                        Else
                            ' By-speed entries use Cap as the peak velocity. It is made negative
                            ' when the distance is negative, so the direction follows the
                            ' distance.
                            MaxVel = MD(ct).Cap
                            If MD(ct).Distance < 0 Then
                                If MaxVel > 0 Then
                                    MaxVel = -MaxVel
                                End If
                            End If
                            SegSpeed = Math.Abs(MaxVel)
                            ' Methods 0 and 1 take time = 2 * Distance / MaxVel, with the whole
                            ' distance on the ramp. Example: Cap 10 and Distance 20 give TotalTime
                            ' and EndTime 4, MiddleTime 0.01 and SegAccel 50 / 20 = 2.5.
                            If MD(ct).Method = 1 Then
                                TotalTime = 2 * FinalDist / MaxVel
                                FirstTime = 0
                                EndTime = TotalTime
                                MiddleTime = 0.01
                                IDist = FinalDist
                                LastDist = 0
                                IDDist = 0

                            Else
                                If MD(ct).Method = 0 Then
                                    TotalTime = 2 * FinalDist / MaxVel
                                    FirstTime = 0
                                    EndTime = TotalTime
                                    MiddleTime = 0.01
                                    IDist = FinalDist
                                    IDDist = 0
                                    LastDist = 0
                                Else
                                    ' Method 2: Limiter is a distance held at constant speed, and
                                    ' the rest is split evenly between the two ramps. Example: Cap
                                    ' 10, Distance 20 and Limiter 10 give LastDist 10, FirstTime
                                    ' 2, IDist and IDDist 5, ramp times of 1 and SegAccel 10.
                                    If MD(ct).Method = 2 Then
                                        LastDist = MD(ct).Limiter
                                        FirstTime = Math.Abs(2 * LastDist / MaxVel)
                                        IDist = (FinalDist - LastDist) / 2
                                        IDDist = IDist
                                        EndTime = Math.Abs(2 * IDist / MaxVel)
                                        MiddleTime = EndTime
                                    End If
                                End If
                            End If
                            ' Comes from v^2 = 2 * a * d over the ramp distance IDist; the
                            ' absolute value makes the table show a magnitude.
                            SegAccel = CSng(Math.Abs((0.5 * (MaxVel ^ 2)) / IDist))
                            ' Cap is written back with the sign chosen above.
                            MD(ct).Cap = MaxVel

                        End If
                        ' Ramp-up point: all four PD(0) arrays grow together so index Numpoints
                        ' stays valid in each of them.
                        PD(0).Numpoints = PD(0).Numpoints + 1
                        ReDim Preserve PD(0).Timedata(PD(0).Numpoints)
                        ReDim Preserve PD(0).Velocitydata(PD(0).Numpoints)
                        ReDim Preserve PD(0).WhatSeries(PD(0).Numpoints)
                        ReDim Preserve PD(0).DistanceData(PD(0).Numpoints)
                        TotalDistance = IDist + TotalDistance

                        PD(0).DistanceData(PD(0).Numpoints) = TotalDistance
                        MaxVelo = MaxVelo + EndTime
                        PD(0).Timedata(PD(0).Numpoints) = MaxVelo
                        PD(0).WhatSeries(PD(0).Numpoints) = CShort(ct)
                        ' The entry's MaxAccel is overwritten with this ramp's acceleration on
                        ' every rebuild.
                        MD(PD(0).WhatSeries(PD(0).Numpoints)).MaxAccel = Math.Abs(SegAccel)
                        PD(0).Velocitydata(PD(0).Numpoints) = MaxVel

                        ' The row key is "n" plus the point index and the row text is the point
                        ' index, so table row r shows point r + 1.
                        PData = PrData.Items.Add("n" + CStr(PD(0).Numpoints), VB6.Format(PD(0).Numpoints, "0"), "")


                        ' Each column is set when the row already has a sub-item there and
                        ' inserted otherwise. A new row has only its main item, so inserting the
                        ' columns in key order puts each value under its header.
                        If PData.SubItems.Count > PrData.Columns.Item("Accel").Index Then
                            PData.SubItems(PrData.Columns.Item("Accel").Index).Text = VB6.Format(System.Math.Abs(MD(CShort(PD(0).WhatSeries(PD(0).Numpoints))).MaxAccel), "0.0# ") & User.Accel
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("Accel").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(System.Math.Abs(MD(CShort(PD(0).WhatSeries(PD(0).Numpoints))).MaxAccel), "0.0# ") & User.Accel))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("Velocity").Index Then
                            PData.SubItems(PrData.Columns.Item("Velocity").Index).Text = VB6.Format(PD(0).Velocitydata(PD(0).Numpoints), "0.0# ") & User.Velocity
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("Velocity").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(PD(0).Velocitydata(PD(0).Numpoints), "0.0# ") & User.Velocity))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("TimeMove").Index Then
                            PData.SubItems(PrData.Columns.Item("TimeMove").Index).Text = VB6.Format(PD(0).Timedata(PD(0).Numpoints) - PD(0).Timedata(PD(0).Numpoints - 1), "0.0# ") & "s"
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("TimeMove").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(PD(0).Timedata(PD(0).Numpoints) - PD(0).Timedata(PD(0).Numpoints - 1), "0.0# ") & "s"))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("AbsTime").Index Then
                            PData.SubItems(PrData.Columns.Item("AbsTime").Index).Text = VB6.Format(MaxVelo, "0.0# ") & "s"
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("AbsTime").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MaxVelo, "0.0# ") & "s"))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("Distance").Index Then
                            PData.SubItems(PrData.Columns.Item("Distance").Index).Text = VB6.Format(IDist, "0.00 ") & User.Length
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("Distance").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(IDist, "0.00 ") & User.Length))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("AbsDist").Index Then
                            PData.SubItems(PrData.Columns.Item("AbsDist").Index).Text = VB6.Format(TotalDistance, "0.00 ") & User.Length
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("AbsDist").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(TotalDistance, "0.00 ") & User.Length))
                        End If
                        ' Only the exact setting "Metric" uses the converted limit; any other
                        ' non-English setting falls through to the limit of 100.
                        If UserSettings.Units = "Metric" Then
                            If Math.Abs(MaxVel) > InchtoMM(100) Then
                                If Not SpFlaggingError Then
                                    SpFlaggingError = True
                                    Dim ireturn As Short
                                    ireturn = MsgBox(FailedMessages(2) & ct, MsgBoxStyle.OKOnly)
                                End If
                                If PData.SubItems.Count > PrData.Columns.Item("Error").Index Then
                                    PData.SubItems(PrData.Columns.Item("Error").Index).Text = "!"
                                Else
                                    PData.SubItems.Insert(PrData.Columns.Item("Error").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "!"))
                                End If
                            End If
                        Else
                            If Math.Abs(MaxVel) > 100 Then
                                If Not SpFlaggingError Then
                                    SpFlaggingError = True
                                    Dim ireturn As Short
                                    ireturn = MsgBox(FailedMessages(2) & ct, MsgBoxStyle.OKOnly)
                                End If
                                If PData.SubItems.Count > PrData.Columns.Item("Error").Index Then
                                    PData.SubItems(PrData.Columns.Item("Error").Index).Text = "!"
                                Else
                                    PData.SubItems.Insert(PrData.Columns.Item("Error").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "!"))
                                End If
                            End If
                        End If
                        ' Rounding to three decimals lets a running distance that lands on the
                        ' stroke or on 0 within float error pass.
                        If Math.Round(TotalDistance, 3) > MaxStroke Or Math.Round(TotalDistance, 3) < 0 Then
                            If Not FlaggingError Then
                                FlaggingError = True
                                Dim ireturn As Short
                                ireturn = MsgBox(FailedMessages(44) & ct, MsgBoxStyle.OKOnly)
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("Error").Index Then
                                PData.SubItems(PrData.Columns.Item("Error").Index).Text = "!"
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("Error").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "!"))
                            End If
                        End If
                        ' And binds tighter than Or, so this is true when the new point and the
                        ' previous point have strictly opposite signs; a zero velocity on either
                        ' side never flags.
                        If (PD(0).Velocitydata(PD(0).Numpoints)) > 0 And PD(0).Velocitydata(PD(0).Numpoints - 1) < 0 Or PD(0).Velocitydata(PD(0).Numpoints) < 0 And PD(0).Velocitydata(PD(0).Numpoints - 1) > 0 Then
                            If Not SpFlaggingError Then
                                SpFlaggingError = True
                                Dim ireturn As Short
                                ireturn = MsgBox(FailedMessages(45) & ct, MsgBoxStyle.OKOnly)
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("Error").Index Then
                                PData.SubItems(PrData.Columns.Item("Error").Index).Text = "!"
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("Error").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "!"))
                            End If
                        End If
                        ' Constant-speed point, added only when FirstTime is above 0: method 2 by
                        ' speed, or by-time methods other than 0 and 1. It keeps MaxVel, so its
                        ' row shows 0 acceleration.
                        If FirstTime > 0 Then
                            PD(0).Numpoints = PD(0).Numpoints + 1
                            ReDim Preserve PD(0).Timedata(PD(0).Numpoints)
                            ReDim Preserve PD(0).Velocitydata(PD(0).Numpoints)
                            ReDim Preserve PD(0).WhatSeries(PD(0).Numpoints)
                            ReDim Preserve PD(0).DistanceData(PD(0).Numpoints)
                            TotalDistance = LastDist + TotalDistance
                            PD(0).DistanceData(PD(0).Numpoints) = TotalDistance
                            MaxVelo = MaxVelo + FirstTime
                            PD(0).WhatSeries(PD(0).Numpoints) = CShort(ct)
                            PD(0).Timedata(PD(0).Numpoints) = MaxVelo
                            PD(0).Velocitydata(PD(0).Numpoints) = MaxVel

                            PData = PrData.Items.Add("n" + CStr(PD(0).Numpoints), VB6.Format(PD(0).Numpoints, "0"), "")

                            If PData.SubItems.Count > PrData.Columns.Item("Accel").Index Then
                                PData.SubItems(PrData.Columns.Item("Accel").Index).Text = VB6.Format(0, "0.0# ") & User.Accel
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("Accel").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(0, "0.0# ") & User.Accel))
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("Velocity").Index Then
                                PData.SubItems(PrData.Columns.Item("Velocity").Index).Text = VB6.Format(PD(0).Velocitydata(PD(0).Numpoints), "0.0# ") & User.Velocity
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("Velocity").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(PD(0).Velocitydata(PD(0).Numpoints), "0.0# ") & User.Velocity))
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("TimeMove").Index Then
                                PData.SubItems(PrData.Columns.Item("TimeMove").Index).Text = VB6.Format(PD(0).Timedata(PD(0).Numpoints) - PD(0).Timedata(PD(0).Numpoints - 1), "0.0# ") & "s"
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("TimeMove").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(PD(0).Timedata(PD(0).Numpoints) - PD(0).Timedata(PD(0).Numpoints - 1), "0.0# ") & "s"))
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("AbsTime").Index Then
                                PData.SubItems(PrData.Columns.Item("AbsTime").Index).Text = VB6.Format(MaxVelo, "0.0# ") & "s"
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("AbsTime").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MaxVelo, "0.0# ") & "s"))
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("Distance").Index Then
                                PData.SubItems(PrData.Columns.Item("Distance").Index).Text = VB6.Format(LastDist, "0.00 ") & User.Length
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("Distance").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(LastDist, "0.00 ") & User.Length))
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("AbsDist").Index Then
                                PData.SubItems(PrData.Columns.Item("AbsDist").Index).Text = VB6.Format(TotalDistance, "0.00 ") & User.Length
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("AbsDist").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(TotalDistance, "0.00 ") & User.Length))
                            End If

                            If Math.Round(TotalDistance, 3) > MaxStroke Or Math.Round(TotalDistance, 3) < 0 Then
                                If Not FlaggingError Then
                                    FlaggingError = True
                                    Dim ireturn As Short
                                    ireturn = MsgBox(FailedMessages(44) & ct, MsgBoxStyle.OKOnly)
                                End If
                                If PData.SubItems.Count > PrData.Columns.Item("Error").Index Then
                                    PData.SubItems(PrData.Columns.Item("Error").Index).Text = "!"
                                Else
                                    PData.SubItems.Insert(PrData.Columns.Item("Error").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "!"))
                                End If
                            End If

                            If PD(0).Velocitydata(PD(0).Numpoints) > 0 And PD(0).Velocitydata(PD(0).Numpoints - 1) < 0 Or PD(0).Velocitydata(PD(0).Numpoints) < 0 And PD(0).Velocitydata(PD(0).Numpoints - 1) > 0 Then
                                If Not SpFlaggingError Then
                                    SpFlaggingError = True
                                    Dim ireturn As Short
                                    ireturn = MsgBox(FailedMessages(45) & ct, MsgBoxStyle.OKOnly)
                                End If
                                If PData.SubItems.Count > PrData.Columns.Item("Error").Index Then
                                    PData.SubItems(PrData.Columns.Item("Error").Index).Text = "!"
                                Else
                                    PData.SubItems.Insert(PrData.Columns.Item("Error").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "!"))
                                End If
                            End If
                        End If


                        If MaxSpeed < Math.Abs(PD(0).Velocitydata(PD(0).Numpoints)) Then
                            MaxSpeed = Math.Abs(PD(0).Velocitydata(PD(0).Numpoints))
                        End If


                        ' End point: the velocity drops to the previous entry's final velocity
                        ' over MiddleTime, and IDDist is added to the distance.
                        PD(0).Numpoints = PD(0).Numpoints + 1
                        ReDim Preserve PD(0).Timedata(PD(0).Numpoints)
                        ReDim Preserve PD(0).Velocitydata(PD(0).Numpoints)
                        ReDim Preserve PD(0).WhatSeries(PD(0).Numpoints)
                        ReDim Preserve PD(0).DistanceData(PD(0).Numpoints)
                        TotalDistance = IDDist + TotalDistance
                        PD(0).DistanceData(PD(0).Numpoints) = TotalDistance
                        MaxVelo = MaxVelo + MiddleTime
                        PD(0).WhatSeries(PD(0).Numpoints) = CShort(ct)
                        PD(0).Timedata(PD(0).Numpoints) = MaxVelo
                        PD(0).Velocitydata(PD(0).Numpoints) = 0 + FinalVel
                        PData = PrData.Items.Add("n" + CStr(PD(0).Numpoints), VB6.Format(PD(0).Numpoints, "0"), "")

                        If PData.SubItems.Count > PrData.Columns.Item("Accel").Index Then
                            ' Shown as a negative magnitude; with MaxVel 10 and MiddleTime 0.01
                            ' the column reads -1000.
                            PData.SubItems(PrData.Columns.Item("Accel").Index).Text = VB6.Format(Math.Abs(MaxVel / MiddleTime) * -1, "0.0# ") & User.Accel
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("Accel").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(Math.Abs(MaxVel / MiddleTime) * -1, "0.0# ") & User.Accel))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("Velocity").Index Then
                            PData.SubItems(PrData.Columns.Item("Velocity").Index).Text = VB6.Format(PD(0).Velocitydata(PD(0).Numpoints), "0.0# ") & User.Velocity
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("Velocity").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(PD(0).Velocitydata(PD(0).Numpoints), "0.0# ") & User.Velocity))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("TimeMove").Index Then
                            PData.SubItems(PrData.Columns.Item("TimeMove").Index).Text = VB6.Format(PD(0).Timedata(PD(0).Numpoints) - PD(0).Timedata(PD(0).Numpoints - 1), "0.0# ") & "s"
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("TimeMove").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(PD(0).Timedata(PD(0).Numpoints) - PD(0).Timedata(PD(0).Numpoints - 1), "0.0# ") & "s"))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("AbsTime").Index Then
                            PData.SubItems(PrData.Columns.Item("AbsTime").Index).Text = VB6.Format(MaxVelo, "0.0# ") & "s"
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("AbsTime").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MaxVelo, "0.0# ") & "s"))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("Distance").Index Then
                            PData.SubItems(PrData.Columns.Item("Distance").Index).Text = VB6.Format(IDDist, "0.00 ") & User.Length
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("Distance").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(IDDist, "0.00 ") & User.Length))
                        End If

                        If PData.SubItems.Count > PrData.Columns.Item("AbsDist").Index Then
                            PData.SubItems(PrData.Columns.Item("AbsDist").Index).Text = VB6.Format(TotalDistance, "0.00 ") & User.Length
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("AbsDist").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(TotalDistance, "0.00 ") & User.Length))
                        End If
                        If Math.Round(TotalDistance, 3) > MaxStroke Or Math.Round(TotalDistance, 3) < 0 Then
                            If Not FlaggingError Then
                                FlaggingError = True
                                Dim ireturn As Short
                                ireturn = MsgBox(FailedMessages(44) & ct, MsgBoxStyle.OKOnly)
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("Error").Index Then
                                PData.SubItems(PrData.Columns.Item("Error").Index).Text = "!"
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("Error").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "!"))
                            End If
                        End If
                        If PD(0).Velocitydata(PD(0).Numpoints) > 0 And PD(0).Velocitydata(PD(0).Numpoints - 1) < 0 Or PD(0).Velocitydata(PD(0).Numpoints) < 0 And PD(0).Velocitydata(PD(0).Numpoints - 1) > 0 Then
                            If Not SpFlaggingError Then
                                SpFlaggingError = True
                                Dim ireturn As Short
                                ireturn = MsgBox(FailedMessages(45) & ct, MsgBoxStyle.OKOnly)
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("Error").Index Then
                                PData.SubItems(PrData.Columns.Item("Error").Index).Text = "!"
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("Error").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "!"))
                            End If
                        End If
                    Else
                        ' Non-profile entries, such as dwells and the pieces from btnBreakApart,
                        ' add a single point from their stored TotalTime, FinalVel and
                        ' DistTraveled. Their stored MaxAccel is shown with its sign.
                        PD(0).Numpoints = PD(0).Numpoints + 1
                        ReDim Preserve PD(0).Timedata(PD(0).Numpoints)
                        ReDim Preserve PD(0).Velocitydata(PD(0).Numpoints)
                        ReDim Preserve PD(0).WhatSeries(PD(0).Numpoints)
                        ReDim Preserve PD(0).DistanceData(PD(0).Numpoints)
                        MaxVelo = MD(ct).TotalTime + MaxVelo
                        PD(0).Timedata(PD(0).Numpoints) = MaxVelo
                        PD(0).Velocitydata(PD(0).Numpoints) = MD(ct).FinalVel

                        PD(0).WhatSeries(PD(0).Numpoints) = CShort(ct)
                        TotalDistance = TotalDistance + MD(ct).DistTraveled
                        PD(0).DistanceData(PD(0).Numpoints) = TotalDistance
                        PData = PrData.Items.Add("n" + CStr(PD(0).Numpoints), VB6.Format(PD(0).Numpoints, "0"), "")


                        If PData.SubItems.Count > PrData.Columns.Item("Accel").Index Then
                            PData.SubItems(PrData.Columns.Item("Accel").Index).Text = VB6.Format(MD(PD(0).WhatSeries(PD(0).Numpoints)).MaxAccel, "0.0# ") & User.Accel
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("Accel").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MD(PD(0).WhatSeries(PD(0).Numpoints)).MaxAccel, "0.0# ") & User.Accel))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("Velocity").Index Then
                            PData.SubItems(PrData.Columns.Item("Velocity").Index).Text = VB6.Format(PD(0).Velocitydata(PD(0).Numpoints), "0.0# ") & User.Velocity
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("Velocity").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(PD(0).Velocitydata(PD(0).Numpoints), "0.0# ") & User.Velocity))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("TimeMove").Index Then
                            PData.SubItems(PrData.Columns.Item("TimeMove").Index).Text = VB6.Format(PD(0).Timedata(PD(0).Numpoints) - PD(0).Timedata(PD(0).Numpoints - 1), "0.0# ") & "s"
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("TimeMove").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(PD(0).Timedata(PD(0).Numpoints) - PD(0).Timedata(PD(0).Numpoints - 1), "0.0# ") & "s"))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("AbsTime").Index Then
                            PData.SubItems(PrData.Columns.Item("AbsTime").Index).Text = VB6.Format(MaxVelo, "0.0# ") & "s"
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("AbsTime").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MaxVelo, "0.0# ") & "s"))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("Distance").Index Then
                            PData.SubItems(PrData.Columns.Item("Distance").Index).Text = (VB6.Format(MD(ct).DistTraveled, "0.00 ")) & User.Length
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("Distance").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, (VB6.Format(MD(ct).DistTraveled, "0.00 ")) & User.Length))
                        End If
                        If PData.SubItems.Count > PrData.Columns.Item("AbsDist").Index Then
                            PData.SubItems(PrData.Columns.Item("AbsDist").Index).Text = VB6.Format(TotalDistance, "0.00 ") & User.Length
                        Else
                            PData.SubItems.Insert(PrData.Columns.Item("AbsDist").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(TotalDistance, "0.00 ") & User.Length))
                        End If
                        If Math.Round(TotalDistance, 3) > MaxStroke Or Math.Round(TotalDistance, 3) < 0 Then
                            If Not FlaggingError Then
                                FlaggingError = True
                                Dim ireturn As Short
                                ireturn = MsgBox(FailedMessages(44) & ct, MsgBoxStyle.OKOnly)
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("Error").Index Then
                                PData.SubItems(PrData.Columns.Item("Error").Index).Text = "!"
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("Error").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "!"))
                            End If
                        End If
                        If PD(0).Velocitydata(PD(0).Numpoints) > 0 And PD(0).Velocitydata(PD(0).Numpoints - 1) < 0 Or PD(0).Velocitydata(PD(0).Numpoints) < 0 And PD(0).Velocitydata(PD(0).Numpoints - 1) > 0 Then
                            If Not SpFlaggingError Then
                                SpFlaggingError = True
                                Dim ireturn As Short
                                ireturn = MsgBox(FailedMessages(45) & ct, MsgBoxStyle.OKOnly)
                            End If
                            If PData.SubItems.Count > PrData.Columns.Item("Error").Index Then
                                PData.SubItems(PrData.Columns.Item("Error").Index).Text = "!"
                            Else
                                PData.SubItems.Insert(PrData.Columns.Item("Error").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "!"))
                            End If
                        End If

                    End If
                    ' These maxima are taken only at each entry's last point.
                    If Math.Abs(TotalDistance) > PR.StrokeUsed Then PR.StrokeUsed = Math.Abs(TotalDistance)
                    If MaxSpeed < Math.Abs(PD(0).Velocitydata(PD(0).Numpoints)) Then
                        MaxSpeed = Math.Abs(PD(0).Velocitydata(PD(0).Numpoints))
                    End If
                    If MaxAccel < Math.Abs(MD(ct).MaxAccel) Then
                        MaxAccel = Math.Abs(MD(ct).MaxAccel)
                    End If
                Next ct

                ' Chart layout: four rows, and for entry ct a time column 2 + 2 * ct followed by
                ' its velocity column. Row 0 is the entry's starting point (the previous entry's
                ' last point, or 0 for the first entry), row 1 is its first point, and rows 2 and
                ' 3 take the next points while WhatSeries still names the same entry. Rows not
                ' reached stay 0.
                ReDim NewPRData(3, (NumberMotions + 2) * 2 + 1)
                CoIndex = 0
                ct2 = 1
                ' CoIndex walks PD(0) once across all entries. Example: a method 0 profile (points
                ' 1 and 2) followed by a dwell (point 3) fills columns 2-3 with 0, point 1 and
                ' point 2, and columns 4-5 with point 2 and point 3.
                For ct = 0 To NumberMotions
                    If ct = 0 Then
                        NewPRData(0, 1) = 0
                        NewPRData(0, 2) = 0
                        NewPRData(0, 3) = 0
                        CoIndex = CShort(CoIndex + 1)
                    Else
                        NewPRData(0, 2 + (ct * 2)) = CSng(System.Math.Round(PD(0).Timedata(CoIndex - 1), 4))
                        NewPRData(0, 2 + (ct * 2) + 1) = CSng(System.Math.Round(PD(0).Velocitydata(CoIndex - 1), 4))

                    End If
                    NewPRData(1, 2 + (ct * 2)) = CSng(System.Math.Round(PD(0).Timedata(CoIndex), 4))
                    NewPRData(1, 2 + (ct * 2) + 1) = CSng(System.Math.Round(PD(0).Velocitydata(CoIndex), 4))
                    CoIndex = CShort(CoIndex + 1)
                    If CoIndex <= PD(0).Numpoints Then
                        If PD(0).WhatSeries(CoIndex - 1) = PD(0).WhatSeries((CoIndex)) Then
                            NewPRData(2, 2 + (ct * 2)) = CSng(System.Math.Round(PD(0).Timedata(CoIndex), 4))
                            NewPRData(2, 2 + (ct * 2) + 1) = CSng(System.Math.Round(PD(0).Velocitydata(CoIndex), 4))
                            CoIndex = CShort(CoIndex + 1)
                        End If
                    End If
                    If CoIndex <= PD(0).Numpoints Then
                        If PD(0).WhatSeries(CoIndex - 1) = PD(0).WhatSeries((CoIndex)) Then
                            NewPRData(3, 2 + (ct * 2)) = CSng(System.Math.Round(PD(0).Timedata(CoIndex), 4))
                            NewPRData(3, 2 + (ct * 2) + 1) = CSng(System.Math.Round(PD(0).Velocitydata(CoIndex), 4))
                            CoIndex = CShort(CoIndex + 1)
                        End If
                    End If
                Next ct
                ctr = 0
                ' The final running time becomes the profile's total time.
                PR.TotalTime = MaxVelo

                Profile.Plot.UniformAxis = False
                Profile.ChartData = VB6.CopyArray(NewPRData)

                LineColors()

                NoSelSegs = 0

                AccelValue.Text = VB6.Format(MaxAccel, ".0#")
                SpeedValue.Text = VB6.Format(MaxSpeed, ".0")
            Else
                PrData.Items.Clear()

                ReDim NewPRData(0, 3)
                NewPRData(0, 1) = 0
                NewPRData(0, 2) = 0
                NewPRData(0, 3) = 0
                Profile.ChartData = VB6.CopyArray(NewPRData)
            End If

            ' RefreshLines indexes table rows, so it runs only when rows exist.
            If NumberMotions >= 0 Then
                RefreshLines()
            End If

            NoSelSegs = 0

            ' NoSelSegs is recounted from the flags. More than one selected entry disables the
            ' motion editor and shows the warning.
            For xct = 0 To NumberMotions
                If MD(xct).SelSegs Then NoSelSegs = CShort(NoSelSegs + 1)
            Next

            If NoSelSegs > 1 Then
                EditMotion.Enabled = False
                WarnMotion.Visible = True
            Else
                EditMotion.Enabled = True
                WarnMotion.Visible = False
            End If

            PrData.Refresh()
            DrawGraph()

        Catch ex As Exception
            report_error("AllAdvPrf.LoadProfile", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
#End Region
#Region "Graphing Methods"
    ''' <summary>
    ''' Redraws the ZedGraph plot from PD(0). Each pair of consecutive points becomes its own
    ''' two-point curve, blue when the velocity is unchanged and red otherwise, and green boxes
    ''' behind the curves mark points of selected entries. It reads only PD(0) and the SelSegs
    ''' flags, so it has to follow a LoadProfile whenever MD changes.
    ''' </summary>
    Public Sub DrawGraph()
        Try

            Dim iseries As Integer = 0

            list2 = New System.Collections.ArrayList

            Dim TimeData As New PointPairList
            Dim AccelerationData As New PointPairList
            Dim LineCounter As Integer = 0

            Dim dummy3 As New PointPairList

            Dim myGraphPane As GraphPane = Me.ZedGraphControl1.GraphPane
            ' The selection boxes and the curves are both cleared here, so each call redraws
            ' from PD(0).
            myGraphPane.GraphObjList.Clear()
            myGraphPane.CurveList.Clear()

            ' Numpoints + 1 points give Numpoints segments from point 0 on, so points 0 to 3 draw
            ' three curves.
            For iseries = 0 To PD(0).Numpoints - 1

                If PD(0).Velocitydata(iseries) = PD(0).Velocitydata(iseries + 1) Then

                    TimeData = New PointPairList

                    TimeData.Add(PD(0).Timedata(iseries), PD(0).Velocitydata(iseries))
                    TimeData.Add(PD(0).Timedata(iseries + 1), PD(0).Velocitydata(iseries + 1))

                    Dim dummy2 As New LineItem("1")

                    ' A placeholder is added first so index iseries exists, then it is replaced by
                    ' the curve AddCurve returns. Because list2 is rebuilt on each call, that
                    ' index matches the loop count.
                    list2.Add(dummy2)
                    list2(iseries) = myGraphPane.AddCurve("Dwell", TimeData, Color.Blue, SymbolType.None)

                    dummy2 = CType(list2(iseries), LineItem)

                    dummy2.Line.Width = 2
                    ZedGraphControl1.AxisChange()
                    ZedGraphControl1.Refresh()

                Else

                    AccelerationData = New PointPairList
                    AccelerationData.Add(PD(0).Timedata(iseries), PD(0).Velocitydata(iseries))
                    AccelerationData.Add(PD(0).Timedata(iseries + 1), PD(0).Velocitydata(iseries + 1))

                    Dim dummy2 As New LineItem("1")

                    list2.Add(dummy2)
                    list2(iseries) = myGraphPane.AddCurve("Segment", AccelerationData, Color.Red, SymbolType.None)

                    dummy2 = CType(list2(iseries), LineItem)

                    dummy2.Line.Width = 2

                    ZedGraphControl1.AxisChange()
                    ZedGraphControl1.Refresh()


                End If

            Next iseries

            ' The box logic reads points iseries - 1 to iseries + 1, so it needs at least two
            ' points after point 0.
            If PD(0).Numpoints > 1 Then


                ' A point of a selected entry whose next point also belongs to a selected entry
                ' gets a box over the time span of its two neighbours. The box sits at the point's
                ' velocity, or at 0 when that velocity is negative, with height equal to that
                ' velocity. Otherwise a fixed box at 10 with height 10 covers the span back to the
                ' previous point.
                For iseries = 1 To PD(0).Numpoints - 1

                    Dim box1 As New BoxObj(0, 0, 0, 0, Color.Empty, Color.Empty)

                    If (MD(PD(0).WhatSeries(iseries)).SelSegs) Then
                        If (MD(PD(0).WhatSeries(iseries + 1)).SelSegs) Then

                            Dim lowerbound As Double

                            If PD(0).Velocitydata(iseries) < 0 Then
                                lowerbound = 0
                            Else
                                lowerbound = PD(0).Velocitydata(iseries)
                            End If
                            box1 = New BoxObj(PD(0).Timedata(iseries - 1), lowerbound, PD(0).Timedata(iseries + 1) - PD(0).Timedata(iseries - 1), PD(0).Velocitydata(iseries), Color.Empty, Color.LightGreen)

                            box1.Fill = New Fill(Color.FromArgb(200, Color.LightGreen))
                            box1.ZOrder = ZOrder.E_BehindCurves

                            myGraphPane.GraphObjList.Add(box1)
                        Else
                            box1 = New BoxObj(PD(0).Timedata(iseries - 1), 10, PD(0).Timedata(iseries) - PD(0).Timedata(iseries - 1), 10, Color.Empty, Color.LightGreen)

                            box1.Fill = New Fill(Color.FromArgb(200, Color.LightGreen))
                            box1.ZOrder = ZOrder.E_BehindCurves

                            myGraphPane.GraphObjList.Add(box1)
                        End If
                    End If
                Next iseries
                ' The loop stops before the last point, so a last point whose entry is selected,
                ' when the previous point's entry is not, gets its box here.
                If (MD(PD(0).WhatSeries(PD(0).Numpoints)).SelSegs) And Not (MD(PD(0).WhatSeries(PD(0).Numpoints - 1)).SelSegs) Then
                    Dim box1 As New BoxObj(0, 0, 0, 0, Color.Empty, Color.Empty)

                    box1 = New BoxObj(PD(0).Timedata(PD(0).Numpoints - 1), 10, PD(0).Timedata(PD(0).Numpoints) - PD(0).Timedata(PD(0).Numpoints - 1), 10, Color.Empty, Color.LightGreen)
                    box1.Fill = New Fill(Color.FromArgb(200, Color.LightGreen))
                    box1.ZOrder = ZOrder.E_BehindCurves

                    myGraphPane.GraphObjList.Add(box1)

                End If
            End If

            ' An invisible curve (alpha 0) from (0, -1) to (0, 1) keeps time 0 and velocities -1
            ' to 1 inside the autoscaled axes, so an empty or flat profile still has a vertical
            ' range.
            dummy3.Clear()
            dummy3.Add(0, -1)
            dummy3.Add(0, 1)

            Dim dummy4 As LineItem
            dummy4 = myGraphPane.AddCurve("dummy", dummy3, System.Drawing.Color.FromArgb(0, 0, 235, 0))

            ZedGraphControl1.AxisChange()
            ZedGraphControl1.Refresh()
        Catch ex As Exception
            report_error("AllAdvPrf.DrawGraph", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
#End Region
#Region "Loading/Editing Motion Profiles"
    ''' <summary>
    ''' With at least two entries, the last entry starts with the loads and load count of the entry
    ''' before it. The load dialog then opens on the last entry through WhichSegment.
    ''' </summary>
    Public Sub EditPreviousLoads()
        Try

            If NumberMotions > 0 Then
                MD(NumberMotions).LFD = VB6.CopyArray(MD(NumberMotions - 1).LFD)
                MD(NumberMotions).NumberLoads = MD(NumberMotions - 1).NumberLoads
            End If
            WhichSegment = NumberMotions
            AllLoading.ShowDialog()

        Catch ex As Exception
            report_error("AllAdvPrf.EditPreviousLoads", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Clicking a point selects the whole series it belongs to, which raises SeriesSelected.
    ''' </summary>
    Private Sub Profile_PointSelected(ByVal eventSender As System.Object, ByVal eventArgs As AxMSChart20Lib._DMSChartEvents_PointSelectedEvent) Handles Profile.PointSelected
        Try

            Profile.SelectPart(MSChart20Lib.VtChPartType.VtChPartTypeSeries, eventArgs.series, 0, 0, 0)

        Catch ex As Exception
            report_error("AllAdvPrf.Profile_PointSelected", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Toggles an entry's selection from the Profile chart, where series s belongs to entry (s - 1)
    ''' / 2. A selected entry is recoloured, taken off the count and has its first table row
    ''' deselected. An unselected one is painted blue, counted and has its row selected, and
    ''' PrData_Click then applies the selection to MD.
    ''' </summary>
    Private Sub Profile_SeriesSelected(ByVal eventSender As System.Object, ByVal eventArgs As AxMSChart20Lib._DMSChartEvents_SeriesSelectedEvent) Handles Profile.SeriesSelected
        Try
            Dim iseries As Short

            If MD(CInt((eventArgs.series - 1) / 2)).SelSegs Then

                If MD(CInt((eventArgs.series - 1) / 2)).IsProfile Then
                    Profile.Plot.SeriesCollection(eventArgs.series).Pen.VtColor.Set(255, 0, 0)
                Else
                    Profile.Plot.SeriesCollection(eventArgs.series).Pen.VtColor.Set(0, 255, 0)

                End If

                ' NoSelSegs is adjusted by one here instead of being recounted from the flags.
                NoSelSegs = CShort(NoSelSegs - 1)
                If NoSelSegs > 1 Then
                    EditMotion.Enabled = False
                    WarnMotion.Visible = True
                Else
                    EditMotion.Enabled = True
                    WarnMotion.Visible = False
                End If

                FromGraph = True

                For iseries = 1 To PD(0).Numpoints
                    If PD(0).WhatSeries(iseries) = (eventArgs.series - 1) / 2 Then

                        PrData.Items(iseries - 1).Selected = False
                        indexx = CInt(iseries - 1)
                        MD(PD(0).WhatSeries(iseries)).SelSegs = False
                        ' Deselecting the row above raises ItemSelectionChanged, which arms
                        ' GotOne. Clearing it here makes the PrData_Click call below return at
                        ' once, so only the flag just cleared changes before RefreshLines.
                        GotOne = False

                        PrData_Click(PrData, New System.EventArgs())
                        RefreshLines()

                        PrData.Focus()

                        Exit For
                    End If
                Next

                PrData.Refresh()

                FromGraph = False
            Else
                Profile.Plot.SeriesCollection(CShort(eventArgs.series - 1)).Pen.VtColor.Set(0, 0, 255)


                NoSelSegs = CShort(NoSelSegs + 1)
                If NoSelSegs > 1 Then
                    EditMotion.Enabled = False
                    WarnMotion.Visible = True
                Else
                    EditMotion.Enabled = True
                    WarnMotion.Visible = False
                End If

                For iseries = 1 To PD(0).Numpoints
                    If PD(0).WhatSeries(iseries) = eventArgs.series / 2 Then

                        ' indexx is set one past the selected row, and PrData_Click adds one more
                        ' before reading WhatSeries.
                        PrData.Items(iseries).Selected = True
                        indexx = iseries + 1
                        GotOne = True
                        PrData_Click(PrData, New System.EventArgs())

                        PrData.Focus()

                        Exit For
                    End If
                Next

                PrData.Refresh()

                GotOne = True

            End If
        Catch ex As Exception
            report_error("AllAdvPrf.Profile_SeriesSelected", "Exception", "Exception: " + ex.ToString)

        End Try
    End Sub
    ''' <summary>
    ''' Colours each chart series red for profile entries and green for all others. The entry index
    ''' is (SeriesX - 1) / 2 converted to Short.
    ''' </summary>
    Private Sub LineColors()

        Try
            Dim SeriesX As Short

            For SeriesX = 1 To NumberMotions * 2 + 1
                If MD(CShort((SeriesX - 1) / 2)).IsProfile Then
                    Profile.Plot.SeriesCollection(SeriesX).Pen.VtColor.Set(255, 0, 0)
                Else
                    Profile.Plot.SeriesCollection(SeriesX).Pen.VtColor.Set(0, 255, 0)

                End If
            Next SeriesX
        Catch ex As Exception
            report_error("AllAdvPrf.LineColors", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    'Used in some instances instead of EditPreviousLoads by runs before
    Private Sub UsePreviousLoads()
        Try

            ' Same copy as EditPreviousLoads but without opening the load dialog; with fewer than
            ' two entries nothing changes.
            If NumberMotions > 0 Then
                MD(NumberMotions).LFD = VB6.CopyArray(MD(NumberMotions - 1).LFD)
                MD(NumberMotions).NumberLoads = MD(NumberMotions - 1).NumberLoads
            End If
        Catch ex As Exception
            report_error("AllAdvPrf.UsePreviousLoads", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
#End Region
#Region "Other Mehtods"
    ''' <summary>
    ''' Applies a table selection to MD. The entry owning point indexx + 1 becomes selected and
    ''' every other entry that owns a point is cleared, so a click leaves one entry selected. It
    ''' then recounts NoSelSegs, enables or disables the motion editor, and brings the rows and the
    ''' plot back in line.
    ''' </summary>
    Private Sub PrData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrData.Click
        Try

            If GotOne Then
                Dim WhichI As Short
                Dim On1 As Short
                Dim xct As Short

                ' Row r shows point r + 1, hence the added one.
                WhichI = CShort(indexx + 1)

                PrData.FocusedItem = Nothing

                ' The clicked point's entry is selected. Entries of other points up to Numpoints
                ' are cleared.
                MD(PD(0).WhatSeries(WhichI)).SelSegs = True
                ' The loop covers points 1 to Numpoints, so every entry owning any of those
                ' points, other than the clicked point's entry, is cleared.
                For On1 = 1 To PD(0).Numpoints
                    If PD(0).WhatSeries(WhichI) <> PD(0).WhatSeries(On1) Then
                        MD(PD(0).WhatSeries(On1)).SelSegs = False
                    End If
                Next On1
                If WhichI + 1 < PD(0).Numpoints - 1 Then
                    If PD(0).WhatSeries(WhichI) = PD(0).WhatSeries(WhichI + 1) Then
                        MD(PD(0).WhatSeries(WhichI + 1)).SelSegs = True
                    End If
                End If
                If WhichI - 1 > 0 Then
                    If PD(0).WhatSeries(WhichI) = PD(0).WhatSeries(WhichI - 1) Then
                        MD(PD(0).WhatSeries(WhichI - 1)).SelSegs = True
                    End If
                End If
                Profile.Refresh()
                NoSelSegs = 0

                For xct = 0 To NumberMotions
                    If MD(xct).SelSegs Then NoSelSegs = CShort(NoSelSegs + 1)
                Next

                If NoSelSegs > 1 Then
                    EditMotion.Enabled = False
                    WarnMotion.Visible = True
                Else
                    EditMotion.Enabled = True
                    WarnMotion.Visible = False
                End If

                RefreshLines()
            End If
        Catch ex As Exception
            report_error("AllAdvPrf.PrData_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Raised for each row whose selection changes, including deselection and changes made when
    ''' code sets Selected. It records the row index and arms the next click.
    ''' </summary>
    Public Sub PrData_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles PrData.ItemSelectionChanged
        Try
            If DoNotChange Then Exit Sub

            indexx = e.ItemIndex

            GotOne = True
        Catch ex As Exception
            report_error("AllAdvPrf.PrData_SelectedIndexChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes every selected entry after confirmation, then rebuilds the profile and the plot.
    ''' </summary>
    Public Sub btnDeleteMotion()
        Try

            Dim movedfirst As Boolean = False
            Dim On1 As Short


            Dim msg As Short
            msg = MsgBox(FailedMessages(46), MsgBoxStyle.OKCancel)
            If msg = MsgBoxResult.Ok Then
                ' One pass per counted selection. Each pass shifts every entry after the first
                ' still-flagged one down by one and drops the last slot. Example: entries 0 to 3
                ' with 1 and 2 selected; the first pass leaves 0, 2, 3 and the second leaves 0, 3.
                ' NoSelSegs must match the flagged count, since a pass that finds no flag only
                ' drops the last entry.
                Do While NoSelSegs > 0

                    If NoSelSegs > 0 Then
                        movedfirst = False
                        ' The loop stops at NumberMotions - 1 because each shift reads On1 + 1; a
                        ' flagged last entry is removed by the shrink alone.
                        For On1 = 0 To NumberMotions - 1
                            If MD(On1).SelSegs Then
                                movedfirst = True
                            End If
                            If movedfirst Then
                                MD(On1) = MD(On1 + 1)
                            End If
                        Next On1
                        NumberMotions = CShort(NumberMotions - 1)

                        ' Once no entry is left, MD is recreated with one slot while NumberMotions
                        ' stays -1, the empty marker that the other methods test.
                        If NumberMotions < 0 Then
                            MD = Nothing
                            ReDim MD(0)
                        Else
                            ReDim Preserve MD(NumberMotions)
                        End If
                        NoSelSegs = CShort(NoSelSegs - 1)
                    End If

                Loop

                ' GotOne is cleared again below on every path, so the table click always ends up
                ' disarmed.
                If NumberMotions < 1 Then GotOne = False

                PrData.Items.Clear()
                LoadProfile()
            End If

            ' With no entries left, PD(0) is reduced to one point so DrawGraph has no segment to
            ' plot.
            If NumberMotions = -1 Then
                ReDim PD(0).DistanceData(0)
                PD(0).Numpoints = 0
            End If

            GotOne = False

            DrawGraph()


        Catch ex As Exception
            report_error("AllAdvPrf.btnDeleteMotion", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a new entry before the first selected one. After confirmation and the InsertWhat
    ''' choice, the velocity or dwell dialog runs in insert mode, loads are taken or edited, and the
    ''' last entry of MD is moved to the selected position.
    ''' </summary>
    Public Sub btnInsertMotion()
        Try
            Dim On1, movedfirst As Short
            Dim NewMotion As Boolean
            Dim Numbert As Short
            NewMotion = False
            movedfirst = -1
            ' Only checks that something is selected before asking for confirmation.
            For On1 = 0 To NumberMotions
                If MD(On1).SelSegs Then
                    NewMotion = True

                    Exit For
                Else
                    NewMotion = False
                End If
            Next On1

            If NewMotion Then

                On1 = MsgBox(FailedMessages(47), MsgBoxStyle.OKCancel)
                If On1 = vbOK Then
                    ' EditWhichLoad, read after this dialog, picks the editor: 0 opens the
                    ' velocity dialog, 1 opens none, and any other value opens the dwell dialog.
                    InsertWhat.ShowDialog()
                    For Numbert = 0 To NumberMotions
                        If MD(Numbert).SelSegs Then
                            movedfirst = CShort(Numbert)
                            Exit For
                        End If
                    Next Numbert

                    If movedfirst = -1 Then movedfirst = NumberMotions + 1

                    ReDim Preserve MD(NumberMotions)

                    EditMode = False
                    MD(movedfirst).SelSegs = True
                    InsertMode = True
                    If EditWhichLoad = 0 Then 'Basic Velocity
                        AllBasPrf.ShowDialog()
                    ElseIf EditWhichLoad <> 1 Then ' Dwell
                        AllDwell.ShowDialog()
                    End If
                    InsertMode = False
                    ' The loads come from MD(NumberMotions - 1), the entry that sits just before
                    ' the new one while it is still at the end.
                    If UseExisting And NumberMotions > 0 Then
                        UsePreviousLoads()
                    Else
                        EditPreviousLoads()
                    End If
                    ' The entry at NumberMotions is treated as the new one. Entries from the
                    ' insert position up shift by one, and the new entry takes that position.
                    ' Example: A, B, C, D with B selected and D new gives A, D, B, C.
                    Dim dummy1 As MotionData
                    dummy1 = MD(NumberMotions)

                    For On1 = NumberMotions To movedfirst + 1 Step -1
                        MD(On1) = MD(On1 - 1)
                    Next On1
                    MD(movedfirst) = dummy1
                End If
            Else
                On1 = MsgBox(FailedMessages(43), MsgBoxStyle.OKOnly)
            End If

            LoadProfile()

            PrData.FocusedItem = Nothing
            PrData.Refresh()
            GotOne = False

            DrawGraph()

        Catch ex As Exception
            report_error("AllAdvPrf.btnInsertMotion", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces each selected profile entry with two pieces (methods 0 and 1) or three (other
    ''' methods), one per PD(0) segment. Each piece is stored as a non-profile entry with Limiter 2.
    ''' The pieces read their times and velocities from PD(0) as the last LoadProfile built it;
    ''' afterwards all selections are cleared and the profile is rebuilt from the new entries.
    ''' </summary>
    Public Sub btnBreakApart()
        Try

            Dim On1, movedfirst, ON2 As Short
            Dim dummy1 As MotionData
            Dim Too As Short
            Dim Added, NextPt As Short
            ReDim dummy1.LFD(100)
            dummy1.LFD.Initialize()
            On1 = MsgBox(FailedMessages(48), MsgBoxStyle.OKCancel)


            If On1 = vbOK Then
                NextPt = 1
                On1 = 0
                ' NumberMotions grows inside the loop, so the bound is read again on each pass and
                ' reaches the entries moved up.
                Do While On1 <= NumberMotions
                    If MD(On1).IsProfile And MD(On1).SelSegs Then
                        ' Methods 0 and 1 split into two entries and any other method into three.
                        ' Too holds that count.
                        If MD(On1).Method = 1 Or MD(On1).Method = 0 Then
                            NumberMotions = CShort(NumberMotions + 1)
                            Too = 2
                        Else
                            NumberMotions = CShort(NumberMotions + 2)
                            Too = 3
                        End If
                        ReDim Preserve MD(NumberMotions)
                        PD(0).Numpoints = PD(0).Numpoints

                        ' Opens Too - 1 slots after On1 by shifting later entries up. Example: A,
                        ' B, C with B selected and Too 2; C moves from 2 to 3, and B's pieces fill
                        ' 1 and 2.
                        For movedfirst = NumberMotions To On1 + Too Step -1
                            MD(movedfirst) = MD(movedfirst - Too + 1)
                        Next movedfirst

                        ' dummy1 keeps the original entry so the second and third pieces can start
                        ' from all of its fields after slot On1 is overwritten.
                        dummy1 = MD(On1)
                        ON2 = NextPt
                        ' Finds the first PD(0) point after the pieces already cut that is tagged
                        ' with this entry's index from before the splits. The pieces are cut
                        ' from PD(0) as the last LoadProfile built it, so that profile must match
                        ' the current entries.
                        Do While PD(0).WhatSeries(ON2) <> On1 - Added
                            ON2 = CShort(ON2 + 1)
                        Loop
                        ' Each piece covers the segment from point ON2 - 1 to ON2: its time
                        ' difference, end velocity, slope dv / dt and trapezoid area. Example: (0
                        ' s, 0) to (2 s, 10) gives TotalTime 2, MaxAccel 5 and DistTraveled 10.
                        MD(On1).Limiter = 2
                        MD(On1).IsProfile = False
                        MD(On1).FinalVel = PD(0).Velocitydata(ON2)
                        MD(On1).TotalTime = PD(0).Timedata(ON2) - PD(0).Timedata(ON2 - 1)
                        MD(On1).MaxAccel = (MD(On1).FinalVel - PD(0).Velocitydata(ON2 - 1)) / MD(On1).TotalTime
                        MD(On1).DistTraveled = CSng(0.5 * MD(On1).TotalTime * (PD(0).Velocitydata(ON2 - 1) + MD(On1).FinalVel))
                        ' Retags the point with the piece's new index.
                        PD(0).WhatSeries(ON2) = On1
                        ON2 = CShort(ON2 + 1)
                        ' On1 moves on with each piece, so the loop resumes after the new
                        ' entries.
                        On1 = CShort(On1 + 1)
                        MD(On1) = dummy1
                        MD(On1).Limiter = 2
                        MD(On1).IsProfile = False
                        MD(On1).FinalVel = PD(0).Velocitydata(ON2)
                        MD(On1).TotalTime = PD(0).Timedata(ON2) - PD(0).Timedata(ON2 - 1)
                        MD(On1).MaxAccel = (MD(On1).FinalVel - PD(0).Velocitydata(ON2 - 1)) / MD(On1).TotalTime
                        MD(On1).DistTraveled = CSng(0.5 * MD(On1).TotalTime * (PD(0).Velocitydata(ON2 - 1) + MD(On1).FinalVel))
                        PD(0).WhatSeries(ON2) = On1
                        If dummy1.Method <> 1 And dummy1.Method <> 0 Then
                            ON2 = CShort(ON2 + 1)
                            On1 = CShort(On1 + 1)
                            MD(On1) = dummy1
                            MD(On1).Limiter = 2
                            MD(On1).IsProfile = False
                            MD(On1).FinalVel = PD(0).Velocitydata(ON2)
                            MD(On1).TotalTime = PD(0).Timedata(ON2) - PD(0).Timedata(ON2 - 1)
                            MD(On1).MaxAccel = (MD(On1).FinalVel - PD(0).Velocitydata(ON2 - 1)) / MD(On1).TotalTime
                            MD(On1).DistTraveled = CSng(0.5 * MD(On1).TotalTime * (PD(0).Velocitydata(ON2 - 1) + MD(On1).FinalVel))
                            PD(0).WhatSeries(ON2) = On1

                        End If
                        ' Added counts the extra entries created so far, so On1 - Added maps a
                        ' current index back to the index stored in WhatSeries. NextPt starts the
                        ' next search after the points already cut.
                        Added = CShort(Added + Too - 1)
                        NextPt = CShort(ON2 + 1)
                    End If
                    On1 = CShort(On1 + 1)
                Loop
                PrData.FocusedItem = Nothing

                ' Clearing every flag leaves NoSelSegs at 0 after the rebuild.
                For Too = 0 To NumberMotions
                    MD(Too).SelSegs = False
                Next Too
                LoadProfile()
                PrData.Refresh()
            End If
            GotOne = False

            DrawGraph()
        Catch ex As Exception
            report_error("AllAdvPrf.btnBreakApart", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Takes a snapshot of MD and its selection flags for a later paste; nothing is removed. With
    ''' no entries only GotASegment is set.
    ''' </summary>
    Public Sub btnCopySegs()
        Try
            Dim On1 As Short
            If NumberMotions >= 0 Then
                CutMode = False
                ReDim SS(NumberMotions)
                BS = NumberMotions
                ReDim BMD(NumberMotions)
                BMD = VB6.CopyArray(MD)

                For On1 = 0 To NumberMotions

                    If MD(On1).SelSegs Then
                        SS(On1) = True
                    Else
                        SS(On1) = False
                    End If

                Next On1

            End If
            GotOne = False
            GotASegment = True
        Catch ex As Exception
            report_error("AllAdvPrf.btnCopySegs", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Same snapshot as btnCopySegs but with CutMode set; MD is not changed here. Unlike the copy,
    ''' it runs even when there are no entries.
    ''' </summary>
    Public Sub btnCutSegs()
        Try
            Dim On1 As Short

            CutMode = True
            ReDim SS(NumberMotions)
            BS = NumberMotions
            ReDim BMD(NumberMotions)
            BMD = VB6.CopyArray(MD)

            For On1 = 0 To NumberMotions

                If MD(On1).SelSegs Then
                    SS(On1) = True
                Else
                    SS(On1) = False
                End If

            Next On1


            GotASegment = True

            DrawGraph()

        Catch ex As Exception
            report_error("AllAdvPrf.btnCutSegs", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Pastes the snapshot entries before the first selected entry, or after the last entry when
    ''' none is selected. It goes ahead only when the velocities meet. FV1, the final velocity
    ''' before the first copied entry (0 when entry 0 was copied), must equal LV1, the final
    ''' velocity before the paste position (0 at the start or end). FV2, the last copied entry's
    ''' final velocity, must equal LV2, which is also LV1.
    ''' </summary>
    Public Sub btnPasteSegs()
        Dim LV1, LV2, FV1, FV2 As Single
        Dim ONC, ONC2, NewNum As Short
        Dim ON3 As Short
        Try

            If GotASegment = False Then
                MsgBox("No segment selected", MsgBoxStyle.OKOnly)
                Exit Sub
            End If
            LV1 = 0
            LV2 = 0
            FV1 = 0
            FV2 = 0

            If NumberMotions >= 0 Then
                ' Starts at 1 because it reads the entry before the first flagged one; a flagged
                ' entry 0 is handled by the next line.
                For ONC = 1 To BS
                    If SS(ONC) = True Then
                        FV1 = BMD(ONC - 1).FinalVel
                        Exit For
                    End If
                Next ONC
                If SS(0) = True Then FV1 = 0
                For ONC = BS To 0 Step -1
                    If SS(ONC) = True Then
                        FV2 = BMD(ONC).FinalVel
                        Exit For
                    End If
                Next ONC

                ' If no entry is selected, the loop runs to completion and ON3 ends at
                ' NumberMotions + 1, the slot past the end, with LV1 and LV2 left at 0.
                ' btnPasteEnd relies on this, so a paste at the end needs a block that starts and
                ' ends at velocity 0.
                For ON3 = 0 To NumberMotions
                    If MD(ON3).SelSegs Then
                        If (ON3) <> 0 Then
                            LV1 = MD(ON3 - 1).FinalVel
                            LV2 = LV1
                        End If
                        Exit For
                    End If
                Next ON3
                ' Example: a block copied after an entry ending at 0 that itself ends at 0 can go
                ' after any entry ending at 0; a target after an entry ending at 5 shows message
                ' 49 instead.
                If LV1 = FV1 And LV2 = FV2 Then
                    NewNum = 0
                    For ONC = 0 To BS
                        If SS(ONC) Then
                            NumberMotions = CShort(NumberMotions + 1)
                            NewNum = CShort(NewNum + 1)
                        End If
                    Next ONC
                    ReDim Preserve MD(NumberMotions)
                    ' Shifts entries from ON3 up by NewNum to open the gap; at the end position
                    ' the range is empty. Example: A, B, C with B selected and two copied entries
                    ' X, Y gives A, X, Y, B, C.
                    For ONC2 = NumberMotions To (ON3 + NewNum) Step -1
                        MD(ONC2) = MD(CShort(ONC2 - NewNum))
                    Next ONC2
                    For ONC = 0 To BS
                        If SS(ONC) Then
                            MD(ON3) = BMD(ONC)
                            ON3 = CShort(ON3 + 1)
                        End If
                    Next ONC
                    ' Pasted entries arrive with their snapshot flags, so all flags are cleared
                    ' before the rebuild.
                    For ONC = 0 To NumberMotions
                        MD(ONC).SelSegs = False
                    Next ONC
                    LoadProfile()
                    PrData.FocusedItem = Nothing
                    PrData.Refresh()
                Else
                    ONC = MsgBox(FailedMessages(49), MsgBoxStyle.OKOnly)
                End If


            End If
            GotOne = False
            DrawGraph()
        Catch ex As Exception
            report_error("AllAdvPrf.btnPasteSegs", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Makes the table row selection match MD. Row Daycount - 1 (point Daycount) is selected when
    ''' its entry is selected, and so is the next row when the next point belongs to the same entry.
    ''' The last row is set separately because the loop stops one short. It then redraws the plot
    ''' and, when not loading, moves focus to the table.
    ''' </summary>
    Private Sub RefreshLines()
        Try
            Dim intheselected As Boolean = False
            Dim Daycount As Short
            For Daycount = 1 To PD(0).Numpoints

            Next Daycount

            For Daycount = 1 To PD(0).Numpoints - 1
                If MD(PD(0).WhatSeries(Daycount)).SelSegs Then
                    PrData.Items(Daycount - 1).Selected = True
                    If PD(0).WhatSeries(Daycount) = PD(0).WhatSeries(Daycount + 1) Then
                        PrData.Items(Daycount).Selected = True

                    End If

                Else
                    PrData.Items(Daycount - 1).Selected = False

                End If
            Next Daycount
            ' Numpoints 0 means there are no rows, so the last-row step is skipped.
            If PD(0).Numpoints > 0 Then
                PrData.Items(PD(0).Numpoints - 1).Selected = MD(PD(0).WhatSeries(PD(0).Numpoints)).SelSegs
            End If

            DrawGraph()

            If Not Loading Then PrData.Focus()

            PrData.Refresh()

        Catch ex As Exception
            report_error("AllAdvPrf.RefreshLines", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Closes the form from outside, which runs the unit conversion in FormClosed.
    ''' </summary>
    Public Sub RemoteUnload()
        Try

            Me.Close()

        Catch ex As Exception
            report_error("AllAdvPrf.RemoteUnload", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Clears every selection so btnPasteSegs finds no target and appends after the last entry.
    ''' </summary>
    Public Sub btnPasteEnd()
        Try
            Dim On1 As Short
            For On1 = 0 To NumberMotions
                MD(On1).SelSegs = False
            Next

            btnPasteSegs()
        Catch ex As Exception
            report_error("AllAdvPrf.btnPasteEnd", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
#End Region
#Region "Context Menus and stuff"
    ''' <summary>
    ''' Opens the MotionTest dialog modally.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            MotionTest.ShowDialog()

        Catch ex As Exception
            report_error("AllAdvPrf.Button1_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' The context menu items call the same public command methods defined above.
    ''' </summary>
    Private Sub DeleteSegmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSegmentToolStripMenuItem.Click
        Try
            btnDeleteMotion()
        Catch ex As Exception
            report_error("AllAdvPrf.DeleteSegmentToolStripMenuItem_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    Private Sub InsertSegmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertSegmentToolStripMenuItem.Click
        Try
            btnInsertMotion()
        Catch ex As Exception
            report_error("AllAdvPrf.InsertSegmentToolStripMenuItem_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    Private Sub BreakApartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BreakApartToolStripMenuItem.Click
        Try
            btnBreakApart()
        Catch ex As Exception
            report_error("AllAdvPrf.BreakApartToolStripMenuItem_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    Private Sub CopySegsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopySegToolStripMenuItem.Click
        Try
            btnCopySegs()
        Catch ex As Exception
            report_error("AllAdvPrf.CopySegsToolStripMenuItem_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Pastes before the first selected entry.
    ''' </summary>
    Private Sub PasteB4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteB4ToolStripMenuItem.Click
        Try
            btnPasteSegs()
        Catch ex As Exception
            report_error("AllAdvPrf.PasteB4ToolStripMenuItem_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Pastes after the last entry.
    ''' </summary>
    Private Sub PasteAfterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteAfterToolStripMenuItem1.Click
        Try
            btnPasteEnd()
        Catch ex As Exception
            report_error("AllAdvPrf.PasteAfterToolStripMenuItem1_Click", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    Private Sub NumberCycles2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberCycles2.TextChanged
        Try
            If Not IsHandleCreated Then Exit Sub ' a value the Designer gives while the form is built is not stored

            ' TryParse writes 0 into PR.Cycles when the text is not a number, which makes
            ' btnNext_Click refuse to continue.
            Single.TryParse(NumberCycles2.Text, PR.Cycles)


        Catch ex As Exception
            report_error("AllAdvPrf.NumberCycles2_TextChanged", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
#End Region
#Region "Graph Setup"
    ''' <summary>
    ''' Sets the plot titles, hides the legend and fills the chart area with a white-to-light-blue
    ''' gradient at 45 degrees. The Load handler calls it once, before any curve is drawn.
    ''' </summary>
    Private Sub CreateGraph(ByVal zgc As ZedGraphControl)
        Try
            Dim myPane As GraphPane = zgc.GraphPane

            myPane.Title.Text = "Actuator Motion Data"
            myPane.XAxis.Title.Text = "Time (s)"
            myPane.YAxis.Title.Text = "Velocity (" & User.Velocity & ")"
            myPane.Legend.IsVisible = False

            myPane.Chart.Fill = New Fill(Color.White, Color.FromArgb(220, 220, 255), 45.0F)

            zgc.AxisChange()
        Catch ex As Exception
            report_error("AllAdvPrf.CreateGraph", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Adds one curve two pixels wide with no symbols and rescales the axes.
    ''' </summary>
    Private Sub AddLine(ByVal zgc As ZedGraphControl, ByVal listtoadd As PointPairList, ByVal Color As System.Drawing.Color, ByVal Desc As String)
        Try
            Dim myCurve As LineItem
            Dim myPane As GraphPane = zgc.GraphPane

            myCurve = myPane.AddCurve(Desc, listtoadd, Color, SymbolType.None)
            myCurve.Line.Width = 2

            zgc.AxisChange()
        Catch ex As Exception
            report_error("AllAdvPrf.AddLine", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Works like AddLine but keeps the default line width.
    ''' </summary>
    Private Sub AddDwellLine(ByVal zgc As ZedGraphControl, ByVal listtoadd As PointPairList, ByVal Color As System.Drawing.Color, ByVal Desc As String)
        Try
            Dim myPane As GraphPane = zgc.GraphPane

            myPane.AddCurve(Desc, listtoadd, Color, SymbolType.None)

            zgc.AxisChange()
        Catch ex As Exception
            report_error("AllAdvPrf.AddDwellLine", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub
#End Region
End Class
#End Region
