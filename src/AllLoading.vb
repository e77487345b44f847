Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Edits the load and force list of segment WhichSegment in MD; PR holds the orientation, tilt and
''' incline shared with the rest of the sizing.
''' </summary>
Friend Class AllLoading
	Inherits System.Windows.Forms.Form
	
	Private Sub AddForce_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AddForce.Click
		Try
			' call to Add New Force Element
			If PR.Orientation = 1 Or PR.Orientation = 4 Then
				'first stroke movement up thus here the cyl is above the sheet
				EditWhichLoad = MD(WhichSegment).NumberLoads + 1
				AllHUpF.ShowDialog()
			ElseIf PR.Orientation = 2 Then 
				EditWhichLoad = MD(WhichSegment).NumberLoads + 1
				AllHDnF.ShowDialog()
			ElseIf PR.Orientation = 3 Then 
				EditWhichLoad = MD(WhichSegment).NumberLoads + 1
				AllSideF.ShowDialog()
			ElseIf PR.Orientation = 5 Then 
				EditWhichLoad = MD(WhichSegment).NumberLoads + 1
				AllVertF.ShowDialog()
			End If 
			' if percentage of load is zero then indicates cancel of screen was clicked
			If MD(WhichSegment).LFD(EditWhichLoad).Force(0) = 0 And MD(WhichSegment).LFD(EditWhichLoad).Force(1) = 0 And MD(WhichSegment).LFD(EditWhichLoad).Force(2) = 0 Then
				EditWhichLoad = EditWhichLoad - 1
				MD(WhichSegment).NumberLoads = MD(WhichSegment).NumberLoads - 1
			End If 
			Loadloads()
		Catch excep As Exception
			report_error("AllLoading.AddForce_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub AddLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AddLoad.Click
		Try
			' call to Add New Load Element
			If PR.Orientation = 1 Or PR.Orientation = 4 Then
				'first stroke movement upthus here the cyl is above the sheet
				EditWhichLoad = MD(WhichSegment).NumberLoads + 1
				AllHUpL.ShowDialog()
			ElseIf PR.Orientation = 2 Then 
				EditWhichLoad = MD(WhichSegment).NumberLoads + 1
				AllHDnL.ShowDialog()
			ElseIf PR.Orientation = 3 Then 
				EditWhichLoad = MD(WhichSegment).NumberLoads + 1
				AllSideL.ShowDialog()
			ElseIf PR.Orientation = 5 Then 
				EditWhichLoad = MD(WhichSegment).NumberLoads + 1
				AllVertL.ShowDialog()
			End If 
			' if percentage of load is zero then indicates cancel of screen was clicked
			If MD(WhichSegment).LFD(EditWhichLoad).ActLoad = 0 Then
				EditWhichLoad = EditWhichLoad - 1
				MD(WhichSegment).NumberLoads = MD(WhichSegment).NumberLoads - 1
			End If 
			' reload the screen with all the elements
			Loadloads()
		Catch excep As Exception
			report_error("AllLoading.AddLoad_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub DeleteIt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DeleteIt.Click
		Try
			
			Dim i As Short
			Dim ToEnd As Boolean
			ToEnd = False
			
			' delete a force or general load
			If MD(WhichSegment).NumberLoads >= 0 Then
				If Loads.FocusedItem IsNot Nothing AndAlso Loads.FocusedItem.Index <> -1 Then
					For i = 0 To MD(WhichSegment).NumberLoads - 1
						If i = Loads.FocusedItem.Index Then
							ToEnd = True
						End If 
						' Once the selected row is reached every later entry moves down one. With
						' NumberLoads = 3 and row 1 selected, LFD(1) takes LFD(2) and LFD(2) takes
						' LFD(3), and the trim below drops index 3.
						If ToEnd Then
							MD(WhichSegment).LFD(i) = MD(WhichSegment).LFD(i + 1)
						End If 
					Next i
					
					MD(WhichSegment).NumberLoads = MD(WhichSegment).NumberLoads - 1
					' Deleting the only entry leaves -1, which cannot be a ReDim bound, so LFD is
					' emptied instead.
					If MD(WhichSegment).NumberLoads < 0 Then
						MD(WhichSegment).LFD = Nothing
					Else
						ReDim Preserve MD(WhichSegment).LFD(MD(WhichSegment).NumberLoads)
					End If 
					Loads.Items.Clear()
				End If 
                Loadloads()
			End If 
		Catch excep As Exception
			report_error("AllLoading.DeleteIt_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
		Try
			
			' -1 means the segment has no loads or forces; the dialog will not close until at
			' least one exists.
			If MD(WhichSegment).NumberLoads < 0 Then
				MsgBox(FailedMessages(62))
			Else
				Me.Close()
			End If 
			
		Catch excep As Exception
			report_error("AllLoading.Done_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub EditIt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EditIt.Click
		Try
			
			' edit a force or general load
            If MD(WhichSegment).NumberLoads >= 0 AndAlso Loads.FocusedItem IsNot Nothing AndAlso Loads.FocusedItem.Index <> -1 Then
				' The row index is used as the LFD index, which holds because Loadloads lists
				' entries in LFD order.
				EditWhichLoad = Loads.FocusedItem.Index
				EditLoads = True
                ' The screen is chosen by orientation and by IsLoad; orientations 1 and 4 share
                ' the same screens, and any other orientation opens nothing.
                If PR.Orientation = 1 Or PR.Orientation = 4 Then
                    ' if editing a load bring up highest load screen otherwise display highest force screen
                    If MD(WhichSegment).LFD(EditWhichLoad).IsLoad Then
                        AllHUpL.ShowDialog()
                    Else
                        AllHUpF.ShowDialog()
                    End If
                ElseIf PR.Orientation = 2 Then
                    If MD(WhichSegment).LFD(EditWhichLoad).IsLoad Then
                        AllHDnL.ShowDialog()
                    Else
                        AllHDnF.ShowDialog()
                    End If
                Else
                    If PR.Orientation = 3 Then
                        ' if editing a load bring up side load screen otherwise display side force screen
                        If MD(WhichSegment).LFD(EditWhichLoad).IsLoad Then
                            AllSideL.ShowDialog()
                        Else
                            AllSideF.ShowDialog()
                        End If
                    Else
                        If PR.Orientation = 5 Then
                            ' if editing a load bring up any other angle load screen
                            ' otherwise display any other angle force screen
                            If MD(WhichSegment).LFD(EditWhichLoad).IsLoad Then
                                AllVertL.ShowDialog()
                            Else
                                AllVertF.ShowDialog()
                            End If
                        End If
                    End If
                End If
				' The force screens clear EditLoads as they open and the load screens do not, so
				' it is cleared here too, before a new force is added.
				EditLoads = False
				' get all loads to display them
				Loadloads()
				
			End If 
		Catch excep As Exception
			report_error("AllLoading.EditIt_Click", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub AllLoading_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			Dim NoLoads As Boolean
			NoLoads = False
			CenterForm(Me)
			Loads.View = View.Details
			' The form is reused, so its columns are made again from none at each opening.
			Loads.Columns.Clear()
            ' need to make views for all angle of incline as the load will effect different forces
            If (UserSettings.Units = "English") Then
                ' Column keys are looked up by name in Loadloads, so they must stay the same in
                ' both unit branches.
                Loads.Columns.Add("LoadNumber", "#", CInt(VB6.TwipsToPixelsX(700)))
                Loads.Columns.Add("Load", "Loads (lbs)", CInt(VB6.TwipsToPixelsX(1100)))
                Loads.Columns.Add("ForceX", "Fx (lbf)", CInt(VB6.TwipsToPixelsX(950)))
                Loads.Columns.Add("ForceY", "Fy (lbf)", CInt(VB6.TwipsToPixelsX(950)))
                Loads.Columns.Add("ForceZ", "Fz (lbf)", CInt(VB6.TwipsToPixelsX(950)))
                Loads.Columns.Add("CGX", "CA X (in)", CInt(VB6.TwipsToPixelsX(1000)))
                Loads.Columns.Add("CGY", "CA Y (in)", CInt(VB6.TwipsToPixelsX(1000)))
                Loads.Columns.Add("CGZ", "CA Z (in)", CInt(VB6.TwipsToPixelsX(1000)))

            Else
                Loads.Columns.Add("LoadNumber", "#", CInt(VB6.TwipsToPixelsX(700)))
                Loads.Columns.Add("Load", "Loads (kg)", CInt(VB6.TwipsToPixelsX(1100)))
                Loads.Columns.Add("ForceX", "Fx (N)", CInt(VB6.TwipsToPixelsX(950)))
                Loads.Columns.Add("ForceY", "Fy (N)", CInt(VB6.TwipsToPixelsX(950)))
                Loads.Columns.Add("ForceZ", "Fz (N)", CInt(VB6.TwipsToPixelsX(950)))
                Loads.Columns.Add("CGX", "CA X (mm)", CInt(VB6.TwipsToPixelsX(1000)))
                Loads.Columns.Add("CGY", "CA Y (mm)", CInt(VB6.TwipsToPixelsX(1000)))
                Loads.Columns.Add("CGZ", "CA Z (mm)", CInt(VB6.TwipsToPixelsX(1000)))

            End If
            ' Description is added last in both branches, so its index stays after the CA columns.
            Loads.Columns.Add("Descr", "Description", CInt(VB6.TwipsToPixelsX(1400)))

            ' PData is only needed for the French labels and is released once the form is filled.
            PData = New PneumaticData
            If (UserSettings.Language = "French") Then
                AddLoad.Text = PData.LangRetrieve(43)
                AddForce.Text = PData.LangRetrieve(42)
                EditIt.Text = PData.LangRetrieve(119)
                DeleteIt.Text = PData.LangRetrieve(101)
                Other.Text = PData.LangRetrieve(110)
                OtherRod.Text = PData.LangRetrieve(52)
                Degrees(0).Text = PData.LangRetrieve(100)
                Degrees(1).Text = PData.LangRetrieve(100)
                Degrees(2).Text = PData.LangRetrieve(100)
                Done.Text = PData.LangRetrieve(113)
                Me.Text = PData.LangRetrieve(180)
                Loads.Columns(1).Text = PData.LangRetrieve(176)
            End If
            ' load the proper pictures and angle of incline locations
            If PR.Orientation = 4 Then
                ' Only orientation 4 shows an angle group: FromWhat 1 shows the rod incline, 0
                ' shows tilt and incline.
                If FromWhat = 1 Then
                    OtherRod.Visible = True
                    Other.Visible = False
                ElseIf FromWhat = 0 Then
                    OtherRod.Visible = False
                    Other.Visible = True
                End If
            Else
                ' Tilt only applies to orientation 4, so it is reset to zero for every other
                ' orientation.
                PR.Tilt = 0
                Other.Visible = False
                OtherRod.Visible = False
            End If
            ' if in edit mode use the segment being edited
            If EditMode Then
                ' This has to come before Loadloads so the list shows the segment being edited.
                WhichSegment = Needed
            End If
            ActuatorTilt.Value = CStr(PR.Tilt)
            Incline.Value = CStr(PR.Incline)
            ' InclineRod shows the complement of the incline: PR.Incline 30 shows 60, and
            ' InclineRod_Change turns 60 back into 30, so both fields keep the same PR.Incline.
            InclineRod.Value = CStr(90 - PR.Incline)
            ' load the data if it exists from a previous of the stroke
            Loadloads()
            PData = Nothing
        Catch excep As System.Exception
			report_error("AllLoading.AllLoading_Load", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	' divide a loacl saved version of all the loads and forces into the global variables = MD= motion data.
	' these variables will be used in the velocity screens and in some simulations.
	' also add all the loads and forces to the listview box for display..
	' therefore it can be fed back into the velocity screen from here.
	Public Sub Loadloads()
		Try
			Dim I As Short
			Dim Q As ListViewItem
			Loads.Items.Clear()
			' load the listview boxes of the loads and the forces
            ' data is loaded into global variables in mode data MD()
            For I = 0 To MD(WhichSegment).NumberLoads
                ' Rows are added in LFD order and show I + 1, so row Index equals the LFD index;
                ' Edit and Delete use the row index directly on LFD.
                Q = Loads.Items.Add("n" & CStr(I), VB6.Format(I + 1, "0"), "")
                ' add the columns but if they exist then update.... must check for
                ' Degrees change because we keep adding in rows over and over
                If Q.SubItems.Count > Loads.Columns("Load").Index Then
                    Q.SubItems(Loads.Columns("Load").Index).Text = VB6.Format(MD(WhichSegment).LFD(I).ActLoad, "0.00")
                Else
                    Q.SubItems.Insert(Loads.Columns("Load").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MD(WhichSegment).LFD(I).ActLoad, "0.00")))
                End If
                If Q.SubItems.Count > Loads.Columns("ForceX").Index Then
                    Q.SubItems(Loads.Columns("ForceX").Index).Text = VB6.Format(MD(WhichSegment).LFD(I).Force(0), "0.00")
                Else
                    Q.SubItems.Insert(Loads.Columns("ForceX").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MD(WhichSegment).LFD(I).Force(0), "0.00")))
                End If
                If Q.SubItems.Count > Loads.Columns("ForceY").Index Then
                    Q.SubItems(Loads.Columns("ForceY").Index).Text = VB6.Format(MD(WhichSegment).LFD(I).Force(1), "0.00")
                Else
                    Q.SubItems.Insert(Loads.Columns("ForceY").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MD(WhichSegment).LFD(I).Force(1), "0.00")))
                End If
                If Q.SubItems.Count > Loads.Columns("ForceZ").Index Then
                        Q.SubItems(Loads.Columns("ForceZ").Index).Text = VB6.Format(MD(WhichSegment).LFD(I).Force(2), "0.00")
                Else
                    Q.SubItems.Insert(Loads.Columns("ForceZ").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MD(WhichSegment).LFD(I).Force(2), "0.00")))
                End If

                If Q.SubItems.Count > Loads.Columns("CGX").Index Then
                    Q.SubItems(Loads.Columns("CGX").Index).Text = VB6.Format(MD(WhichSegment).LFD(I).COG(0), "0.000")
                Else
                    Q.SubItems.Insert(Loads.Columns("CGX").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MD(WhichSegment).LFD(I).COG(0), "0.000")))
                End If

                If Q.SubItems.Count > Loads.Columns("CGY").Index Then
                    Q.SubItems(Loads.Columns("CGY").Index).Text = VB6.Format(MD(WhichSegment).LFD(I).COG(1), "0.000")
                Else
                    Q.SubItems.Insert(Loads.Columns("CGY").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MD(WhichSegment).LFD(I).COG(1), "0.000")))
                End If
                If Q.SubItems.Count > Loads.Columns("CGZ").Index Then
                    Q.SubItems(Loads.Columns("CGZ").Index).Text = VB6.Format(MD(WhichSegment).LFD(I).COG(2), "0.000")
                Else
                    Q.SubItems.Insert(Loads.Columns("CGZ").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, VB6.Format(MD(WhichSegment).LFD(I).COG(2), "0.000")))
                End If
                If Q.SubItems.Count > Loads.Columns("Descr").Index Then
                    Q.SubItems(Loads.Columns("Descr").Index).Text = MD(WhichSegment).LFD(I).Description
                Else
                    Q.SubItems.Insert(Loads.Columns("Descr").Index, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, MD(WhichSegment).LFD(I).Description))
                End If
            Next I
		Catch excep As Exception
			report_error("AllLoading.Loadloads", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub AllLoading_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Try
			' if in edit mode then copy the data to the other motions
			If EditMode Then
				' Needed is the loop counter here, so after closing it holds NumberMotions + 1
				' rather than the segment that was edited.
				For Needed = 0 To NumberMotions
					If MD(Needed).SelSegs Then
						If Needed <> WhichSegment Then
							' Every other selected segment gets this segment's list and its last
							' index, so all selected motions end up with the same loads.
							MD(Needed).LFD = VB6.CopyArray(MD(WhichSegment).LFD)
							MD(Needed).NumberLoads = MD(WhichSegment).NumberLoads
						End If 
					End If 
				Next Needed
			End If 
			
		Catch excep As Exception
			report_error("AllLoading.AllLoading_FormClosed", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
	
	Private Sub Incline_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Incline.Change
        Try
            ' Val reads only the leading number, so "12abc" gives 12 and a blank field gives 0
            ' instead of raising an error.
            PR.Incline = CSng(Val(Incline.Text))
        Catch excep As Exception
            report_error("AllLoading.Incline_Change", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub InclineRod_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InclineRod.Change
        Try
            ' CDbl raises on text that is not a number; the error is reported and PR.Incline keeps
            ' its previous value.
            PR.Incline = CSng(90 - CDbl(InclineRod.Value))
        Catch excep As Exception
            report_error("AllLoading.InclineRod_Change", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

	
	Private Sub ActuatorTilt_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ActuatorTilt.Change
		Try
			' Same as Incline: text that is not a number sets the tilt to 0.
			PR.Tilt = CSng(Val(ActuatorTilt.Text))
        Catch excep As Exception
            report_error("AllLoading.ActuatorTilt_Change", "Exception", "Exception: " & excep.ToString)
		End Try
	End Sub
End Class
