Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFxNull() As Boolean
            Return Me.IsNull(Me.tableReport.FxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFxNull()
            Me(Me.tableReport.FxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFyNull() As Boolean
            Return Me.IsNull(Me.tableReport.FyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFyNull()
            Me(Me.tableReport.FyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFzNull() As Boolean
            Return Me.IsNull(Me.tableReport.FzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFzNull()
            Me(Me.tableReport.FzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocityNull() As Boolean
            Return Me.IsNull(Me.tableReport.VelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocityNull()
            Me(Me.tableReport.VelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressureNull() As Boolean
            Return Me.IsNull(Me.tableReport.PressureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressureNull()
            Me(Me.tableReport.PressureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCyclesNull() As Boolean
            Return Me.IsNull(Me.tableReport.CyclesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCyclesNull()
            Me(Me.tableReport.CyclesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceNull() As Boolean
            Return Me.IsNull(Me.tableReport.ForceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceNull()
            Me(Me.tableReport.ForceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableReport.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableReport.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfiguratorNull() As Boolean
            Return Me.IsNull(Me.tableReport.ConfiguratorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfiguratorNull()
            Me(Me.tableReport.ConfiguratorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableReport.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tableReport.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLengthUnitNull() As Boolean
            Return Me.IsNull(Me.tableReport.LengthUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLengthUnitNull()
            Me(Me.tableReport.LengthUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadUnitNull() As Boolean
            Return Me.IsNull(Me.tableReport.LoadUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadUnitNull()
            Me(Me.tableReport.LoadUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMomentUnitNull() As Boolean
            Return Me.IsNull(Me.tableReport.MomentUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMomentUnitNull()
            Me(Me.tableReport.MomentUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceUnitNull() As Boolean
            Return Me.IsNull(Me.tableReport.ForceUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceUnitNull()
            Me(Me.tableReport.ForceUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocityUnitNull() As Boolean
            Return Me.IsNull(Me.tableReport.VelocityUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocityUnitNull()
            Me(Me.tableReport.VelocityUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressureUnitNull() As Boolean
            Return Me.IsNull(Me.tableReport.PressureUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressureUnitNull()
            Me(Me.tableReport.PressureUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBreakdownOptionNull() As Boolean
            Return Me.IsNull(Me.tableReport.BreakdownOptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBreakdownOptionNull()
            Me(Me.tableReport.BreakdownOptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBreakdownPriceNull() As Boolean
            Return Me.IsNull(Me.tableReport.BreakdownPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBreakdownPriceNull()
            Me(Me.tableReport.BreakdownPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBreakdownDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableReport.BreakdownDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBreakdownDescriptionNull()
            Me(Me.tableReport.BreakdownDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShocksRow
        Inherits Global.System.Data.DataRow
        
        Private tableShocks As ShocksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShocks = CType(Me.Table,ShocksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableShocks.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableShocks.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shock_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableShocks.Shock_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shock Name' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.Shock_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Damping_Constant() As Short
            Get
                Try 
                    Return CType(Me(Me.tableShocks.Damping_ConstantColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Damping Constant' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.Damping_ConstantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bore() As Single
            Get
                Try 
                    Return CType(Me(Me.tableShocks.BoreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bore' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.BoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stroke() As Single
            Get
                Try 
                    Return CType(Me(Me.tableShocks.StrokeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stroke' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.StrokeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Energy_Cycle_Max() As Single
            Get
                Try 
                    Return CType(Me(Me.tableShocks.Energy_Cycle_MaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Energy Cycle Max' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.Energy_Cycle_MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Energy_Cycle_Min() As Single
            Get
                Try 
                    Return CType(Me(Me.tableShocks.Energy_Cycle_MinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Energy Cycle Min' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.Energy_Cycle_MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Energy_Hour_Limit() As Single
            Get
                Try 
                    Return CType(Me(Me.tableShocks.Energy_Hour_LimitColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Energy Hour Limit' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.Energy_Hour_LimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drive_Force_Limit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShocks.Drive_Force_LimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drive Force Limit' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.Drive_Force_LimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Effective_Weight_Max() As Single
            Get
                Try 
                    Return CType(Me(Me.tableShocks.Effective_Weight_MaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Effective Weight Max' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.Effective_Weight_MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Effective_Weight_Min() As Single
            Get
                Try 
                    Return CType(Me(Me.tableShocks.Effective_Weight_MinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Effective Weight Min' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.Effective_Weight_MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity_Max() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShocks.Velocity_MaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity Max' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.Velocity_MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity_Min() As Single
            Get
                Try 
                    Return CType(Me(Me.tableShocks.Velocity_MinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity Min' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.Velocity_MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Effeciency() As Single
            Get
                Try 
                    Return CType(Me(Me.tableShocks.EffeciencyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Effeciency' in table 'Shocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShocks.EffeciencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShock_NameNull() As Boolean
            Return Me.IsNull(Me.tableShocks.Shock_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShock_NameNull()
            Me(Me.tableShocks.Shock_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamping_ConstantNull() As Boolean
            Return Me.IsNull(Me.tableShocks.Damping_ConstantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamping_ConstantNull()
            Me(Me.tableShocks.Damping_ConstantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoreNull() As Boolean
            Return Me.IsNull(Me.tableShocks.BoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoreNull()
            Me(Me.tableShocks.BoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrokeNull() As Boolean
            Return Me.IsNull(Me.tableShocks.StrokeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrokeNull()
            Me(Me.tableShocks.StrokeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnergy_Cycle_MaxNull() As Boolean
            Return Me.IsNull(Me.tableShocks.Energy_Cycle_MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnergy_Cycle_MaxNull()
            Me(Me.tableShocks.Energy_Cycle_MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnergy_Cycle_MinNull() As Boolean
            Return Me.IsNull(Me.tableShocks.Energy_Cycle_MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnergy_Cycle_MinNull()
            Me(Me.tableShocks.Energy_Cycle_MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnergy_Hour_LimitNull() As Boolean
            Return Me.IsNull(Me.tableShocks.Energy_Hour_LimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnergy_Hour_LimitNull()
            Me(Me.tableShocks.Energy_Hour_LimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrive_Force_LimitNull() As Boolean
            Return Me.IsNull(Me.tableShocks.Drive_Force_LimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrive_Force_LimitNull()
            Me(Me.tableShocks.Drive_Force_LimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEffective_Weight_MaxNull() As Boolean
            Return Me.IsNull(Me.tableShocks.Effective_Weight_MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEffective_Weight_MaxNull()
            Me(Me.tableShocks.Effective_Weight_MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEffective_Weight_MinNull() As Boolean
            Return Me.IsNull(Me.tableShocks.Effective_Weight_MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEffective_Weight_MinNull()
            Me(Me.tableShocks.Effective_Weight_MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocity_MaxNull() As Boolean
            Return Me.IsNull(Me.tableShocks.Velocity_MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocity_MaxNull()
            Me(Me.tableShocks.Velocity_MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocity_MinNull() As Boolean
            Return Me.IsNull(Me.tableShocks.Velocity_MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocity_MinNull()
            Me(Me.tableShocks.Velocity_MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEffeciencyNull() As Boolean
            Return Me.IsNull(Me.tableShocks.EffeciencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEffeciencyNull()
            Me(Me.tableShocks.EffeciencyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TempStorageRow
        Inherits Global.System.Data.DataRow
        
        Private tableTempStorage As TempStorageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempStorage = CType(Me.Table,TempStorageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SizedNumber() As Integer
            Get
                Return CType(Me(Me.tableTempStorage.SizedNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableTempStorage.SizedNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SweepVolume() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.SweepVolumeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SweepVolume' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.SweepVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddedStroke() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AddedStrokeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddedStroke' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AddedStrokeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalWeight() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.TotalWeightColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWeight' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.TotalWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForceAvailable0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ForceAvailable0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForceAvailable0' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ForceAvailable0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForceAvailable1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ForceAvailable1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForceAvailable1' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ForceAvailable1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndividualPrice() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.IndividualPriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndividualPrice' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.IndividualPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConfigString() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ConfigStringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigString' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ConfigStringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actuator() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ActuatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actuator' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ActuatorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
