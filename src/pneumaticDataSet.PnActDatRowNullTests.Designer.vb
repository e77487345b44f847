Option Strict Off
Option Explicit On

Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PnActDatRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allow_APF() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Allow_APFColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allow APF' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Allow_APFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.FamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyNull()
            Me(Me.tablePnActDat.FamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBore_SizeNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Bore_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBore_SizeNull()
            Me(Me.tablePnActDat.Bore_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllow_External_ShockNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Allow_External_ShockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllow_External_ShockNull()
            Me(Me.tablePnActDat.Allow_External_ShockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllow_Adj_ShockNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Allow_Adj_ShockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllow_Adj_ShockNull()
            Me(Me.tablePnActDat.Allow_Adj_ShockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaliper_Disk_BrakeNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Caliper_Disk_BrakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaliper_Disk_BrakeNull()
            Me(Me.tablePnActDat.Caliper_Disk_BrakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoot_MountsNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Foot_MountsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoot_MountsNull()
            Me(Me.tablePnActDat.Foot_MountsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTube_SupportsNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Tube_SupportsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTube_SupportsNull()
            Me(Me.tablePnActDat.Tube_SupportsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFloat_MountsNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Float_MountsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFloat_MountsNull()
            Me(Me.tablePnActDat.Float_MountsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMounting_PlatesNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Mounting_PlatesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMounting_PlatesNull()
            Me(Me.tablePnActDat.Mounting_PlatesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Auxiliary_Carrier_w_pistonNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat._Auxiliary_Carrier_w_pistonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Auxiliary_Carrier_w_pistonNull()
            Me(Me.tablePnActDat._Auxiliary_Carrier_w_pistonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Auxiliary_Carrier_wo_pistonNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat._Auxiliary_Carrier_wo_pistonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Auxiliary_Carrier_wo_pistonNull()
            Me(Me.tablePnActDat._Auxiliary_Carrier_wo_pistonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDual_180Null() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Dual_180Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDual_180Null()
            Me(Me.tablePnActDat.Dual_180Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProximiity_SensorsNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Proximiity_SensorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProximiity_SensorsNull()
            Me(Me.tablePnActDat.Proximiity_SensorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLong_CarrierNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Long_CarrierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLong_CarrierNull()
            Me(Me.tablePnActDat.Long_CarrierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_4_portNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat._4_portColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_4_portNull()
            Me(Me.tablePnActDat._4_portColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSingle_End_PortNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Single_End_PortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSingle_End_PortNull()
            Me(Me.tablePnActDat.Single_End_PortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdcReedsNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.dcReedsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdcReedsNull()
            Me(Me.tablePnActDat.dcReedsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacTriacNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.acTriacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacTriacNull()
            Me(Me.tablePnActDat.acTriacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdcHallNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.dcHallColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdcHallNull()
            Me(Me.tablePnActDat.dcHallColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKinetic_EnergyNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Kinetic_EnergyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKinetic_EnergyNull()
            Me(Me.tablePnActDat.Kinetic_EnergyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoad_FactorNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Load_FactorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoad_FactorNull()
            Me(Me.tablePnActDat.Load_FactorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBendingXNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.BendingXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBendingXNull()
            Me(Me.tablePnActDat.BendingXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBendingYNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.BendingYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBendingYNull()
            Me(Me.tablePnActDat.BendingYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBendingZNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.BendingZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBendingZNull()
            Me(Me.tablePnActDat.BendingZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax_Load_FzNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Max_Load_FzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax_Load_FzNull()
            Me(Me.tablePnActDat.Max_Load_FzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax_Load_FyNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Max_Load_FyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax_Load_FyNull()
            Me(Me.tablePnActDat.Max_Load_FyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLength_of_CarrierNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Length_of_CarrierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLength_of_CarrierNull()
            Me(Me.tablePnActDat.Length_of_CarrierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDual_Carrier_Bending_XNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Dual_Carrier_Bending_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDual_Carrier_Bending_XNull()
            Me(Me.tablePnActDat.Dual_Carrier_Bending_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDual_Carrier_Bending_YNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Dual_Carrier_Bending_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDual_Carrier_Bending_YNull()
            Me(Me.tablePnActDat.Dual_Carrier_Bending_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDual_Carrier_Bending_ZNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Dual_Carrier_Bending_ZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDual_Carrier_Bending_ZNull()
            Me(Me.tablePnActDat.Dual_Carrier_Bending_ZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDual_Carrier_Max_Load_FzNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Dual_Carrier_Max_Load_FzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDual_Carrier_Max_Load_FzNull()
            Me(Me.tablePnActDat.Dual_Carrier_Max_Load_FzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDual_Carrier_Max_Load_FyNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Dual_Carrier_Max_Load_FyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDual_Carrier_Max_Load_FyNull()
            Me(Me.tablePnActDat.Dual_Carrier_Max_Load_FyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeight_per_InchNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Weight_per_InchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeight_per_InchNull()
            Me(Me.tablePnActDat.Weight_per_InchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBase_WeightNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Base_WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBase_WeightNull()
            Me(Me.tablePnActDat.Base_WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeight_per_inch_Dual_180Null() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Weight_per_inch_Dual_180Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeight_per_inch_Dual_180Null()
            Me(Me.tablePnActDat.Weight_per_inch_Dual_180Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBase_Weight_Dual_180Null() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Base_Weight_Dual_180Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBase_Weight_Dual_180Null()
            Me(Me.tablePnActDat.Base_Weight_Dual_180Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIxNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.IxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIxNull()
            Me(Me.tablePnActDat.IxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIyNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.IyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIyNull()
            Me(Me.tablePnActDat.IyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.JColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJNull()
            Me(Me.tablePnActDat.JColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCrossAreaNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.CrossAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCrossAreaNull()
            Me(Me.tablePnActDat.CrossAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Aux_Carrier_Distance_w_pistonNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat._Aux_Carrier_Distance_w_pistonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Aux_Carrier_Distance_w_pistonNull()
            Me(Me.tablePnActDat._Aux_Carrier_Distance_w_pistonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Aux_Carrier_Distance_wo_pistonNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat._Aux_Carrier_Distance_wo_pistonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Aux_Carrier_Distance_wo_pistonNull()
            Me(Me.tablePnActDat._Aux_Carrier_Distance_wo_pistonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLength_of_EndsNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Length_of_EndsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLength_of_EndsNull()
            Me(Me.tablePnActDat.Length_of_EndsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBreakAway_Pressure_SingleNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.BreakAway_Pressure_SingleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBreakAway_Pressure_SingleNull()
            Me(Me.tablePnActDat.BreakAway_Pressure_SingleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BreakAway_Pressure_Aux_w_pistonNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat._BreakAway_Pressure_Aux_w_pistonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BreakAway_Pressure_Aux_w_pistonNull()
            Me(Me.tablePnActDat._BreakAway_Pressure_Aux_w_pistonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BreakAway_Pressure_Aux_wo_pistonNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat._BreakAway_Pressure_Aux_wo_pistonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BreakAway_Pressure_Aux_wo_pistonNull()
            Me(Me.tablePnActDat._BreakAway_Pressure_Aux_wo_pistonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBreakAway_Pressure_Two_DualNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.BreakAway_Pressure_Two_DualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBreakAway_Pressure_Two_DualNull()
            Me(Me.tablePnActDat.BreakAway_Pressure_Two_DualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximum_StrokeNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Maximum_StrokeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximum_StrokeNull()
            Me(Me.tablePnActDat.Maximum_StrokeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShockNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.ShockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShockNull()
            Me(Me.tablePnActDat.ShockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllow_TNutsNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Allow_TNutsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllow_TNutsNull()
            Me(Me.tablePnActDat.Allow_TNutsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLong_Carrier_MyNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Long_Carrier_MyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLong_Carrier_MyNull()
            Me(Me.tablePnActDat.Long_Carrier_MyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLong_Carrier_MzNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Long_Carrier_MzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLong_Carrier_MzNull()
            Me(Me.tablePnActDat.Long_Carrier_MzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuxiliary_Carrier_MultiplierNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Auxiliary_Carrier_MultiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuxiliary_Carrier_MultiplierNull()
            Me(Me.tablePnActDat.Auxiliary_Carrier_MultiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDual_Magnets_AllowedNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Dual_Magnets_AllowedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDual_Magnets_AllowedNull()
            Me(Me.tablePnActDat.Dual_Magnets_AllowedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCall_Out_MagnetNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Call_Out_MagnetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCall_Out_MagnetNull()
            Me(Me.tablePnActDat.Call_Out_MagnetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParallel_Porting_AllowedNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Parallel_Porting_AllowedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParallel_Porting_AllowedNull()
            Me(Me.tablePnActDat.Parallel_Porting_AllowedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNeed_Shock_KitNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Need_Shock_KitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNeed_Shock_KitNull()
            Me(Me.tablePnActDat.Need_Shock_KitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeadLengthNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.DeadLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeadLengthNull()
            Me(Me.tablePnActDat.DeadLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCushion_LengthNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Cushion_LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCushion_LengthNull()
            Me(Me.tablePnActDat.Cushion_LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeight_CarrierNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Weight_CarrierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeight_CarrierNull()
            Me(Me.tablePnActDat.Weight_CarrierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtra2Null() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Extra2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtra2Null()
            Me(Me.tablePnActDat.Extra2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtra3Null() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Extra3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtra3Null()
            Me(Me.tablePnActDat.Extra3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllow_APFNull() As Boolean
            Return Me.IsNull(Me.tablePnActDat.Allow_APFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllow_APFNull()
            Me(Me.tablePnActDat.Allow_APFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
