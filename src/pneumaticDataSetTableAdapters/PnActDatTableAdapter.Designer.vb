Option Strict Off
Option Explicit On

Namespace pneumaticDataSetTableAdapters
    
    Partial Public Class PnActDatTableAdapter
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
            Me._commandCollection(0).CommandText = "SELECT Actuator, Family, [Bore Size], [Allow External Shock], [Allow Adj Shock], " & _
                "[Caliper Disk Brake], [Foot Mounts], [Tube Supports], [Float Mounts], [Mounting " & _
                "Plates], [Auxiliary Carrier w/piston], [Auxiliary Carrier wo/piston], [Dual 180]" & _
                ", [Proximiity Sensors], [Long Carrier], [4 port], [Single End Port], dcReeds, ac" & _
                "Triac, dcHall, [Kinetic Energy], [Load Factor], BendingX, BendingY, BendingZ, [M" & _
                "ax Load Fz], [Max Load Fy], [Length of Carrier], [Dual Carrier Bending X], [Dual" & _
                " Carrier Bending Y], [Dual Carrier Bending Z], [Dual Carrier Max Load Fz], [Dual" & _
                " Carrier Max Load Fy], [Weight per Inch], [Base Weight], [Weight per inch Dual 1" & _
                "80], [Base Weight Dual 180], Ix, Iy, J, CrossArea, [Aux Carrier Distance w/piston" & _
                "], [Aux Carrier Distance wo/piston], [Length of Ends], [BreakAway Pressure Singl" & _
                "e], [BreakAway Pressure Aux w/piston], [BreakAway Pressure Aux wo/piston], [Break" & _
                "Away Pressure Two Dual], [Maximum Stroke], Shock, [Allow TNuts], [Long Carrier M" & _
                "y], [Long Carrier Mz], [Auxiliary Carrier Multiplier], [Dual Magnets Allowed], [C" & _
                "all Out Magnet], [Parallel Porting Allowed], [Need Shock Kit], DeadLength, [Cushi" & _
                "on Length], [Weight Carrier], Extra2, Extra3, [Allow APF] FROM PnActDat"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As pneumaticDataSet.PnActDatDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As pneumaticDataSet.PnActDatDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As pneumaticDataSet.PnActDatDataTable = New pneumaticDataSet.PnActDatDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As pneumaticDataSet.PnActDatDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As pneumaticDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "PnActDat")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
