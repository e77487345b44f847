' Runs the per-candidate checks for a pneumatic actuator selection. Each routine reads one
' actuator table row PneumStruct.AD(WA) and the requirements in PneumStruct.PR, and writes into
' the current result slot PneumStruct.SA(PneumStruct.MatchedActuators). FillConfigString fills the
' slot's description and option flags and copies AuxPiston and the carrier code j; CheckMaxStroke,
' ForceLoad and CheckSystemPressure each clear Passed and leave a readable message when their test
' fails, and none of them sets Passed back to True. The carrier codes are 0 single, 1 auxiliary, 2
' dual 180, 3 auxiliary dual 180 and 4 long, and internal math is done in inches, psi and pounds,
' converting when UserSettings.Units is "Metric". Every routine catches exceptions and hands them
' to report_error instead of raising, so a failed routine can leave the slot partly updated.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Module PneumBandandLS


    ''' <summary>
    ''' Works out the extra travel a second carrier takes (AuxOffset, in inches) and tests Stroke
    ''' plus AuxOffset against AD(WA).MaximumStroke; for example in English units a stroke of 24
    ''' with an offset of 3 against a maximum of 26 gives 27 &gt; 26, so the slot fails with "Stroke
    ''' of 27 is greater than max of 26".
    ''' </summary>
    Private Sub CheckMaxStroke(ByVal WA As Short, ByVal j As Short)
        Dim AuxOffset As Single

        Try
            'carrier calculations
            If j = 1 Then
                ' Reads the slot's AuxPiston, which FillConfigString copies from PR.AuxPiston, so
                ' that routine has to have run for this slot before this one.
                If PneumStruct.SA(PneumStruct.MatchedActuators).AuxPiston = True Then
                    If PneumStruct.PR.DefaultDistanceAux = True Then
                        ' Records the table distance in the slot so the default that was applied
                        ' can be shown later.
                        PneumStruct.SA(PneumStruct.MatchedActuators).AuxCarrierDefaultDist = PneumStruct.AD(WA).AuxCarrierDistancewpiston
                        AuxOffset = PneumStruct.AD(WA).AuxCarrierDistancewpiston

                    Else
                        AuxOffset = PneumStruct.PR.AuxCarrierDist
                        ' A user-entered distance is in mm under metric units, so it is converted
                        ' here to keep AuxOffset in inches for every branch.
                        If UserSettings.Units = "Metric" Then AuxOffset = MMtoInch(AuxOffset)
                    End If
                ElseIf PneumStruct.SA(PneumStruct.MatchedActuators).AuxPiston = False Then
                    ' A zero in the without-piston column marks this combination as unavailable;
                    ' AuxOffset then stays 0, so the stroke test below still runs on the plain
                    ' stroke, and its message goes to StrokeLength while the failure stays
                    ' recorded in AuxCarrierError and Passed.
                    If PneumStruct.AD(WA).AuxCarrierDistancewopiston = 0 Then
                        PneumStruct.SA(PneumStruct.MatchedActuators).Passed = False
                        PneumStruct.SA(PneumStruct.MatchedActuators).AuxCarrierError = "No Auxiliary Piston is not an option"
                    ElseIf PneumStruct.PR.DefaultDistanceAux = True Then
                        PneumStruct.SA(PneumStruct.MatchedActuators).AuxCarrierDefaultDist = PneumStruct.AD(WA).AuxCarrierDistancewopiston
                        AuxOffset = PneumStruct.AD(WA).AuxCarrierDistancewopiston

                    Else
                        AuxOffset = PneumStruct.PR.AuxCarrierDist
                        If UserSettings.Units = "Metric" Then AuxOffset = MMtoInch(AuxOffset)
                    End If
                End If
            ElseIf j = 3 Then
                ' The auxiliary dual 180 carrier takes its default from the with-piston column and
                ' has its own default flag and user distance.
                If PneumStruct.PR.DefaultDistanceDual180 Then
                    AuxOffset = PneumStruct.AD(WA).AuxCarrierDistancewpiston
                    PneumStruct.SA(PneumStruct.MatchedActuators).AuxCarrierDefaultDist = PneumStruct.AD(WA).AuxCarrierDistancewpiston

                Else
                    AuxOffset = PneumStruct.PR.Dual180Distance
                    If UserSettings.Units = "Metric" Then AuxOffset = MMtoInch(AuxOffset)
                End If

            Else
                ' Single, dual 180 and long carriers add no offset; any other j value also lands
                ' here.
                AuxOffset = 0

            End If

            '****************get aux offeset distance and check against maximum stroke carrier length ******************               

            If UserSettings.Units = "English" Then
                ' English stroke is already in inches and is compared directly; if Units is
                ' neither "English" nor "Metric" no stroke message is written at all.
                If PneumStruct.PR.Stroke + AuxOffset > PneumStruct.AD(WA).MaximumStroke Then
                    PneumStruct.SA(PneumStruct.MatchedActuators).Passed = False
                    PneumStruct.SA(PneumStruct.MatchedActuators).StrokeLength = "Stroke of " & PneumStruct.PR.Stroke + AuxOffset & " is greater than max of " & PneumStruct.AD(WA).MaximumStroke
                Else
                    ' Only the message is set on success; Passed is untouched, so a failure
                    ' recorded earlier for this slot still stands.
                    PneumStruct.SA(PneumStruct.MatchedActuators).StrokeLength = "Passed Max Stroke Test"
                End If

            ElseIf UserSettings.Units = "Metric" Then
                ' Metric stroke is taken as mm, so the offset and the maximum are converted back
                ' to mm; a user-entered metric offset therefore goes mm to inches and back before
                ' it is compared.
                If PneumStruct.PR.Stroke + InchtoMM(AuxOffset) > InchtoMM(PneumStruct.AD(WA).MaximumStroke) Then
                    PneumStruct.SA(PneumStruct.MatchedActuators).Passed = False
                    PneumStruct.SA(PneumStruct.MatchedActuators).StrokeLength = "Stroke of " & PneumStruct.PR.Stroke + InchtoMM(AuxOffset) & " is greater than max of " & InchtoMM(PneumStruct.AD(WA).MaximumStroke)
                Else
                    PneumStruct.SA(PneumStruct.MatchedActuators).StrokeLength = "Passed Max Stroke Test"
                End If
            End If

        Catch ex As Exception
            ' The exception is reported and swallowed, so the caller carries on with whatever the
            ' slot holds at this point.
            report_error("PneumB&LS.CheckMaxStroke", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Compares the load values already in the slot's ForceValues against the capacities in its
    ''' ActuatorValues, writing a Force message and clearing Passed only for an axis that exceeds
    ''' its limit; a passing axis keeps whatever Force text it had. MaxLoad is then set from
    ''' AD(WA).Fz whether or not the slot passed. WA is passed ByRef but only read.
    ''' </summary>
    Private Sub ForceLoad(ByRef WA As Short)
        ' Five message parts (text, load, unit, limit, unit) are joined into one string for each
        ' failing axis.
        Dim msg(4) As String

        Try
            If UserSettings.Units = "English" Then   'configuration number for english
                If PneumStruct.SA(PneumStruct.MatchedActuators).ForceValues(2) > PneumStruct.SA(PneumStruct.MatchedActuators).ActuatorValues(4) Then
                    PneumStruct.SA(PneumStruct.MatchedActuators).Passed = False
                    msg(0) = "Failed. Load in Z is greater than Actuator Specs. "
                    ' The ".0" format shows the number with one decimal place, so 152.36 appears
                    ' as 152.4.
                    msg(1) = VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ForceValues(2), ".0")
                    msg(2) = " lbs > "
                    msg(3) = VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ActuatorValues(4), ".0")
                    msg(4) = " lbs"
                    PneumStruct.SA(PneumStruct.MatchedActuators).Force(2) = msg(0) & msg(1) & msg(2) & msg(3) & msg(4)

                End If

                ' In English units the Y load is ForceValues(1) and its limit is
                ' ActuatorValues(3).
                If PneumStruct.SA(PneumStruct.MatchedActuators).ForceValues(1) > PneumStruct.SA(PneumStruct.MatchedActuators).ActuatorValues(3) Then
                    PneumStruct.SA(PneumStruct.MatchedActuators).Passed = False
                    msg(0) = "Failed. Load in Y is greater than Actuator Specs. "
                    msg(1) = VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ForceValues(1), ".0")
                    msg(2) = " lbs > "
                    msg(3) = VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ActuatorValues(3), ".0")
                    msg(4) = " lbs"
                    PneumStruct.SA(PneumStruct.MatchedActuators).Force(1) = msg(0) & msg(1) & msg(2) & msg(3) & msg(4)
                End If

            Else    'configuration number for Metric
                ' Any Units value other than "English" takes this branch and is labelled in
                ' newtons; the loads here are read from ForceValues(1) and ForceValues(0), one
                ' index lower than in the English branch, while the limits use the same
                ' ActuatorValues(4) and (3).
                If PneumStruct.SA(PneumStruct.MatchedActuators).ForceValues(1) > PneumStruct.SA(PneumStruct.MatchedActuators).ActuatorValues(4) Then
                    PneumStruct.SA(PneumStruct.MatchedActuators).Passed = False
                    msg(0) = "Failed. Load in Z is greater than Actuator Specs. "
                    msg(1) = VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ForceValues(1), ".0")
                    msg(2) = " N > "
                    msg(3) = VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ActuatorValues(4), ".0")
                    msg(4) = " N"
                    ' The Z message is stored in Force(2) and the Y message in Force(1), the same
                    ' slots the English branch uses.
                    PneumStruct.SA(PneumStruct.MatchedActuators).Force(2) = msg(0) & msg(1) & msg(2) & msg(3) & msg(4)

                End If

                If PneumStruct.SA(PneumStruct.MatchedActuators).ForceValues(0) > PneumStruct.SA(PneumStruct.MatchedActuators).ActuatorValues(3) Then
                    PneumStruct.SA(PneumStruct.MatchedActuators).Passed = False
                    msg(0) = "Failed. Load in Y is greater than Actuator Specs. "
                    msg(1) = VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ForceValues(0), ".0")
                    msg(2) = " N > "
                    msg(3) = VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ActuatorValues(3), ".0")
                    msg(4) = " N"
                    PneumStruct.SA(PneumStruct.MatchedActuators).Force(1) = msg(0) & msg(1) & msg(2) & msg(3) & msg(4)
                End If
            End If


            'max load for matrix display
            PneumStruct.SA(PneumStruct.MatchedActuators).MaxLoad = PneumStruct.AD(WA).Fz

        Catch ex As Exception
            report_error("PneumB&LS.ForceLoad", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Checks whether the supplied pressure, derated for flow, can push the bore area hard enough
    ''' to cover the acceleration force, the external force PR.Force(0) and the carrier's breakaway
    ''' force. Pressure is passed ByVal, so the unit conversion and derating below stay local to
    ''' this call.
    ''' </summary>
    Private Sub CheckSystemPressure(ByVal WA As Short, ByVal j As Short, ByVal ForcebyAcc As Single, ByVal Pressure As Single)
        Dim BreakawayForce, ForceNeeded As Single
        Dim FInLbs As Single
        Dim Spring As Single
        Dim Velocity As Single

        Try
            '**************** Need Force to lift object, Break aweay force for single piston & effective pressure *************
            If UserSettings.Units = "English" Then
                ' ForcebyAcc is used as given in both unit systems; under metric it is added later
                ' without conversion, so it is expected in newtons.
                ForceNeeded = ForcebyAcc
                Velocity = PneumStruct.PR.MoveVelocity
            ElseIf UserSettings.Units = "Metric" Then
                ' Bar is converted to psi so that pressure times an area in square inches gives
                ' pounds.
                Pressure = BarstoPSI(Pressure)
                ForceNeeded = ForcebyAcc
                Velocity = MMtoInch(PneumStruct.PR.MoveVelocity)

            End If
            ' Picks a flow coefficient by bore; Bore is compared exactly, and any bore not listed
            ' falls back to 0.008.
            If PneumStruct.SA(PneumStruct.MatchedActuators).Bore = 0.5 Then
                Spring = 0.075
            ElseIf PneumStruct.SA(PneumStruct.MatchedActuators).Bore = 0.625 Then
                Spring = 0.016
            ElseIf PneumStruct.SA(PneumStruct.MatchedActuators).Bore = 1 Then
                Spring = 0.019
            ElseIf PneumStruct.SA(PneumStruct.MatchedActuators).Bore = 1.25 Then
                Spring = 0.0065
            ElseIf PneumStruct.SA(PneumStruct.MatchedActuators).Bore = 1.5 Then
                Spring = 0.002
            ElseIf PneumStruct.SA(PneumStruct.MatchedActuators).Bore = 2 Then
                Spring = 0.006
            ElseIf PneumStruct.SA(PneumStruct.MatchedActuators).Bore = 2.5 Then
                Spring = 0.006
            ElseIf PneumStruct.SA(PneumStruct.MatchedActuators).Bore = 3 Then
                Spring = 0.027
            ElseIf PneumStruct.SA(PneumStruct.MatchedActuators).Bore = 4 Then
                Spring = 0.011
            Else
                Spring = 0.008
            End If
            ' Effective pressure is 85% of supply minus a velocity term; for a 1 inch bore at 80
            ' psi and 10 in/s this is 68 - 0.019 * 12^1.5 (about 41.57), roughly 67.21 psi.
            Pressure = Pressure * 0.85 - Spring * Math.Pow(1.2 * Velocity, 1.5)
            ' A floor of 0.001 keeps the available force small and positive instead of zero or
            ' negative, so the check below fails rather than producing odd values.
            If Pressure <= 0 Then Pressure = 0.001

            ' Breakaway is chosen by carrier code; for code 1 it follows PR.AuxPiston rather than
            ' the slot's copy, and a code outside 0 to 4 leaves it at 0.
            If j = 0 Or j = 2 Or j = 4 Then BreakawayForce = PneumStruct.AD(WA).BreakawaySingle
            If j = 1 And PneumStruct.PR.AuxPiston = True Then BreakawayForce = PneumStruct.AD(WA).BreakawayAuxwpiston
            If j = 1 And PneumStruct.PR.AuxPiston = False Then BreakawayForce = PneumStruct.AD(WA).BreakawayAuxwopiston
            If j = 3 Then BreakawayForce = PneumStruct.AD(WA).BreakawayTwoDual180

            'calculate break away force
            BreakawayForce = BreakawayForce * Common.PI * (PneumStruct.SA(PneumStruct.MatchedActuators).Bore / 2) ^ 2

            'calculate possible force based off of pressure
            FInLbs = Pressure * Common.PI * (PneumStruct.SA(PneumStruct.MatchedActuators).Bore / 2) ^ 2

            ' Both the breakaway table value and the effective pressure are multiplied by the bore
            ' area pi*(Bore/2)^2, so the table value acts as a pressure; for a 1 inch bore the
            ' area is about 0.7854 square inches, so 67.21 psi gives about 52.8 lb. If Units is
            ' neither "English" nor "Metric", nothing is written and Velocity stays 0.
            If UserSettings.Units = "English" Then
                PneumStruct.SA(PneumStruct.MatchedActuators).ForceAvailable(0) = FInLbs
                ' The required force is stored in ForceAvailable(1) even when the check passes, so
                ' both figures can be shown side by side.
                PneumStruct.SA(PneumStruct.MatchedActuators).ForceAvailable(1) = ForceNeeded + PneumStruct.PR.Force(0) + BreakawayForce

                ' The comparison is strict, so an available force exactly equal to the requirement
                ' passes.
                If FInLbs < (ForceNeeded + PneumStruct.PR.Force(0) + BreakawayForce) Then
                    PneumStruct.SA(PneumStruct.MatchedActuators).Passed = False
                    PneumStruct.SA(PneumStruct.MatchedActuators).Pressure = "Force created by pressure is not greater than weight to move  " & VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ForceAvailable(0), "###0.0") & " lb < " & VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ForceAvailable(1), "###0.0") & " lb"
                End If
            ElseIf UserSettings.Units = "Metric" Then
                ' Only the pressure force and the breakaway force are converted from pounds to
                ' newtons; ForceNeeded and PR.Force(0) are added as they are, on the assumption
                ' that they are already in newtons.
                PneumStruct.SA(PneumStruct.MatchedActuators).ForceAvailable(0) = LbftoNewton(FInLbs)
                PneumStruct.SA(PneumStruct.MatchedActuators).ForceAvailable(1) = ForceNeeded + PneumStruct.PR.Force(0) + LbftoNewton(BreakawayForce)

                ' This compares the stored newton values, which is the same test as the English
                ' branch after conversion.
                If PneumStruct.SA(PneumStruct.MatchedActuators).ForceAvailable(0) < PneumStruct.SA(PneumStruct.MatchedActuators).ForceAvailable(1) Then
                    PneumStruct.SA(PneumStruct.MatchedActuators).Passed = False
                    PneumStruct.SA(PneumStruct.MatchedActuators).Pressure = "Force created by pressure is not greater than weight to move  " & VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ForceAvailable(0), "###0.0") & " N < " & VB6.Format(PneumStruct.SA(PneumStruct.MatchedActuators).ForceAvailable(1), "###0.0") & " N"
                End If
            End If
        Catch ex As Exception
            ' The exception is reported and swallowed, so the slot may hold ForceAvailable values
            ' without a verdict.
            report_error("PneumB&LS.CheckSystemPressure", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the slot's description, actuator name, carrier code and option flags from AD(WA); the
    ''' IsMX branch and the other branch set the same fields in the same way. j is passed ByRef but
    ''' only read.
    ''' </summary>
    Private Sub FillConfigString(ByVal WA As Short, ByRef j As Short)
        Dim BoreString As String
        Try

            ' Starts empty so that an unmapped metric bore leaves the number blank.
            BoreString = ""
            If IsMX Then
                If UserSettings.Units = "English" Then
                    PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.AD(WA).Actuator & " " & PneumStruct.AD(WA).BoreSize & " inch bore"

                ElseIf UserSettings.Units = "Metric" Then
                    ' Maps inch bores to nominal metric sizes; any bore not listed, such as 3 or
                    ' 4, gives a description like "Actuator  mm bore" with the number missing.
                    Select Case PneumStruct.AD(WA).BoreSize
                        Case 0.5
                            BoreString = "12"
                        Case 0.625
                            BoreString = "16"
                        Case 1
                            BoreString = "25"
                        Case 1.25
                            BoreString = "32"
                        Case 1.5
                            BoreString = "40"
                        Case 2
                            BoreString = "50"
                        Case 2.5
                            BoreString = "63"
                    End Select

                    PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.AD(WA).Actuator & " " & BoreString & " mm bore"
                End If

                PneumStruct.SA(PneumStruct.MatchedActuators).Actuator = PneumStruct.AD(WA).Actuator
                ' This copy of AuxPiston is what CheckMaxStroke reads for the slot.
                PneumStruct.SA(PneumStruct.MatchedActuators).AuxPiston = PneumStruct.PR.AuxPiston
                ' Storing j lets later code tell which carrier this slot was matched with.
                PneumStruct.SA(PneumStruct.MatchedActuators).Carrier = j
                PneumStruct.SA(PneumStruct.MatchedActuators).Bore = PneumStruct.AD(WA).BoreSize
                PneumStruct.SA(PneumStruct.MatchedActuators).FootMount = PneumStruct.AD(WA).FootMounts
                ' Table fields here mean "allowed" when they are not 1, and the -1 checks below
                ' test VB True; these lines only ever set a flag to True, so a False value depends
                ' on the slot's earlier state.
                If PneumStruct.AD(WA).TubeSupports <> 1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowTS = True
                If PneumStruct.AD(WA).FloatMounts <> 1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowFloat = True
                If PneumStruct.AD(WA).MountPlates <> 1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowMount = True
                ' AllowSingleEnd, FootMount and Proximity are copied directly, so they take the
                ' table value whether it is true or false.
                PneumStruct.SA(PneumStruct.MatchedActuators).AllowSingleEnd = PneumStruct.AD(WA).SingleEndPort
                If PneumStruct.AD(WA).DualMagnetsAllowed = -1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowDualMagnets = True
                If PneumStruct.AD(WA).CallOutMagnet = -1 Then PneumStruct.SA(PneumStruct.MatchedActuators).CallOutMagnet = True
                PneumStruct.SA(PneumStruct.MatchedActuators).Proximity = PneumStruct.AD(WA).ProximitySensors
                If PneumStruct.AD(WA).ParallelPortingAllowed = -1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowParallel = True
                If PneumStruct.AD(WA).NeedShockKit = -1 Then PneumStruct.SA(PneumStruct.MatchedActuators).NeedShockKit = True
                If PneumStruct.AD(WA).FourPort <> 1 Then PneumStruct.SA(PneumStruct.MatchedActuators).Allow4Port = True
                If PneumStruct.AD(WA).dcHall <> 1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowHall = True

                ' Adds a carrier suffix by code, with code 1 split on PR.AuxPiston; a j outside 0
                ' to 4 gets no suffix.
                If j = 0 Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Single Carrier"
                If j = 1 And PneumStruct.PR.AuxPiston = True Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Auxiliary Carrier with piston"
                If j = 1 And PneumStruct.PR.AuxPiston = False Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Auxiliary Carrier without piston"
                If j = 2 Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Dual 180 Carrier"
                If j = 3 Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Auxiliary Dual 180 Carrier"
                If j = 4 Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Long Carrier"

                ' ************ ISC Info
            Else
                ' This branch repeats the one above line for line, so a change to either has to be
                ' made in both to keep descriptions and flags consistent.
                If UserSettings.Units = "English" Then
                    PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.AD(WA).Actuator & " " & PneumStruct.AD(WA).BoreSize & " inch bore"

                ElseIf UserSettings.Units = "Metric" Then
                    Select Case PneumStruct.AD(WA).BoreSize
                        Case 0.5
                            BoreString = "12"
                        Case 0.625
                            BoreString = "16"
                        Case 1
                            BoreString = "25"
                        Case 1.25
                            BoreString = "32"
                        Case 1.5
                            BoreString = "40"
                        Case 2
                            BoreString = "50"
                        Case 2.5
                            BoreString = "63"
                    End Select

                    PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.AD(WA).Actuator & " " & BoreString & " mm bore"
                End If

                PneumStruct.SA(PneumStruct.MatchedActuators).Actuator = PneumStruct.AD(WA).Actuator
                PneumStruct.SA(PneumStruct.MatchedActuators).AuxPiston = PneumStruct.PR.AuxPiston
                PneumStruct.SA(PneumStruct.MatchedActuators).Carrier = j
                PneumStruct.SA(PneumStruct.MatchedActuators).Bore = PneumStruct.AD(WA).BoreSize
                PneumStruct.SA(PneumStruct.MatchedActuators).FootMount = PneumStruct.AD(WA).FootMounts
                If PneumStruct.AD(WA).TubeSupports <> 1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowTS = True
                If PneumStruct.AD(WA).FloatMounts <> 1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowFloat = True
                If PneumStruct.AD(WA).MountPlates <> 1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowMount = True
                PneumStruct.SA(PneumStruct.MatchedActuators).AllowSingleEnd = PneumStruct.AD(WA).SingleEndPort
                If PneumStruct.AD(WA).DualMagnetsAllowed = -1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowDualMagnets = True
                If PneumStruct.AD(WA).CallOutMagnet = -1 Then PneumStruct.SA(PneumStruct.MatchedActuators).CallOutMagnet = True
                PneumStruct.SA(PneumStruct.MatchedActuators).Proximity = PneumStruct.AD(WA).ProximitySensors
                If PneumStruct.AD(WA).ParallelPortingAllowed = -1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowParallel = True
                If PneumStruct.AD(WA).NeedShockKit = -1 Then PneumStruct.SA(PneumStruct.MatchedActuators).NeedShockKit = True
                If PneumStruct.AD(WA).FourPort <> 1 Then PneumStruct.SA(PneumStruct.MatchedActuators).Allow4Port = True
                If PneumStruct.AD(WA).dcHall <> 1 Then PneumStruct.SA(PneumStruct.MatchedActuators).AllowHall = True

                If j = 0 Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Single Carrier"
                If j = 1 And PneumStruct.PR.AuxPiston = True Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Auxiliary Carrier with piston"
                If j = 1 And PneumStruct.PR.AuxPiston = False Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Auxiliary Carrier without piston"
                If j = 2 Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Dual 180 Carrier"
                If j = 3 Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Auxiliary Dual 180 Carrier"
                If j = 4 Then PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig = PneumStruct.SA(PneumStruct.MatchedActuators).BriefConfig & " with Long Carrier"

            End If
        Catch ex As Exception
            ' The exception is reported and swallowed, so a partial description or flag set may
            ' remain in the slot.
            report_error("PneumB&LS.FillConfigString", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

End Module
