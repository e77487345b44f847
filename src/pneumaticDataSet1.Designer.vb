Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PnPricesRow
        Inherits Global.System.Data.DataRow
        
        Private tablePnPrices As PnPricesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePnPrices = CType(Me.Table,PnPricesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actuator() As String
            Get
                Try 
                    Return CType(Me(Me.tablePnPrices.ActuatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actuator' in table 'PnPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnPrices.ActuatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Option() As String
            Get
                Try 
                    Return CType(Me(Me.tablePnPrices.OptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Option' in table 'PnPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnPrices.OptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePnPrices.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'PnPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnPrices.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablePnPrices.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'PnPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnPrices.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActuatorNull() As Boolean
            Return Me.IsNull(Me.tablePnPrices.ActuatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActuatorNull()
            Me(Me.tablePnPrices.ActuatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_OptionNull() As Boolean
            Return Me.IsNull(Me.tablePnPrices.OptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_OptionNull()
            Me(Me.tablePnPrices.OptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tablePnPrices.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tablePnPrices.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablePnPrices.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablePnPrices.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableReport As ReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReport = CType(Me.Table,ReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Engineer() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.EngineerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Engineer' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.EngineerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReport.DateCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCreated' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Customer() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.CustomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Customer' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.CustomerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distributor() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.DistributorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distributor' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.DistributorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Application() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.ApplicationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Application' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.ApplicationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stroke() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.StrokeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stroke' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.StrokeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Orienation() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.OrienationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orienation' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.OrienationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Load() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.LoadColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Load' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.LoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mx() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.MxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mx' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.MxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property My() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.MyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'My' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.MyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mz() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.MzColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mz' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.MzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fx() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.FxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fx' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.FxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fy() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.FyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fy' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.FyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fz() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.FzColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fz' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.FzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.VelocityColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.VelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.PressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pressure' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cycles() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.CyclesColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cycles' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.CyclesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Force() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport.ForceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Force' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.ForceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReport.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Configurator() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.ConfiguratorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Configurator' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.ConfiguratorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LengthUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.LengthUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LengthUnit' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.LengthUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.LoadUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadUnit' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.LoadUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MomentUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.MomentUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomentUnit' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.MomentUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForceUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.ForceUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForceUnit' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.ForceUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VelocityUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.VelocityUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VelocityUnit' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.VelocityUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PressureUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.PressureUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PressureUnit' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PressureUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BreakdownOption() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.BreakdownOptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreakdownOption' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.BreakdownOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BreakdownPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.BreakdownPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreakdownPrice' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.BreakdownPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BreakdownDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.BreakdownDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreakdownDescription' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.BreakdownDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableReport.ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenceNull()
            Me(Me.tableReport.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEngineerNull() As Boolean
            Return Me.IsNull(Me.tableReport.EngineerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEngineerNull()
            Me(Me.tableReport.EngineerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateCreatedNull() As Boolean
            Return Me.IsNull(Me.tableReport.DateCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateCreatedNull()
            Me(Me.tableReport.DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNull() As Boolean
            Return Me.IsNull(Me.tableReport.CustomerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNull()
            Me(Me.tableReport.CustomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistributorNull() As Boolean
            Return Me.IsNull(Me.tableReport.DistributorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistributorNull()
            Me(Me.tableReport.DistributorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplicationNull() As Boolean
            Return Me.IsNull(Me.tableReport.ApplicationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplicationNull()
            Me(Me.tableReport.ApplicationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrokeNull() As Boolean
            Return Me.IsNull(Me.tableReport.StrokeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrokeNull()
            Me(Me.tableReport.StrokeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrienationNull() As Boolean
            Return Me.IsNull(Me.tableReport.OrienationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrienationNull()
            Me(Me.tableReport.OrienationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadNull() As Boolean
            Return Me.IsNull(Me.tableReport.LoadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadNull()
            Me(Me.tableReport.LoadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMxNull() As Boolean
            Return Me.IsNull(Me.tableReport.MxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMxNull()
            Me(Me.tableReport.MxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMyNull() As Boolean
            Return Me.IsNull(Me.tableReport.MyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMyNull()
            Me(Me.tableReport.MyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMzNull() As Boolean
            Return Me.IsNull(Me.tableReport.MzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMzNull()
            Me(Me.tableReport.MzColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
