' Checks one actuator, index WA in AD, against every motion in MD for the carrier arrangement
' selected by j (0 to 4), and writes the verdict to SA(MatchedActuators) and a motion profile to
' PD(MatchedActuators). It first checks any user-entered carrier spacing against the minimum, then
' picks the rated forces and moments for the arrangement. For each motion it works out the net
' driving force and acceleration, sums the forces and moments of every load, and compares them
' with the ratings and the combination factors. It then appends profile points and updates the
' reservoir volume. At the end it restores the results saved from the motion with the highest
' combined factor that still passed.
Imports Microsoft.VisualBasic.Compatibility
Imports System.Math
Partial Module PneumBandandLS
    ''' <summary>
    ''' WA indexes AD and j selects the carrier arrangement. SA(MatchedActuators) must already exist
    ''' because only PD is resized here. Failures never stop the loop: they set Passed to False and
    ''' store a message, so every motion is still checked.
    ''' </summary>
    Private Sub MomentActuator(ByVal WA As Short, ByVal j As Short)
        Dim n As Short
        Dim Temp As Single
        Dim TimeTemp As Single
        Dim TimeTaken As Single
        Dim FrictionLoad As Single
        Dim FrictionLoadinclined As Single
        Dim KineticEnergy As Single
        Dim WFx, WFy, WFz As Single
        Dim a As Short
        Dim SC, RA, Stemp2 As Single
        Dim RC, STemp As Single
        Dim DX As Single
        Dim Tau As Single
        Dim FTA As Single
        Dim MTA, MTC As Single
        Dim FLA, FLC As Single
        Dim MLC, MLD, LD As Single
        Dim FL, FLI, FLinclined, MConsider As Single
        Dim MAuxC, MAuxD As Single
        Dim Decel As Single
        Dim Dec As Single
        Dim MassofLoad As Single
        Dim FA As Single
        Dim Worstcase As Single
        Dim Dist As Single
        Dim SweepVolume As Single
        Dim TM() As Object
        Dim TF() As Object
        Dim TMT() As Single
        Dim vel, Time, Dis As Single
        Try
            ' TM and TF hold Object elements, so the sums into them are late-bound. TMT holds
            ' Single values.
            ReDim TM(2)
            ReDim TMT(2)
            ReDim TF(2)
            Dim PCL(7) As Single
            '*---Resize the Profile array by one to store this actuator profile
            ReDim Preserve PD(MatchedActuators)
            ' Each profile array of the new element is reset to a single slot at index 0, which is
            ' then zeroed as the starting point. Each motion appends its points after it.
            ReDim Preserve PD(MatchedActuators).DistanceData(0)
            ReDim Preserve PD(MatchedActuators).Timedata(0)
            ReDim Preserve PD(MatchedActuators).Velocitydata(0)
            ReDim Preserve PD(MatchedActuators).WhatSeries(0)

            ' Records which AD entry this result belongs to.
            SA(MatchedActuators).ActinList = WA
            PD(MatchedActuators).Numpoints = 0
            PD(MatchedActuators).Timedata(0) = 0
            PD(MatchedActuators).Velocitydata(0) = 0
            PD(MatchedActuators).DistanceData(0) = 0
            PD(MatchedActuators).WhatSeries(0) = 0
            ' Starts below zero so that the first passing motion with a combined factor of zero or
            ' more is always saved as the worst case.
            Worstcase = -1
            ' The minimum-spacing check runs only when the user entered a spacing. With a default
            ' spacing the AD value is used later and cannot fall short. Example: a spacing of 4
            ' against a minimum of 5 fails.
            If j = 1 Then
                If "English" = UserSettings.Units Then
                    If Not PR.DefaultDistanceAux Then
                        If PR.AuxPiston Then
                            If PR.AuxCarrierDist < AD(WA).AuxCarrierDistancewpiston Then
                                SA(MatchedActuators).Passed = False
                                SA(MatchedActuators).AuxCarrierError = "Distance between Carriers is less than minimum"
                            Else
                                SA(MatchedActuators).AuxCarrierError = "Passed minimum distance between carriers"
                            End If
                        Else
                            If PR.AuxCarrierDist < AD(WA).AuxCarrierDistancewopiston Then
                                SA(MatchedActuators).Passed = False
                                SA(MatchedActuators).AuxCarrierError = "Distance between Carriers is less than minimum"
                            Else
                                SA(MatchedActuators).AuxCarrierError = "Passed minimum distance between carriers"
                            End If
                        End If
                    End If
                ElseIf "Metric" = UserSettings.Units Then
                    If Not PR.DefaultDistanceAux Then
                        If PR.AuxPiston Then
                            ' Metric spacings go through MMtoInch before being compared with the
                            ' AD minimums.
                            If MMtoInch(PR.AuxCarrierDist) < AD(WA).AuxCarrierDistancewpiston Then
                                SA(MatchedActuators).Passed = False
                                SA(MatchedActuators).AuxCarrierError = "Distance between Carriers is less than minimum"
                            Else
                                SA(MatchedActuators).AuxCarrierError = "Passed minimum distance between carriers"
                            End If
                        Else
                            If MMtoInch(PR.AuxCarrierDist) < AD(WA).AuxCarrierDistancewopiston Then
                                SA(MatchedActuators).Passed = False
                                SA(MatchedActuators).AuxCarrierError = "Distance between Carriers is less than minimum"
                            Else
                                SA(MatchedActuators).AuxCarrierError = "Passed minimum distance between carriers"
                            End If
                        End If
                    End If
                End If
            End If
            ' The dual 180 arrangement is checked against the with-piston minimum whatever
            ' PR.AuxPiston says. Every units setting other than English takes the converting
            ' branch.
            If j = 3 Then
                If "English" = UserSettings.Units Then
                    If Not PR.DefaultDistanceDual180 Then
                        If PR.Dual180Distance < AD(WA).AuxCarrierDistancewpiston Then
                            SA(MatchedActuators).Passed = False
                            SA(MatchedActuators).AuxCarrierError = "Distance between Carriers is less than minimum"
                        Else
                            SA(MatchedActuators).AuxCarrierError = "Passed minimum distance between carriers"
                        End If
                    End If
                Else
                    If Not PR.DefaultDistanceDual180 Then
                        If MMtoInch(PR.Dual180Distance) < AD(WA).AuxCarrierDistancewpiston Then
                            SA(MatchedActuators).Passed = False
                            SA(MatchedActuators).AuxCarrierError = "Distance between Carriers is less than minimum"
                        Else
                            SA(MatchedActuators).AuxCarrierError = "Passed minimum distance between carriers"
                        End If
                    End If
                End If
            End If
            '*---Determine the response of the actuators(two different actuators- one with
            '*   and one without an auxillary piston.)

            '*---Load the moment arrays with a value for the No Auxillary carrier w/ piston
            '*   (there are six possible carrier arrangements therefore six different values
            '*    for the moment arm because certain arrangements include the H dimension , L1 
            '*    and others do not)
            If j = 0 Then
                ' Single carrier: ratings are taken from AD as they are. If j matches no branch,
                ' every rating stays 0 and any nonzero load fails the checks below.
                WFz = AD(WA).Fz
                WFy = AD(WA).Fy
                FTA = AD(WA).Mx
                MTA = AD(WA).My_Renamed
                MTC = AD(WA).Mz
            ElseIf j = 1 Then
                ' With an auxiliary piston, each moment rating grows linearly with spacing.
                ' Example: AuxCarrierFz 50, spacing 6 and intercept 100 give MTA = 400.
                If SA(MatchedActuators).AuxPiston Then
                    If PR.DefaultDistanceAux Then
                        ' A default spacing is also stored on the result so it can be shown
                        ' alongside the checks.
                        SA(MatchedActuators).AuxCarrierDefaultDist = AD(WA).AuxCarrierDistancewpiston
                        Dist = AD(WA).AuxCarrierDistancewpiston
                    Else
                        Dist = PR.AuxCarrierDist
                        If "Metric" = UserSettings.Units Then Dist = MMtoInch(Dist)
                    End If
                    ' A zero spacing is nudged to 0.0001 so the rating stays tied to the intercept
                    ' term instead of an exact zero product.
                    If Dist = 0 Then Dist = 0.0001
                    MTA = AD(WA).AuxCarrierFz * Dist + AD(WA).AuxCarrierFzYInt
                    MTC = AD(WA).AuxCarrierFy * Dist + AD(WA).AuxCarrierFyYInt
                ElseIf Not SA(MatchedActuators).AuxPiston Then
                    ' A zero minimum for the no-piston layout marks that layout as unavailable.
                    ' MTA and MTC then stay 0, so any nonzero Y or Z moment also fails the later
                    ' checks.
                    If AD(WA).AuxCarrierDistancewopiston = 0 Then
                        SA(MatchedActuators).Passed = False
                        SA(MatchedActuators).AuxCarrierError = "No Auxiliary Piston is not an option"
                    Else
                        If PR.DefaultDistanceAux Then
                            SA(MatchedActuators).AuxCarrierDefaultDist = AD(WA).AuxCarrierDistancewopiston
                            Dist = AD(WA).AuxCarrierDistancewopiston
                        Else
                            Dist = PR.AuxCarrierDist
                            If "Metric" = UserSettings.Units Then Dist = MMtoInch(Dist)
                        End If
                        ' Without a piston, the ratings are plain products with the spacing.
                        ' Example: Fz 60 and spacing 5 give MTA = 300.
                        MTA = AD(WA).Fz * Dist
                        MTC = AD(WA).AuxCarrierMultiplier * Dist
                    End If
                End If

                ' The two carriers double the single-carrier force and X-moment ratings. This
                ' applies to both auxiliary branches, including the one that just failed.
                WFz = AD(WA).Fz * 2
                WFy = AD(WA).Fy * 2
                FTA = AD(WA).Mx * 2
            ElseIf j = 2 Then

                ' Dual carriers double the forces, but the moment ratings are used as tabulated.
                WFz = AD(WA).DualCarrierFz * 2
                WFy = AD(WA).DualCarrierFy * 2
                FTA = AD(WA).DualCarrierMx
                MTA = AD(WA).DualCarrierMy
                MTC = AD(WA).DualCarrierMz
            ElseIf j = 3 Then

                If PR.DefaultDistanceDual180 Then
                    Dist = AD(WA).AuxCarrierDistancewpiston
                    SA(MatchedActuators).AuxCarrierDefaultDist = AD(WA).AuxCarrierDistancewpiston
                Else
                    Dist = PR.Dual180Distance
                    If "Metric" = UserSettings.Units Then Dist = MMtoInch(Dist)
                End If
                ' Dual 180 moment ratings scale with spacing. Example: DualCarrierFz 40 at spacing
                ' 8 gives MTA = 320.
                MTA = AD(WA).DualCarrierFz * Dist
                MTC = AD(WA).DualCarrierFy * Dist
                FTA = AD(WA).DualCarrierMx * 2
                WFz = AD(WA).DualCarrierFz * 2
                WFy = AD(WA).DualCarrierFy * 2
            ElseIf j = 4 Then
                FTA = AD(WA).Mx
                ' Long carrier: single-carrier forces and X moment, with long-carrier Y and Z
                ' moments.
                MTA = AD(WA).LongCarrierMy
                MTC = AD(WA).LongCarrierMz
                WFz = AD(WA).Fz
                WFy = AD(WA).Fy
            End If

            ' Index 0 is included, so MD must hold NumberMotions + 1 entries.
            For n = 0 To NumberMotions
                '*---Initialize the moment arm
                LD = 0

                '*---Check for the first motion in the actuators profile and 
                '*   load the moment arm supplied by the user at the start of the 
                '*   routine.  NOTE that all the moment arm rules apply after this
                '*   has been done.  The first motion in the profile cannot be made
                '*   greater than the moment arm supplied by the user.
                If n = 0 Then
                    Dist = 0
                Else
                    Dist = MD(n).Distance
                End If
                '*---Initialize many of the variables to avoid data being inherited
                '*   from the previous motion in the profile
                TF(1) = 0 : TF(2) = 0 : TF(0) = 0
                TMT(0) = 0 : TMT(1) = 0 : TMT(2) = 0
                Stemp2 = 0
                STemp = 0
                MLC = 0
                MLD = 0
                TM(0) = 0 : TM(1) = 0 : TM(2) = 0

                '*---Load the brake away force based on number of shock absorbers
                If j = 0 Or j = 2 Or j = 4 Then FA = AD(WA).BreakawaySingle
                If j = 1 And PR.AuxPiston Then FA = AD(WA).BreakawayAuxwpiston
                If j = 1 And Not PR.AuxPiston Then FA = AD(WA).BreakawayAuxwopiston
                If j = 3 Then FA = AD(WA).BreakawayTwoDual180
                ' Multiplying by the bore area turns it into a force. Example: bore 2 and value 5
                ' give 5 × 3.1416 = 15.71.
                FA = FA * Common.PI * ((SA(MatchedActuators).Bore / 2) ^ 2)
                If "Metric" = UserSettings.Units Then
                    MassofLoad = GetMass(n)
                    ' Time holds an effective pressure here, not a time: 85% of the supply
                    ' pressure in psi minus the drop CalcPressureDrop returns for this motion's
                    ' Cap in inches.
                    Time = 0.85 * BarstoPSI(MD(n).Pressure) - CalcPressureDrop(MMtoInch(MD(n).Cap), SA(MatchedActuators).Bore)
                    SA(MatchedActuators).ForceAvailable(0) = Time * (Common.PI * ((SA(MatchedActuators).Bore / 2) ^ 2))
                    ' SC is the net driving force: pressure force minus the motion's external
                    ' force (converted to lbf) minus breakaway.
                    SC = Time * (Common.PI * ((SA(MatchedActuators).Bore / 2) ^ 2)) - NewtontoLbf(GetFx(n)) - FA
                    ' Only orientations 4 and 5 adjust for gravity. Moving one way adds the weight
                    ' and moving the other way subtracts it; orientation 4 uses only the sine of
                    ' the incline. Example: 20 lb at 30 degrees changes SC by 10. A zero distance
                    ' matches neither branch.
                    If (PR.GoingUp <> 1 And MD(n).Distance < 0 Or PR.GoingUp = 1 And MD(n).Distance > 0) And (PR.Orientation = 4 Or PR.Orientation = 5) Then
                        If PR.Orientation = 4 Then
                            SC = SC + (KilogramtoPound(MassofLoad) * Sin(PR.Incline * (Common.PI / 180)))
                        Else
                            SC = SC + KilogramtoPound(MassofLoad)
                        End If
                    ElseIf (PR.GoingUp = 1 And MD(n).Distance < 0 Or PR.GoingUp <> 1 And MD(n).Distance > 0) And (PR.Orientation = 4 Or PR.Orientation = 5) Then
                        If PR.Orientation = 4 Then
                            SC = SC - (KilogramtoPound(MassofLoad) * Sin(PR.Incline * (Common.PI / 180)))
                        Else
                            SC = SC - KilogramtoPound(MassofLoad)
                        End If
                    End If
                    ' Gross pressure force minus the net force, i.e. everything the deductions
                    ' above took away.
                    SA(MatchedActuators).ForceAvailable(1) = Abs(SA(MatchedActuators).ForceAvailable(0) - SC)
                    ' RC is half of SC divided by (weight + carrier weight) / 386. Example: SC
                    ' 100, total weight 12 gives 100 / 0.03109 × 0.5 ≈ 1608.
                    RC = ((SC / ((KilogramtoPound(MassofLoad) + AD(WA).WeightCarrier) / 386)) * 0.5)
                    ' When a profiled motion has almost no net force, RC is forced to 500 and the
                    ' actuator fails.
                    If (SC < 1 And MD(n).IsProfile) Then
                        RC = 500
                        SA(MatchedActuators).Passed = False
                        SA(MatchedActuators).Pressure = "Force created by pressure is not greater than weight to move  "
                    End If
                    '*---Determine the time taken to accelerate *16.666666
                    If MD(n).IsProfile Then
                        ' Timed motion: Cap is derived from distance and time, with 0.01 taken off
                        ' the time. Example: distance 10 and time 1.01 give Dec = 20 and Cap = 20.
                        ' The metric Dec is divided by 1000 and scaled back before the profile is
                        ' built.
                        If MD(n).ByTime Then
                            Stemp2 = 0.01
                            Dec = 2 * MD(n).Distance / ((MD(n).TotalTime - Stemp2) ^ 2) / 1000
                            MD(n).Cap = 2 * MD(n).Distance / (MD(n).TotalTime - Stemp2)
                            ' SweepVolume here is Cap / 0.01; it later shortens the plotted
                            ' distance. Example: Cap 20 gives 2000, or 2 after the metric
                            ' division.
                            SweepVolume = (MD(n).Cap / Stemp2) / 1000
                        Else
                            Stemp2 = 0.01
                            ' Velocity-driven motion: Dec = Cap² / (2 × distance) and TotalTime =
                            ' Cap / Dec. Example: Cap 20 over 10 gives Dec 20 and time 1. A zero
                            ' distance divides by zero in Single arithmetic and yields Infinity or
                            ' NaN, not an exception.
                            Dec = ((MD(n).Cap ^ 2) / (2 * MD(n).Distance)) / 1000
                            MD(n).TotalTime = MD(n).Cap / (Dec * 1000)
                            SweepVolume = (MD(n).Cap / Stemp2) / 1000
                        End If
                    Else
                        ' Non-profiled motions contribute no inertial force, because FL = mass ×
                        ' |Dec| becomes 0 in the load loop.
                        Dec = 0
                        SweepVolume = 0
                    End If
                    '*---Determine whether or not we have enough force to move the load.
                    If ((SC < 0 Or Dec * 0.7 > Abs(RC)) And MD(n).IsProfile) Then
                        SA(MatchedActuators).Passed = False
                        SA(MatchedActuators).Pressure = "Force created by pressure is not greater than weight to move  "
                    End If
                ElseIf "English" = UserSettings.Units Then
                    ' In English units MassofLoad is a weight (mass × gravity), which RC below
                    ' then divides by 386.
                    MassofLoad = GetMass(n) * User.Gravity
                    ' The drop here uses SA(MatchedActuators).MaxVel, which earlier profiled
                    ' motions raise. The result therefore depends on the order of the motions.
                    ' Example: 80 psi and a drop of 4 give 64; over bore 2 that is 201.06 lbf.
                    Time = 0.85 * MD(n).Pressure - CalcPressureDrop(SA(MatchedActuators).MaxVel, SA(MatchedActuators).Bore)
                    SA(MatchedActuators).ForceAvailable(0) = Time * (Common.PI * ((SA(MatchedActuators).Bore / 2) ^ 2))
                    SC = (Time * (Common.PI * ((SA(MatchedActuators).Bore / 2) ^ 2))) - GetFx(n) - FA
                    If (((PR.GoingUp <> 1 And MD(n).Distance < 0) Or (PR.GoingUp = 1 And MD(n).Distance > 0)) And (PR.Orientation = 4 Or PR.Orientation = 5)) Then
                        If PR.Orientation = 4 Then
                            SC = SC + (MassofLoad * Sin(PR.Incline * (Common.PI / 180)))
                        Else
                            SC = SC + MassofLoad
                        End If
                    ElseIf (((PR.GoingUp = 1 And MD(n).Distance < 0) Or (PR.GoingUp <> 1 And MD(n).Distance > 0)) And (PR.Orientation = 4 Or PR.Orientation = 5)) Then
                        If PR.Orientation = 4 Then
                            SC = SC - (MassofLoad * Sin(PR.Incline * (Common.PI / 180)))
                        Else
                            SC = SC - MassofLoad
                        End If
                    End If
                    SA(MatchedActuators).ForceAvailable(1) = Abs(SA(MatchedActuators).ForceAvailable(0) - SC)
                    RC = ((SC / ((MassofLoad + AD(WA).WeightCarrier) / 386)) * 0.5)
                    If (SC < 1 And MD(n).IsProfile) Then
                        RC = 500
                        SA(MatchedActuators).Passed = False
                        SA(MatchedActuators).Pressure = "Force created by pressure is not greater than weight to move  "
                    End If
                    '*---Determine the time taken to accelerate *16.666666
                    If MD(n).IsProfile Then
                        If MD(n).ByTime Then
                            Stemp2 = 0.01
                            ' The same formulas as the metric branch, but Dec keeps its full
                            ' scale.
                            Dec = 2 * MD(n).Distance / ((MD(n).TotalTime - Stemp2) ^ 2)
                            MD(n).Cap = 2 * MD(n).Distance / (MD(n).TotalTime - Stemp2)
                            SweepVolume = (MD(n).Cap / Stemp2)
                        Else
                            Stemp2 = 0.01
                            Dec = ((MD(n).Cap ^ 2) / (2 * MD(n).Distance))
                            MD(n).TotalTime = MD(n).Cap / Dec
                            SweepVolume = (MD(n).Cap / Stemp2)
                        End If
                    Else
                        Dec = 0
                        SweepVolume = 0
                    End If
                    '*---Determine whether or not we have enough force to move the load.
                    If ((SC < 0 Or Dec * 0.7 > Abs(RC)) And MD(n).IsProfile) Then
                        SA(MatchedActuators).Passed = False
                        SA(MatchedActuators).Pressure = "Force created by pressure is not greater than weight to move  "
                    End If
                End If

                ' Both run for this motion before SA(MatchedActuators).Decel is read below.
                Call CheckCushion(n)
                Call CalculateShocks(WA, n)
                '*---Determine which Kinetic Energy Formula to use based on dim1
                If "Metric" = UserSettings.Units Then
                    ' Temp is converted to newtons through pounds and the factor 386.
                    Temp = LbftoNewton(KilogramtoPound(GetMass(n)) / 386 * SA(MatchedActuators).Decel)
                    If AD(WA).KineticEnergy Then
                        ' Kinetic energy is only counted when AD flags it. Metric velocity is
                        ' divided by 1000 and the cushion length converted to mm before use.
                        KineticEnergy = GetMass(n) * ((MD(n).Cap / 1000) ^ 2) / (InchtoMM(AD(WA).CushionLength * 0.75) * 2)
                    Else
                        KineticEnergy = 0
                    End If
                ElseIf "English" = UserSettings.Units Then
                    Temp = GetMass(n) * SA(MatchedActuators).Decel
                    If AD(WA).KineticEnergy Then
                        ' Mass × Cap² / (1.5 × CushionLength). Example: 10 × 400 / 1.5 = 2666.7
                        ' for a cushion of 1. A zero cushion length gives Infinity.
                        KineticEnergy = GetMass(n) * (MD(n).Cap ^ 2) / (AD(WA).CushionLength * 0.75 * 2)
                    Else
                        KineticEnergy = 0
                    End If
                End If
                SA(MatchedActuators).KE = AD(WA).KineticEnergy
                SA(MatchedActuators).LoadFactor = AD(WA).LoadFactor

                '*--- Calculate the actuator forces and moments for each load
                For a = 0 To MD(n).NumberLoads

                    ' The orientation decides which of the three components receives the load. Any
                    ' other orientation value leaves the three values from the previous load.
                    If PR.Orientation = 1 Or PR.Orientation = 2 Or PR.Orientation = 4 Then
                        FrictionLoad = 0
                        FrictionLoadinclined = 0
                        Decel = MD(n).LFD(a).ActLoad
                    ElseIf (PR.Orientation = 3) Then
                        FrictionLoad = 0
                        FrictionLoadinclined = MD(n).LFD(a).ActLoad
                        Decel = 0
                    ElseIf (PR.Orientation = 5) Then
                        FrictionLoad = MD(n).LFD(a).ActLoad
                        FrictionLoadinclined = 0
                        Decel = 0
                    End If
                    ' Metric loads are masses scaled by gravity into forces. English loads are
                    ' forces divided by gravity to get a mass for the inertial term.
                    If "Metric" = UserSettings.Units Then
                        MassofLoad = MD(n).LFD(a).ActLoad
                        FrictionLoad = FrictionLoad * User.Gravity
                        FrictionLoadinclined = FrictionLoadinclined * User.Gravity
                        Decel = Decel * User.Gravity
                    Else
                        MassofLoad = MD(n).LFD(a).ActLoad / User.Gravity
                    End If
                    ' Inertial force of this load. Example: mass 2 at Dec 20 gives 40.
                    FL = MassofLoad * Abs(Dec)
                    FLA = 0
                    FLC = 0
                    FLI = 0
                    FLinclined = 0
                    MConsider = 0
                    If PR.Orientation = 4 Then
                        ' An inclined and tilted mount splits the load three ways: sin(incline),
                        ' sin(tilt) and cos(incline) × cos(tilt). Example: 10 at 30 degrees
                        ' incline and no tilt gives 5, 0 and 8.66.
                        FrictionLoad = (Decel * Sin(PR.Incline * (Common.PI / 180)))
                        FrictionLoadinclined = (Decel * Sin(PR.Tilt * (Common.PI / 180)))
                        Decel = Decel * Cos(PR.Incline * (Common.PI / 180)) * Cos(PR.Tilt * (Common.PI / 180))

                    End If
                    SA(MatchedActuators).LoadFactor = AD(WA).LoadFactor
                    '*---Calculate the actuator forces on the axis

                    Stemp2 = 0
                    ' Reset per load so that TM receives each load's own contribution exactly
                    ' once.
                    MLC = 0
                    STemp = 0
                    MLD = 0
                    ' A zero Supported flag means this axis takes a moment. FLI is built as cross
                    ' products of the load components and applied forces with the COG offsets.
                    ' Example: Decel 10 at COG(1) = 3 with nothing else gives −30.
                    If MD(n).LFD(a).Supported(0) = 0 Then
                        FLI = FrictionLoadinclined * MD(n).LFD(a).COG(2)
                        FLI = FLI - (Decel * MD(n).LFD(a).COG(1))
                        FLI = FLI - (MD(n).LFD(a).Force(2) * MD(n).LFD(a).COG(1))
                        FLI = FLI + (MD(n).LFD(a).Force(1) * MD(n).LFD(a).COG(2))
                    End If

                    ' The second-axis moment also adds the inertial force and the kinetic-energy
                    ' term times COG(2), which only this axis and the third carry.
                    If MD(n).LFD(a).Supported(1) = 0 Then
                        FLinclined = FrictionLoad * MD(n).LFD(a).COG(2)
                        FLinclined = FLinclined - (Decel * MD(n).LFD(a).COG(0))
                        FLinclined = FLinclined - (MD(n).LFD(a).Force(2) * MD(n).LFD(a).COG(0))
                        FLinclined = FLinclined + (MD(n).LFD(a).Force(0) * MD(n).LFD(a).COG(2))
                        Stemp2 = Stemp2 + (FL * MD(n).LFD(a).COG(2))
                        MLC = MLC + (KineticEnergy * MD(n).LFD(a).COG(2))
                    End If

                    ' The third-axis moment uses the COG(0) and COG(1) offsets, with inertial and
                    ' kinetic terms times COG(1).
                    If MD(n).LFD(a).Supported(2) = 0 Then
                        MConsider = FrictionLoad * MD(n).LFD(a).COG(1)
                        MConsider = MConsider - (FrictionLoadinclined * MD(n).LFD(a).COG(0))
                        MConsider = MConsider - (MD(n).LFD(a).Force(1) * MD(n).LFD(a).COG(0))
                        MConsider = MConsider + (MD(n).LFD(a).Force(0) * MD(n).LFD(a).COG(1))
                        STemp = STemp + (FL * MD(n).LFD(a).COG(1))
                        MLD = MLD + (KineticEnergy * MD(n).LFD(a).COG(1))
                    End If

                    ' Metric moments are scaled by 1/1000 before being summed.
                    If "Metric" = UserSettings.Units Then
                        FLI = FLI / 1000
                        FLinclined = FLinclined / 1000
                        MConsider = MConsider / 1000
                        MLC = MLC / 1000
                        MLD = MLD / 1000
                        Stemp2 = Stemp2 / 1000
                        STemp = STemp / 1000
                    End If

                    ' TM sums moments over all loads, TF sums the applied forces, and TMT sums the
                    ' orientation components weighted by PercentLoad. Example: 50% of a Decel of
                    ' 10 adds 5.
                    TM(1) = TM(1) + Stemp2
                    TM(2) = TM(2) + STemp
                    TM(0) = TM(0) + FLI
                    TM(1) = TM(1) + FLinclined
                    TM(2) = TM(2) + MConsider
                    TF(0) = TF(0) + MD(n).LFD(a).Force(0)
                    TF(1) = TF(1) + MD(n).LFD(a).Force(1)
                    TF(2) = TF(2) + MD(n).LFD(a).Force(2)
                    TMT(0) = TMT(0) + FrictionLoad * MD(n).LFD(a).PercentLoad / 100
                    TMT(1) = TMT(1) + FrictionLoadinclined * MD(n).LFD(a).PercentLoad / 100
                    TMT(2) = TMT(2) + Decel * MD(n).LFD(a).PercentLoad / 100
                Next

                If "English" = UserSettings.Units Then
                    ' ActuatorValues order is X moment, Y moment, Z moment, Y force and Z force.
                    ' The checks and combination factors below rely on that order.
                    SA(MatchedActuators).ActuatorValues(0) = FTA
                    SA(MatchedActuators).ActuatorValues(1) = MTA
                    SA(MatchedActuators).ActuatorValues(2) = MTC
                    SA(MatchedActuators).ActuatorValues(3) = WFy
                    SA(MatchedActuators).ActuatorValues(4) = WFz
                    SA(MatchedActuators).MomentValues(0) = Abs(TM(0))
                    SA(MatchedActuators).MomentValues(1) = Abs(TM(1))
                    SA(MatchedActuators).MomentValues(2) = Abs(TM(2))

                    ' The weighted load component is added to the force axis it acts on: Y for
                    ' orientation 3, X for orientation 5, Z otherwise.
                    If PR.Orientation = 3 Then
                        SA(MatchedActuators).ForceValues(1) = Abs(TF(1) + TMT(1))
                        SA(MatchedActuators).ForceValues(2) = Abs(TF(2))
                        SA(MatchedActuators).ForceValues(0) = Abs(TF(0))
                    ElseIf Not PR.Orientation = 5 Then
                        SA(MatchedActuators).ForceValues(1) = Abs(TF(1))
                        SA(MatchedActuators).ForceValues(2) = Abs(TF(2) + TMT(2))
                        SA(MatchedActuators).ForceValues(0) = Abs(TF(0))
                    Else
                        SA(MatchedActuators).ForceValues(0) = Abs(TF(0) + TMT(0))
                        SA(MatchedActuators).ForceValues(2) = Abs(TF(2))
                        SA(MatchedActuators).ForceValues(1) = Abs(TF(1))
                    End If
                ElseIf "Metric" = UserSettings.Units Then
                    ' Metric ratings are converted to N·m and N so that they match the already
                    ' scaled TM and the force sums.
                    SA(MatchedActuators).ActuatorValues(0) = InLbtoNewtonM(FTA)
                    SA(MatchedActuators).ActuatorValues(1) = InLbtoNewtonM(MTA)
                    SA(MatchedActuators).ActuatorValues(2) = InLbtoNewtonM(MTC)
                    SA(MatchedActuators).ActuatorValues(3) = LbftoNewton(WFy)
                    SA(MatchedActuators).ActuatorValues(4) = LbftoNewton(WFz)
                    SA(MatchedActuators).MomentValues(0) = Abs(TM(0))
                    SA(MatchedActuators).MomentValues(1) = Abs(TM(1))
                    SA(MatchedActuators).MomentValues(2) = Abs(TM(2))
                    ' These last-load moments go back to in-lb because the mount checks below
                    ' compare them with MTA and MTC, which stay in in-lb.
                    FLI = NewtonMtoInLb(FLI)
                    FLinclined = NewtonMtoInLb(FLinclined)
                    MConsider = NewtonMtoInLb(MConsider)
                    If PR.Orientation = 3 Then
                        SA(MatchedActuators).ForceValues(1) = Abs(TF(1) + TMT(1))
                        SA(MatchedActuators).ForceValues(2) = Abs(TF(2))
                        SA(MatchedActuators).ForceValues(0) = Abs(TF(0))
                    ElseIf Not PR.Orientation = 5 Then
                        SA(MatchedActuators).ForceValues(1) = Abs(TF(1))
                        SA(MatchedActuators).ForceValues(2) = Abs(TF(2) + TMT(2))
                        SA(MatchedActuators).ForceValues(0) = Abs(TF(0))
                    Else
                        SA(MatchedActuators).ForceValues(0) = Abs(TF(0) + TMT(0))
                        SA(MatchedActuators).ForceValues(2) = Abs(TF(2))
                        SA(MatchedActuators).ForceValues(1) = Abs(TF(1))
                    End If
                End If
                '*---Check the z-axis load for the actuator
                If SA(MatchedActuators).ForceValues(2) > SA(MatchedActuators).ActuatorValues(4) Then
                    SA(MatchedActuators).Passed = False
                    SA(MatchedActuators).Force(2) = "Failed. Load in Z is greater than Actuator Specs. " & VB6.Format(SA(MatchedActuators).ForceValues(2), "0.0 ") & User.Force & " > " & VB6.Format(SA(MatchedActuators).ActuatorValues(4), "0.0 ") & User.Force
                End If
                If SA(MatchedActuators).ForceValues(1) > SA(MatchedActuators).ActuatorValues(3) Then
                    SA(MatchedActuators).Passed = False
                    SA(MatchedActuators).Force(1) = "Failed. Load in Y is greater than Actuator Specs. " & VB6.Format(SA(MatchedActuators).ForceValues(1), "0.0 ") & User.Force & " > " & VB6.Format(SA(MatchedActuators).ActuatorValues(3), "0.0 ") & User.Force
                End If
                If Abs(TM(0)) > SA(MatchedActuators).ActuatorValues(0) Then
                    SA(MatchedActuators).Passed = False
                    SA(MatchedActuators).Moment(0) = "Failed.  Moment in X is greater than Actuator Specs.  " & VB6.Format(Abs(TM(0)), "0.0 ") & User.Moment & " > " & VB6.Format(SA(MatchedActuators).ActuatorValues(0), "0.0 ") & User.Moment
                End If
                ' A failing Y or Z moment also marks the shock mount as failed.
                If Abs(TM(1)) > SA(MatchedActuators).ActuatorValues(1) Then
                    SA(MatchedActuators).Passed = False
                    SA(MatchedActuators).Moment(1) = "Failed.  Moment in Y is greater than Actuator Specs.  " & VB6.Format(Abs(TM(1)), "0.0 ") & User.Moment & " > " & VB6.Format(SA(MatchedActuators).ActuatorValues(1), "0.0 ") & User.Moment
                    SA(MatchedActuators).ShockMountError = "Failed"
                End If
                If Abs(TM(2)) > SA(MatchedActuators).ActuatorValues(2) Then
                    SA(MatchedActuators).Passed = False
                    SA(MatchedActuators).Moment(2) = "Failed.  Moment in Z is greater than Actuator Specs.  " & VB6.Format(Abs(TM(2)), "0.0 ") & User.Moment & " > " & VB6.Format(SA(MatchedActuators).ActuatorValues(2), "0.0 ") & User.Moment
                    SA(MatchedActuators).ShockMountError = "Failed"
                End If

                ' Uses the MLC, MLD, MConsider and FLinclined left by the last load in the loop,
                ' compared with the unconverted MTA and MTC.
                If (Abs(MLD + MConsider) > MTC) Or (Abs(MLC + FLinclined) > MTA) Then
                    SA(MatchedActuators).CushionMountError = "Failed"
                    SA(MatchedActuators).ShockMountError = "Failed"
                End If
                If (Abs(MAuxC + MConsider) > MTC) Or (Abs(MAuxD + FLinclined) > MTA) Then
                    SA(MatchedActuators).ShockMountError = "Failed"
                End If

                ' Decel is reused as the force combination factor. Example: 50/200 + 30/100 =
                ' 0.55.
                Decel = 0
                Tau = 0
                ' A nonzero rating converts to True, so a zero rating skips its term instead of
                ' dividing by zero.
                If SA(MatchedActuators).ActuatorValues(4) Then
                    Decel = SA(MatchedActuators).ForceValues(2) / SA(MatchedActuators).ActuatorValues(4)
                End If
                If SA(MatchedActuators).ActuatorValues(3) Then
                    Decel = Decel + (SA(MatchedActuators).ForceValues(1) / SA(MatchedActuators).ActuatorValues(3))
                End If
                If Decel > 1 Then
                    SA(MatchedActuators).LoadFactorMessage = "Failed Load Combination Factor  " & VB6.Format(Decel, "0.0#") & " > 1"
                    SA(MatchedActuators).Passed = False
                End If

                ' Tau is the moment combination factor. Example: 100/400 + 50/200 + 20/100 = 0.7.
                If SA(MatchedActuators).ActuatorValues(2) Then
                    Tau = Tau + (SA(MatchedActuators).MomentValues(2) / SA(MatchedActuators).ActuatorValues(2))
                End If
                If SA(MatchedActuators).ActuatorValues(1) Then
                    Tau = Tau + (SA(MatchedActuators).MomentValues(1) / SA(MatchedActuators).ActuatorValues(1))
                End If
                If SA(MatchedActuators).ActuatorValues(0) Then
                    Tau = Tau + (SA(MatchedActuators).MomentValues(0) / SA(MatchedActuators).ActuatorValues(0))
                End If
                If Tau > 1 Then
                    SA(MatchedActuators).LoadFactorMessage = "Failed Moment Combination Factor  " & VB6.Format(Tau, "0.0#") & " > 1"
                    SA(MatchedActuators).Passed = False
                End If
                ' The sum is checked against the AD LoadFactor. Example: 0.55 + 0.7 = 1.25 fails
                ' against 1.2. Each failing check replaces LoadFactorMessage, so the last failure
                ' is the one kept.
                If Tau + Decel > SA(MatchedActuators).LoadFactor Then
                    SA(MatchedActuators).LoadFactorMessage = "Failed Load and Moment Combination Factor  " & VB6.Format(Tau + Decel, "0.0#") & " > " & SA(MatchedActuators).LoadFactor
                    SA(MatchedActuators).Passed = False
                End If
                'Finished Load Combination checks
                '*---Check the supports to make sure that we are not exceeding a
                '*   support deflection ration of l/500
                Call CalculateSupports(WA)
                ' TimeTaken holds the motion's peak velocity Cap, not a time. Metric values are
                ' converted to inches, and Dec is scaled back by 1000 before converting.
                If "English" = UserSettings.Units Then
                    Dist = Abs(MD(n).Distance)
                    TimeTaken = MD(n).Cap
                Else
                    Dist = Abs(MMtoInch(MD(n).Distance))
                    TimeTaken = MMtoInch(MD(n).Cap)
                    Dec = MMtoInch(Dec * 1000)
                End If
                RA = 0

                If MD(n).IsProfile Then
                    DX = Abs(Dist)
                    ' Velocity is capped at 100, written back to MD(n).Cap, and Dec is recomputed
                    ' to match. Example: distance 10 gives Dec = 10000 / 20 = 500.
                    If Abs(TimeTaken) > 100 Then
                        TimeTaken = 100
                        MD(n).Cap = 100
                        Dec = ((TimeTaken ^ 2) / (2 * Dist))
                    End If
                    ' vel is the first time step, velocity / Dec − 0.01, and Dis is a fixed 0.01
                    ' second step. Example: 20 / 20 − 0.01 = 0.99.
                    vel = TimeTaken / Dec - 0.01
                    Time = 0
                    Dis = 0.01
                    If MD(n).Distance < 0 Then
                        ' WFx is reused as the direction sign for the plotted values.
                        WFx = -1
                    Else
                        WFx = 1
                    End If

                    ' A profiled motion appends two points: one moving point with signed velocity
                    ' and distance, and one zero point. Numpoints advances by 2.
                    ReDim Preserve PD(MatchedActuators).Timedata(PD(MatchedActuators).Numpoints + 2)
                    ReDim Preserve PD(MatchedActuators).Velocitydata(PD(MatchedActuators).Numpoints + 2)
                    ReDim Preserve PD(MatchedActuators).DistanceData(PD(MatchedActuators).Numpoints + 2)
                    ReDim Preserve PD(MatchedActuators).WhatSeries(PD(MatchedActuators).Numpoints + 2)
                    PD(MatchedActuators).Timedata(PD(MatchedActuators).Numpoints + 1) = vel
                    PD(MatchedActuators).Timedata(PD(MatchedActuators).Numpoints + 2) = Dis
                    TimeTemp = TimeTemp + vel + Dis
                    PD(MatchedActuators).Velocitydata(PD(MatchedActuators).Numpoints + 1) = Abs(TimeTaken) * WFx
                    PD(MatchedActuators).Velocitydata(PD(MatchedActuators).Numpoints + 2) = 0
                    ' The plotted distance is shortened by 0.0001 × SweepVolume. Example: 10 −
                    ' 0.0001 × 2000 = 9.8.
                    PD(MatchedActuators).DistanceData(PD(MatchedActuators).Numpoints + 1) = Abs(MD(n).Distance - (0.0001 * SweepVolume)) * WFx
                    PD(MatchedActuators).DistanceData(PD(MatchedActuators).Numpoints + 2) = 0
                    PD(MatchedActuators).WhatSeries(PD(MatchedActuators).Numpoints + 1) = n
                    PD(MatchedActuators).WhatSeries(PD(MatchedActuators).Numpoints + 2) = n
                    PD(MatchedActuators).Numpoints = PD(MatchedActuators).Numpoints + 2
                    ' Keeps the largest Cap seen so far. The English pressure drop reads it for
                    ' the motions that follow.
                    If MD(n).Cap > SA(MatchedActuators).MaxVel Then
                        SA(MatchedActuators).MaxVel = MD(n).Cap
                    End If

                    ' vel goes negative when velocity / Dec is below 0.01, for example 0.5 / 100.
                    If vel < 0 Or Time < 0 Or Dis < 0 Then
                        SA(MatchedActuators).Passed = False
                        SA(MatchedActuators).ProfileFailure = "Not a Valid profile"
                    End If
                Else
                    ' A non-profiled motion appends a single point carrying its TotalTime with
                    ' zero velocity and distance.
                    ReDim Preserve PD(MatchedActuators).Timedata(PD(MatchedActuators).Numpoints + 1)
                    ReDim Preserve PD(MatchedActuators).Velocitydata(PD(MatchedActuators).Numpoints + 1)
                    ReDim Preserve PD(MatchedActuators).DistanceData(PD(MatchedActuators).Numpoints + 1)
                    ReDim Preserve PD(MatchedActuators).WhatSeries(PD(MatchedActuators).Numpoints + 1)
                    PD(MatchedActuators).Timedata(PD(MatchedActuators).Numpoints + 1) = MD(n).TotalTime
                    PD(MatchedActuators).Velocitydata(PD(MatchedActuators).Numpoints + 1) = 0
                    PD(MatchedActuators).DistanceData(PD(MatchedActuators).Numpoints + 1) = 0
                    PD(MatchedActuators).WhatSeries(PD(MatchedActuators).Numpoints + 1) = n
                    PD(MatchedActuators).Numpoints = PD(MatchedActuators).Numpoints + 1
                    TimeTemp = TimeTemp + MD(n).TotalTime
                End If
                '*---Size the Oil Reservoir
                If "Metric" = UserSettings.Units Then
                    ' The metric volume is overwritten on every motion and scaled by the
                    ' absolute-pressure ratio ((psi + 14.7) − drop) / 14.7.
                    SA(MatchedActuators).SweepVolume = Common.PI * ((InchtoMM(SA(MatchedActuators).Bore) / 2) ^ 2) * (Abs(MD(n).Cap) * 60) / 1000
                    SA(MatchedActuators).SweepVolume = SA(MatchedActuators).SweepVolume * (((BarstoPSI(MD(n).Pressure) + 14.7) - CalcPressureDrop(MMtoInch(MD(n).Cap), SA(MatchedActuators).Bore)) / 14.7)
                Else
                    ' The English volume only ever grows. Example: bore 2 and Cap 10 give 3.1416 ×
                    ' 600 / 1728 = 1.091, and (80 + 14.7 − 4) / 14.7 = 6.17 scales it to 6.73.
                    If Common.PI * ((SA(MatchedActuators).Bore / 2) ^ 2) * (MD(n).Cap * 60) / 1728 > SA(MatchedActuators).SweepVolume Then

                        SA(MatchedActuators).SweepVolume = Common.PI * ((SA(MatchedActuators).Bore / 2) ^ 2) * (MD(n).Cap * 60) / 1728
                        SA(MatchedActuators).SweepVolume = SA(MatchedActuators).SweepVolume * (((MD(n).Pressure + 14.7) - CalcPressureDrop(MD(n).Cap, SA(MatchedActuators).Bore)) / 14.7)
                    End If
                End If

                '*--- Save the worst case load for  the next hourglass
                If ((Tau + Decel > Worstcase) And SA(MatchedActuators).Passed) Then
                    ' Records the index of the motion with the highest combined factor that still
                    ' passes, and saves SA(MatchedActuators) in SelectedSA.
                    PR.WorstLoading = n
                    SelectedSA = SA(MatchedActuators)
                    Worstcase = Tau + Decel
                End If
            Next
            ' After the loop n is NumberMotions + 1. The saved result is put back when the worst
            ' motion was not the last one and the actuator still passed; n = 0 means no motion
            ' ran.
            If Not PR.WorstLoading = n - 1 And Not n = 0 And SA(MatchedActuators).Passed Then SA(MatchedActuators) = SelectedSA
            ' Math.Round uses banker's rounding, so 1.25 becomes 1.2 and 1.04 becomes 1.0.
            SA(MatchedActuators).TotalTime = Math.Round(TimeTemp, 1)


        Catch exc As Exception
            ' Any exception is reported with its full text. Whatever was already written to SA and
            ' PD stays as it was.
            report_error("PneumB&LS.MomentActuator", "Exception", "Exception: " + exc.ToString)
        End Try
    End Sub

End Module
