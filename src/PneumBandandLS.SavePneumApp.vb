' Saves the current pneumatic application to a sequential text file, configures a PDF printer
' driver, and computes sizing checks for one matched actuator. The save writes PR, MD and a few
' module values in a fixed order, and a loader must read them back in that same order. After a
' successful save, BPR, BMD and BNumberMotions hold a copy of the saved state. CheckLoadFactor,
' CheckCushion and GetWeight all write into SA(MatchedActuators), so MatchedActuators must point
' at the right entry before any of them is called.
Option Strict Off
Option Explicit On
Imports CDIntf
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Module PneumBandandLS

    ''' <summary>
    ''' Any exception is passed to report_error and is not rethrown, so callers get no failure
    ''' signal; fname is only read.
    ''' </summary>
    Public Sub SavePneumApp(ByRef fname As String)
        Try
            Dim i, c As Short
            Dim unused As String

            ' FreeFile returns the next unused file number, which every later WriteLine and the
            ' FileClose use.
            i = FreeFile()

            ' Output mode creates the file or overwrites an existing one.
            FileOpen(i, fname, OpenMode.Output)
            ' WriteLine puts each call on its own line, with items separated by commas and strings
            ' quoted, so the line count and field order make up the file format.
            WriteLine(i, "Vers. 4.0.1")
            WriteLine(i, UserSettings.Units)
            WriteLine(i, PR.Stroke)
            WriteLine(i, PR.Orientation)
            WriteLine(i, PR.AirPressure)
            WriteLine(i, PR.Cycles)
            WriteLine(i, PR.Motion)
            WriteLine(i, PR.ApplicationDescr)
            WriteLine(i, PR.Customer)
            WriteLine(i, PR.Distributor)
            WriteLine(i, PR.Reference)
            WriteLine(i, PR.Engineer)
            WriteLine(i, PR.Configurator)
            WriteLine(i, PR.TotalPrice)
            WriteLine(i, PR.NumberOptions)
            WriteLine(i, PR.DateCreated)
            WriteLine(i, PR.Deflection)
            WriteLine(i, PR.AddTNuts)
            WriteLine(i, PR.Incline)
            WriteLine(i, PR.Tilt)
            WriteLine(i, PR.TubeSupport)
            WriteLine(i, PR.FloatMount)
            WriteLine(i, PR.FootMount)
            WriteLine(i, PR.MountPlates)
            ' Arrays are written element by element on a single line, so a reader must read
            ' exactly this many values here.
            WriteLine(i, PR.FourPort(0), PR.FourPort(1))
            WriteLine(i, PR.SingleEnd)
            WriteLine(i, PR.ActuatorSelected)
            WriteLine(i, PR.CarrierSizing(0), PR.CarrierSizing(1), PR.CarrierSizing(2), PR.CarrierSizing(3), PR.CarrierSizing(4))
            WriteLine(i, PR.DefaultDistanceAux)    'aux carrier default distance
            WriteLine(i, PR.AuxCarrierDist)
            WriteLine(i, PR.DefaultDistanceDual180)
            WriteLine(i, PR.Dual180Distance)
            WriteLine(i, PR.AuxPiston)    'aux piston size
            WriteLine(i, PR.ShocksType(0), PR.ShocksType(1), PR.ShocksType(2))
            WriteLine(i, PR.ShockQuantity(0), PR.ShockQuantity(1))
            WriteLine(i, PR.ShockPosition)
            WriteLine(i, PR.ShockHardware)
            ' The count is written before its records so a loader knows how many to read.
            WriteLine(i, PR.NumberSwitches)
            ' The loop is inclusive, so NumberSwitches = 2 writes three lines (indexes 0 to 2),
            ' and a value of -1 writes none.
            For c = 0 To PR.NumberSwitches
                WriteLine(i, PR.SD(c).Lead, PR.SD(c).Switches)
            Next

            WriteLine(i, PR.Magnet)
            WriteLine(i, PR.Series(0), PR.Series(1), PR.Series(2), PR.Series(3))
            WriteLine(i, PR.Series(4), PR.Series(5), PR.Series(6))
            WriteLine(i, PR.Taper)
            WriteLine(i, PR.FurthestScreen)
            WriteLine(i, PR.ShockAlignment)
            WriteLine(i, PR.Expires)
            WriteLine(i, PR.Special)
            WriteLine(i, PR.SpecialDescription)
            WriteLine(i, PR.SpecialPrice)
            WriteLine(i, PR.CurrentScreen)
            WriteLine(i, PR.SafetyFactor(1))
            WriteLine(i, PR.LatestAct)
            WriteLine(i, PR.MetricAct)
            WriteLine(i, PR.Dwells(0), PR.Dwells(1))
            WriteLine(i, PR.CustomPrice)

            WriteLine(i, PR.StrokeUsed)
            WriteLine(i, PR.GoingUp)
            ' NumberMotions is written before the motion records; like the switch loop, the loop
            ' below writes NumberMotions + 1 records.
            WriteLine(i, NumberMotions)
            Dim DataNumberLoads As Short
            For c = 0 To NumberMotions
                ' Each motion takes three lines here plus four lines per load, so NumberLoads = 1
                ' gives 3 + 4·2 = 11 lines for that motion.
                WriteLine(i, MD(c).ByTime, MD(c).Cap, MD(c).Distance, MD(c).DistTraveled, MD(c).DwellTime)
                WriteLine(i, MD(c).FinalVel, MD(c).IsProfile, MD(c).Limiter, MD(c).MaxAccel)
                WriteLine(i, MD(c).Method, MD(c).NumberLoads, MD(c).SelSegs, MD(c).TotalTime, MD(c).Pressure)
                ' MD(c).NumberLoads was already written on the previous line, which lets a reader
                ' size this inner loop.
                For DataNumberLoads = 0 To MD(c).NumberLoads
                    WriteLine(i, MD(c).LFD(DataNumberLoads).ActLoad, MD(c).LFD(DataNumberLoads).COG(0), MD(c).LFD(DataNumberLoads).COG(1), MD(c).LFD(DataNumberLoads).COG(2))
                    WriteLine(i, MD(c).LFD(DataNumberLoads).Force(0), MD(c).LFD(DataNumberLoads).Force(1), MD(c).LFD(DataNumberLoads).Force(2))
                    WriteLine(i, MD(c).LFD(DataNumberLoads).IsLoad, MD(c).LFD(DataNumberLoads).PercentLoad, MD(c).LFD(DataNumberLoads).Supported(0), MD(c).LFD(DataNumberLoads).Supported(1), MD(c).LFD(DataNumberLoads).Supported(2))
                    WriteLine(i, MD(c).LFD(DataNumberLoads).Description)
                Next DataNumberLoads
            Next c

            ' The same placeholder text is written twice below, keeping two fixed line positions
            ' in the format.
            unused = "future use"
            WriteLine(i, PR.APF, PR.APFCable, PR.APFVoltage)
            WriteLine(i, unused)
            WriteLine(i, unused)
            WriteLine(i, SelectedSA.ActinList)
            WriteLine(i, WhereAt)
            FileClose(i)
            ' The title bar shows the saved path; for French the prefix is replaced by string 380
            ' from LangRetrieve.
            PnMDIForm.Text = "Fenlenex Pneumatic Sizing and Selection Software - " & fname
            If UserSettings.Language = "French" Then
                ' A PneumaticData instance is created only for this lookup and released right
                ' after.
                PData = New PneumaticData
                PnMDIForm.Text = PData.LangRetrieve(380) & " - " & fname
                PData = Nothing
            End If


            ' These assignments run only if every write succeeded, so BPR, BMD and BNumberMotions
            ' reflect what is in the file.
            BPR = PR.Copy()

            If NumberMotions >= 0 Then
                ReDim BMD(NumberMotions)
            End If

            ' BMD receives the array returned by CopyArray, replacing whatever ReDim allocated
            ' above.
            BMD = CType(VB6.CopyArray(MD), MotionData()) 'MD
            BNumberMotions = NumberMotions
        Catch ex As Exception
            report_error("PneumB&LS.SavePneumApp", "Exception", ("Exception: " & ex.ToString))
        End Try
    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure : PrintToPDF
    ' Purpose   : Sets up the CDIntf PDF driver as the default printer, with the PDF
    '             file name chosen by the user, then closes the specifications form.
    '---------------------------------------------------------------------------------------
    Public Sub PrintToPDF()
        ' Configures the PDF driver and makes it the default printer, using a file name the user
        ' picks.
        Dim pdfintf As CDIntf.CDIntf
        Dim OrigFilename As String
        pdfintf = New CDIntf.CDIntfClass
        Try
            ' The driver is initialised with a printer name before any of its properties are set.
            pdfintf.PDFDriverInit("MyPDFPrinter")

            ' Saves the shared dialog's current name so the PDF path chosen below does not stay
            ' behind in the open/save dialogs.
            OrigFilename = PnMDIForm.AllDialogsOpen.FileName

            PnMDIForm.AllDialogsOpen.ShowReadOnly = False
            PnMDIForm.AllDialogsOpen.Filter = "PDF Files (*.pdf)|*.pdf"
            PnMDIForm.AllDialogsSave.Filter = "PDF Files (*.pdf)|*.pdf"
            ' Cancelling the save dialog leaves the driver settings and default printer unchanged.
            If PnMDIForm.AllDialogsSave.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
                pdfintf = Nothing
                Exit Sub
            End If

            ' The chosen path is routed through the open dialog into DefaultFileName, then both
            ' dialogs are restored to OrigFilename.
            PnMDIForm.AllDialogsOpen.FileName = PnMDIForm.AllDialogsSave.FileName

            pdfintf.DefaultFileName = PnMDIForm.AllDialogsOpen.FileName
            PnMDIForm.AllDialogsOpen.FileName = OrigFilename
            PnMDIForm.AllDialogsSave.FileName = OrigFilename

            ' FileNameOptions is set before SetDefaultConfig and set back to 0 only after the
            ' specs form has closed.
            pdfintf.FileNameOptions = 7
            pdfintf.PaperSize = 1 'csPAPER_LETTER
            pdfintf.Orientation = 1 'csPORTRAIT
            pdfintf.SetDefaultConfig()
            pdfintf.SetDefaultPrinter()

            pneumActuatorSpecs.Done.Visible = False
            pneumActuatorSpecs.Done.Visible = True
            pneumActuatorSpecs.Close()
            pdfintf.FileNameOptions = 0

            pdfintf = Nothing
        Catch ex As Exception
            report_error("PneumB&LS.PrintToPDF", "Exception", ("Exception: " & ex.ToString))
            pdfintf = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Adds up the ratios of applied forces and moments to the actuator's values, skipping any term
    ''' whose divisor is zero, and passes when the total is no more than LoadFactor.
    ''' </summary>
    Private Sub CheckLoadFactor()
        Dim LoadFactorValue As Single
        Try
            'checks load and moment factor
            LoadFactorValue = 0

            If SA(MatchedActuators).ActuatorValues(4) <> 0 Then
                ' Example: ForceValues(1) = 50 over ActuatorValues(4) = 200 gives 0.25; adding
                ' MomentValues(0) = 30 over ActuatorValues(0) = 100 gives 0.55, which passes when
                ' LoadFactor is 1.
                LoadFactorValue = SA(MatchedActuators).ForceValues(1) / SA(MatchedActuators).ActuatorValues(4)
            End If

            If SA(MatchedActuators).ActuatorValues(3) <> 0 Then
                LoadFactorValue = LoadFactorValue + SA(MatchedActuators).ForceValues(0) / SA(MatchedActuators).ActuatorValues(3)
            End If

            If SA(MatchedActuators).ActuatorValues(2) <> 0 Then
                LoadFactorValue = LoadFactorValue + SA(MatchedActuators).MomentValues(2) / SA(MatchedActuators).ActuatorValues(2)
            End If

            If SA(MatchedActuators).ActuatorValues(1) <> 0 Then
                LoadFactorValue = LoadFactorValue + SA(MatchedActuators).MomentValues(1) / SA(MatchedActuators).ActuatorValues(1)
            End If

            If SA(MatchedActuators).ActuatorValues(0) <> 0 Then
                LoadFactorValue = LoadFactorValue + SA(MatchedActuators).MomentValues(0) / SA(MatchedActuators).ActuatorValues(0)
            End If

            If LoadFactorValue <= SA(MatchedActuators).LoadFactor Then
                SA(MatchedActuators).LoadFactorMessage = "Passed Load Factor"
            Else
                ' The "0.0#" format shows one or two decimals, so 1.234 appears as 1.23; Passed is
                ' only ever cleared here, never set to True.
                SA(MatchedActuators).LoadFactorMessage = "Failed Load and Moment Combination Factor  " & VB6.Format(LoadFactorValue, "0.0#") & " > " & CStr(SA(MatchedActuators).LoadFactor)
                SA(MatchedActuators).Passed = False
            End If
        Catch ex As Exception
            report_error("PneumB&LS.CheckLoadFactor", "Exception", ("Exception: " & ex.ToString))
        End Try
    End Sub

    ''' <summary>
    ''' Stores 0.5 · mass · Cap² for motion nm as CushionValue. Any Units value other than "English"
    ''' takes the metric branch, which converts kg to lb and mm to inches and divides by 386.
    ''' </summary>
    Private Sub CheckCushion(ByVal nm As Short)
        Dim mass As Single
        Try
            If UserSettings.Units = "English" Then
                mass = (0.5 * GetMass(nm) * MD(nm).Cap ^ 2)
            Else
                mass = (0.5 * KilogramtoPound(GetMass(nm)) / 386 * (MMtoInch(MD(nm).Cap) ^ 2))
            End If
            ' Above 2100 cycles only 65% is kept: English mass 10 with Cap 20 gives 2000, and 3000
            ' cycles stores 1300.
            If PR.Cycles > 2100 Then
                SA(MatchedActuators).CushionValue = mass * 0.65
            Else
                SA(MatchedActuators).CushionValue = mass
            End If
        Catch ex As Exception
            report_error("PneumB&LS.CheckCushion", "Exception", ("Exception: " & ex.ToString))
        End Try
    End Sub

    ''' <summary>
    ''' Computes the total weight from per-inch weight times stroke plus base weight, taken from
    ''' AD(WA). j of 0, 1 or 4 uses the single figures, and any other j uses the Dual180 figures.
    ''' </summary>
    Private Sub GetWeight(ByVal WA As Short, ByVal j As Short)
        Try
            ' Only "Metric" converts here; any other Units value is treated as inches and pounds,
            ' unlike CheckCushion, which tests for "English".
            If UserSettings.Units = "Metric" Then
                If (j = 0 Or j = 1 Or j = 4) Then
                    SA(MatchedActuators).TotalWeight = AD(WA).WeightperInch * MMtoInch(PR.Stroke) + AD(WA).BaseWeight
                    'added May 2014
                    If SA(MatchedActuators).Carrier = 1 Then
                        ' Carrier 1 adds 26% of the base weight: 0.5 lb/in over 10 in plus base 3
                        ' gives 8, plus 0.78, for 8.78 lb.
                        SA(MatchedActuators).TotalWeight = SA(MatchedActuators).TotalWeight + (AD(WA).BaseWeight * 0.26)
                    End If
                Else
                    SA(MatchedActuators).TotalWeight = AD(WA).WeightperInchDual180 * MMtoInch(PR.Stroke) + AD(WA).BaseWeightDual180
                    'added May 2014
                    If SA(MatchedActuators).Carrier = 3 Then
                        ' In the Dual180 branch the extra 26% applies when Carrier is 3 rather
                        ' than 1.
                        SA(MatchedActuators).TotalWeight = SA(MatchedActuators).TotalWeight + (AD(WA).BaseWeightDual180 * 0.26)
                    End If
                End If
                ' The metric result is worked out in pounds with the stroke in inches, then
                ' converted to kilograms once at the end.
                SA(MatchedActuators).TotalWeight = LbtoKg(SA(MatchedActuators).TotalWeight)
            Else
                If (j = 0 Or j = 1 Or j = 4) Then
                    SA(MatchedActuators).TotalWeight = AD(WA).WeightperInch * (PR.Stroke) + AD(WA).BaseWeight
                    'added May 2014
                    If SA(MatchedActuators).Carrier = 1 Then
                        SA(MatchedActuators).TotalWeight = SA(MatchedActuators).TotalWeight + (AD(WA).BaseWeight * 0.26)
                    End If
                Else
                    SA(MatchedActuators).TotalWeight = AD(WA).WeightperInchDual180 * (PR.Stroke) + AD(WA).BaseWeightDual180
                    'added May 2014
                    If SA(MatchedActuators).Carrier = 3 Then
                        SA(MatchedActuators).TotalWeight = SA(MatchedActuators).TotalWeight + (AD(WA).BaseWeightDual180 * 0.26)
                    End If
                End If
            End If
        Catch ex As Exception
            report_error("PneumB&LS.GetWeight", "Exception", ("Exception: " & ex.ToString))
        End Try
    End Sub

End Module
