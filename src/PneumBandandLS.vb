' Sizes pneumatic actuators: after showing a waiting form, it turns the selected series flags in
' PR.Series into series codes in actuatorschosen and runs PData.Pneum_Filter. It then walks every
' actuator index i from 0 to NoAD against carrier options 0 to 4, adding one SA entry per allowed
' pair. Each new entry is then filled in by a fixed sequence of helper calls. MatchedActuators and
' SA are reset at the start of each run, and the waiting form is closed on both the normal and the
' exception path.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Module PneumBandandLS

    Public PData As PneumaticData

    Public Sub SizeActuators()

        Try
            Waiting.Show()
            Waiting.BringToFront()
            'Creates instance of PneumaticData
            PData = New PneumaticData

            If PR.ActLoad = 0 Then
                'Chose 0.0001 because 0 gave problems further on in the ZedGraph
                'The change is too small to modify MEFPBand_Cycle
                PR.ActLoad = 0.0001
            End If

            'Calling the filter to find the actuators capaple of doing a certain job
            MatchedActuators = -1 'Reset the Array
            ReDim SA(1) ' Reset the correct sizing array
            Dim i, j As Short

            ' Each of the seven PR.Series flags maps to one fixed series code in the same slot of
            ' actuatorschosen; an unselected series gets "Nope" instead.
            If PR.Series(0) = 1 Then
                actuatorschosen(0) = "BC2"
            Else
                actuatorschosen(0) = "Nope"
            End If
            If PR.Series(1) = 1 Then
                actuatorschosen(1) = "BC3"
            Else
                actuatorschosen(1) = "Nope"
            End If
            If PR.Series(2) = 1 Then
                actuatorschosen(2) = "BC4"
            Else
                actuatorschosen(2) = "Nope"
            End If
            If PR.Series(3) = 1 Then
                actuatorschosen(3) = "LS"
            Else
                actuatorschosen(3) = "Nope"
            End If
            If PR.Series(4) = 1 Then
                actuatorschosen(4) = "MXP-N"
            Else
                actuatorschosen(4) = "Nope"
            End If
            If PR.Series(5) = 1 Then
                actuatorschosen(5) = "MXP-S"
            Else
                actuatorschosen(5) = "Nope"
            End If
            If PR.Series(6) = 1 Then
                actuatorschosen(6) = "MXP-P"
            Else
                actuatorschosen(6) = "Nope"
            End If

            PData.Pneum_Filter()
            Console.WriteLine("SizeActuators NoAD: " & NoAD.ToString)
            For i = 0 To NoAD
                For j = 0 To 4
                    ' And binds tighter than Or, so this reads as j=0, or (j=3 or j=2) without
                    ' Dual180=1, or one of the other carrier tests; for example j=2 with Dual180=1
                    ' fails, while j=0 passes whenever CarrierSizing(0)=1.
                    If PR.CarrierSizing(j) = 1 AndAlso ((j = 0) Or ((j = 3) Or (j = 2)) And Not AD(i).Dual180 = 1 Or (j = 4 And Not AD(i).LongCarrier = 1) Or (j = 1 And Not AD(i).AuxiliaryCarrierwpiston = 1 And PR.AuxPiston) Or (j = 1 And Not AD(i).AuxiliaryCarrierwopiston = 1 And Not PR.AuxPiston)) Then
                        ' MatchedActuators starts at -1, so the first match writes SA(0) and the
                        ' counter always holds the last used index.
                        MatchedActuators += 1S
                        ReDim Preserve SA(MatchedActuators)
                        InitializeSA()

                        SA(MatchedActuators).Passed = True

                        CheckAuxPiston(i)

                        FillConfigString(i, j)
                        CheckMaxStroke(i, j)
                        MomentActuator(i, j)

                        ' The configurator string is set on SelectedSA and then stored back into
                        ' the same SA slot before GetWeight and CalculateTnuts run.
                        SelectedSA = SA(MatchedActuators)
                        SelectedSA.ConfigString = GetConfigurator(i)

                        SA(MatchedActuators) = SelectedSA
                        GetWeight(i, j)
                        CalculateTnuts(i)
                    End If
                Next j
            Next i

            Waiting.Close()
        Catch ex As Exception
            Waiting.Close()
            report_error("PneumB&LS.SizeActuators", "Exception", "Exception: " + ex.ToString)
        End Try
    End Sub

End Module
