Option Strict Off
Option Explicit On

Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempStorageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShockData4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ShockData4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShockData4' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ShockData4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SizeShock0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.SizeShock0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SizeShock0' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.SizeShock0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SizeShock1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.SizeShock1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SizeShock1' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.SizeShock1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SizeShock2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.SizeShock2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SizeShock2' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.SizeShock2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SizeShock3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.SizeShock3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SizeShock3' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.SizeShock3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SizeShock4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.SizeShock4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SizeShock4' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.SizeShock4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SizeShock5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.SizeShock5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SizeShock5' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.SizeShock5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShockMount() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ShockMountColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShockMount' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ShockMountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNuts() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.TNutsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNuts' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.TNutsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadFactor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.LoadFactorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadFactor' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.LoadFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.KEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KE' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.KEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Decel() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.DecelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Decel' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.DecelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShockSelected() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ShockSelectedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShockSelected' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ShockSelectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShockMountError() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.ShockMountErrorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShockMountError' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.ShockMountErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CushionMountError() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.CushionMountErrorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CushionMountError' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.CushionMountErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadFactorMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempStorage.LoadFactorMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadFactorMessage' in table 'TempStorage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempStorage.LoadFactorMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSweepVolumeNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.SweepVolumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSweepVolumeNull()
            Me(Me.tableTempStorage.SweepVolumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddedStrokeNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AddedStrokeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddedStrokeNull()
            Me(Me.tableTempStorage.AddedStrokeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalWeightNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.TotalWeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalWeightNull()
            Me(Me.tableTempStorage.TotalWeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceAvailable0Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.ForceAvailable0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceAvailable0Null()
            Me(Me.tableTempStorage.ForceAvailable0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceAvailable1Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.ForceAvailable1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceAvailable1Null()
            Me(Me.tableTempStorage.ForceAvailable1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndividualPriceNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.IndividualPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndividualPriceNull()
            Me(Me.tableTempStorage.IndividualPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfigStringNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.ConfigStringColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfigStringNull()
            Me(Me.tableTempStorage.ConfigStringColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActuatorNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.ActuatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActuatorNull()
            Me(Me.tableTempStorage.ActuatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCarrierNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.CarrierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCarrierNull()
            Me(Me.tableTempStorage.CarrierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuxPistonNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AuxPistonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuxPistonNull()
            Me(Me.tableTempStorage.AuxPistonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPassedNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.PassedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPassedNull()
            Me(Me.tableTempStorage.PassedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrokeLengthNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.StrokeLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrokeLengthNull()
            Me(Me.tableTempStorage.StrokeLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressureNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.PressureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressureNull()
            Me(Me.tableTempStorage.PressureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForce0Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.Force0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForce0Null()
            Me(Me.tableTempStorage.Force0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForce1Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.Force1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForce1Null()
            Me(Me.tableTempStorage.Force1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForce2Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.Force2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForce2Null()
            Me(Me.tableTempStorage.Force2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuxCarrierErrorNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AuxCarrierErrorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuxCarrierErrorNull()
            Me(Me.tableTempStorage.AuxCarrierErrorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuxCarrierDefaultDistNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AuxCarrierDefaultDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuxCarrierDefaultDistNull()
            Me(Me.tableTempStorage.AuxCarrierDefaultDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCushionValueNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.CushionValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCushionValueNull()
            Me(Me.tableTempStorage.CushionValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoreNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.BoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoreNull()
            Me(Me.tableTempStorage.BoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxLoadNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.MaxLoadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxLoadNull()
            Me(Me.tableTempStorage.MaxLoadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowTNutsNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AllowTNutsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowTNutsNull()
            Me(Me.tableTempStorage.AllowTNutsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowFloatNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AllowFloatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowFloatNull()
            Me(Me.tableTempStorage.AllowFloatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowMountNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AllowMountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowMountNull()
            Me(Me.tableTempStorage.AllowMountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowSingleEndNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AllowSingleEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowSingleEndNull()
            Me(Me.tableTempStorage.AllowSingleEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowDualMagnetsNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AllowDualMagnetsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowDualMagnetsNull()
            Me(Me.tableTempStorage.AllowDualMagnetsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowParallelNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AllowParallelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowParallelNull()
            Me(Me.tableTempStorage.AllowParallelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllow4PortNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.Allow4PortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllow4PortNull()
            Me(Me.tableTempStorage.Allow4PortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowHallNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AllowHallColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowHallNull()
            Me(Me.tableTempStorage.AllowHallColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowTSNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.AllowTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowTSNull()
            Me(Me.tableTempStorage.AllowTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProximityNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.ProximityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProximityNull()
            Me(Me.tableTempStorage.ProximityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCushionLengthNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.CushionLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCushionLengthNull()
            Me(Me.tableTempStorage.CushionLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNeedShockKitNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.NeedShockKitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNeedShockKitNull()
            Me(Me.tableTempStorage.NeedShockKitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCallOutMagnetNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.CallOutMagnetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCallOutMagnetNull()
            Me(Me.tableTempStorage.CallOutMagnetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFootMountNull() As Boolean
            Return Me.IsNull(Me.tableTempStorage.FootMountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFootMountNull()
            Me(Me.tableTempStorage.FootMountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoment0Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.Moment0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoment0Null()
            Me(Me.tableTempStorage.Moment0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoment1Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.Moment1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoment1Null()
            Me(Me.tableTempStorage.Moment1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoment2Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.Moment2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoment2Null()
            Me(Me.tableTempStorage.Moment2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMomentValues0Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.MomentValues0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMomentValues0Null()
            Me(Me.tableTempStorage.MomentValues0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMomentValues1Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.MomentValues1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMomentValues1Null()
            Me(Me.tableTempStorage.MomentValues1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMomentValues2Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.MomentValues2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMomentValues2Null()
            Me(Me.tableTempStorage.MomentValues2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceValues0Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.ForceValues0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceValues0Null()
            Me(Me.tableTempStorage.ForceValues0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceValues1Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.ForceValues1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceValues1Null()
            Me(Me.tableTempStorage.ForceValues1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActuatorValues0Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.ActuatorValues0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActuatorValues0Null()
            Me(Me.tableTempStorage.ActuatorValues0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActuatorValues1Null() As Boolean
            Return Me.IsNull(Me.tableTempStorage.ActuatorValues1Column)
        End Function
        
    End Class
    
End Class
