' Builds the configurator part-number string for one pneumatic actuator, picked by index WA into
' AD, by appending space-separated option codes in a fixed order and calling QueryPrice for the
' options it adds. There are two parallel paths: one for MXP actuators, which sets Common.IsMX,
' and one for every other family. Both paths read option choices from PR and SelectedSA and the
' unit system from UserSettings.Units. The function also writes SelectedSA.AddedStroke, resets
' PR.NumberOptions and fills PR.CBD entries, so a call changes shared state as well as returning
' the string. Any exception is reported through report_error and yields an empty string.
Imports System.Math

Partial Module PneumBandandLS

    '---------------------------------------------------------------------------------------
    ' Procedure : GetConfigurator
    ' DateTime  : 10/10/2006 14:02
    ' Purpose   : Returns a full configurator string for a pneumatic item
    '---------------------------------------------------------------------------------------
    Function GetConfigurator(ByVal WA As Short) As String
        ' Accumulates the configurator string. Each option appends its code followed by a space,
        ' so the order of the blocks below is the order of codes in the result.
        Dim CNUM As String
        ' Lookup key for the base, stroke, proximity, mounting, tube-support and carrier
        ' QueryPrice calls. It is SelectedSA.Actuator except in the non-MXP dual-carrier case,
        ' where a D suffix is added.
        Dim bsKey As String
        Dim NewStroke As String
        Dim IsLongStroke As Boolean
        Try

            CNUM = ""
            NewStroke = ""
            ' IsMX is cleared first so a value from an earlier call cannot carry over. It becomes
            ' True when the family is MXP-N, MXP-S or MXP-P, or when the selected actuator name
            ' contains MXP, and it then selects the MXP branch.
            Common.IsMX = False
            If AD(WA).Family = "MXP-N" Or _
            AD(WA).Family = "MXP-S" Or _
            AD(WA).Family = "MXP-P" Then
                Common.IsMX = True
            End If
            If SelectedSA.Actuator.Contains("MXP") Then
                Common.IsMX = True
            End If
            If Common.IsMX = True Then
                ' The MXP prefix is cut from fixed character positions of AD(WA).Actuator. For an
                ' actuator text XYZ45Q9 this step gives XYZ, the next two add 45 and then Q,
                ' producing "XYZ45Q ".
                CNUM = Mid(AD(WA).Actuator, 1, 3)
                ' Reset before the first QueryPrice call, because the carrier block below indexes
                ' PR.CBD by the current NumberOptions value.
                PR.NumberOptions = 0
                bsKey = CStr(SelectedSA.Actuator)
                ' BASE is priced with the bare actuator key before any option code is added.
                QueryPrice("BASE", bsKey, 0)
                CNUM = CNUM & Mid(AD(WA).Actuator, 4, 2)
                CNUM = CNUM & Mid(AD(WA).Actuator, 6, 1) & " "
                ' End code: SingleEnd picks ST, SG or SN and double-ended picks TP, GP or NP. A
                ' non-zero MetricAct lets PR.Taper choose between the T and G variants. MetricAct
                ' 0 gives SN or NP whatever Taper holds.
                If PR.SingleEnd = True Then
                    If PR.MetricAct <> 0 Then
                        If PR.Taper = True Then
                            CNUM = CNUM & "ST "
                            QueryPrice("ST", SelectedSA.Actuator, 1)
                        Else
                            CNUM = CNUM & "SG "
                            QueryPrice("SG", SelectedSA.Actuator, 1)
                        End If
                    Else
                        CNUM = CNUM & "SN "
                        QueryPrice("SN", SelectedSA.Actuator, 1)
                    End If
                Else
                    If PR.MetricAct <> 0 Then
                        If PR.Taper = True Then
                            CNUM = CNUM & "TP "
                            QueryPrice("TP", SelectedSA.Actuator, 1)
                        Else
                            CNUM = CNUM & "GP "
                            QueryPrice("GP", SelectedSA.Actuator, 1)
                        End If
                    Else
                        CNUM = CNUM & "NP "
                        QueryPrice("NP", SelectedSA.Actuator, 1)
                    End If
                End If
                'Stroke
                If UserSettings.Units = "English" Then
                    'Add dead length of the shocks only if there are extended shocks and only for English customers
                    If PR.ShockQuantity(1) > 0 Then
                        ' Only English units with extended shocks (ShockQuantity(1) > 0) store the
                        ' dead length in SelectedSA.AddedStroke, and AddedStroke holds a single
                        ' dead length. The coded stroke adds it once per extended shock. Example:
                        ' Stroke 24, DeadLengthforShocks 0.5 and two extended shocks give 24 + 0.5
                        ' * 2 = 25, coded SK25.000.
                        SelectedSA.AddedStroke = AD(WA).DeadLengthforShocks
                        CNUM = CNUM & "SK" & Format((PR.Stroke + (AD(WA).DeadLengthforShocks * PR.ShockQuantity(1))), "#####0.000") & " "
                        If IsLongStroke = True Then
                            QueryPrice("SK", NewStroke, PR.Stroke + (AD(WA).DeadLengthforShocks * PR.ShockQuantity(1)))
                        Else
                            QueryPrice("SK", bsKey, PR.Stroke + (AD(WA).DeadLengthforShocks * PR.ShockQuantity(1)))
                        End If
                    Else
                        ' Without extended shocks AddedStroke is set to zero, so the value from a
                        ' previous configuration does not remain.
                        SelectedSA.AddedStroke = 0
                        CNUM = CNUM & "SK" & Format((PR.Stroke), "#####0.000") & " "
                        If IsLongStroke = True Then
                            QueryPrice("SK", NewStroke, PR.Stroke)
                        Else
                            QueryPrice("SK", bsKey, PR.Stroke)
                        End If
                    End If
                Else
                    ' In the metric MXP path the stroke stays in the user's units and is coded
                    ' with SM. The dead-length addition still applies, but AddedStroke is left as
                    ' it was.
                    If PR.ShockQuantity(1) > 0 Then
                        CNUM = CNUM & "SM" & Format((PR.Stroke + (AD(WA).DeadLengthforShocks * PR.ShockQuantity(1))), "#####0.000") & " "
                        QueryPrice("SM", bsKey, PR.Stroke + (AD(WA).DeadLengthforShocks * PR.ShockQuantity(1)))
                    Else
                        CNUM = CNUM & "SM" & Format((PR.Stroke), "#####0.000") & " "
                        QueryPrice("SM", bsKey, PR.Stroke)
                    End If

                End If
                ' Proximity codes NP and PN carry the counts in PR.Proximities(0) and (1), rounded
                ' by CInt. Both are skipped whenever SelectedSA.Proximity is 1.
                If (PR.Proximities(0) > 0) And (SelectedSA.Proximity <> 1) Then
                    CNUM = CNUM & "NP" & CInt(PR.Proximities(0)) & " "
                    QueryPrice("NP", bsKey, PR.Proximities(0))
                End If
                If (PR.Proximities(1) > 0) And (SelectedSA.Proximity <> 1) Then
                    CNUM = CNUM & "PN" & CInt(PR.Proximities(1)) & " "
                    QueryPrice("PN", bsKey, PR.Proximities(1))
                End If

                ' APF codes require PR.APF = 1, the BC3/BC3D tests on SelectedSA.ConfigString, and
                ' a stroke from 2 to 156. A metric stroke is passed through MMtoInch before it is
                ' compared with the same bounds used for English strokes.
                If ((InStr(SelectedSA.ConfigString, "BC3") And Not InStr(SelectedSA.ConfigString, "BC3D")) And (PR.APF = 1)) Then
                    If (((UserSettings.Units = "English" And (PR.Stroke >= 2 And PR.Stroke <= 156)) Or _
                       (UserSettings.Units = "Metric" And (MMtoInch(PR.Stroke) >= 2 And MMtoInch(PR.Stroke) <= 156)))) Then
                        'for 1 inch use FCM instead 
                        If InStr(SelectedSA.Actuator, "BC310") Then
                            ' BC310 actuators use APFB or APFH and other actuators use APFA or
                            ' APFG. APFVoltage 0 selects the first code of each pair and any other
                            ' value selects the second.
                            If PR.APFVoltage = 0 Then
                                CNUM = CNUM & "APFB "
                                QueryPrice("APFB", "ANY", 0)
                            Else
                                CNUM = CNUM & "APFH "
                                QueryPrice("APFH", "ANY", 0)
                            End If
                        Else
                            If PR.APFVoltage = 0 Then
                                CNUM = CNUM & "APFA "
                                QueryPrice("APFA", "ANY", 0)
                            Else
                                CNUM = CNUM & "APFG "
                                QueryPrice("APFG", "ANY", 0)
                            End If
                        End If
                        If UserSettings.Units = "Metric" Then
                            ' The APF length charge is passed in the same units as the range
                            ' check, with MMtoInch applied for metric, and it adds no text to the
                            ' string.
                            QueryPrice("APF", "ANY", MMtoInch(PR.Stroke))
                        Else
                            QueryPrice("APF", "ANY", PR.Stroke)
                        End If

                        'query APF cable, same price for metric and English
                        If PR.APFCable <> 0 Then
                            ' FCA sits inside the APF block, so a cable choice without a
                            ' qualifying APF gets no code.
                            CNUM = CNUM & "FCA "
                            QueryPrice("FCA", "ANY", 0)
                        End If
                    End If
                End If
                'Switch for BC310 
                '---------------------------------------------------------------------------------------------


                CNUM = CNUM & SwitchString()
                'Magnets
                If SelectedSA.Actuator.Contains("MXP") Then
                ElseIf ((PR.Magnet = 1) And (PR.NumberSwitches < 0) And SelectedSA.CallOutMagnet = True) Then
                    ' Actuators whose name contains MXP take the empty first branch and get no
                    ' magnet code. Magnets 1 and 2 call out BT0 or KT0 only when NumberSwitches is
                    ' negative and CallOutMagnet is set. Magnets 3 and 4 always add MDR or MDH,
                    ' preceded by BT0 or KT0 when NumberSwitches is negative. BT0 and KT0 are both
                    ' priced under MAGNET.
                    CNUM = CNUM & "BT0 "
                    QueryPrice("MAGNET", "ANY", 0)
                ElseIf ((PR.Magnet = 2) And (PR.NumberSwitches < 0) And SelectedSA.CallOutMagnet = True) Then
                    CNUM = CNUM & "KT0 "
                    QueryPrice("MAGNET", "ANY", 0)
                ElseIf PR.Magnet = 3 Then
                    If PR.NumberSwitches < 0 Then
                        CNUM = CNUM & "BT0 "
                        QueryPrice("MAGNET", "ANY", 0)
                    End If
                    CNUM = CNUM & "MDR "
                    QueryPrice("MDR", "ANY", 0)
                ElseIf PR.Magnet = 4 Then
                    If PR.NumberSwitches < 0 Then
                        CNUM = CNUM & "KT0 "
                        QueryPrice("MAGNET", "ANY", 0)
                    End If
                    CNUM = CNUM & "MDH "
                    QueryPrice("MDH", "ANY", 0)
                End If
                ' Foot mounts, mount plates and tube supports append their count after the code,
                ' so MountPlates 2 gives MP2. Mount plates also need SelectedSA.AllowMount, and
                ' tube supports need SelectedSA.AllowTS.
                If PR.FootMount > 0 Then
                    CNUM = CNUM & "FM" & CInt(PR.FootMount) & " "
                    QueryPrice("FM", bsKey, PR.FootMount)
                End If
                ' FL is added only when FloatMount is exactly 1 and is priced by actuator name
                ' rather than bsKey.
                If PR.FloatMount = 1 Then
                    CNUM = CNUM & "FL "
                    QueryPrice("FL", SelectedSA.Actuator, 0)
                End If
                If PR.MountPlates > 0 AndAlso SelectedSA.AllowMount Then
                    CNUM = CNUM & "MP" & CInt(PR.MountPlates) & " "
                    QueryPrice("MP", bsKey, PR.MountPlates)
                End If
                'Tube Support
                If SelectedSA.AllowTS AndAlso PR.TubeSupport > 0 Then
                    ' The MXP path codes tube support as TC, whereas the other path uses TS.
                    CNUM = CNUM & "TC" & CInt(PR.TubeSupport) & " "
                    QueryPrice("TC", bsKey, PR.TubeSupport)
                End If
                'Shocks
                If ((PR.ShockQuantity(0) > 0) Or ((PR.ShockQuantity(1) > 0) And (PR.ShocksType(2) = False))) Then
                    ' This block is entered for standard shocks, or for extended shocks whose
                    ' ShocksType(2) flag is False. SHOCKSTOP adds no text and is skipped when the
                    ' string built so far already contains BC3D.
                    If (SelectedSA.NeedShockKit = True) And (InStr(CNUM, "BC3D") <= 0) Then
                        QueryPrice("SHOCKSTOP", SelectedSA.Actuator, 0)
                    End If
                    ' ShockQuantity index 0 counts shocks coded with an S prefix and index 1 those
                    ' coded with an A prefix. Under ShocksType(0) the second letter is L when
                    ' SelectedSA.ShockSelected contains -1 and H otherwise, so two such index-1
                    ' shocks give AL2. ShocksType(1) uses SD and AD. If neither flag is set, no
                    ' shock code is added even though SHOCKSTOP may have been priced.
                    If PR.ShocksType(0) = True Then
                        If PR.ShockQuantity(0) > 0 Then
                            If InStr(SelectedSA.ShockSelected, "-1") <> 0 Then
                                'shock without flange-1/8 offset
                                CNUM = CNUM & "SL" & CInt(PR.ShockQuantity(0)) & " "
                                QueryPrice("SL", SelectedSA.Actuator, PR.ShockQuantity(0))
                            Else
                                'shock without flange-1/4 offset
                                CNUM = CNUM & "SH" & CInt(PR.ShockQuantity(0)) & " "
                                QueryPrice("SH", SelectedSA.Actuator, PR.ShockQuantity(0))
                            End If
                        End If
                        If PR.ShockQuantity(1) > 0 Then
                            If InStr(SelectedSA.ShockSelected, "-1") <> 0 Then
                                'shock with flange-1/8 offset
                                CNUM = CNUM & "AL" & CInt(PR.ShockQuantity(1)) & " "
                                QueryPrice("AL", SelectedSA.Actuator, PR.ShockQuantity(1))
                            Else
                                'shock with flange-1/4 offset
                                CNUM = CNUM & "AH" & CInt(PR.ShockQuantity(1)) & " "
                                QueryPrice("AH", SelectedSA.Actuator, PR.ShockQuantity(1))
                            End If
                        End If
                    ElseIf PR.ShocksType(1) = True Then
                        If PR.ShockQuantity(0) > 0 Then
                            CNUM = CNUM & "SD" & CInt(PR.ShockQuantity(0)) & " "
                            QueryPrice("SD", SelectedSA.Actuator, PR.ShockQuantity(0))
                        End If
                        If PR.ShockQuantity(1) > 0 Then
                            CNUM = CNUM & "AD" & CInt(PR.ShockQuantity(1)) & " "
                            QueryPrice("AD", SelectedSA.Actuator, PR.ShockQuantity(1))
                        End If
                    End If
                End If

                ' Extra T-nuts are coded TN plus their count and priced by actuator name.
                If PR.AddTNuts > 0 Then
                    CNUM = CNUM & "TN" & CInt(PR.AddTNuts) & " "
                    QueryPrice("TN", SelectedSA.Actuator, PR.AddTNuts)
                End If

                'CC carrier + aux piston
                Dim CCC As Single
                ' Carrier 1 adds a carrier-distance code: DW when PR.AuxPiston is set and DO
                ' otherwise. The distance is either the default or PR.AuxCarrierDist. It is priced
                ' as a length and also written into PR.CBD at the current NumberOptions index.
                If (SelectedSA.Carrier = 1) Then
                    If (UserSettings.Units = "English") Then
                        If PR.DefaultDistanceAux = True Then
                            CCC = SelectedSA.AuxCarrierDefaultDist
                        Else
                            CCC = PR.AuxCarrierDist
                        End If

                        If (PR.AuxPiston = True) Then
                            ' The ##0.0## pattern keeps at least one and at most three decimals,
                            ' so 6 gives DW6.0 and 6.125 gives DW6.125.
                            CNUM = CNUM & "DW" & Format(CCC, "##0.0##") & " "
                            QueryPrice("DW", bsKey, 0)
                            QueryPrice("SK", bsKey, CCC)
                            ' The .0## pattern has no forced integer digit, so a distance of 0.5
                            ' is stored as .5 while 12 becomes 12.0.
                            PR.CBD(PR.NumberOptions).Abbrev = Format(CCC, ".0##")
                            PR.CBD(PR.NumberOptions).Description = "Center to Center Carrier Distance"

                        Else
                            CNUM = CNUM & "DO" & Format(CCC, "##0.0##") & " "
                            QueryPrice("DO", bsKey, 0)
                            QueryPrice("SK", bsKey, CCC)
                            PR.CBD(PR.NumberOptions).Abbrev = Format(CCC, ".0##")
                            PR.CBD(PR.NumberOptions).Description = "Center to Center Carrier Distance"
                        End If
                    ElseIf (UserSettings.Units = "Metric") Then
                        If PR.DefaultDistanceAux = True Then
                            ' In the MXP metric path the default distance, the same value the
                            ' English branch uses directly, goes through InchtoMM, while a user
                            ' distance is used as entered. Both are priced with SM and described
                            ' as mm.
                            CCC = InchtoMM(SelectedSA.AuxCarrierDefaultDist)
                        Else
                            CCC = PR.AuxCarrierDist
                        End If

                        If (PR.AuxPiston = True) Then
                            CNUM = CNUM & "DW" & Format(CCC, "##0.0##") & " "
                            QueryPrice("DW", bsKey, 0)
                            QueryPrice("SM", bsKey, CCC)
                            PR.CBD(PR.NumberOptions).Abbrev = Format(CCC, ".0##")
                            PR.CBD(PR.NumberOptions).Description = "Center to Center Carrier Distance in mm"

                        Else
                            CNUM = CNUM & "DO" & Format(CCC, "##0.0##") & " "
                            QueryPrice("DO", bsKey, 0)
                            QueryPrice("SM", bsKey, CCC)
                            PR.CBD(PR.NumberOptions).Abbrev = Format(CCC, ".0##")
                            PR.CBD(PR.NumberOptions).Description = "Center to Center Carrier Distance in mm"
                        End If

                    End If
                ElseIf (SelectedSA.Carrier = 3) Then
                    'Dual 180 degrees
                    If (UserSettings.Units = "English") Then
                        ' Carrier 3 (dual 180) always uses DW, with either
                        ' SelectedSA.AuxCarrierDefaultDist or PR.Dual180Distance. Unlike carrier
                        ' 1, it writes nothing to PR.CBD.
                        If PR.DefaultDistanceDual180 = True Then
                            CCC = SelectedSA.AuxCarrierDefaultDist
                        Else
                            CCC = PR.Dual180Distance
                        End If

                        CNUM = CNUM & "DW" & Format(CCC, "##0.0##") & " "
                        QueryPrice("DW", bsKey, 0)
                        QueryPrice("SK", bsKey, CCC)
                    ElseIf (UserSettings.Units = "Metric") Then
                        If PR.DefaultDistanceDual180 = True Then
                            ' Here the metric default is used as is, a user distance goes through
                            ' MMtoInch, and both are priced with SK rather than SM.
                            CCC = SelectedSA.AuxCarrierDefaultDist
                        Else
                            CCC = MMtoInch(PR.Dual180Distance)
                        End If

                        CNUM = CNUM & "DW" & Format(CCC, "##0.0##") & " "
                        QueryPrice("DW", bsKey, 0)
                        QueryPrice("SK", bsKey, CCC)
                    End If
                End If

                'FRL special codes
                'Typical code structure:
                'HDL:Head dual left  HDR:Head dual right HDB:Head dual both
                'SPL:Special
                If (PR.FourPort(0) = True) And (PR.FourPort(1) = False) Then
                    ' FourPort(0) and FourPort(1) pick HDL, HDR or HDB for left only, right only
                    ' or both. With neither set, no head code is added.
                    CNUM = CNUM & "HDL "
                    QueryPrice("HDL", bsKey, 0)
                ElseIf (PR.FourPort(0) = False) And (PR.FourPort(1) = True) Then
                    CNUM = CNUM & "HDR "
                    QueryPrice("HDR", bsKey, 0)
                ElseIf PR.FourPort(0) = True And PR.FourPort(1) = True Then
                    CNUM = CNUM & "HDB "
                    QueryPrice("HDB", bsKey, 0)
                End If

                ' SPL marks any non-zero PR.Special and is appended without a QueryPrice call.
                If PR.Special <> 0 Then
                    CNUM = CNUM & "SPL "
                End If

                GetConfigurator = CNUM

            Else 'end of MXP conditions
                ' Non-MXP strings start from the family name instead of actuator characters.
                CNUM = AD(WA).Family
                PR.NumberOptions = 0
                ' A non-zero MetricAct appends a metric marker: MM only when
                ' SelectedSA.AllowParallel is set and Taper is off, otherwise M. Example: family X
                ' with AllowParallel and no taper becomes XMM.
                If PR.MetricAct <> 0 Then
                    If SelectedSA.AllowParallel = True Then
                        If PR.Taper = True Then
                            CNUM = CNUM & "M"
                        Else
                            CNUM = CNUM & "MM"
                        End If
                    Else
                        CNUM = CNUM & "M"
                    End If
                End If
                ' Carriers 2 and 3 insert D and price BASE under the actuator name plus D. Every
                ' later bsKey call reuses that suffixed key, so dual-carrier options are looked up
                ' under it. Carrier 3 later also gets a DW code.
                If SelectedSA.Carrier = 2 Or SelectedSA.Carrier = 3 Then
                    CNUM = CNUM & "D"
                    bsKey = SelectedSA.Actuator & "D"
                    QueryPrice("BASE", bsKey, 0)
                    CNUM = CNUM & Mid(AD(WA).Actuator, 4, 2) & " "
                ElseIf SelectedSA.Carrier = 4 Then
                    ' Carrier 4 prices L instead of BASE and appends L before the two size
                    ' characters.
                    bsKey = SelectedSA.Actuator
                    QueryPrice("L", bsKey, 0)
                    CNUM = CNUM & "L"
                    CNUM = CNUM & Mid(AD(WA).Actuator, 4, 2) & " "
                ElseIf InStr(CNUM, "LS") > 0 Then
                    bsKey = SelectedSA.Actuator
                    CNUM = CNUM & Mid(AD(WA).Actuator, 3, 2)
                    IsLongStroke = False
                    QueryPrice("BASE", bsKey, 0)
                    CNUM = CNUM & " "
                Else
                    ' Every other family takes characters 4 and 5 of the actuator after the family
                    ' name, e.g. actuator XYZ45Q9 adds 45.
                    bsKey = SelectedSA.Actuator
                    QueryPrice("BASE", bsKey, 0)
                    CNUM = CNUM & Mid(AD(WA).Actuator, 4, 2) & " "
                End If

                If UserSettings.Units = "English" Then
                    'Add dead length of the shocks only if there are extended shocks and only for English customers
                    If PR.ShockQuantity(1) > 0 Then
                        ' English strokes follow the same dead-length rule as the MXP path and are
                        ' coded SK.
                        SelectedSA.AddedStroke = AD(WA).DeadLengthforShocks
                        CNUM = CNUM & "SK" & Format((PR.Stroke + (AD(WA).DeadLengthforShocks * PR.ShockQuantity(1))), "#####0.000") & " "
                        If IsLongStroke = True Then
                            QueryPrice("SK", NewStroke, PR.Stroke + (AD(WA).DeadLengthforShocks * PR.ShockQuantity(1)))
                        Else
                            QueryPrice("SK", bsKey, PR.Stroke + (AD(WA).DeadLengthforShocks * PR.ShockQuantity(1)))
                        End If
                    Else
                        SelectedSA.AddedStroke = 0
                        CNUM = CNUM & "SK" & Format((PR.Stroke), "#####0.000") & " "
                        If IsLongStroke = True Then
                            QueryPrice("SK", NewStroke, PR.Stroke)
                        Else
                            QueryPrice("SK", bsKey, PR.Stroke)
                        End If
                    End If
                Else
                    If PR.ShockQuantity(1) > 0 Then
                        ' Unlike the MXP path, metric strokes are converted with MMtoInch and
                        ' still coded SK. The dead length is added before conversion, in the same
                        ' units as PR.Stroke, and AddedStroke is not updated.
                        CNUM = CNUM & "SK" & Format(MMtoInch(PR.Stroke + (AD(WA).DeadLengthforShocks * PR.ShockQuantity(1))), "#####0.000") & " "
                        QueryPrice("SK", bsKey, MMtoInch(PR.Stroke + (AD(WA).DeadLengthforShocks * PR.ShockQuantity(1))))
                    Else
                        CNUM = CNUM & "SK" & Format(MMtoInch(PR.Stroke), "#####0.000") & " "
                        QueryPrice("SK", bsKey, MMtoInch(PR.Stroke))
                    End If

                End If
                ' Proximity codes follow the same rules as the MXP path and are priced under
                ' bsKey, which may carry the D suffix here.
                If (PR.Proximities(0) > 0) And (SelectedSA.Proximity <> 1) Then
                    CNUM = CNUM & "NP" & CInt(PR.Proximities(0)) & " "
                    QueryPrice("NP", bsKey, PR.Proximities(0))
                End If
                If (PR.Proximities(1) > 0) And (SelectedSA.Proximity <> 1) Then
                    CNUM = CNUM & "PN" & CInt(PR.Proximities(1)) & " "
                    QueryPrice("PN", bsKey, PR.Proximities(1))
                End If

                ' APF gating and codes match the MXP path: PR.APF = 1, the BC3/BC3D tests, and a
                ' stroke from 2 to 156 after MMtoInch for metric.
                If ((InStr(SelectedSA.ConfigString, "BC3") And Not InStr(SelectedSA.ConfigString, "BC3D")) And (PR.APF = 1)) Then
                    If (((UserSettings.Units = "English" And (PR.Stroke >= 2 And PR.Stroke <= 156)) Or _
                       (UserSettings.Units = "Metric" And (MMtoInch(PR.Stroke) >= 2 And MMtoInch(PR.Stroke) <= 156)))) Then
                        'for 1 inch use FCM instead 
                        If InStr(SelectedSA.Actuator, "BC310") Then
                            If PR.APFVoltage = 0 Then
                                CNUM = CNUM & "APFB "
                                QueryPrice("APFB", "ANY", 0)
                            Else
                                CNUM = CNUM & "APFH "
                                QueryPrice("APFH", "ANY", 0)
                            End If
                        Else
                            If PR.APFVoltage = 0 Then
                                CNUM = CNUM & "APFA "
                                QueryPrice("APFA", "ANY", 0)
                            Else
                                CNUM = CNUM & "APFG "
                                QueryPrice("APFG", "ANY", 0)
                            End If
                        End If
                        If UserSettings.Units = "Metric" Then
                            QueryPrice("APF", "ANY", MMtoInch(PR.Stroke))
                        Else
                            QueryPrice("APF", "ANY", PR.Stroke)
                        End If

                        'query APF cable, same price for metric and English
                        If PR.APFCable <> 0 Then
                            CNUM = CNUM & "FCA "
                            QueryPrice("FCA", "ANY", 0)
                        End If
                    End If
                End If


                'Switch for BC310 
                '---------------------------------------------------------------------------------------------
                CNUM = CNUM & SwitchString()

                'Magnets
                If ((PR.Magnet = 1) And (PR.NumberSwitches < 0) And SelectedSA.CallOutMagnet = True) Then
                    ' The magnet rules match the MXP path, but no actuator is excluded by name
                    ' here.
                    CNUM = CNUM & "BT0 "
                    QueryPrice("MAGNET", "ANY", 0)
                ElseIf ((PR.Magnet = 2) And (PR.NumberSwitches < 0) And SelectedSA.CallOutMagnet = True) Then
                    CNUM = CNUM & "KT0 "
                    QueryPrice("MAGNET", "ANY", 0)
                ElseIf PR.Magnet = 3 Then
                    If PR.NumberSwitches < 0 Then
                        CNUM = CNUM & "BT0 "
                        QueryPrice("MAGNET", "ANY", 0)
                    End If
                    CNUM = CNUM & "MDR "
                    QueryPrice("MDR", "ANY", 0)
                ElseIf PR.Magnet = 4 Then
                    If PR.NumberSwitches < 0 Then
                        CNUM = CNUM & "KT0 "
                        QueryPrice("MAGNET", "ANY", 0)
                    End If
                    CNUM = CNUM & "MDH "
                    QueryPrice("MDH", "ANY", 0)
                End If

                If PR.FootMount > 0 Then
                    CNUM = CNUM & "FM" & CInt(PR.FootMount) & " "
                    QueryPrice("FM", bsKey, PR.FootMount)
                End If
                If PR.FloatMount = 1 Then
                    CNUM = CNUM & "FL "
                    QueryPrice("FL", SelectedSA.Actuator, 0)
                End If
                If PR.MountPlates > 0 AndAlso SelectedSA.AllowMount Then
                    CNUM = CNUM & "MP" & CInt(PR.MountPlates) & " "
                    QueryPrice("MP", bsKey, PR.MountPlates)
                End If
                'Tube Support
                If SelectedSA.AllowTS AndAlso PR.TubeSupport > 0 Then
                    ' Non-MXP tube support is coded TS.
                    CNUM = CNUM & "TS" & CInt(PR.TubeSupport) & " "
                    QueryPrice("TS", bsKey, PR.TubeSupport)
                End If
                'Shocks
                If ((PR.ShockQuantity(0) > 0) Or ((PR.ShockQuantity(1) > 0) And (PR.ShocksType(2) = False))) Then
                    ' The BC3D check looks at the string built so far, so it depends on codes
                    ' appended above.
                    If (SelectedSA.NeedShockKit = True) And (InStr(CNUM, "BC3D") <= 0) Then
                        QueryPrice("SHOCKSTOP", SelectedSA.Actuator, 0)
                    End If

                    If PR.ShocksType(0) = True Then
                        If PR.ShockQuantity(0) > 0 Then
                            If InStr(SelectedSA.ShockSelected, "-1") <> 0 Then
                                'shock without flange-1/8 offset
                                CNUM = CNUM & "SL" & CInt(PR.ShockQuantity(0)) & " "
                                QueryPrice("SL", SelectedSA.Actuator, PR.ShockQuantity(0))
                            Else
                                'shock without flange-1/4 offset
                                CNUM = CNUM & "SH" & CInt(PR.ShockQuantity(0)) & " "
                                QueryPrice("SH", SelectedSA.Actuator, PR.ShockQuantity(0))
                            End If
                        End If
                        If PR.ShockQuantity(1) > 0 Then
                            If InStr(SelectedSA.ShockSelected, "-1") <> 0 Then
                                'shock with flange-1/8 offset
                                CNUM = CNUM & "AL" & CInt(PR.ShockQuantity(1)) & " "
                                QueryPrice("AL", SelectedSA.Actuator, PR.ShockQuantity(1))
                            Else
                                'shock with flange-1/4 offset
                                CNUM = CNUM & "AH" & CInt(PR.ShockQuantity(1)) & " "
                                QueryPrice("AH", SelectedSA.Actuator, PR.ShockQuantity(1))
                            End If
                        End If
                    ElseIf PR.ShocksType(1) = True Then
                        If PR.ShockQuantity(0) > 0 Then
                            CNUM = CNUM & "SD" & CInt(PR.ShockQuantity(0)) & " "
                            QueryPrice("SD", SelectedSA.Actuator, PR.ShockQuantity(0))
                        End If
                        If PR.ShockQuantity(1) > 0 Then
                            CNUM = CNUM & "AD" & CInt(PR.ShockQuantity(1)) & " "
                            QueryPrice("AD", SelectedSA.Actuator, PR.ShockQuantity(1))
                        End If
                    End If
                End If
                If PR.AddTNuts > 0 Then
                    CNUM = CNUM & "TN" & CInt(PR.AddTNuts) & " "
                    QueryPrice("TN", SelectedSA.Actuator, PR.AddTNuts)
                End If
                'CC carrier + aux piston
                Dim CCC As Single
                ' Carrier 1 uses the same DW/DO choice as the MXP path, but metric distances are
                ' handled differently: the default is used as is, a user distance goes through
                ' MMtoInch, pricing uses SK, and the CBD description says inches.
                If (SelectedSA.Carrier = 1) Then
                    If (UserSettings.Units = "English") Then
                        If PR.DefaultDistanceAux = True Then
                            CCC = SelectedSA.AuxCarrierDefaultDist
                        Else
                            CCC = PR.AuxCarrierDist
                        End If

                        If (PR.AuxPiston = True) Then
                            CNUM = CNUM & "DW" & Format(CCC, "##0.0##") & " "
                            QueryPrice("DW", bsKey, 0)
                            QueryPrice("SK", bsKey, CCC)
                            PR.CBD(PR.NumberOptions).Abbrev = Format(CCC, ".0##")
                            PR.CBD(PR.NumberOptions).Description = "Center to Center Carrier Distance"

                        Else
                            CNUM = CNUM & "DO" & Format(CCC, "##0.0##") & " "
                            QueryPrice("DO", bsKey, 0)
                            QueryPrice("SK", bsKey, CCC)
                            PR.CBD(PR.NumberOptions).Abbrev = Format(CCC, ".0##")
                            PR.CBD(PR.NumberOptions).Description = "Center to Center Carrier Distance"
                        End If
                    ElseIf (UserSettings.Units = "Metric") Then
                        If PR.DefaultDistanceAux = True Then
                            CCC = SelectedSA.AuxCarrierDefaultDist
                        Else
                            CCC = MMtoInch(PR.AuxCarrierDist)
                        End If

                        If (PR.AuxPiston = True) Then
                            CNUM = CNUM & "DW" & Format(CCC, "##0.0##") & " "
                            QueryPrice("DW", bsKey, 0)
                            QueryPrice("SK", bsKey, CCC)
                            PR.CBD(PR.NumberOptions).Abbrev = Format(CCC, ".0##")
                            PR.CBD(PR.NumberOptions).Description = "Center to Center Carrier Distance in inches"

                        Else
                            CNUM = CNUM & "DO" & Format(CCC, "##0.0##") & " "
                            QueryPrice("DO", bsKey, 0)
                            QueryPrice("SK", bsKey, CCC)
                            PR.CBD(PR.NumberOptions).Abbrev = Format(CCC, ".0##")
                            PR.CBD(PR.NumberOptions).Description = "Center to Center Carrier Distance in inches"
                        End If

                    End If
                ElseIf (SelectedSA.Carrier = 3) Then
                    'Dual 180 degtees
                    If (UserSettings.Units = "English") Then
                        If PR.DefaultDistanceDual180 = True Then
                            CCC = SelectedSA.AuxCarrierDefaultDist
                        Else
                            CCC = PR.Dual180Distance
                        End If

                        ' For carrier 3 the base already carries D, and this block adds the DW
                        ' distance code as well.
                        CNUM = CNUM & "DW" & Format(CCC, "##0.0##") & " "
                        QueryPrice("DW", bsKey, 0)
                        QueryPrice("SK", bsKey, CCC)
                    ElseIf (UserSettings.Units = "Metric") Then
                        If PR.DefaultDistanceDual180 = True Then
                            CCC = SelectedSA.AuxCarrierDefaultDist
                        Else
                            CCC = MMtoInch(PR.Dual180Distance)
                        End If

                        CNUM = CNUM & "DW" & Format(CCC, "##0.0##") & " "
                        QueryPrice("DW", bsKey, 0)
                        QueryPrice("SK", bsKey, CCC)
                    End If

                End If

                ' HD is added only in the non-MXP path, when PR.SingleEnd is set and
                ' SelectedSA.AllowSingleEnd equals 2.
                If PR.SingleEnd = True And SelectedSA.AllowSingleEnd = 2 Then
                    CNUM = CNUM & "HD "
                    QueryPrice("HD", bsKey, 0)
                End If

                ' HDL, HDR and HDB are chosen from FourPort exactly as in the MXP path and come
                ' after any HD code.
                If (PR.FourPort(0) = True) And (PR.FourPort(1) = False) Then
                    CNUM = CNUM & "HDL "
                    QueryPrice("HDL", bsKey, 0)
                ElseIf (PR.FourPort(0) = False) And (PR.FourPort(1) = True) Then
                    CNUM = CNUM & "HDR "
                    QueryPrice("HDR", bsKey, 0)
                ElseIf PR.FourPort(0) = True And PR.FourPort(1) = True Then
                    CNUM = CNUM & "HDB "
                    QueryPrice("HDB", bsKey, 0)
                End If

                If PR.Special <> 0 Then
                    CNUM = CNUM & "SPL "
                End If

                ' The result is the concatenated codes in block order, with no trimming of the
                ' final space.
                GetConfigurator = CNUM

            End If
        Catch ex As Exception
            ' The full exception text is reported and an empty string is returned. QueryPrice
            ' calls and changes to PR, SelectedSA and Common.IsMX made before the failure are not
            ' undone.
            report_error("PneumB&LS.GetConfigurator", "Exception", "Exception: " & ex.ToString)
            Return ""
        End Try
    End Function

End Module
