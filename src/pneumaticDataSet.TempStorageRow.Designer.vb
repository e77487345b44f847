Option Strict Off
Option Explicit On

Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempStorageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Carrier() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.CarrierColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carrier' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.CarrierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxPiston() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AuxPistonColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuxPiston' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AuxPistonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Passed() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.PassedColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Passed' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.PassedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StrokeLength() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.StrokeLengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StrokeLength' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.StrokeLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pressure() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.PressureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pressure' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.PressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Force0() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.Force0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Force0' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.Force0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Force1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.Force1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Force1' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.Force1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Force2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.Force2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Force2' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.Force2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxCarrierError() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AuxCarrierErrorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuxCarrierError' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AuxCarrierErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxCarrierDefaultDist() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AuxCarrierDefaultDistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuxCarrierDefaultDist' in table 'TempStorage' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AuxCarrierDefaultDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CushionValue() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.CushionValueColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CushionValue' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.CushionValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bore() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.BoreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bore' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.BoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxLoad() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.MaxLoadColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxLoad' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.MaxLoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowTNuts() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AllowTNutsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowTNuts' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AllowTNutsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowFloat() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AllowFloatColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowFloat' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AllowFloatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowMount() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AllowMountColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowMount' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AllowMountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowSingleEnd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AllowSingleEndColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowSingleEnd' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AllowSingleEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowDualMagnets() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AllowDualMagnetsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowDualMagnets' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AllowDualMagnetsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowParallel() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AllowParallelColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowParallel' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AllowParallelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allow4Port() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.Allow4PortColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allow4Port' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.Allow4PortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowHall() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AllowHallColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowHall' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AllowHallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowTS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.AllowTSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowTS' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.AllowTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proximity() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ProximityColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proximity' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ProximityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CushionLength() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.CushionLengthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CushionLength' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.CushionLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NeedShockKit() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.NeedShockKitColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NeedShockKit' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.NeedShockKitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallOutMagnet() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.CallOutMagnetColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallOutMagnet' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.CallOutMagnetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FootMount() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.FootMountColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FootMount' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.FootMountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moment0() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.Moment0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moment0' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.Moment0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moment1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.Moment1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moment1' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.Moment1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moment2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.Moment2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moment2' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.Moment2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MomentValues0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.MomentValues0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomentValues0' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.MomentValues0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MomentValues1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.MomentValues1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomentValues1' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.MomentValues1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MomentValues2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.MomentValues2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomentValues2' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.MomentValues2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForceValues0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ForceValues0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForceValues0' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ForceValues0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForceValues1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ForceValues1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForceValues1' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ForceValues1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActuatorValues0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ActuatorValues0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActuatorValues0' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ActuatorValues0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActuatorValues1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ActuatorValues1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActuatorValues1' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ActuatorValues1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActuatorValues2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ActuatorValues2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActuatorValues2' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ActuatorValues2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActuatorValues3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ActuatorValues3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActuatorValues3' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ActuatorValues3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Supports() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.SupportsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supports' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.SupportsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShockData0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ShockData0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShockData0' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ShockData0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShockData1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ShockData1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShockData1' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ShockData1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShockData2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ShockData2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShockData2' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ShockData2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShockData3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ShockData3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShockData3' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ShockData3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
