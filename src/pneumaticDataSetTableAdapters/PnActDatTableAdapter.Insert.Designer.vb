Namespace pneumaticDataSetTableAdapters
    
    Partial Public Class PnActDatTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert( _
                    ByVal Actuator As String,  _
                    ByVal Family As String,  _
                    ByVal Bore_Size As Global.System.Nullable(Of Single),  _
                    ByVal Allow_External_Shock As Global.System.Nullable(Of Short),  _
                    ByVal Allow_Adj_Shock As Global.System.Nullable(Of Short),  _
                    ByVal Caliper_Disk_Brake As Global.System.Nullable(Of Short),  _
                    ByVal Foot_Mounts As Global.System.Nullable(Of Short),  _
                    ByVal Tube_Supports As Global.System.Nullable(Of Short),  _
                    ByVal Float_Mounts As Global.System.Nullable(Of Short),  _
                    ByVal Mounting_Plates As Global.System.Nullable(Of Integer),  _
                    ByVal _Auxiliary_Carrier_w_piston As Global.System.Nullable(Of Short),  _
                    ByVal _Auxiliary_Carrier_wo_piston As Global.System.Nullable(Of Short),  _
                    ByVal Dual_180 As Global.System.Nullable(Of Short),  _
                    ByVal Proximiity_Sensors As Global.System.Nullable(Of Short),  _
                    ByVal Long_Carrier As Global.System.Nullable(Of Short),  _
                    ByVal _4_port As Global.System.Nullable(Of Short),  _
                    ByVal Single_End_Port As Global.System.Nullable(Of Short),  _
                    ByVal dcReeds As Global.System.Nullable(Of Short),  _
                    ByVal acTriac As Global.System.Nullable(Of Short),  _
                    ByVal dcHall As Global.System.Nullable(Of Short),  _
                    ByVal Kinetic_Energy As Global.System.Nullable(Of Single),  _
                    ByVal Load_Factor As Global.System.Nullable(Of Single),  _
                    ByVal BendingX As Global.System.Nullable(Of Single),  _
                    ByVal BendingY As Global.System.Nullable(Of Single),  _
                    ByVal BendingZ As Global.System.Nullable(Of Single),  _
                    ByVal Max_Load_Fz As Global.System.Nullable(Of Single),  _
                    ByVal Max_Load_Fy As Global.System.Nullable(Of Single),  _
                    ByVal Length_of_Carrier As Global.System.Nullable(Of Single),  _
                    ByVal Dual_Carrier_Bending_X As Global.System.Nullable(Of Single),  _
                    ByVal Dual_Carrier_Bending_Y As Global.System.Nullable(Of Single),  _
                    ByVal Dual_Carrier_Bending_Z As Global.System.Nullable(Of Single),  _
                    ByVal Dual_Carrier_Max_Load_Fz As Global.System.Nullable(Of Single),  _
                    ByVal Dual_Carrier_Max_Load_Fy As Global.System.Nullable(Of Single),  _
                    ByVal Weight_per_Inch As Global.System.Nullable(Of Single),  _
                    ByVal Base_Weight As Global.System.Nullable(Of Single),  _
                    ByVal Weight_per_inch_Dual_180 As Global.System.Nullable(Of Single),  _
                    ByVal Base_Weight_Dual_180 As Global.System.Nullable(Of Single),  _
                    ByVal Ix As Global.System.Nullable(Of Double),  _
                    ByVal Iy As Global.System.Nullable(Of Double),  _
                    ByVal J As Global.System.Nullable(Of Double),  _
                    ByVal CrossArea As Global.System.Nullable(Of Single),  _
                    ByVal _Aux_Carrier_Distance_w_piston As Global.System.Nullable(Of Single),  _
                    ByVal _Aux_Carrier_Distance_wo_piston As Global.System.Nullable(Of Single),  _
                    ByVal Length_of_Ends As Global.System.Nullable(Of Single),  _
                    ByVal BreakAway_Pressure_Single As Global.System.Nullable(Of Single),  _
                    ByVal _BreakAway_Pressure_Aux_w_piston As Global.System.Nullable(Of Single),  _
                    ByVal _BreakAway_Pressure_Aux_wo_piston As Global.System.Nullable(Of Single),  _
                    ByVal BreakAway_Pressure_Two_Dual As Global.System.Nullable(Of Single),  _
                    ByVal Maximum_Stroke As Global.System.Nullable(Of Single),  _
                    ByVal Shock As String,  _
                    ByVal Allow_TNuts As Global.System.Nullable(Of Short),  _
                    ByVal Long_Carrier_My As Global.System.Nullable(Of Single),  _
                    ByVal Long_Carrier_Mz As Global.System.Nullable(Of Single),  _
                    ByVal Auxiliary_Carrier_Multiplier As Global.System.Nullable(Of Single),  _
                    ByVal Dual_Magnets_Allowed As Boolean,  _
                    ByVal Call_Out_Magnet As Boolean,  _
                    ByVal Parallel_Porting_Allowed As Boolean,  _
                    ByVal Need_Shock_Kit As Boolean,  _
                    ByVal DeadLength As Global.System.Nullable(Of Single),  _
                    ByVal Cushion_Length As Global.System.Nullable(Of Single),  _
                    ByVal Weight_Carrier As Global.System.Nullable(Of Single),  _
                    ByVal Extra2 As String,  _
                    ByVal Extra3 As String,  _
                    ByVal Allow_APF As Global.System.Nullable(Of Short)) As Integer
            If (Actuator Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Actuator,String)
            End If
            If (Family Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Family,String)
            End If
            If (Bore_Size.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Bore_Size.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Allow_External_Shock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Allow_External_Shock.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Allow_Adj_Shock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Allow_Adj_Shock.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Caliper_Disk_Brake.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Caliper_Disk_Brake.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Foot_Mounts.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Foot_Mounts.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Tube_Supports.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Tube_Supports.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Float_Mounts.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Float_Mounts.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Mounting_Plates.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Mounting_Plates.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (_Auxiliary_Carrier_w_piston.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(_Auxiliary_Carrier_w_piston.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (_Auxiliary_Carrier_wo_piston.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(_Auxiliary_Carrier_wo_piston.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Dual_180.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Dual_180.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Proximiity_Sensors.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Proximiity_Sensors.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Long_Carrier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Long_Carrier.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (_4_port.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(_4_port.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Single_End_Port.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Single_End_Port.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (dcReeds.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(dcReeds.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (acTriac.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(acTriac.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (dcHall.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(dcHall.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Kinetic_Energy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Kinetic_Energy.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Load_Factor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Load_Factor.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BendingX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(BendingX.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (BendingY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(BendingY.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (BendingZ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(BendingZ.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Max_Load_Fz.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Max_Load_Fz.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Max_Load_Fy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Max_Load_Fy.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Length_of_Carrier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Length_of_Carrier.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Dual_Carrier_Bending_X.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Dual_Carrier_Bending_X.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Dual_Carrier_Bending_Y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Dual_Carrier_Bending_Y.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Dual_Carrier_Bending_Z.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Dual_Carrier_Bending_Z.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Dual_Carrier_Max_Load_Fz.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Dual_Carrier_Max_Load_Fz.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Dual_Carrier_Max_Load_Fy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Dual_Carrier_Max_Load_Fy.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Weight_per_Inch.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Weight_per_Inch.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Base_Weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Base_Weight.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Weight_per_inch_Dual_180.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Weight_per_inch_Dual_180.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Base_Weight_Dual_180.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Base_Weight_Dual_180.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Ix.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Ix.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Iy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Iy.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (J.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(J.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (CrossArea.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(CrossArea.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (_Aux_Carrier_Distance_w_piston.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(_Aux_Carrier_Distance_w_piston.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (_Aux_Carrier_Distance_wo_piston.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(_Aux_Carrier_Distance_wo_piston.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Length_of_Ends.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Length_of_Ends.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (BreakAway_Pressure_Single.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(BreakAway_Pressure_Single.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (_BreakAway_Pressure_Aux_w_piston.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(_BreakAway_Pressure_Aux_w_piston.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (_BreakAway_Pressure_Aux_wo_piston.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(_BreakAway_Pressure_Aux_wo_piston.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (BreakAway_Pressure_Two_Dual.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(BreakAway_Pressure_Two_Dual.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Maximum_Stroke.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Maximum_Stroke.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Shock Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Shock,String)
            End If
            If (Allow_TNuts.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Allow_TNuts.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Long_Carrier_My.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Long_Carrier_My.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Long_Carrier_Mz.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Long_Carrier_Mz.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Auxiliary_Carrier_Multiplier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Auxiliary_Carrier_Multiplier.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Dual_Magnets_Allowed,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Call_Out_Magnet,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Parallel_Porting_Allowed,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Need_Shock_Kit,Boolean)
            If (DeadLength.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(DeadLength.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Cushion_Length.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Cushion_Length.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Weight_Carrier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Weight_Carrier.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Extra2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Extra2,String)
            End If
            If (Extra3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Extra3,String)
            End If
            If (Allow_APF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Allow_APF.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
