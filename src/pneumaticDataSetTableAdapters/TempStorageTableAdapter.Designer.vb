Namespace pneumaticDataSetTableAdapters
    
    Partial Public Class TempStorageTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.pneumaticConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT SizedNumber, SweepVolume, AddedStroke, TotalWeight, ForceAvailable0, ForceA"& _ 
                "vailable1, IndividualPrice, ConfigString, Actuator, Carrier, AuxPiston, Passed, "& _ 
                "StrokeLength, Pressure, Force0, Force1, Force2, AuxCarrierError, AuxCarrierDefau"& _ 
                "ltDist, CushionValue, Bore, MaxLoad, AllowTNuts, AllowFloat, AllowMount, AllowSi"& _ 
                "ngleEnd, AllowDualMagnets, AllowParallel, Allow4Port, AllowHall, AllowTS, Proxim"& _ 
                "ity, CushionLength, NeedShockKit, CallOutMagnet, FootMount, Moment0, Moment1, Mo"& _ 
                "ment2, MomentValues0, MomentValues1, MomentValues2, ForceValues0, ForceValues1, "& _ 
                "ActuatorValues0, ActuatorValues1, ActuatorValues2, ActuatorValues3, Supports, Sh"& _ 
                "ockData0, ShockData1, ShockData2, ShockData3, ShockData4, SizeShock0, SizeShock1"& _ 
                ", SizeShock2, SizeShock3, SizeShock4, SizeShock5, ShockMount, TNuts, LoadFactor,"& _ 
                " KE, Decel, ShockSelected, ShockMountError, CushionMountError, LoadFactorMessage"& _ 
                " FROM TempStorage"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As pneumaticDataSet.TempStorageDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetData() As pneumaticDataSet.TempStorageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As pneumaticDataSet.TempStorageDataTable = New pneumaticDataSet.TempStorageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As pneumaticDataSet.TempStorageDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As pneumaticDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TempStorage")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
