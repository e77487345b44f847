' Reads a saved pneumatic application file into the shared PR record and the MD motion array, then
' rebuilds the screens at the step the file was saved at. The first field is a version string that
' selects one of two field layouts. "Vers. 3.2.1" files hold a single move with one set of loads
' and forces, which are converted into MD entries here. Any other version string reads motions and
' their load records directly. Fields are read in a fixed order with Input, so each read depends
' on all earlier ones, and at the end PR, MD and NumberMotions are copied into BPR, BMD and
' BNumberMotions as the saved-state baseline.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.Compatibility

Partial Module PneumBandandLS
	''' <summary>
	''' Opens fname for sequential input and overwrites the module's shared application state. Every
	''' exception is caught and reported inside, so a caller gets no exception back when loading
	''' fails.
	''' </summary>
	Public Sub LoadPneumApp(ByRef fname As String)
		
		' f holds the file number from FreeFile. It stays 0 until the file is opened, which the
		' handler uses to decide whether to close it.
		Dim f As Short
		' i indexes switches and motions; J indexes load records within a motion.
		Dim i As Short
		Dim J As Short
		Dim temp As String
		' rate only receives three values of the 3.2.1 layout that are read and then discarded.
		Dim rate As Single
		' fileVersion keeps the first field of the file and steers both the field layout and the
		' way the screens are restored.
		Dim fileVersion As String
		Try
			
			temp = "1"
			
			' PD, MD, PR, the profile form and SelectedSA are reset before reading only when
			' Common.WhereAt is above 2. At 1 or 2, those structures are read over as they stand.
			If Common.WhereAt > 2 Then
				Common.PD.Initialize()
				Common.MD.Initialize()
				PR.Initialize()
				' Calling the form's Load handler directly re-runs its setup with a null sender.
				AllAdvPrf.AllAdvPrf_Load(Nothing, New System.EventArgs())
                SelectedSA.Initialize()
			End If


            ' SelectedSA is reset on every load, whatever the current step.
            SelectedSA.Initialize()
			' The opened file's step 2 starts from every catalogue box ticked, not the ticks of the application before.
			dynIsClicked = False
			' The profile list is switched to details view and given eight columns: segment,
			' acceleration, final velocity, move time, total time, this move, absolute distance
			' and error. Widths are written in twips and converted to pixels for the display.
			AllAdvPrf.PrData.View = System.Windows.Forms.View.Details
			AllAdvPrf.PrData.Columns.Add("SegmentNo", "Segment", CInt(VB6.TwipsToPixelsX(900)))
			AllAdvPrf.PrData.Columns.Add("Accel", "Acceleraton", CInt(VB6.TwipsToPixelsX(1300)))
			AllAdvPrf.PrData.Columns.Add("Velocity", "Final Velocity", CInt(VB6.TwipsToPixelsX(1300)))
			AllAdvPrf.PrData.Columns.Add("TimeMove", "Move Time", CInt(VB6.TwipsToPixelsX(1100)))
			AllAdvPrf.PrData.Columns.Add("AbsTime", "Total Time", CInt(VB6.TwipsToPixelsX(1000)))
			AllAdvPrf.PrData.Columns.Add("Distance", "This Move", CInt(VB6.TwipsToPixelsX(1100)))
			AllAdvPrf.PrData.Columns.Add("AbsDist", "Abs Distance", CInt(VB6.TwipsToPixelsX(1300)))
			AllAdvPrf.PrData.Columns.Add("Error", "Error", CInt(VB6.TwipsToPixelsX(650)))
            PASelect.Close()
			
			' FreeFile gives an unused file number. The file stays open until the FileClose in one
			' of the two layout branches, or the one in the handler.
			f = FreeFile()
			
			' Input mode reads comma- or line-delimited values in sequence. Every Input below must
			' match the order and types the file was written with, or one misplaced field shifts
			' all later ones.
			FileOpen(f, fname, OpenMode.Input)
			
			Input(f, temp)
			
			fileVersion = temp
			
			' For 3.2 and 3.2.1 files, PR is reset again once the version is known, so fields
			' their layout lacks start from initialized values.
			Select Case fileVersion
				Case "Vers. 3.2", "Vers. 3.2.1"
                    PR.Initialize()
			End Select
			
            ' Diagnostic console output only; it changes no state.
            Console.WriteLine("temp2: " + fileVersion.ToString())

            ' Units through DateCreated are common to both layouts and are read before the layout
            ' is chosen.
            Input(f, UserSettings.Units)
			
			'UPGRADE_WARNING: Couldn't resolve default property of object PR.Stroke. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Input(f, PR.Stroke)
			
			Input(f, PR.Orientation)
			
			Input(f, PR.AirPressure)
			
			'UPGRADE_WARNING: Couldn't resolve default property of object PR.Cycles. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			Input(f, PR.Cycles)
			
			Input(f, PR.Motion)
			
			Input(f, PR.ApplicationDescr)
			
			Input(f, PR.Customer)
			
			Input(f, PR.Distributor)
			
			Input(f, PR.Reference)
			
			Input(f, PR.Engineer)
			
			Input(f, PR.Configurator)
			
			Input(f, PR.TotalPrice)
			
			Input(f, PR.NumberOptions)
			
			Input(f, PR.DateCreated)
			
			' Every version except "Vers. 3.2.1" takes this layout, including version strings not
			' matched anywhere below. Those files are read fully and only rejected when the
			' screens are about to be restored.
			If fileVersion <> "Vers. 3.2.1" Then
				
				Input(f, PR.Deflection)
				
				Input(f, PR.AddTNuts)
				
				Input(f, PR.Incline)
				
				Input(f, PR.Tilt)
				
				Input(f, PR.TubeSupport)
				
				Input(f, PR.FloatMount)
				
				Input(f, PR.FootMount)
				
				Input(f, PR.MountPlates)
				
				Input(f, PR.FourPort(0))
				
				Input(f, PR.FourPort(1))
				
				Input(f, PR.SingleEnd)
				
				Input(f, PR.ActuatorSelected)
				
				Input(f, PR.CarrierSizing(0))
				
				Input(f, PR.CarrierSizing(1))
				
				Input(f, PR.CarrierSizing(2))
				
				Input(f, PR.CarrierSizing(3))
				
				Input(f, PR.CarrierSizing(4))
				
				Input(f, PR.DefaultDistanceAux)
				
				Input(f, PR.AuxCarrierDist)
				
				Input(f, PR.DefaultDistanceDual180)
				
				Input(f, PR.Dual180Distance)
				
				Input(f, PR.AuxPiston)
				
				Input(f, PR.ShocksType(0))
				
				Input(f, PR.ShocksType(1))
				
				Input(f, PR.ShocksType(2))
				
				Input(f, PR.ShockQuantity(0))
				
				Input(f, PR.ShockQuantity(1))
				
				Input(f, PR.ShockPosition)
				
				Input(f, PR.ShockHardware)
				
				Input(f, PR.NumberSwitches)
				
                ' The loop bound is inclusive, so NumberSwitches is the last index rather than a
                ' count: a stored 2 reads three Lead/Switches pairs. ReDim Preserve grows SD by
                ' one slot per pass and keeps earlier entries.
                For i = 0 To PR.NumberSwitches
                    ReDim Preserve PR.SD(i)
                    Input(f, PR.SD(i).Lead)

                    Input(f, PR.SD(i).Switches)
                Next
				
				Input(f, PR.Magnet)
				
				' Series(0) to Series(3) are present in every file of this layout.
				Input(f, PR.Series(0))
				
				Input(f, PR.Series(1))
				
				Input(f, PR.Series(2))
				
				Input(f, PR.Series(3))
				
				' Only these versions, and the current "Vers. 4.0.1" that SavePneumApp writes, store
				' Series(4) to Series(6); "Vers. 4.0.0 Test" and "Vers. 4.1.0 Alpha" do not.
				If fileVersion = "Vers. 4.1.1 Alpha" Or fileVersion = "Vers. 4.0.0" Or fileVersion = TOLOSIZE_VERSION Then
					
					Input(f, PR.Series(4))
					
					Input(f, PR.Series(5))
					
					Input(f, PR.Series(6))
				Else
					
					' Layouts without these three series fields get 0, so values from a previous
					' application do not remain.
					PR.Series(4) = 0
					
					PR.Series(5) = 0
					
					PR.Series(6) = 0
				End If
				
                Console.WriteLine("PR.Series(0): " + PR.Series(0).ToString())
                Console.WriteLine("PR.Series(1): " + PR.Series(1).ToString())
                Console.WriteLine("PR.Series(2): " + PR.Series(2).ToString())
                Console.WriteLine("PR.Series(3): " + PR.Series(3).ToString())
                Console.WriteLine("PR.Series(4): " + PR.Series(4).ToString())
                Console.WriteLine("PR.Series(5): " + PR.Series(5).ToString())
                Console.WriteLine("PR.Series(6): " + PR.Series(6).ToString())
				
				Input(f, PR.Taper)
				
				Input(f, PR.FurthestScreen)
				
				Input(f, PR.ShockAlignment)
				
				Input(f, PR.Expires)
				
				Input(f, PR.Special)
				
				Input(f, PR.SpecialDescription)
				
				Input(f, PR.SpecialPrice)
				
				Input(f, PR.CurrentScreen)
				
				' Only index 1 of SafetyFactor is stored in the file.
				Input(f, PR.SafetyFactor(1))
				
				Input(f, PR.LatestAct)
				
				Input(f, PR.MetricAct)
				
				Input(f, PR.Dwells(0))
				
				Input(f, PR.Dwells(1))
				
				Input(f, PR.CustomPrice)
				
				Input(f, PR.StrokeUsed)
				
				Input(f, PR.GoingUp)
				
				' NumberMotions is also the last index of MD, so 0 means one motion.
				Input(f, NumberMotions)
				
                For i = 0 To NumberMotions
                    ' MD grows one entry per pass; ReDim Preserve keeps the motions already read.
                    ReDim Preserve MD(i)
                    Input(f, MD(i).ByTime)

                    Input(f, MD(i).Cap)

                    Input(f, MD(i).Distance)

                    Input(f, MD(i).DistTraveled)

                    Input(f, MD(i).DwellTime)
					
					'UPGRADE_WARNING: Couldn't resolve default property of object MD().FinalVel. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    Input(f, MD(i).FinalVel)
					
					'UPGRADE_WARNING: Couldn't resolve default property of object MD().IsProfile. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    Input(f, MD(i).IsProfile)
					
					'UPGRADE_WARNING: Couldn't resolve default property of object MD().Limiter. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    Input(f, MD(i).Limiter)
					
					'UPGRADE_WARNING: Couldn't resolve default property of object MD().MaxAccel. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    Input(f, MD(i).MaxAccel)
					
					'UPGRADE_WARNING: Couldn't resolve default property of object MD().Method. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    Input(f, MD(i).Method)
					
					'UPGRADE_WARNING: Couldn't resolve default property of object MD().NumberLoads. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    Input(f, MD(i).NumberLoads)
					
					'UPGRADE_WARNING: Couldn't resolve default property of object MD().SelSegs. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    Input(f, MD(i).SelSegs)
					
					'UPGRADE_WARNING: Couldn't resolve default property of object MD().TotalTime. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    Input(f, MD(i).TotalTime)

                    Input(f, MD(i).Pressure)
					
                    ' NumberLoads is a last index as well, so a motion with NumberLoads 0 still
                    ' reads one load record. Initialize runs before the reads, so the file's
                    ' values overwrite whatever it sets.
                    For J = 0 To MD(i).NumberLoads
                        ReDim Preserve MD(i).LFD(J)
                        MD(i).LFD(J).Initialize()
                        Input(f, MD(i).LFD(J).ActLoad)

                        Input(f, MD(i).LFD(J).COG(0))

                        Input(f, MD(i).LFD(J).COG(1))

                        Input(f, MD(i).LFD(J).COG(2))

                        Input(f, MD(i).LFD(J).Force(0))

                        Input(f, MD(i).LFD(J).Force(1))

                        Input(f, MD(i).LFD(J).Force(2))

                        Input(f, MD(i).LFD(J).IsLoad)

                        Input(f, MD(i).LFD(J).PercentLoad)

                        Input(f, MD(i).LFD(J).Supported(0))

                        Input(f, MD(i).LFD(J).Supported(1))

                        Input(f, MD(i).LFD(J).Supported(2))
						
						'UPGRADE_WARNING: Couldn't resolve default property of object MD().LFD().Description. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
						Input(f, MD(i).LFD(J).Description)
					Next 
                Next
				
				' "Pneumatic Version 3.034" files hold one field in place of the three APF values.
				' That field is read into temp and dropped, keeping the later fields aligned.
				If fileVersion <> "Pneumatic Version 3.034" Then
					
					Input(f, PR.APF)
					
					Input(f, PR.APFCable)
					
					Input(f, PR.APFVoltage)
				Else
					
					Input(f, temp)
				End If
				
				' The 4.x versions append four more fields: two read into temp and discarded, then
				' ActinListLoad and WhereAt. WhereAt is the step used further down to restore the
				' screens.
				If fileVersion = "Vers. 4.0.0 Test" Or fileVersion = "Vers. 4.1.0 Alpha" Or fileVersion = "Vers. 4.1.1 Alpha" Or fileVersion = "Vers. 4.0.0" Or fileVersion = TOLOSIZE_VERSION Then
					
					Input(f, temp)
					
					Input(f, temp)
					
					Input(f, ActinListLoad)
					
					Input(f, WhereAt)
				End If
				
				' The file is closed here, before DefineUnits and any screen work.
				FileClose(f)
				
				' DefineUnits runs only after every field, Units included, has been read.
				DefineUnits()
			Else
				
				'This for versions 3.2.1 files.
				
				Input(f, PR.MoveVelocity)
				
				' The 3.2.1 layout stores one actuator load, one external load and one force, with
				' their centres, directly in PR. These are turned into MD load records further
				' down.
				Input(f, PR.LoadSupported)
				
				Input(f, PR.ForceCenter(0))
				
				Input(f, PR.ForceCenter(1))
				
				Input(f, PR.ForceCenter(2))
				
				Input(f, PR.Force(0))
				
				Input(f, PR.Force(1))
				
				Input(f, PR.Force(2))
				
				Input(f, PR.LoadCenter(0))
				
				Input(f, PR.LoadCenter(1))
				
				Input(f, PR.LoadCenter(2))
				
				Input(f, PR.ActLoad)
				
				Input(f, PR.Load(0))
				
				Input(f, PR.Load(1))
				
				Input(f, PR.Load(2))
				
				Input(f, PR.ExtLoadCenter(0))
				
				Input(f, PR.ExtLoadCenter(1))
				
				Input(f, PR.ExtLoadCenter(2))
				
				Input(f, PR.ExtLoad)
				
				Input(f, PR.extForce)
				
				Input(f, PR.Deflection)
				
				Input(f, PR.Supported(0))
				
				Input(f, PR.Supported(1))
				
				Input(f, PR.Supported(2))
				
				Input(f, PR.Supported(3))
				
				Input(f, PR.Supported(4))
				
				Input(f, PR.ExtSupported(0))
				
				Input(f, PR.ExtSupported(1))
				
				Input(f, PR.ExtSupported(2))
				
				Input(f, PR.AddTNuts)
				
				Input(f, PR.Incline)
				
				Input(f, PR.Tilt)
				
				Input(f, PR.TubeSupport)
				
				Input(f, PR.FloatMount)
				
				Input(f, PR.FootMount)
				
				Input(f, PR.MountPlates)
				
				Input(f, PR.FourPort(0))
				
				Input(f, PR.FourPort(1))
				
				Input(f, PR.SingleEnd)
				
				Input(f, PR.ActuatorSelected)
				
				Input(f, PR.CarrierSizing(0))
				
				Input(f, PR.CarrierSizing(1))
				
				Input(f, PR.CarrierSizing(2))
				
				Input(f, PR.CarrierSizing(3))
				
				Input(f, PR.CarrierSizing(4))
				
				Input(f, PR.DefaultDistanceAux)
				
				Input(f, PR.AuxCarrierDist)
				
				Input(f, PR.DefaultDistanceDual180)
				
				Input(f, PR.Dual180Distance)
				
				Input(f, PR.AuxPiston)
				
				Input(f, PR.ShocksType(0))
				
				Input(f, PR.ShocksType(1))
				
				Input(f, PR.ShocksType(2))
				
				Input(f, PR.ShockQuantity(0))
				
				Input(f, PR.ShockQuantity(1))
				
				Input(f, PR.ShockPosition)
				
				Input(f, PR.ShockHardware)
				
				Input(f, PR.NumberSwitches)
				
                ' As in the newer layout, the bound is inclusive, so NumberSwitches + 1 pairs are
                ' read.
                For i = 0 To PR.NumberSwitches
                    ReDim Preserve PR.SD(i)
                    PR.SD.Initialize()
                    Input(f, PR.SD(i).Lead)

                    Input(f, PR.SD(i).Switches)
                Next
				
				Input(f, PR.Magnet)
				
				Input(f, PR.Series(0))
				
				Input(f, PR.Series(1))
				
				Input(f, PR.Series(2))
				
				Input(f, PR.Series(3))
				
				Input(f, PR.Taper)
				
				' Three values of this layout are read into rate and discarded; PR has no place
				' for them.
				Input(f, rate)
				
				Input(f, rate)
				
				Input(f, rate)
				
				Input(f, PR.ShockAlignment)
				
				Input(f, PR.Expires)
				
				Input(f, PR.Special)
				
				Input(f, PR.SpecialDescription)
				
				Input(f, PR.SpecialPrice)
				
				Input(f, PR.CurrentScreen)
				
				Input(f, PR.SafetyFactor(1))
				
				Input(f, PR.LatestAct)
				
				Input(f, PR.MetricAct)
				
				Input(f, PR.Dwells(0))
				
				Input(f, PR.Dwells(1))
				
				Input(f, PR.CustomPrice)
				
				' Three trailing fields are read into temp and discarded.
				Input(f, temp)
				
				Input(f, temp)
				
				Input(f, temp)
				
				FileClose(f)
				
                ' MD(0) becomes the single profile move of the old file. Its cap, time, distance
                ' and pressure are taken from PR, with the distance equal to the full stroke.
                ReDim Preserve MD(0)
                MD(0).Cap = PR.MoveVelocity
                MD(0).TotalTime = PR.MoveTime
                MD(0).Distance = PR.Stroke
                MD(0).IsProfile = True
                MD(0).Pressure = PR.AirPressure
				
				' ByTime is the inverse of PR.Motion: Motion False gives a move defined by time.
				If PR.Motion = False Then
					
					MD(0).ByTime = True
				Else
					
					MD(0).ByTime = False
				End If
				
				' A positive first dwell becomes a second, non-profile motion lasting Dwells(0) at
				' the same pressure; otherwise only motion 0 exists. Example: Dwells(0) = 0.5
				' gives NumberMotions 1 and MD(1).TotalTime 0.5.
				If PR.Dwells(0) > 0 Then
					NumberMotions = 1
					ReDim Preserve MD(1)
					
					MD(1).IsProfile = False
					
					MD(1).TotalTime = PR.Dwells(0)
					
					MD(1).Pressure = PR.AirPressure
				Else
					
					NumberMotions = 0
				End If
				
				' Each motion, the dwell included, gets the same load records. J starts at -1 and
				' each positive source adds the next index, so records are packed without gaps.
				' Example: ActLoad 10, ExtLoad 0 and Force(1) 5 give LFD(0) with ActLoad 10 at
				' LoadCenter and LFD(1) with the forces at ForceCenter. If nothing is positive, no
				' record is added.
				For i = 0 To NumberMotions
					
					J = -1
					If PR.ActLoad > 0 Then
						
						J = J + 1
						
						'UPGRADE_WARNING: Couldn't resolve default property of object MD.LFD. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
						ReDim Preserve MD(i).LFD(J)
						
						'UPGRADE_WARNING: Couldn't resolve default property of object MD.LFD.Initialize. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
						MD(i).LFD(J).Initialize()
						
						MD(i).LFD(J).ActLoad = PR.ActLoad
						
						MD(i).LFD(J).COG(0) = PR.LoadCenter(0)
						
						MD(i).LFD(J).COG(1) = PR.LoadCenter(1)
						
						MD(i).LFD(J).COG(2) = PR.LoadCenter(2)
						
					End If
					
					If PR.ExtLoad > 0 Then
						
						J = J + 1
						
						'UPGRADE_WARNING: Couldn't resolve default property of object MD.LFD. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
						ReDim Preserve MD(i).LFD(J)
						
						'UPGRADE_WARNING: Couldn't resolve default property of object MD.LFD.Initialize. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
						MD(i).LFD(J).Initialize()
						
						MD(i).LFD(J).ActLoad = PR.ExtLoad
						
						MD(i).LFD(J).COG(0) = PR.ExtLoadCenter(0)
						
						MD(i).LFD(J).COG(1) = PR.ExtLoadCenter(1)
						
						MD(i).LFD(J).COG(2) = PR.ExtLoadCenter(2)
						
					End If
					
					' A force record is added when any axis component is positive. All three
					' components are then copied, including those at zero or below.
					If PR.Force(0) > 0 Or PR.Force(1) > 0 Or PR.Force(2) > 0 Then
						
						J = J + 1
						
						'UPGRADE_WARNING: Couldn't resolve default property of object MD.LFD. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
						ReDim Preserve MD(i).LFD(J)
						
						'UPGRADE_WARNING: Couldn't resolve default property of object MD.LFD.Initialize. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
						MD(i).LFD(J).Initialize()
						
						MD(i).LFD(J).Force(0) = PR.Force(0)
						
						MD(i).LFD(J).Force(1) = PR.Force(1)
						
						MD(i).LFD(J).Force(2) = PR.Force(2)
						
						MD(i).LFD(J).COG(0) = PR.ForceCenter(0)
						
						MD(i).LFD(J).COG(1) = PR.ForceCenter(1)
						
						MD(i).LFD(J).COG(2) = PR.ForceCenter(2)
						
					End If
					
				Next 
				
				' In this branch DefineUnits runs after the old layout has been converted into MD.
				DefineUnits()
				
				'The following special features are transferred in the PR structure.
				
				With PR
					
					
					' BMD is sized to NumberMotions and then replaced with a copy of MD, and
					' BNumberMotions is set. The same baseline is taken again at the end of the
					' load.
					ReDim BMD(NumberMotions)
					
                    BMD = VB6.CopyArray(MD)
					
					BNumberMotions = NumberMotions
					
				End With
			End If
			
			' The main window title shows the opened file's path after the fixed title text.
			PnMDIForm.Text = "Fenlenex Pneumatic Sizing and Selection Software - " + fname
			
			PnMDIForm.UpdateMenus()
			
            ' The actuator selection comes from PR.LatestAct as read from the file.
            SelectedSA.Actuator = PR.LatestAct

            ' The carrier is the first CarrierSizing entry equal to 1, checked from index 0 to 4.
            ' If none is 1, SelectedSA.Carrier keeps the value Initialize gave it. Example:
            ' CarrierSizing 0,1,0,1,0 selects BELT_DRIVE.
            If (PR.CarrierSizing(0) = 1) Then
                SelectedSA.Carrier = Common.CarrierType.NONE
            ElseIf (PR.CarrierSizing(1) = 1) Then
                SelectedSA.Carrier = Common.CarrierType.BELT_DRIVE
            ElseIf (PR.CarrierSizing(2) = 1) Then
                SelectedSA.Carrier = Common.CarrierType.LEAD_SCREW
            ElseIf (PR.CarrierSizing(3) = 1) Then
                SelectedSA.Carrier = Common.CarrierType.PARALLEL_BELT_DRIVE
            ElseIf (PR.CarrierSizing(4) = 1) Then
                SelectedSA.Carrier = Common.CarrierType.PLATE_ROD
            End If
			
			
			'load the screen data

            Console.WriteLine("WhereAt: " + WhereAt.ToString())

			' Only the 4.x versions stored WhereAt, so only they restore by it. The 3.x files
			' restore by PR.CurrentScreen instead.
			If fileVersion = "Vers. 4.0.0 Test" Or fileVersion = "Vers. 4.1.0 Alpha" Or fileVersion = "Vers. 4.1.1 Alpha" Or fileVersion = "Vers. 4.0.0" Or fileVersion = TOLOSIZE_VERSION Then
				
				
				' At step 1 the screens are closed and the next one is opened without loading the
				' profile.
				If WhereAt = 1 Then
					
					'*********************************************
					
					PnMDIForm.CloseScreens()
					
					PnMDIForm.NextScreen()
					
				ElseIf WhereAt = 2 Then 
					
					'*********************************************
					
					PnMDIForm.CloseScreens()
					
					' Step 2 also loads the profile into AllAdvPrf before the next screen is
					' shown.
					AllAdvPrf.LoadProfile()
					
					PnMDIForm.NextScreen()
					
					'UPGRADE_WARNING: Couldn't resolve default property of object WhereAt. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				ElseIf WhereAt = 3 Then 
					
					'*********************************************
					
					PnMDIForm.CloseScreens()
					
					' WhereAt is reassigned to 3 after CloseScreens and before the profile is
					' loaded.
					WhereAt = 3
					
					AllAdvPrf.LoadProfile()

					PnMDIForm.NextScreen()
					
					'UPGRADE_WARNING: Couldn't resolve default property of object WhereAt. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				ElseIf WhereAt = 4 Then 
					
					'*********************************************
					
					AllAdvPrf.LoadProfile()
					
					' Step 4 sizes actuators from the loaded profile without calling
					' MomentActuator. It then sets PR.CurrentScreen to 200 and WhereAt to 3, so
					' NextScreen proceeds from step 3.
					SizeActuators()
					
					PnMDIForm.CloseScreens()
					
					PR.CurrentScreen = 200
					
					WhereAt = 3
					
					PnMDIForm.NextScreen()
					
					'UPGRADE_WARNING: Couldn't resolve default property of object WhereAt. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				Else
					
					'*********************************************
					
					AllAdvPrf.LoadProfile()
					
					' Any other stored step runs the full chain: profile, actuator sizing, then
					' MomentActuator for the carrier picked by the same first-equal-to-1 rule as
					' above. If no CarrierSizing entry is 1, MomentActuator is not called.
					' PneumAcc is then closed and NextScreen proceeds from step 3 with
					' CurrentScreen 200.
					SizeActuators()

                    If (PR.CarrierSizing(0) = 1) Then
                        Console.WriteLine("PR.CarrierSizing(0): " + PR.CarrierSizing(0).ToString())
                        MomentActuator(ActinListLoad, Common.CarrierType.NONE)
                    ElseIf (PR.CarrierSizing(1) = 1) Then
                        Console.WriteLine("PR.CarrierSizing(1): " + PR.CarrierSizing(1).ToString())
                        MomentActuator(ActinListLoad, Common.CarrierType.BELT_DRIVE)
                    ElseIf (PR.CarrierSizing(2) = 1) Then
                        Console.WriteLine("PR.CarrierSizing(2): " + PR.CarrierSizing(2).ToString())
                        MomentActuator(ActinListLoad, Common.CarrierType.LEAD_SCREW)
                    ElseIf (PR.CarrierSizing(3) = 1) Then
                        Console.WriteLine("PR.CarrierSizing(3): " + PR.CarrierSizing(3).ToString())
                        MomentActuator(ActinListLoad, Common.CarrierType.PARALLEL_BELT_DRIVE)
                    ElseIf (PR.CarrierSizing(4) = 1) Then
                        Console.WriteLine("PR.CarrierSizing(4): " + PR.CarrierSizing(4).ToString())
                        MomentActuator(ActinListLoad, Common.CarrierType.PLATE_ROD)
                    End If
					
					PneumAcc.Close()
					
					PnMDIForm.CloseScreens()
					
					PR.CurrentScreen = 200
					
					WhereAt = 3
					
					PnMDIForm.NextScreen()
					
				End If
                ' Loading is cleared on each of the three version branches. An exception before
                ' these lines leaves the flag as it was.
                Common.Loading = False
				
			ElseIf fileVersion = "Vers. 3.2.1" Or fileVersion = "Pneumatic Version 3.034" Or fileVersion = "Vers. 3.2" Or fileVersion = "Pneumatic Version 3.1" Then 
				
				' Old files map their saved screen number to a step. Screen 10 goes to step 1 and
				' 20 to step 2, each after loading the profile; 30 and any other number take the
				' full sizing chain.
				Select Case PR.CurrentScreen
					
					Case 10
						
						'*********************************************
						
						WhereAt = 1
						
						PnMDIForm.CloseScreens()
						
						AllAdvPrf.LoadProfile()
						
						PnMDIForm.NextScreen()
						
					Case 20
						
						'*********************************************
						
						PnMDIForm.CloseScreens()
						
						WhereAt = 2
						
						AllAdvPrf.LoadProfile()
						
						PnMDIForm.NextScreen()
						
					' Case 30 performs the same steps as Case Else below.
					Case 30
						
						'*********************************************
						
						AllAdvPrf.LoadProfile()
						
						SizeActuators()

                        If (PR.CarrierSizing(0) = 1) Then
                            Console.WriteLine("PR.CarrierSizing(0): " + PR.CarrierSizing(0).ToString())
                            MomentActuator(ActinListLoad, Common.CarrierType.NONE)
                        ElseIf (PR.CarrierSizing(1) = 1) Then
                            Console.WriteLine("PR.CarrierSizing(1): " + PR.CarrierSizing(1).ToString())
                            MomentActuator(ActinListLoad, Common.CarrierType.BELT_DRIVE)
                        ElseIf (PR.CarrierSizing(2) = 1) Then
                            Console.WriteLine("PR.CarrierSizing(2): " + PR.CarrierSizing(2).ToString())
                            MomentActuator(ActinListLoad, Common.CarrierType.LEAD_SCREW)
                        ElseIf (PR.CarrierSizing(3) = 1) Then
                            Console.WriteLine("PR.CarrierSizing(3): " + PR.CarrierSizing(3).ToString())
                            MomentActuator(ActinListLoad, Common.CarrierType.PARALLEL_BELT_DRIVE)
                        ElseIf (PR.CarrierSizing(4) = 1) Then
                            Console.WriteLine("PR.CarrierSizing(4): " + PR.CarrierSizing(4).ToString())
                            MomentActuator(ActinListLoad, Common.CarrierType.PLATE_ROD)
                        End If
						
						PneumAcc.Close()
						
						PnMDIForm.CloseScreens()
						
						PR.CurrentScreen = 200
						
						WhereAt = 3
						
						PnMDIForm.NextScreen()

                    Case Else

                        '*********************************************

                        AllAdvPrf.LoadProfile()

                        SizeActuators()

                        If (PR.CarrierSizing(0) = 1) Then
                            Console.WriteLine("PR.CarrierSizing(0): " + PR.CarrierSizing(0).ToString())
                            MomentActuator(ActinListLoad, Common.CarrierType.NONE)
                        ElseIf (PR.CarrierSizing(1) = 1) Then
                            Console.WriteLine("PR.CarrierSizing(1): " + PR.CarrierSizing(1).ToString())
                            MomentActuator(ActinListLoad, Common.CarrierType.BELT_DRIVE)
                        ElseIf (PR.CarrierSizing(2) = 1) Then
                            Console.WriteLine("PR.CarrierSizing(2): " + PR.CarrierSizing(2).ToString())
                            MomentActuator(ActinListLoad, Common.CarrierType.LEAD_SCREW)
                        ElseIf (PR.CarrierSizing(3) = 1) Then
                            Console.WriteLine("PR.CarrierSizing(3): " + PR.CarrierSizing(3).ToString())
                            MomentActuator(ActinListLoad, Common.CarrierType.PARALLEL_BELT_DRIVE)
                        ElseIf (PR.CarrierSizing(4) = 1) Then
                            Console.WriteLine("PR.CarrierSizing(4): " + PR.CarrierSizing(4).ToString())
                            MomentActuator(ActinListLoad, Common.CarrierType.PLATE_ROD)
                        End If

                        PneumAcc.Close()

                        PnMDIForm.CloseScreens()

                        PR.CurrentScreen = 200

                        WhereAt = 3

                        PnMDIForm.NextScreen()

                End Select
                Common.Loading = False
				
			Else
				
				'UPGRADE_WARNING: Couldn't resolve default property of object rate. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MsgBox(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MsgBox(fileVersion & " loading not supported")
				
                ' For an unlisted version, the fields have already been read into PR and MD with
                ' the newer layout. Only the message is shown, and no screen restore is attempted.
                Common.Loading = False
			End If
			' A load that ran through leaves the saved-state copies as SavePneumApp does, so
			' Anychange reports only what changes after opening.
			BPR = PR.Copy()
			' CopyArray returns an Object, so it is cast back to MotionData() for BMD.
			BMD = CType(VB6.CopyArray(MD), MotionData())
			BNumberMotions = NumberMotions
			
		Catch excep As Exception
            ' Any exception, such as a read past the end of the file or a value of the wrong type,
            ' is reported with its full text. The load stops there with PR and MD partly replaced.
            Common.report_error("PneumB&LS.LoadPneumApp", "Exception", "Exception: " + excep.ToString())
            ' f is above 0 only once FreeFile has run, so a failure before that skips the close.
            If f > 0 Then FileClose(f)
		End Try
		
	End Sub
	
End Module
