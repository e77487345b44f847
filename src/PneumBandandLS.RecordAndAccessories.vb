' Resets the shared pneumatic application record (PneumStruct.PR) and the profile of the
' matched-actuator slot SA(MatchedActuators). It then sizes that slot's supports, T-nuts, shock
' absorber and aux-carrier piston from the record, the actuator data AD(WA), a motion MD(nm) and
' the shock table SD. Every sizing routine writes its results into whichever SA slot
' MatchedActuators points at. InitializeSA resets that same slot to passing defaults, which the
' sizing routines then overwrite. Each routine catches its own exceptions and passes them to
' report_error without rethrowing, so a failure can leave values only partly set.
Option Strict On
Imports System.Math
Imports Microsoft.Office
Imports Word = Microsoft.Office.Interop.Word
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime

Partial Module PneumBandandLS

    '
    ' This routine initializes the PneumStruct.PR record.
    '

    Public Sub InitializeRecord()

        ' Resets each record field to a fixed default or copies it from UserSettings. Sentinel
        ' values of -1 mark "nothing chosen yet" for counts and selections.
        Try
            ' Initialize the current record pneumatic profile data items.
            ReDim PD(0)
            PD.Initialize()
            ' A new application keeps no motions of the one before: one blank slot, as when every
            ' motion is deleted.
            ReDim MD(0)

            ' Needed is zeroed. NumberMotions becomes -1, the count used here for no motions,
            ' while MD still holds its single blank slot.
            Needed = 0
            NumberMotions = -1
            ' Nor the catalogue ticks of the one before: step 2 shows them all ticked again.
            dynIsClicked = False

            ' NumberSwitches is set to -1 here and again further down, so the final value is -1
            ' either way.
            PneumStruct.PR.NumberSwitches = -1

            PneumStruct.PR.ForceCenter.Initialize()
            PneumStruct.PR.LatestAct = ""
            PneumStruct.PR.Reference = ""
            PneumStruct.PR.Configurator = ""
            PneumStruct.PR.ShockAlignment = 0

            PneumStruct.PR.DisplayItems = 0

            PneumStruct.PR.ActuatorType = 0
            PneumStruct.PR.Stroke = 0.0F

            PneumStruct.PR.AdvanceSizing = False
            ' -1 is neither 4 nor 5, the two orientations that CalculateShocks adds a gravity term
            ' for.
            PneumStruct.PR.Orientation = -1
            PneumStruct.PR.Cycles = 0.0F
            PneumStruct.PR.Motion = False
            PneumStruct.PR.ActLoad = 0.0F
            PneumStruct.PR.MoveTime = 0.0F
            PneumStruct.PR.MoveVelocity = 0.0F
            PneumStruct.PR.LoadSupported = True

            Array.Clear(PneumStruct.PR.ForceCenter, 0, PneumStruct.PR.ForceCenter.Length)
            Array.Clear(PneumStruct.PR.Force, 0, PneumStruct.PR.Force.Length)

            Array.Clear(PneumStruct.PR.LoadCenter, 0, PneumStruct.PR.LoadCenter.Length)
            Array.Clear(PneumStruct.PR.Load, 0, PneumStruct.PR.Load.Length)

            Array.Clear(PneumStruct.PR.ExtLoadCenter, 0, PneumStruct.PR.ExtLoadCenter.Length)
            PneumStruct.PR.ExtLoad = 0.0F
            PneumStruct.PR.extForce = 0.0F

            PneumStruct.PR.Taper = True

            PneumStruct.PR.CustomPrice = "$"

            ' The metric default of 0.381 mm equals the English default of 0.015 inch (0.015 ×
            ' 25.4). If Units matches neither string, Deflection keeps whatever value it already
            ' had.
            If UserSettings.Units = "Metric" Then
                PneumStruct.PR.Deflection = 0.381F    'Deflection = .015 inches max.
            ElseIf UserSettings.Units = "English" Then
                PneumStruct.PR.Deflection = 0.015F
            End If

            PneumStruct.PR.ApplicationDescr = UserSettings.AppDescription
            PneumStruct.PR.Engineer = UserSettings.Engineer
            PneumStruct.PR.Customer = UserSettings.Customer
            PneumStruct.PR.Distributor = UserSettings.Distributor

            ' The record expires 30 days after its creation date. A record created on day N
            ' expires on day N+30.
            PneumStruct.PR.DateCreated = Today
            PneumStruct.PR.Expires = DateAdd(DateInterval.Day, 30, Today)

            Array.Clear(PneumStruct.PR.Supported, 0, PneumStruct.PR.Supported.Length)

            Array.Clear(PneumStruct.PR.ExtSupported, 0, PneumStruct.PR.ExtSupported.Length)

            PneumStruct.PR.Taper = True

            PneumStruct.PR.Incline = 0.0F
            PneumStruct.PR.Tilt = 0.0F

            PneumStruct.PR.TubeSupport = 0
            PneumStruct.PR.FloatMount = 0
            PneumStruct.PR.FootMount = 0
            PneumStruct.PR.MountPlates = 0

            Array.Clear(PneumStruct.PR.FourPort, 0, PneumStruct.PR.FourPort.Length)
            PneumStruct.PR.ActuatorSelected = -1

            Array.Clear(PneumStruct.PR.CarrierSizing, 0, PneumStruct.PR.CarrierSizing.Length)      'Init aux struct

            PneumStruct.PR.DefaultDistanceAux = True
            ' Ten inches is the base value. In metric it is converted to millimetres, and the
            ' DefaultDistance flag marks the value as the default rather than one the user
            ' entered.
            PneumStruct.PR.AuxCarrierDist = 10

            If UserSettings.Units = "Metric" Then
                PneumStruct.PR.AuxCarrierDist = InchtoMM(PneumStruct.PR.AuxCarrierDist)
            End If

            PneumStruct.PR.DefaultDistanceDual180 = True
            PneumStruct.PR.Dual180Distance = 10

            If UserSettings.Units = "Metric" Then
                PneumStruct.PR.Dual180Distance = InchtoMM(PneumStruct.PR.Dual180Distance)
            End If

            PneumStruct.PR.AuxPiston = True

            Array.Clear(PneumStruct.PR.ShocksType, 0, PneumStruct.PR.ShocksType.Length)
            PneumStruct.PR.SD = Nothing

            PneumStruct.PR.NumberSwitches = -1
            PneumStruct.PR.Special = 0
            PneumStruct.PR.SpecialDescription = ""
            PneumStruct.PR.SpecialPrice = 0.0F

            Array.Clear(PneumStruct.PR.Series, 0, PneumStruct.PR.Series.Length)
            Array.Clear(PneumStruct.PR.Dwells, 0, PneumStruct.PR.Dwells.Length)

            PneumStruct.PR.AddTNuts = 0
            PneumStruct.PR.APFCable = 1

            ' Called last, so the menus see the fully reset record.
            PnMDIForm.UpdateMenus()

        Catch e As Exception
            ' The exception is only reported. Fields after the failing line keep their previous
            ' values.
            Common.report_error("PneumB&LS.InitializeRecord", "Exception", "Exception: " & e.ToString)
        End Try

    End Sub

    '
    ' Sizes the number of supports required for a given actuator and motion.
    '

    Public Sub CalculateSupports(ByRef WA As Short)

        ' Starts at zero so that a Units value other than "Metric" or "English" leaves the
        ' numerator of the span formula at zero.
        Dim DvmInches As Double = 0.0
        Dim QqInches As Double
        Dim LuLbs As Double
        Dim LengthSpan As Double
        Dim WaOz As Double

        Try

            'getweightpinch
            If SA(MatchedActuators).Carrier = 1 Or SA(MatchedActuators).Carrier = 0 Then
                ' Carrier codes 0 and 1 use the single weight per inch, and codes 2 and 3 use the
                ' Dual180 figure. Any other code leaves WaOz at zero, so the beam's own weight
                ' drops out of the formula.
                WaOz = AD(WA).WeightperInch
            ElseIf SA(MatchedActuators).Carrier = 3 Or SA(MatchedActuators).Carrier = 2 Then
                WaOz = AD(WA).WeightperInchDual180
            End If

            ' Everything is converted to inches and pounds-force. The metric load is multiplied by
            ' User.Gravity before the newton-to-lbf conversion, and the force in slot 2 is added
            ' to it.
            If UserSettings.Units = "Metric" Then
                DvmInches = MMtoInch(PneumStruct.PR.Deflection)
                LuLbs = NewtontoLbf(PneumStruct.PR.Load(2) * User.Gravity) + NewtontoLbf(PneumStruct.PR.Force(2))
                ' A tiny floor keeps the denominator from being zero when there is no load and no
                ' beam weight.
                If LuLbs = 0 Then LuLbs = 0.00001
                LengthSpan = Round(MMtoInch(PneumStruct.PR.Stroke), 3)
            ElseIf UserSettings.Units = "English" Then
                DvmInches = PneumStruct.PR.Deflection
                LuLbs = PneumStruct.PR.Load(2) + PneumStruct.PR.Force(2)
                If LuLbs = 0 Then LuLbs = 0.00001
                LengthSpan = PneumStruct.PR.Stroke
            End If

            ' Solves the centre-load beam relation δ = P·L³/(48·E·I) for the span L that gives the
            ' allowed deflection. The load is the absolute external load plus 5/8 of the beam's
            ' own weight over the stroke, and the cube root returns that span in inches.
            QqInches = Pow(((DvmInches * 48 * 73084427308.0 * PneumStruct.AD(WA).Ix) / (Abs(LuLbs) + (5 * WaOz * LengthSpan / 8))), 1 / 3)

            ' Supports is the stroke divided by the allowed span, rounded by CShort to the nearest
            ' whole number with ties going to even. For example, 100 / 40 = 2.5 gives 2 supports,
            ' and 100 / 30 = 3.33 gives 3.
            If QqInches <> 0 Then PneumStruct.SA(MatchedActuators).Supports = CShort(LengthSpan / QqInches) Else PneumStruct.SA(MatchedActuators).Supports = 0

        Catch e As Exception
            ' On any error, Supports keeps its previous value.
            Console.WriteLine("Catch activated: PneumB&LS.CalculateSupports")
            Common.report_error("PneumB&LS.CalculateSupports", "Exception", "Exception: " & e.ToString)
        End Try

    End Sub

    '
    ' Checks to see if aux carrier piston is needed.
    '
    Private Sub CheckAuxPiston(ByRef WA As Short)

        Try
            'aux carrier piston per user 
            If PneumStruct.PR.AuxPiston = True And AD(WA).AuxiliaryCarrierwopiston <> 1 Then
                SA(MatchedActuators).AuxPiston = True
            Else
                SA(MatchedActuators).AuxPiston = False
            End If

            ' This second test decides the stored value. It is False only when the user turned the
            ' aux piston off and AD(WA).Dual180 is not 1; otherwise it is True.
            If PneumStruct.PR.AuxPiston = False And AD(WA).Dual180 <> 1 Then
                SA(MatchedActuators).AuxPiston = False
            Else
                SA(MatchedActuators).AuxPiston = True
            End If

        Catch e As Exception
            report_error("PneumB&LS.CheckAuxPiston", "Exception", "Exception: " & e.ToString)
        End Try

    End Sub

    '
    ' Sizes a shock to a given actuator
    '

    Public Sub CalculateShocks(ByVal WA As Short, ByVal nm As Short)
        Dim EmKe As Single                       'Actuator Kinetic Energy Ft-Lbs
        Dim AsInch2 As Single
        Dim FdLbs As Single                       'Drive Force applied by Actuator to Shock Lbs
        Dim XsInches As Single
        Dim EsLbs_A As Single
        Dim EsDlbs As Single
        Dim EaFtLb As Single
        Dim ShockNum As Short                          'Counter

        Dim LsLbs As Single                          'Actuator Load Lbs
        ' 386 in/s² is gravitational acceleration, so the energy and mass terms below work in
        ' inch-pound units.
        Const GsInches As Single = 386

        Dim Lm_LbLb As Single
        Dim MsLb As Single                          'Actuator Mass Lbs
        Dim OdInches As Single
        Dim PpPsi As Single                          'Actuator Pressure psi
        Try

            ' Shock sizing runs only when the motion's Cap value is nonzero. Cap is used below as
            ' the impact velocity and compared with each shock's velocity range.
            If MD(nm).Cap <> 0.0F Then

                SA(MatchedActuators).ShockSelected = "None"

                If UserSettings.Units = "Metric" Then
                    AsInch2 = SA(MatchedActuators).Bore
                    PpPsi = BarstoPSI(MD(nm).Pressure)
                    LsLbs = KilogramtoPound(GetMass(nm))
                    MsLb = LsLbs / GsInches
                    OdInches = MMtoInch(MD(nm).Cap)
                ElseIf UserSettings.Units = "English" Then
                    AsInch2 = SA(MatchedActuators).Bore
                    PpPsi = MD(nm).Pressure
                    LsLbs = GetMass(nm) * GsInches
                    MsLb = WeighttoMass(LsLbs)
                    OdInches = MD(nm).Cap
                End If

                ' Kinetic energy is W/(2g)·v². For example, a 100 lb load at 20 in/s gives 100/772
                ' × 400 ≈ 51.8.
                EmKe = CSng(LsLbs / (GsInches * 2) * Pow(OdInches, 2))
                ' The drive force is the cap area π/4·d² times pressure, with 0.7854 standing for
                ' π/4. A bore of 2 at 80 psi gives 0.7854 × 4 × 80 ≈ 251.3 lb.
                FdLbs = CSng(0.7854 * Pow(AsInch2, 2) * PpPsi) 'changed to correct cap area calc not PI

                ' Orientation 4 adds the weight component along the incline, W·sin(incline in
                ' degrees). Orientation 5 adds the full weight.
                If PneumStruct.PR.Orientation = 4 Then
                    FdLbs = CSng(FdLbs + (Sin(PneumStruct.PR.Incline * (Common.PI / 180)) * (MsLb * GsInches)))
                ElseIf PneumStruct.PR.Orientation = 5 Then
                    FdLbs = FdLbs + MsLb * GsInches
                End If

                ' The shock table is searched only when the actuator disallows external or
                ' adjustable shocks. Otherwise ShockSelected stays "None".
                If AD(WA).AllowExternalShock <> 1 Or AD(WA).AllowAdjShock <> 1 Then

                    SA(MatchedActuators).ShockSelected = "Failed"

                    ' Scans the SD table from index 0 through NoSD.
                    For ShockNum = 0 To NoSD

                        ' Only entries named like the actuator's shock are tried. Once one passes,
                        ' ShockSelected is no longer "Failed", so later entries are skipped.
                        If PneumStruct.SD(ShockNum).ShockName = AD(WA).Shock And SA(MatchedActuators).ShockSelected = "Failed" Then
                            XsInches = FdLbs * PneumStruct.SD(ShockNum).Stroke
                            EsDlbs = EmKe + XsInches
                            EaFtLb = EsDlbs * PneumStruct.PR.Cycles
                            EsLbs_A = CSng(EsDlbs * (GsInches * 2) / Pow(OdInches, 2))
                            Lm_LbLb = EsDlbs / (PneumStruct.SD(ShockNum).Stroke * PneumStruct.SD(ShockNum).Effeciency)
                            ' The velocity must lie strictly inside the range. Then the per-cycle
                            ' energy must fall within its limits, the per-hour energy (per-cycle
                            ' energy × Cycles) and the drive force must not exceed theirs, and the
                            ' effective weight must fall strictly between min and max. The first
                            ' check that fails marks the entry "Failed".
                            If OdInches > PneumStruct.SD(ShockNum).VelocityMin And OdInches < PneumStruct.SD(ShockNum).VelocityMax Then
                                If EsDlbs > PneumStruct.SD(ShockNum).EnergyCycleMax Or EsDlbs < PneumStruct.SD(ShockNum).EnergyCycleMin Then
                                    SA(MatchedActuators).ShockSelected = "Failed"
                                ElseIf EaFtLb > PneumStruct.SD(ShockNum).EnergyHourLimit Then
                                    SA(MatchedActuators).ShockSelected = "Failed"
                                ElseIf FdLbs > PneumStruct.SD(ShockNum).DriveForceLimit Then
                                    SA(MatchedActuators).ShockSelected = "Failed"
                                ElseIf EsLbs_A < PneumStruct.SD(ShockNum).EffectiveWeightMax And EsLbs_A > PneumStruct.SD(ShockNum).EffectiveWeightMin Then
                                    ' A passing shock is reported as its name with its Constant
                                    ' appended.
                                    SA(MatchedActuators).ShockSelected = PneumStruct.SD(ShockNum).ShockName & CStr(PneumStruct.SD(ShockNum).Constant)
                                Else
                                    SA(MatchedActuators).ShockSelected = "Failed"
                                End If
                            Else
                                SA(MatchedActuators).ShockSelected = "Failed"
                            End If

                            ' These sizing figures come from the last entry evaluated, which is
                            ' the passing entry if one passed and otherwise the last matching
                            ' entry.
                            SA(MatchedActuators).ShockData(0) = PneumStruct.SD(ShockNum).DriveForceLimit
                            ' Deceleration is the net stopping force (shock capacity per stroke
                            ' minus drive force) divided by effective weight, times g/12.
                            SA(MatchedActuators).Decel = (Lm_LbLb - FdLbs) / EsLbs_A * GsInches / 12
                            SA(MatchedActuators).SizeShock(0) = EaFtLb
                            SA(MatchedActuators).SizeShock(1) = OdInches
                            SA(MatchedActuators).SizeShock(4) = EmKe
                            SA(MatchedActuators).SizeShock(5) = FdLbs
                            SA(MatchedActuators).ShockData(1) = AD(WA).AllowExternalShock
                            SA(MatchedActuators).ShockData(2) = AD(WA).AllowAdjShock

                        End If
                    Next

                End If

            End If

        Catch E As Exception
            report_error("PneumB&LS.CalculateShocks", "Exception", "Exception: " & E.ToString)
        End Try

    End Sub

    '
    ' Calculates the number of T-nuts required to be added to actuator per the motion parameters.
    '
    Public Sub CalculateTnuts(ByRef WA As Short)

        Dim SL As Single

        Try

            ' The stroke is taken in inches for the count rule below.
            If UserSettings.Units = "Metric" Then SL = MMtoInch(PneumStruct.PR.Stroke) Else SL = PneumStruct.PR.Stroke

            'amount needed 

            SA(MatchedActuators).AllowTNuts = AD(WA).AllowTNuts

            ' An AllowTNuts value of 0 means T-nuts are counted; any other value leaves TNuts
            ' untouched. Up to 24 in the count is 4. Beyond that it is 6 plus 2 per full 20 in
            ' over 24: a stroke of 70 gives Int(2.3) = 2, so 10 T-nuts, and 44 gives 8.
            If SA(MatchedActuators).AllowTNuts = 0 Then
                If SL > 24 Then SA(MatchedActuators).TNuts = CShort(6 + (Int((SL - 24) / 20) * 2)) Else SA(MatchedActuators).TNuts = 4
            End If

        Catch e As Exception
            report_error("PneumB&LS.CalculateTnuts", "Exception", "Exception: " & e.ToString)
        End Try

    End Sub

    '
    ' Initialize's the SA profile.
    '

    Public Sub InitializeSA()

        Try

            ' Initialize() runs first, then each field gets its explicit default, so no result of
            ' an earlier match survives in this slot.
            SA(MatchedActuators).Initialize()       'reset profile in case previous match

            With SA(MatchedActuators)

                ' Every check starts in its "Passed" state and every numeric result starts at
                ' zero.
                .ConfigString = ""
                .Actuator = ""
                .Carrier = 0
                .AuxPiston = True
                .Passed = True
                .StrokeLength = "Passed Stroke Length"
                .Pressure = "Passed System Pressure"
                .Force(1) = "Passed Force in Y"
                .Force(2) = "Passed Force in Z"
                .Bore = 0.0F
                .MaxLoad = 0.0F
                ' 1 is the value CalculateTnuts skips, so no T-nut count is made until AD's value
                ' is copied in.
                .AllowTNuts = 1
                .AllowFloat = False
                .AllowMount = False
                .Moment(0) = "Passed Moment in X"
                .Moment(1) = "Passed Moment in Y"
                .Moment(2) = "Passed Moment in Z"
                Array.Clear(.MomentValues, 0, .MomentValues.Length)
                Array.Clear(.ForceValues, 0, .ForceValues.Length)
                Array.Clear(.ActuatorValues, 0, .ActuatorValues.Length)
                .Supports = 0
                Array.Clear(.ShockData, 0, .ShockData.Length)
                Array.Clear(.SizeShock, 0, .SizeShock.Length)

                Array.Clear(.ForceAvailable, 0, .ForceAvailable.Length)
                .KE = 0.0F
                .LoadFactor = 0.0F
                .LoadFactorMessage = "Passed Load Factor"
                .Decel = 0.0F
                ' Matches the value CalculateShocks sets before searching, so an unsized slot
                ' reads "None" rather than "Failed".
                .ShockSelected = "None"
                .AllowSingleEnd = 1
                .CallOutMagnet = False
                .Proximity = 0
                .BetweenSafety = "Passed Sizing Range"
                .AuxCarrierError = "Passed Aux Carrier Test"
                .CushionMountError = "Passed"
                .ShockMountError = "Passed"
                ' MaxVel starts at 1 rather than zero.
                .MaxVel = 1.0F

            End With

        Catch e As Exception
            report_error("PneumB&LS.InitializeSA", "Exception", "Exception: " & e.ToString)
        End Try

    End Sub

End Module
