' Turns the current configuration's switch list into an order-code suffix and adds matching
' price-list lines to PR.CBD. SwitchString tallies entries of PR.SD by switch type and lead, then
' calls QueryPrice once for each non-zero tally. QueryPrice looks up the first PRD row for that
' option and appends a priced breakdown line. GetIndividualPrice derives the actuator key from
' SA(MatchedActuators) and appends description-only lines. All of them share the global PR record,
' so PR.NumberOptions grows with every appended line, and the callers must have loaded PRD and
' NoPRD first.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module PneumBandandLS

    ''' <summary>
    ''' Returns codes such as "NY2 KK1 ", each followed by a space, including the last. Pricing is a
    ''' side effect: each code pushes a line into PR.CBD through QueryPrice and adds to
    ''' SelectedSA.IndividualPrice. Any exception is reported and gives an empty string, but lines
    ''' already added stay in place.
    ''' </summary>
    Private Function SwitchString() As String
        Try
            Dim T1 As String
            Dim J As Short
            Dim BTDT, BUDT, BMDT, RTDT, RUDT, RMDT, CTDT, CUDT, CMDT, KTDT, KUDT, KMDT, TTDT, TUDT, TMDT, RYDT, RKDT, NYDT, NKDT, TYDT, TKDT, KYDT, KKDT, PYDT, PKDT, HYDT, HKDT As Short


            T1 = ""
            Console.WriteLine("PR.NumberSwitches: " + PR.NumberSwitches.ToString)
            ' A value of -1 means the switch list is empty, so the empty T1 comes back and nothing
            ' is priced.
            If PR.NumberSwitches > -1 Then
                BTDT = BUDT = BMDT = RTDT = RUDT = RMDT = CTDT = CUDT = CMDT = KTDT = KUDT = KMDT = TTDT = TUDT = TMDT = 0
                RYDT = RKDT = NYDT = NKDT = TYDT = TKDT = KYDT = KKDT = PYDT = PKDT = HYDT = HKDT = 0

                RYDT = 0

                ' The magnet line is queried with no amount, so it is charged at unit price and
                ' its abbreviation gets no count appended.
                If SelectedSA.CallOutMagnet = True Then QueryPrice("MAGNET", "ANY")
                ' Both bounds are inclusive, so PR.SD must hold at least NumberSwitches + 1
                ' entries.
                For J = 0 To PR.NumberSwitches

                    ' MXP actuators use their own family of counters and accept Switches values 0
                    ' to 5, each split by Lead 0 or 1. An entry whose combination matches no
                    ' branch is not counted at all.
                    If SelectedSA.Actuator.Contains("MXP") Then
                        Console.WriteLine("PR.SD(i).Switches: " + PR.SD(J).Switches.ToString)
                        Console.WriteLine("PR.SD(i).Lead: " + PR.SD(J).Lead.ToString)
                        ' For example, two entries with Switches=1, Lead=0 and one with
                        ' Switches=3, Lead=1 leave NYDT=2 and KKDT=1. Later this produces "NY2 KK1
                        ' ".
                        If PR.SD(J).Switches = 0 And PR.SD(J).Lead = 0 Then
                            RYDT = RYDT + 1
                        ElseIf PR.SD(J).Switches = 0 And PR.SD(J).Lead = 1 Then
                            RKDT = RKDT + 1
                        ElseIf PR.SD(J).Switches = 1 And PR.SD(J).Lead = 0 Then
                            NYDT = NYDT + 1
                        ElseIf PR.SD(J).Switches = 1 And PR.SD(J).Lead = 1 Then
                            NKDT = NKDT + 1
                        ElseIf PR.SD(J).Switches = 2 And PR.SD(J).Lead = 0 Then
                            TYDT = TYDT + 1
                        ElseIf PR.SD(J).Switches = 2 And PR.SD(J).Lead = 1 Then
                            TKDT = TKDT + 1
                        ElseIf PR.SD(J).Switches = 3 And PR.SD(J).Lead = 0 Then
                            KYDT = KYDT + 1
                        ElseIf PR.SD(J).Switches = 3 And PR.SD(J).Lead = 1 Then
                            KKDT = KKDT + 1
                        ElseIf PR.SD(J).Switches = 4 And PR.SD(J).Lead = 0 Then
                            PYDT = PYDT + 1
                        ElseIf PR.SD(J).Switches = 4 And PR.SD(J).Lead = 1 Then
                            PKDT = PKDT + 1
                        ElseIf PR.SD(J).Switches = 5 And PR.SD(J).Lead = 0 Then
                            HYDT = HYDT + 1
                        ElseIf PR.SD(J).Switches = 5 And PR.SD(J).Lead = 1 Then
                            HKDT = HKDT + 1
                        End If
                        Console.WriteLine("RY: " + RYDT.ToString)
                    Else
                        ' Other actuators accept only Switches 0 to 4. A Switches value of 5 is
                        ' silently skipped here, unlike the MXP branch.
                        If PR.SD(J).Switches = 0 And PR.SD(J).Lead = 0 Then
                            BTDT = BTDT + 1
                        ElseIf PR.SD(J).Switches = 0 And PR.SD(J).Lead = 1 Then
                            BMDT = BMDT + 1
                        ElseIf PR.SD(J).Switches = 1 And PR.SD(J).Lead = 0 Then
                            RTDT = RTDT + 1
                        ElseIf PR.SD(J).Switches = 1 And PR.SD(J).Lead = 1 Then
                            RMDT = RMDT + 1
                        ElseIf PR.SD(J).Switches = 2 And PR.SD(J).Lead = 0 Then
                            CTDT = CTDT + 1
                        ElseIf PR.SD(J).Switches = 2 And PR.SD(J).Lead = 1 Then
                            CMDT = CMDT + 1
                        ElseIf PR.SD(J).Switches = 3 And PR.SD(J).Lead = 0 Then
                            KTDT = KTDT + 1
                        ElseIf PR.SD(J).Switches = 3 And PR.SD(J).Lead = 1 Then
                            KMDT = KMDT + 1
                        ElseIf PR.SD(J).Switches = 4 And PR.SD(J).Lead = 0 Then
                            TTDT = TTDT + 1
                        ElseIf PR.SD(J).Switches = 4 And PR.SD(J).Lead = 1 Then
                            TMDT = TMDT + 1
                        End If
                    End If
                Next J
                T1 = ""

                ' The order of these tests fixes both the order of codes in the string and the
                ' order of lines in PR.CBD. The non-MXP codes come first, then the MXP codes.
                If BTDT > 0 Then T1 = T1 + "BT" + CStr(BTDT) + " " : QueryPrice("BT", "ANY", BTDT)
                If BUDT > 0 Then T1 = T1 + "BU" + CStr(BUDT) + " " : QueryPrice("BU", "ANY", BUDT)
                If BMDT > 0 Then T1 = T1 + "BM" + CStr(BMDT) + " " : QueryPrice("BM", "ANY", BMDT)
                If RTDT > 0 Then T1 = T1 + "RT" + CStr(RTDT) + " " : QueryPrice("RT", "ANY", RTDT)
                If RUDT > 0 Then T1 = T1 + "RU" + CStr(RUDT) + " " : QueryPrice("RU", "ANY", RUDT)
                If RMDT > 0 Then T1 = T1 + "RM" + CStr(RMDT) + " " : QueryPrice("RM", "ANY", RMDT)
                If CTDT > 0 Then T1 = T1 + "CT" + CStr(CTDT) + " " : QueryPrice("CT", "ANY", CTDT)
                If CUDT > 0 Then T1 = T1 + "CU" + CStr(CUDT) + " " : QueryPrice("CU", "ANY", CUDT)
                If CMDT > 0 Then T1 = T1 + "CM" + CStr(CMDT) + " " : QueryPrice("CM", "ANY", CMDT)
                If KTDT > 0 Then T1 = T1 + "KT" + CStr(KTDT) + " " : QueryPrice("KT", "ANY", KTDT)
                If KUDT > 0 Then T1 = T1 + "KU" + CStr(KUDT) + " " : QueryPrice("KU", "ANY", KUDT)
                If KMDT > 0 Then T1 = T1 + "KM" + CStr(KMDT) + " " : QueryPrice("KM", "ANY", KMDT)
                If TTDT > 0 Then T1 = T1 + "TT" + CStr(TTDT) + " " : QueryPrice("TT", "ANY", TTDT)
                If TUDT > 0 Then T1 = T1 + "TU" + CStr(TUDT) + " " : QueryPrice("TU", "ANY", TUDT)
                If TMDT > 0 Then T1 = T1 + "TM" + CStr(TMDT) + " " : QueryPrice("TM", "ANY", TMDT)


                If RYDT > 0 Then T1 = T1 + "RY" + CStr(RYDT) + " " : QueryPrice("RY", "ANY", RYDT)
                If RKDT > 0 Then T1 = T1 + "RK" + CStr(RKDT) + " " : QueryPrice("RK", "ANY", RKDT)
                If NYDT > 0 Then T1 = T1 + "NY" + CStr(NYDT) + " " : QueryPrice("NY", "ANY", NYDT)
                If NKDT > 0 Then T1 = T1 + "NK" + CStr(NKDT) + " " : QueryPrice("NK", "ANY", NKDT)
                If TYDT > 0 Then T1 = T1 + "TY" + CStr(TYDT) + " " : QueryPrice("TY", "ANY", TYDT)
                If TKDT > 0 Then T1 = T1 + "TK" + CStr(TKDT) + " " : QueryPrice("TK", "ANY", TKDT)
                If KYDT > 0 Then T1 = T1 + "KY" + CStr(KYDT) + " " : QueryPrice("KY", "ANY", KYDT)
                If KKDT > 0 Then T1 = T1 + "KK" + CStr(KKDT) + " " : QueryPrice("KK", "ANY", KKDT)
                If PYDT > 0 Then T1 = T1 + "PY" + CStr(PYDT) + " " : QueryPrice("PY", "ANY", PYDT)
                If PKDT > 0 Then T1 = T1 + "PK" + CStr(PKDT) + " " : QueryPrice("PK", "ANY", PKDT)
                If HYDT > 0 Then T1 = T1 + "HY" + CStr(HYDT) + " " : QueryPrice("HY", "ANY", HYDT)
                If HKDT > 0 Then T1 = T1 + "HK" + CStr(HKDT) + " " : QueryPrice("HK", "ANY", HKDT)
                Return T1
            Else
                Return T1
            End If
        Catch ex As Exception
            ' The source label passed to report_error identifies this method in the error log.
            Common.report_error("PneumB&LS.SwitchString", "Exception", "Exception: " + ex.ToString)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Appends at most one breakdown line, using the first PRD row that matches; if no row matches,
    ''' nothing changes. With a positive Amount, the price is multiplied by it and the count is
    ''' appended to the abbreviation. Every appended price is also added to
    ''' SelectedSA.IndividualPrice.
    ''' </summary>
    Sub QueryPrice(ByVal Options As String, ByVal Actuator As String, Optional ByVal Amount As Single = 0)

        Dim I As Short
        Try
            For I = 0 To NoPRD
                ' Option Strict Off lets the InStr position be combined by bitwise And with the
                ' Boolean, where True is -1. The result is non-zero only when the Actuator text
                ' occurs in the row and the option matches exactly. With "ANY", only rows whose
                ' actuator field contains that text qualify.
                If InStr(PRD(I).Actuator, Actuator) And PRD(I).Option_Renamed = Options Then
                    PR.NumberOptions = PR.NumberOptions + 1
                    ' PR.NumberOptions is used as the upper bound, so incrementing it before the
                    ' ReDim grows CBD by one slot while Preserve keeps the earlier lines.
                    ReDim Preserve PR.CBD(PR.NumberOptions)
                    PR.CBD(PR.NumberOptions).Abbrev = Options
                    PR.CBD(PR.NumberOptions).Description = PRD(I).Description
                    If Amount > 0 Then
                        ' For example, Options "NY" with Amount 2 and a unit price of 15 gives
                        ' Abbrev "NY2" and Price 30.
                        PR.CBD(PR.NumberOptions).Abbrev = PR.CBD(PR.NumberOptions).Abbrev + CStr(Amount)
                        PR.CBD(PR.NumberOptions).Price = (PRD(I).Price * Amount)
                    Else
                        PR.CBD(PR.NumberOptions).Price = PRD(I).Price
                    End If
                    SelectedSA.IndividualPrice = PR.CBD(PR.NumberOptions).Price + SelectedSA.IndividualPrice
                    ' Leaving the loop at the first match stops the same option from being added
                    ' and charged twice.
                    Exit For
                End If
            Next I
        Catch ex As Exception
            Common.report_error("PneumB&LS.QueryPrice", "Exception", "Exception: " + ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites the caller's Actuator argument and, unless the carrier is 4, its Options argument
    ''' too, because both are ByRef. For carrier 4, the Options value passed in is kept.
    ''' </summary>
    Private Sub GetIndividualPrice(ByRef Actuator As String, ByRef Options As String, ByRef Quantity As Single)

        Dim I As Short
        Try
            Actuator = SA(MatchedActuators).Actuator
            ' Carriers 2 and 3 look up the actuator name with "D" appended, so "X" would be
            ' searched as "XD".
            If SA(MatchedActuators).Carrier = 3 Or SA(MatchedActuators).Carrier = 2 Then Actuator = Actuator + "D"

            If SA(MatchedActuators).Carrier <> 4 Then
                Options = "L"
            End If

            For I = 0 To NoPRD
                ' Unlike QueryPrice, this loop does not stop at the first match. Every matching
                ' PRD row adds its own line, and no Price is set and nothing is added to
                ' SelectedSA.IndividualPrice.
                If InStr(PRD(I).Actuator, Actuator) And PRD(I).Option_Renamed = Options Then
                    PR.NumberOptions = PR.NumberOptions + 1
                    ReDim Preserve PR.CBD(PR.NumberOptions)
                    PR.CBD(PR.NumberOptions).Abbrev = Options
                    ' The description is passed through PData.PriceLang only when the language
                    ' setting is "French" and Loading is set; otherwise the PRD text is used as it
                    ' is.
                    If UserSettings.Language = "French" And Loading = True Then
                        PR.CBD(PR.NumberOptions).Description = PData.PriceLang(PRD(I).Description)
                    Else
                        PR.CBD(PR.NumberOptions).Description = PRD(I).Description
                    End If
                End If
            Next I
        Catch ex As Exception
            Common.report_error("PneumB&LS.GetIndividualPrice", "Exception", "Exception: " + ex.ToString)
        End Try

    End Sub

End Module
