' Anychange decides whether the quote data in memory differs from a baseline copy. It compares
' each field of the module-level record PR against BPR, including each record's switch entries in
' SD. It also compares NumberMotions against BNumberMotions, then every field of each motion in
' MD, and of each of its loads in LFD, against BMD. The B-prefixed values are the reference state,
' so the result only has meaning relative to whenever those copies were filled. The
' variable-length parts (switches, motions and loads) are compared entry by entry only when their
' counts match; otherwise the count mismatch alone decides. Any exception is reported and yields
' False.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module PneumBandandLS
    Function Anychange() As Boolean
        Try
            Dim Change As Boolean
            ' i walks the motions, and k walks the switches and later the loads; both are Short,
            ' so the counts used as loop bounds must fit that range.
            Dim i, k As Short

            ' The flag starts False and is only ever set to True, never cleared, so every
            ' comparison below still runs after a difference is found, and the order of the checks
            ' does not affect the result.
            Change = False

            If PR.ActuatorSelected <> BPR.ActuatorSelected Then Change = True
            If PR.ActuatorType <> BPR.ActuatorType Then Change = True
            If PR.AddTNuts <> BPR.AddTNuts Then Change = True
            If PR.AirPressure <> BPR.AirPressure Then Change = True
            If PR.ApplicationDescr <> BPR.ApplicationDescr Then Change = True
            If PR.AuxCarrierDist <> BPR.AuxCarrierDist Then Change = True
            If PR.AuxPiston <> BPR.AuxPiston Then Change = True
            ' Fixed-size array fields are compared slot by slot with literal indices, for example
            ' CarrierSizing 0 through 4 and later Series 0 through 6; slots beyond these are not
            ' inspected.
            If PR.CarrierSizing(0) <> BPR.CarrierSizing(0) Then Change = True
            If PR.CarrierSizing(1) <> BPR.CarrierSizing(1) Then Change = True
            If PR.CarrierSizing(2) <> BPR.CarrierSizing(2) Then Change = True
            If PR.CarrierSizing(3) <> BPR.CarrierSizing(3) Then Change = True
            If PR.CarrierSizing(4) <> BPR.CarrierSizing(4) Then Change = True
            If PR.Configurator <> BPR.Configurator Then Change = True
            If PR.Customer <> BPR.Customer Then Change = True
            If PR.CustomPrice <> BPR.CustomPrice Then Change = True
            If PR.Cycles <> BPR.Cycles Then Change = True
            If PR.DateCreated <> BPR.DateCreated Then Change = True
            If PR.DefaultDistanceAux <> BPR.DefaultDistanceAux Then Change = True
            If PR.DefaultDistanceDual180 <> BPR.DefaultDistanceDual180 Then Change = True
            If PR.Deflection <> BPR.Deflection Then Change = True
            If PR.Distributor <> BPR.Distributor Then Change = True
            If PR.Dual180Distance <> BPR.Dual180Distance Then Change = True
            If PR.Engineer <> BPR.Engineer Then Change = True
            If PR.Expires <> BPR.Expires Then Change = True
            If PR.FourPort(0) <> BPR.FourPort(0) Then Change = True
            If PR.FourPort(1) <> BPR.FourPort(1) Then Change = True
            If PR.FloatMount <> BPR.FloatMount Then Change = True
            If PR.FootMount <> BPR.FootMount Then Change = True
            If PR.FurthestScreen <> BPR.FurthestScreen Then Change = True
            If PR.GoingUp <> BPR.GoingUp Then Change = True
            If PR.Incline <> BPR.Incline Then Change = True
            If PR.LatestAct <> BPR.LatestAct Then Change = True
            If PR.Magnet <> BPR.Magnet Then Change = True
            If PR.MetricAct <> BPR.MetricAct Then Change = True
            If PR.Motion <> BPR.Motion Then Change = True
            If PR.MountPlates <> BPR.MountPlates Then Change = True
            If PR.NumberSwitches <> BPR.NumberSwitches Then Change = True
            If PR.Orientation <> BPR.Orientation Then Change = True
            If PR.Proximities(0) <> BPR.Proximities(0) Then Change = True
            If PR.Proximities(1) <> BPR.Proximities(1) Then Change = True
            If PR.Reference <> BPR.Reference Then Change = True
            ' Per-switch details are compared only when both records report the same switch count;
            ' if the counts differ, Change is already True, and indexing SD past the shorter list
            ' is avoided.
            If PR.NumberSwitches <> BPR.NumberSwitches Then
                Change = True
            Else
                ' The bound is inclusive, so NumberSwitches = 2 compares SD(0), SD(1) and SD(2),
                ' which is three entries; SD must hold at least NumberSwitches + 1 entries in both
                ' records.
                For k = 0 To PR.NumberSwitches
                    If PR.SD(k).Lead <> BPR.SD(k).Lead Then Change = True
                    If PR.SD(k).Switches <> BPR.SD(k).Switches Then Change = True
                Next k
            End If
            If PR.Series(0) <> BPR.Series(0) Then Change = True
            If PR.Series(1) <> BPR.Series(1) Then Change = True
            If PR.Series(2) <> BPR.Series(2) Then Change = True
            If PR.Series(3) <> BPR.Series(3) Then Change = True
            If PR.Series(4) <> BPR.Series(4) Then Change = True
            If PR.Series(5) <> BPR.Series(5) Then Change = True
            If PR.Series(6) <> BPR.Series(6) Then Change = True
            If PR.ShockAlignment <> BPR.ShockAlignment Then Change = True
            If PR.ShockHardware <> BPR.ShockHardware Then Change = True
            If PR.ShockPosition <> BPR.ShockPosition Then Change = True
            If PR.ShockQuantity(0) <> BPR.ShockQuantity(0) Then Change = True
            If PR.ShockQuantity(1) <> BPR.ShockQuantity(1) Then Change = True
            If PR.ShocksType(0) <> BPR.ShocksType(0) Then Change = True
            If PR.ShocksType(1) <> BPR.ShocksType(1) Then Change = True
            If PR.ShocksType(2) <> BPR.ShocksType(2) Then Change = True
            If PR.SingleEnd <> BPR.SingleEnd Then Change = True
            If PR.Special <> BPR.Special Then Change = True
            If PR.SpecialDescription <> BPR.SpecialDescription Then Change = True
            If PR.SpecialPrice <> BPR.SpecialPrice Then Change = True
            If PR.Stroke <> BPR.Stroke Then Change = True
            If PR.Tilt <> BPR.Tilt Then Change = True
            If PR.AddTNuts <> BPR.AddTNuts Then Change = True
            If PR.TubeSupport <> BPR.TubeSupport Then Change = True

            'numbermotions
            If NumberMotions <> BNumberMotions Then
                ' A different motion count is enough to report a change, so the per-motion fields
                ' below are skipped rather than compared across arrays of different lengths.
                Change = True
            Else

                'for each motion
                For i = 0 To NumberMotions
                    ' As with the switches, the loop runs from 0 to NumberMotions inclusive, and
                    ' each motion's own fields are checked before its loads.
                    If MD(i).ByTime <> BMD(i).ByTime Then Change = True
                    If MD(i).Cap <> BMD(i).Cap Then Change = True
                    If MD(i).Distance <> BMD(i).Distance Then Change = True
                    If MD(i).DistTraveled <> BMD(i).DistTraveled Then Change = True
                    If MD(i).DwellTime <> BMD(i).DwellTime Then Change = True
                    If MD(i).FinalVel <> BMD(i).FinalVel Then Change = True
                    If MD(i).IsProfile <> BMD(i).IsProfile Then Change = True
                    If MD(i).Limiter <> BMD(i).Limiter Then Change = True
                    If MD(i).Method <> BMD(i).Method Then Change = True
                    If MD(i).TotalTime <> BMD(i).TotalTime Then Change = True

                    'numberloads
                    If MD(i).NumberLoads <> BMD(i).NumberLoads Then
                        ' Loads are handled like motions: a mismatched NumberLoads marks a change
                        ' and skips the load entries for this motion only, while later motions are
                        ' still checked.
                        Change = True
                    Else

                        'for each load 
                        For k = 0 To MD(i).NumberLoads
                            ' Each load's three-element arrays COG, Force and Supported are
                            ' compared at indices 0 to 2; k can be reused here because the switch
                            ' loop has already finished.
                            If MD(i).LFD(k).ActLoad <> BMD(i).LFD(k).ActLoad Then Change = True
                            If MD(i).LFD(k).COG(0) <> BMD(i).LFD(k).COG(0) Then Change = True
                            If MD(i).LFD(k).COG(1) <> BMD(i).LFD(k).COG(1) Then Change = True
                            If MD(i).LFD(k).COG(2) <> BMD(i).LFD(k).COG(2) Then Change = True
                            If MD(i).LFD(k).Description <> BMD(i).LFD(k).Description Then Change = True
                            If MD(i).LFD(k).Force(0) <> BMD(i).LFD(k).Force(0) Then Change = True
                            If MD(i).LFD(k).Force(1) <> BMD(i).LFD(k).Force(1) Then Change = True
                            If MD(i).LFD(k).Force(2) <> BMD(i).LFD(k).Force(2) Then Change = True
                            If MD(i).LFD(k).IsLoad <> BMD(i).LFD(k).IsLoad Then Change = True
                            If MD(i).LFD(k).PercentLoad <> BMD(i).LFD(k).PercentLoad Then Change = True
                            If MD(i).LFD(k).Supported(0) <> BMD(i).LFD(k).Supported(0) Then Change = True
                            If MD(i).LFD(k).Supported(1) <> BMD(i).LFD(k).Supported(1) Then Change = True
                            If MD(i).LFD(k).Supported(2) <> BMD(i).LFD(k).Supported(2) Then Change = True
                        Next
                    End If
                Next
            End If

            ' This line is reached only when no exception occurred; True means at least one
            ' compared value differed.
            Return Change
        Catch ex As Exception
            ' After reporting, control leaves the Try without a Return, so Visual Basic returns
            ' the Boolean default False, and a failed comparison counts as no change.
            report_error("PneumB&LS.GetWeight", "Exception", "Exception: " & ex.ToString)
        End Try

    End Function


End Module
