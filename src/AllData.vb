' Shows a summary of the selected actuator sizing for the current project. When the form loads, it
' fills labels from the shared PR project record, the SelectedSA result and the MD loading array,
' and takes its unit captions from User. The forces, load, moments, pressure, weight and support
' note are filled only when FromWhat is eDataSource.BenchMark. The name and description boxes
' write back into PR on every change, so edits persist after leaving. The navigation and print
' routines close or reshow this form and pass control to neighbouring screens or the print options
' dialog, and every handler sends exceptions to report_error.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports System.Drawing.Printing
Friend Class AllData
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The form makes itself an MDI child of PnMDIForm and shows that parent before it is shown
	''' itself.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = PnMDIForm
		PnMDIForm.Show()
	End Sub
	
	Private Sub AllData_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
		Try
			Dim KeyAscii As Short = CShort(Asc(eventArgs.KeyChar))
			' Character code 34 is the double quote; it is zeroed and marked handled so that it
			' never reaches any text box on the form.
			If KeyAscii = 34 Then
				KeyAscii = 0
			End If
			eventArgs.KeyChar = Chr(KeyAscii)
			If KeyAscii = 0 Then
				eventArgs.Handled = True
			End If
		Catch excep As Exception
			report_error("AllData.AllData_KeyPress", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	
	Private Sub AllData_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Indexes 0 to 2 hold the three force component sums for the worst loading.
		Dim FindTotals(2) As Single
		Dim LoadToTime As Single
		Dim Counter As Short
		Try
			CenterForm(Me)
			Me.Height = 875
			' Marks this screen as the current one in PR before the menus are refreshed further
			' down.
			PR.CurrentScreen = 90
			txtName.Text = PR.Engineer
			' A stored description equal to the marker "#ERROR 448#" is shown as an empty box
			' instead of that text.
			If PR.ApplicationDescr = "#ERROR 448#" Then
				PR.ApplicationDescr = ""
			End If
			txtDescript.Text = PR.ApplicationDescr
			Config.Text = PR.Configurator
			txtRef.Text = PR.Reference
			
			StrokeLength.Text = CStr(System.Math.Round(PR.Stroke, 2))
			' Codes 1 to 5 map to orientation names, and any other value leaves the label
			' unchanged. Code 4 appends the incline and tilt angles to one decimal, e.g. "Incline
			' 15.0   Tilt  0.0".
			If PR.Orientation = 1 Then
				Orientation.Text = "Horizontal Up"
			ElseIf PR.Orientation = 2 Then 
				Orientation.Text = "Horizontal Down"
			ElseIf PR.Orientation = 3 Then 
				Orientation.Text = "Side"
			ElseIf PR.Orientation = 4 Then 
				Orientation.Text = "Incline  " & VB6.Format(PR.Incline, "0.0") & "   Tilt  " & VB6.Format(PR.Tilt, "0.0")
			ElseIf PR.Orientation = 5 Then 
				Orientation.Text = "Vertical"
			End If
			StrokeUsed.Text = VB6.Format(PR.StrokeUsed, "0.000")
			CycleTime.Text = VB6.Format(SelectedSA.TotalTime, "0.00")
			PeakSpeed.Text = VB6.Format(System.Math.Round(SelectedSA.MaxVel, 1), "0.0")
			
			FindTotals(0) = 0
			FindTotals(1) = 0
			FindTotals(2) = 0
			LoadToTime = 0
			If FromWhat = eDataSource.BenchMark Then
				' Sums each force component and the actual load over entries 0 through NumberLoads
				' of the worst loading.
				For Counter = 0 To MD(PR.WorstLoading).NumberLoads
					If MD(PR.WorstLoading).LFD(Counter).Force(0) <> 0 Then FindTotals(0) = FindTotals(0) + MD(PR.WorstLoading).LFD(Counter).Force(0)
					If MD(PR.WorstLoading).LFD(Counter).Force(1) <> 0 Then FindTotals(1) = FindTotals(1) + MD(PR.WorstLoading).LFD(Counter).Force(1)
					If MD(PR.WorstLoading).LFD(Counter).Force(2) <> 0 Then FindTotals(2) = FindTotals(2) + MD(PR.WorstLoading).LFD(Counter).Force(2)
					If MD(PR.WorstLoading).LFD(Counter).ActLoad <> 0 Then LoadToTime = LoadToTime + MD(PR.WorstLoading).LFD(Counter).ActLoad
				Next Counter 
				Forces.Text = VB6.Format(FindTotals(0), "0.00") & ", " & VB6.Format(FindTotals(1), "0.00") & ", " & VB6.Format(FindTotals(2), "0.00")
				Load_Renamed.Text = VB6.Format(LoadToTime, "0.00")
				Moments.Text = VB6.Format(SelectedSA.MomentValues(0), "0.0") & ", " & VB6.Format(SelectedSA.MomentValues(1), "0.0") & ", " & VB6.Format(SelectedSA.MomentValues(2), "0.0")
				AirPressure.Text = VB6.Format(MD(PR.WorstLoading).Pressure, "##0.0#")
				' The loading index is zero-based, so a WorstLoading of 2 is shown as "#3".
				PeakLoadinglbl.Text = PeakLoadinglbl.Text & " #" & CStr(PR.WorstLoading + 1)
			End If
			If FromWhat = eDataSource.BenchMark Then Weight.Text = VB6.Format(SelectedSA.TotalWeight, "0.00")
			
			' Warns when the selection needs more tube supports than the project entered, e.g.
			' Supports 3 against a TubeSupport of 2.
			If FromWhat = eDataSource.BenchMark And SelectedSA.Supports > PR.TubeSupport Then
				Notes.Visible = True
				Notes.Text = "The number of tube supports required were not entered, deflection may occur"
			End If
			
			CVvalue.Text = VB6.Format(SelectedSA.SweepVolume, "0.00")
			
			' The three force unit labels share one caption, as do the two length unit labels.
			For Counter = 0 To 2
				ForceUnit(Counter).Text = User.Force
			Next Counter
			
			For Counter = 0 To 1
				LengthUnit(Counter).Text = User.Length
			Next Counter
			PressureUnit(0).Text = User.Pressure
			AirFlowUnit.Text = User.AirFlow
			VelocityUnit.Text = User.Velocity
			MomentUnit(0).Text = User.Moment
			LoadUnit(0).Text = User.Load
			LoadUnit(1).Text = User.Load
			
			Versionlbl.Text = "Vers. 4.0.1"
			PnMDIForm.UpdateMenus()

            Dim s As String = ""
            s += "Caution: Because the specific deceleration conditions for your application are unknown, this software does NOT" & vbNewLine
            s += "calculate the additional inertia moments that are generated during deceleration.  Consideration of the" & vbNewLine
            s += "magnitude of deceleration moments should be part of the final selection of an actuator for your application." & vbNewLine
            s += "To learn more about inertia loads read our article on this topic:"

            Disclaimer.Text = s
		Catch excep As Exception
			report_error("AllData.AllData_Load", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	''' <summary>
	''' Closes this summary and returns the user to AllReport.
	''' </summary>
	Public Sub btnPrevious_Click()
		Try
			Me.Close()
			AllReport.Show()
		Catch excep As Exception
			report_error("AllData.btnPrevious_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	
	''' <summary>
	''' Closes this summary and moves on to PrintMotion.
	''' </summary>
	Public Sub btnNext_Click()
		Try
			Me.Close()
			PrintMotion.Show()
		Catch excep As Exception
			report_error("AllData.btnNext_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	
	''' <summary>
	''' Lets other forms close this one through the same error handling.
	''' </summary>
	Public Sub RemoteUnload()
		Try
			Me.Close()
		Catch excep As Exception
			report_error("AllData.RemoteUnload", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	
	''' <summary>
	''' ShowDialog blocks until the print options dialog is dismissed, and this form is then shown
	''' again.
	''' </summary>
	Public Sub btnPrint_Click()
		Try
			PnPrintOptions.ShowDialog()
			Me.Show()
		Catch excep As Exception
			report_error("AllData.btnPrint_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	''' <summary>
	''' Keeps PR.ApplicationDescr in step with the box. Setting the text during load also fires this
	''' handler and writes the same value back.
	''' </summary>
	Private Sub txtDescript_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDescript.TextChanged
		Try
			PR.ApplicationDescr = txtDescript.Text
		Catch excep As Exception
			report_error("AllData.txtDescript_TextChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub txtName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtName.TextChanged
		Try
			PR.Engineer = txtName.Text
		Catch excep As Exception
			report_error("AllData.txtName_TextChanged", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
End Class
