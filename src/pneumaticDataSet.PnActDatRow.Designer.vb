Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PnActDatRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BendingX() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.BendingXColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BendingX' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.BendingXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BendingY() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.BendingYColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BendingY' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.BendingYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BendingZ() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.BendingZColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BendingZ' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.BendingZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max_Load_Fz() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Max_Load_FzColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max Load Fz' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Max_Load_FzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max_Load_Fy() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Max_Load_FyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max Load Fy' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Max_Load_FyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Length_of_Carrier() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Length_of_CarrierColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Length of Carrier' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Length_of_CarrierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dual_Carrier_Bending_X() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Dual_Carrier_Bending_XColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dual Carrier Bending X' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Dual_Carrier_Bending_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dual_Carrier_Bending_Y() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Dual_Carrier_Bending_YColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dual Carrier Bending Y' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Dual_Carrier_Bending_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dual_Carrier_Bending_Z() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Dual_Carrier_Bending_ZColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dual Carrier Bending Z' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Dual_Carrier_Bending_ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dual_Carrier_Max_Load_Fz() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Dual_Carrier_Max_Load_FzColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dual Carrier Max Load Fz' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Dual_Carrier_Max_Load_FzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dual_Carrier_Max_Load_Fy() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Dual_Carrier_Max_Load_FyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dual Carrier Max Load Fy' in table 'PnActDat' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Dual_Carrier_Max_Load_FyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight_per_Inch() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Weight_per_InchColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight per Inch' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Weight_per_InchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Base_Weight() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Base_WeightColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base Weight' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Base_WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight_per_inch_Dual_180() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Weight_per_inch_Dual_180Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight per inch Dual 180' in table 'PnActDat' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Weight_per_inch_Dual_180Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Base_Weight_Dual_180() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Base_Weight_Dual_180Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base Weight Dual 180' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Base_Weight_Dual_180Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ix() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.IxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ix' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.IxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iy() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.IyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iy' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.IyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property J() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.JColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'J' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.JColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CrossArea() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.CrossAreaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrossArea' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.CrossAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Aux_Carrier_Distance_w_piston() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat._Aux_Carrier_Distance_w_pistonColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aux Carrier Distance w/piston' in table 'PnActDat' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat._Aux_Carrier_Distance_w_pistonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Aux_Carrier_Distance_wo_piston() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat._Aux_Carrier_Distance_wo_pistonColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aux Carrier Distance wo/piston' in table 'PnActDat' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat._Aux_Carrier_Distance_wo_pistonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Length_of_Ends() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Length_of_EndsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Length of Ends' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Length_of_EndsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BreakAway_Pressure_Single() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.BreakAway_Pressure_SingleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreakAway Pressure Single' in table 'PnActDat' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.BreakAway_Pressure_SingleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BreakAway_Pressure_Aux_w_piston() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat._BreakAway_Pressure_Aux_w_pistonColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreakAway Pressure Aux w/piston' in table 'PnActDat' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat._BreakAway_Pressure_Aux_w_pistonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BreakAway_Pressure_Aux_wo_piston() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat._BreakAway_Pressure_Aux_wo_pistonColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreakAway Pressure Aux wo/piston' in table 'PnActDat' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat._BreakAway_Pressure_Aux_wo_pistonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BreakAway_Pressure_Two_Dual() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.BreakAway_Pressure_Two_DualColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreakAway Pressure Two Dual' in table 'PnActDat' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.BreakAway_Pressure_Two_DualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum_Stroke() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Maximum_StrokeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum Stroke' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Maximum_StrokeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shock() As String
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.ShockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shock' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.ShockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allow_TNuts() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Allow_TNutsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allow TNuts' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Allow_TNutsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Long_Carrier_My() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Long_Carrier_MyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Long Carrier My' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Long_Carrier_MyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Long_Carrier_Mz() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Long_Carrier_MzColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Long Carrier Mz' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Long_Carrier_MzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auxiliary_Carrier_Multiplier() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Auxiliary_Carrier_MultiplierColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Auxiliary Carrier Multiplier' in table 'PnActDat' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Auxiliary_Carrier_MultiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dual_Magnets_Allowed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Dual_Magnets_AllowedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dual Magnets Allowed' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Dual_Magnets_AllowedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Call_Out_Magnet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Call_Out_MagnetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Call Out Magnet' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Call_Out_MagnetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parallel_Porting_Allowed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Parallel_Porting_AllowedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parallel Porting Allowed' in table 'PnActDat' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Parallel_Porting_AllowedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Need_Shock_Kit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Need_Shock_KitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Need Shock Kit' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Need_Shock_KitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeadLength() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.DeadLengthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeadLength' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.DeadLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cushion_Length() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Cushion_LengthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cushion Length' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Cushion_LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight_Carrier() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Weight_CarrierColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight Carrier' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Weight_CarrierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extra2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Extra2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extra2' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Extra2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extra3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Extra3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extra3' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Extra3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
