Namespace pneumaticDataSetTableAdapters
    
    Partial Public Class PnActDatTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Allow_APF As Global.System.Nullable(Of Short),  _
                    ByVal Original_Actuator As String,  _
                    ByVal Original_Family As String,  _
                    ByVal Original_Bore_Size As Global.System.Nullable(Of Single),  _
                    ByVal Original_Allow_External_Shock As Global.System.Nullable(Of Short),  _
                    ByVal Original_Allow_Adj_Shock As Global.System.Nullable(Of Short),  _
                    ByVal Original_Caliper_Disk_Brake As Global.System.Nullable(Of Short),  _
                    ByVal Original_Foot_Mounts As Global.System.Nullable(Of Short),  _
                    ByVal Original_Tube_Supports As Global.System.Nullable(Of Short),  _
                    ByVal Original_Float_Mounts As Global.System.Nullable(Of Short),  _
                    ByVal Original_Mounting_Plates As Global.System.Nullable(Of Integer),  _
                    ByVal _Original_Auxiliary_Carrier_w_piston As Global.System.Nullable(Of Short),  _
                    ByVal _Original_Auxiliary_Carrier_wo_piston As Global.System.Nullable(Of Short),  _
                    ByVal Original_Dual_180 As Global.System.Nullable(Of Short),  _
                    ByVal Original_Proximiity_Sensors As Global.System.Nullable(Of Short),  _
                    ByVal Original_Long_Carrier As Global.System.Nullable(Of Short),  _
                    ByVal Original_4_port As Global.System.Nullable(Of Short),  _
                    ByVal Original_Single_End_Port As Global.System.Nullable(Of Short),  _
                    ByVal Original_dcReeds As Global.System.Nullable(Of Short),  _
                    ByVal Original_acTriac As Global.System.Nullable(Of Short),  _
                    ByVal Original_dcHall As Global.System.Nullable(Of Short),  _
                    ByVal Original_Kinetic_Energy As Global.System.Nullable(Of Single),  _
                    ByVal Original_Load_Factor As Global.System.Nullable(Of Single),  _
                    ByVal Original_BendingX As Global.System.Nullable(Of Single),  _
                    ByVal Original_BendingY As Global.System.Nullable(Of Single),  _
                    ByVal Original_BendingZ As Global.System.Nullable(Of Single),  _
                    ByVal Original_Max_Load_Fz As Global.System.Nullable(Of Single),  _
                    ByVal Original_Max_Load_Fy As Global.System.Nullable(Of Single),  _
                    ByVal Original_Length_of_Carrier As Global.System.Nullable(Of Single),  _
                    ByVal Original_Dual_Carrier_Bending_X As Global.System.Nullable(Of Single),  _
                    ByVal Original_Dual_Carrier_Bending_Y As Global.System.Nullable(Of Single),  _
                    ByVal Original_Dual_Carrier_Bending_Z As Global.System.Nullable(Of Single),  _
                    ByVal Original_Dual_Carrier_Max_Load_Fz As Global.System.Nullable(Of Single),  _
                    ByVal Original_Dual_Carrier_Max_Load_Fy As Global.System.Nullable(Of Single),  _
                    ByVal Original_Weight_per_Inch As Global.System.Nullable(Of Single),  _
                    ByVal Original_Base_Weight As Global.System.Nullable(Of Single),  _
                    ByVal Original_Weight_per_inch_Dual_180 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Base_Weight_Dual_180 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Ix As Global.System.Nullable(Of Double),  _
                    ByVal Original_Iy As Global.System.Nullable(Of Double),  _
                    ByVal Original_J As Global.System.Nullable(Of Double),  _
                    ByVal Original_CrossArea As Global.System.Nullable(Of Single),  _
                    ByVal _Original_Aux_Carrier_Distance_w_piston As Global.System.Nullable(Of Single),  _
                    ByVal _Original_Aux_Carrier_Distance_wo_piston As Global.System.Nullable(Of Single),  _
                    ByVal Original_Length_of_Ends As Global.System.Nullable(Of Single),  _
                    ByVal Original_BreakAway_Pressure_Single As Global.System.Nullable(Of Single),  _
                    ByVal _Original_BreakAway_Pressure_Aux_w_piston As Global.System.Nullable(Of Single),  _
                    ByVal _Original_BreakAway_Pressure_Aux_wo_piston As Global.System.Nullable(Of Single),  _
                    ByVal Original_BreakAway_Pressure_Two_Dual As Global.System.Nullable(Of Single),  _
                    ByVal Original_Maximum_Stroke As Global.System.Nullable(Of Single),  _
                    ByVal Original_Shock As String,  _
                    ByVal Original_Allow_TNuts As Global.System.Nullable(Of Short),  _
                    ByVal Original_Long_Carrier_My As Global.System.Nullable(Of Single),  _
                    ByVal Original_Long_Carrier_Mz As Global.System.Nullable(Of Single),  _
                    ByVal Original_Auxiliary_Carrier_Multiplier As Global.System.Nullable(Of Single),  _
                    ByVal Original_Dual_Magnets_Allowed As Boolean,  _
                    ByVal Original_Call_Out_Magnet As Boolean,  _
                    ByVal Original_Parallel_Porting_Allowed As Boolean,  _
                    ByVal Original_Need_Shock_Kit As Boolean,  _
                    ByVal Original_DeadLength As Global.System.Nullable(Of Single),  _
                    ByVal Original_Cushion_Length As Global.System.Nullable(Of Single),  _
                    ByVal Original_Weight_Carrier As Global.System.Nullable(Of Single),  _
                    ByVal Original_Extra2 As String,  _
                    ByVal Original_Extra3 As String,  _
                    ByVal Original_Allow_APF As Global.System.Nullable(Of Short)) As Integer
            If (Actuator Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Actuator,String)
            End If
            If (Family Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Family,String)
            End If
            If (Bore_Size.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Bore_Size.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Allow_External_Shock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Allow_External_Shock.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Allow_Adj_Shock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Allow_Adj_Shock.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Caliper_Disk_Brake.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Caliper_Disk_Brake.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Foot_Mounts.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Foot_Mounts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Tube_Supports.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Tube_Supports.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Float_Mounts.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Float_Mounts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Mounting_Plates.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Mounting_Plates.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (_Auxiliary_Carrier_w_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(_Auxiliary_Carrier_w_piston.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (_Auxiliary_Carrier_wo_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(_Auxiliary_Carrier_wo_piston.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Dual_180.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Dual_180.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Proximiity_Sensors.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Proximiity_Sensors.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Long_Carrier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Long_Carrier.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (_4_port.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(_4_port.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Single_End_Port.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Single_End_Port.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (dcReeds.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(dcReeds.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (acTriac.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(acTriac.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (dcHall.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(dcHall.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Kinetic_Energy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Kinetic_Energy.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Load_Factor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Load_Factor.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BendingX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(BendingX.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (BendingY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(BendingY.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (BendingZ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(BendingZ.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Max_Load_Fz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Max_Load_Fz.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Max_Load_Fy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Max_Load_Fy.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Length_of_Carrier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Length_of_Carrier.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Dual_Carrier_Bending_X.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Dual_Carrier_Bending_X.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Dual_Carrier_Bending_Y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Dual_Carrier_Bending_Y.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Dual_Carrier_Bending_Z.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Dual_Carrier_Bending_Z.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Dual_Carrier_Max_Load_Fz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Dual_Carrier_Max_Load_Fz.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Dual_Carrier_Max_Load_Fy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Dual_Carrier_Max_Load_Fy.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Weight_per_Inch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Weight_per_Inch.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Base_Weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Base_Weight.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Weight_per_inch_Dual_180.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Weight_per_inch_Dual_180.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Base_Weight_Dual_180.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Base_Weight_Dual_180.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Ix.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Ix.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Iy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Iy.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (J.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(J.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (CrossArea.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(CrossArea.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (_Aux_Carrier_Distance_w_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(_Aux_Carrier_Distance_w_piston.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (_Aux_Carrier_Distance_wo_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(_Aux_Carrier_Distance_wo_piston.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Length_of_Ends.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Length_of_Ends.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (BreakAway_Pressure_Single.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(BreakAway_Pressure_Single.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (_BreakAway_Pressure_Aux_w_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(_BreakAway_Pressure_Aux_w_piston.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (_BreakAway_Pressure_Aux_wo_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(_BreakAway_Pressure_Aux_wo_piston.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (BreakAway_Pressure_Two_Dual.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(BreakAway_Pressure_Two_Dual.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Maximum_Stroke.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Maximum_Stroke.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Shock Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Shock,String)
            End If
            If (Allow_TNuts.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Allow_TNuts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Long_Carrier_My.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Long_Carrier_My.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Long_Carrier_Mz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Long_Carrier_Mz.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Auxiliary_Carrier_Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Auxiliary_Carrier_Multiplier.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Dual_Magnets_Allowed,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Call_Out_Magnet,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Parallel_Porting_Allowed,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Need_Shock_Kit,Boolean)
            If (DeadLength.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(DeadLength.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Cushion_Length.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Cushion_Length.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Weight_Carrier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Weight_Carrier.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Extra2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Extra2,String)
            End If
            If (Extra3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Extra3,String)
            End If
            If (Allow_APF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Allow_APF.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Original_Actuator Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Actuator,String)
            End If
            If (Original_Family Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Family,String)
            End If
            If (Original_Bore_Size.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Bore_Size.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_Allow_External_Shock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Allow_External_Shock.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_Allow_Adj_Shock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Allow_Adj_Shock.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_Caliper_Disk_Brake.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Caliper_Disk_Brake.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_Foot_Mounts.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Foot_Mounts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_Tube_Supports.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Tube_Supports.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_Float_Mounts.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Float_Mounts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_Mounting_Plates.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Mounting_Plates.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (_Original_Auxiliary_Carrier_w_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(_Original_Auxiliary_Carrier_w_piston.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (_Original_Auxiliary_Carrier_wo_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(_Original_Auxiliary_Carrier_wo_piston.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_Dual_180.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Dual_180.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_Proximiity_Sensors.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Proximiity_Sensors.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_Long_Carrier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Long_Carrier.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_4_port.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_4_port.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_Single_End_Port.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Single_End_Port.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_dcReeds.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_dcReeds.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_acTriac.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_acTriac.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_dcHall.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_dcHall.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_Kinetic_Energy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Kinetic_Energy.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_Load_Factor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Load_Factor.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_BendingX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_BendingX.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_BendingY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_BendingY.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_BendingZ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_BendingZ.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_Max_Load_Fz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Max_Load_Fz.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_Max_Load_Fy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Max_Load_Fy.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Length_of_Carrier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Length_of_Carrier.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_Dual_Carrier_Bending_X.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Dual_Carrier_Bending_X.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_Dual_Carrier_Bending_Y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Dual_Carrier_Bending_Y.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_Dual_Carrier_Bending_Z.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Dual_Carrier_Bending_Z.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_Dual_Carrier_Max_Load_Fz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Dual_Carrier_Max_Load_Fz.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_Dual_Carrier_Max_Load_Fy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Dual_Carrier_Max_Load_Fy.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_Weight_per_Inch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Weight_per_Inch.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_Base_Weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Base_Weight.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_Weight_per_inch_Dual_180.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Weight_per_inch_Dual_180.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_Base_Weight_Dual_180.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Base_Weight_Dual_180.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_Ix.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Ix.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_Iy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Iy.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_J.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_J.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_CrossArea.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_CrossArea.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (_Original_Aux_Carrier_Distance_w_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(_Original_Aux_Carrier_Distance_w_piston.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (_Original_Aux_Carrier_Distance_wo_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(_Original_Aux_Carrier_Distance_wo_piston.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_Length_of_Ends.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Length_of_Ends.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_BreakAway_Pressure_Single.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_BreakAway_Pressure_Single.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (_Original_BreakAway_Pressure_Aux_w_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(_Original_BreakAway_Pressure_Aux_w_piston.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (_Original_BreakAway_Pressure_Aux_wo_piston.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(_Original_BreakAway_Pressure_Aux_wo_piston.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_BreakAway_Pressure_Two_Dual.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_BreakAway_Pressure_Two_Dual.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_Maximum_Stroke.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Maximum_Stroke.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_Shock Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Shock,String)
            End If
            If (Original_Allow_TNuts.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Allow_TNuts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_Long_Carrier_My.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Long_Carrier_My.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_Long_Carrier_Mz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Long_Carrier_Mz.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_Auxiliary_Carrier_Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Auxiliary_Carrier_Multiplier.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Dual_Magnets_Allowed,Boolean)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Call_Out_Magnet,Boolean)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Parallel_Porting_Allowed,Boolean)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Need_Shock_Kit,Boolean)
            If (Original_DeadLength.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_DeadLength.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_Cushion_Length.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Cushion_Length.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_Weight_Carrier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_Weight_Carrier.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_Extra2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Extra2,String)
            End If
            If (Original_Extra3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_Extra3,String)
            End If
            If (Original_Allow_APF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Allow_APF.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
