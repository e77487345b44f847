' Defines a typed DataSet whose nested table, PnActDatDataTable, holds one row of pneumatic
' actuator data per Actuator key, with 64 values per row. InitVars binds each column field to a
' column of the underlying DataTable by its display name, which may contain spaces or slashes, and
' each typed column property returns one of those fields. AddPnActDatRow fills a new row by
' position, in the same column order InitVars uses. FindByActuator looks rows up by the primary
' key. Clone and CreateInstance keep copies typed, and Clone calls InitVars again so the copy's
' properties point at the copy's own columns.
Option Strict Off
Option Explicit On

Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PnActDatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns the field that InitVars sets from the "BreakAway Pressure Single" column, so the
        ''' result is only meaningful after InitVars has run on a table that has that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BreakAway_Pressure_SingleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreakAway_Pressure_Single
            End Get
        End Property
        
        ''' <summary>
        ''' The leading underscore comes from the slash in the source column name "BreakAway
        ''' Pressure Aux w/piston", which InitVars looks up verbatim.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BreakAway_Pressure_Aux_w_pistonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBreakAway_Pressure_Aux_w_piston
            End Get
        End Property
        
        ''' <summary>
        ''' This is the wo/piston counterpart of the property above, bound by InitVars to "BreakAway
        ''' Pressure Aux wo/piston".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BreakAway_Pressure_Aux_wo_pistonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBreakAway_Pressure_Aux_wo_piston
            End Get
        End Property
        
        ''' <summary>
        ''' Bound by InitVars to "BreakAway Pressure Two Dual", the 48th value in the AddPnActDatRow
        ''' ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BreakAway_Pressure_Two_DualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreakAway_Pressure_Two_Dual
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to "Maximum Stroke", which AddPnActDatRow fills from a Single argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Maximum_StrokeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximum_Stroke
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike most neighbouring columns, AddPnActDatRow fills Shock from a String argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShock
            End Get
        End Property
        
        ''' <summary>
        ''' Allow_TNuts is filled from a Short argument, like the other Allow columns except the
        ''' Boolean ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Allow_TNutsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllow_TNuts
            End Get
        End Property
        
        ''' <summary>
        ''' This property and Long_Carrier_MzColumn below map to the "Long Carrier My" and "Long
        ''' Carrier Mz" columns, which are separate from the Short "Long Carrier" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Long_Carrier_MyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLong_Carrier_My
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Long_Carrier_MzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLong_Carrier_Mz
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to "Auxiliary Carrier Multiplier", which AddPnActDatRow fills from a Single.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Auxiliary_Carrier_MultiplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuxiliary_Carrier_Multiplier
            End Get
        End Property
        
        ''' <summary>
        ''' This column and the next three are the only ones AddPnActDatRow fills from Boolean
        ''' arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dual_Magnets_AllowedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDual_Magnets_Allowed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Call_Out_MagnetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCall_Out_Magnet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Parallel_Porting_AllowedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParallel_Porting_Allowed
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to "Need Shock Kit", the last of the four Boolean-filled columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Need_Shock_KitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeed_Shock_Kit
            End Get
        End Property
        
        ''' <summary>
        ''' The field name matches the column name "DeadLength" with no space, unlike "Cushion
        ''' Length" below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeadLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeadLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cushion_LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCushion_Length
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to "Weight Carrier", which differs from the "Base Weight" and "Weight per Inch"
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Weight_CarrierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight_Carrier
            End Get
        End Property
        
        ''' <summary>
        ''' Extra2 and Extra3 are filled from String arguments in AddPnActDatRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra3
            End Get
        End Property
        
        ''' <summary>
        ''' Allow_APF is the last column InitVars binds and the last value in the ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Allow_APFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllow_APF
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, so it includes rows marked Deleted until AcceptChanges
        ''' removes them; Browsable(false) hides the property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts, so an index out of range throws, and a row that is
        ''' not a PnActDatRow would make CType throw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PnActDatRow
            Get
                Return CType(Me.Rows(index),PnActDatRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from this table's NewRow; DataRowCollection.Add throws if the row
        ''' already belongs to a table or breaks a constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPnActDatRow(ByVal row As PnActDatRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parameters must stay in the same order as the table's columns, because they are
        ''' copied into ItemArray by position rather than by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPnActDatRow( _
                    ByVal Actuator As String,  _
                    ByVal Family As String,  _
                    ByVal Bore_Size As Single,  _
                    ByVal Allow_External_Shock As Short,  _
                    ByVal Allow_Adj_Shock As Short,  _
                    ByVal Caliper_Disk_Brake As Short,  _
                    ByVal Foot_Mounts As Short,  _
                    ByVal Tube_Supports As Short,  _
                    ByVal Float_Mounts As Short,  _
                    ByVal Mounting_Plates As Integer,  _
                    ByVal _Auxiliary_Carrier_w_piston As Short,  _
                    ByVal _Auxiliary_Carrier_wo_piston As Short,  _
                    ByVal Dual_180 As Short,  _
                    ByVal Proximiity_Sensors As Short,  _
                    ByVal Long_Carrier As Short,  _
                    ByVal _4_port As Short,  _
                    ByVal Single_End_Port As Short,  _
                    ByVal dcReeds As Short,  _
                    ByVal acTriac As Short,  _
                    ByVal dcHall As Short,  _
                    ByVal Kinetic_Energy As Single,  _
                    ByVal Load_Factor As Single,  _
                    ByVal BendingX As Single,  _
                    ByVal BendingY As Single,  _
                    ByVal BendingZ As Single,  _
                    ByVal Max_Load_Fz As Single,  _
                    ByVal Max_Load_Fy As Single,  _
                    ByVal Length_of_Carrier As Single,  _
                    ByVal Dual_Carrier_Bending_X As Single,  _
                    ByVal Dual_Carrier_Bending_Y As Single,  _
                    ByVal Dual_Carrier_Bending_Z As Single,  _
                    ByVal Dual_Carrier_Max_Load_Fz As Single,  _
                    ByVal Dual_Carrier_Max_Load_Fy As Single,  _
                    ByVal Weight_per_Inch As Single,  _
                    ByVal Base_Weight As Single,  _
                    ByVal Weight_per_inch_Dual_180 As Single,  _
                    ByVal Base_Weight_Dual_180 As Single,  _
                    ByVal Ix As Double,  _
                    ByVal Iy As Double,  _
                    ByVal J As Double,  _
                    ByVal CrossArea As Single,  _
                    ByVal _Aux_Carrier_Distance_w_piston As Single,  _
                    ByVal _Aux_Carrier_Distance_wo_piston As Single,  _
                    ByVal Length_of_Ends As Single,  _
                    ByVal BreakAway_Pressure_Single As Single,  _
                    ByVal _BreakAway_Pressure_Aux_w_piston As Single,  _
                    ByVal _BreakAway_Pressure_Aux_wo_piston As Single,  _
                    ByVal BreakAway_Pressure_Two_Dual As Single,  _
                    ByVal Maximum_Stroke As Single,  _
                    ByVal Shock As String,  _
                    ByVal Allow_TNuts As Short,  _
                    ByVal Long_Carrier_My As Single,  _
                    ByVal Long_Carrier_Mz As Single,  _
                    ByVal Auxiliary_Carrier_Multiplier As Single,  _
                    ByVal Dual_Magnets_Allowed As Boolean,  _
                    ByVal Call_Out_Magnet As Boolean,  _
                    ByVal Parallel_Porting_Allowed As Boolean,  _
                    ByVal Need_Shock_Kit As Boolean,  _
                    ByVal DeadLength As Single,  _
                    ByVal Cushion_Length As Single,  _
                    ByVal Weight_Carrier As Single,  _
                    ByVal Extra2 As String,  _
                    ByVal Extra3 As String,  _
                    ByVal Allow_APF As Short) As PnActDatRow
            ' NewRow gives a detached row with this table's schema and default values, which the
            ' ItemArray assignment then overwrites.
            Dim rowPnActDatRow As PnActDatRow = CType(Me.NewRow,PnActDatRow)
            With rowPnActDatRow
                ' ItemArray assigns element i to column i: Actuator goes to column 0, Family to 1,
                ' Bore_Size to 2, and so on through Allow_APF at index 63, for 64 values. If two
                ' same-typed arguments are swapped, the values land silently in the wrong columns.
                ' A value that cannot convert to its column type, or an array longer than the
                ' column count, throws ArgumentException.
                .ItemArray = New Object() {Actuator, Family, Bore_Size, Allow_External_Shock, Allow_Adj_Shock, Caliper_Disk_Brake, Foot_Mounts, Tube_Supports, Float_Mounts, Mounting_Plates, _Auxiliary_Carrier_w_piston, _Auxiliary_Carrier_wo_piston, Dual_180, Proximiity_Sensors, Long_Carrier, _4_port, Single_End_Port, dcReeds, acTriac, dcHall, Kinetic_Energy, Load_Factor, BendingX, BendingY, BendingZ, Max_Load_Fz, Max_Load_Fy, Length_of_Carrier, Dual_Carrier_Bending_X, Dual_Carrier_Bending_Y, Dual_Carrier_Bending_Z, Dual_Carrier_Max_Load_Fz, Dual_Carrier_Max_Load_Fy, Weight_per_Inch, Base_Weight, Weight_per_inch_Dual_180, Base_Weight_Dual_180, Ix, Iy, J, CrossArea, _Aux_Carrier_Distance_w_piston, _Aux_Carrier_Distance_wo_piston, Length_of_Ends, BreakAway_Pressure_Single, _BreakAway_Pressure_Aux_w_piston, _BreakAway_Pressure_Aux_wo_piston, BreakAway_Pressure_Two_Dual, Maximum_Stroke, Shock, Allow_TNuts, Long_Carrier_My, Long_Carrier_Mz, Auxiliary_Carrier_Multiplier, Dual_Magnets_Allowed, Call_Out_Magnet, Parallel_Porting_Allowed, Need_Shock_Kit, DeadLength, Cushion_Length, Weight_Carrier, Extra2, Extra3, Allow_APF}
                ' Adding checks constraints. FindByActuator needs a primary key, and if Actuator
                ' is that key, a second row with the same Actuator throws ConstraintException here
                ' and the row is not added.
                Me.Rows.Add(rowPnActDatRow)
                ' Returns the row now attached to the table, so the caller can read or edit it
                ' further.
                Return rowPnActDatRow
            End With
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByActuator(ByVal Actuator As String) As PnActDatRow
            ' Rows.Find takes the key values as an array, here with one element. It returns
            ' Nothing when no row matches, and CType(Nothing) stays Nothing, so callers must check
            ' for Nothing. It throws MissingPrimaryKeyException if the table has no primary key.
            ' String matching follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {Actuator}),PnActDatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as Object, so a For Each loop over the table gets DataRow instances
            ' that need a cast to reach typed members.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' DataTable.Clone copies the schema but not the rows, and builds the new table through
            ' CreateInstance, which is why this cast to PnActDatDataTable succeeds.
            Dim cln As PnActDatDataTable = CType(MyBase.Clone,PnActDatDataTable)
            ' Rebinds the column fields to the copy's own DataColumn objects, so typed properties
            ' on the copy do not refer to columns of another table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Makes Clone and Copy in the base DataTable create this typed subclass instead of a
            ' plain DataTable.
            Return New PnActDatDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each lookup uses the exact column name, including spaces and slashes.
            ' DataColumnCollection returns Nothing for a name it cannot find, so renaming a column
            ' in the schema leaves its field Nothing without an error here. This must run after
            ' the columns exist, and again on every clone.
            Me.columnActuator = MyBase.Columns("Actuator")
            Me.columnFamily = MyBase.Columns("Family")
            Me.columnBore_Size = MyBase.Columns("Bore Size")
            Me.columnAllow_External_Shock = MyBase.Columns("Allow External Shock")
            Me.columnAllow_Adj_Shock = MyBase.Columns("Allow Adj Shock")
            Me.columnCaliper_Disk_Brake = MyBase.Columns("Caliper Disk Brake")
            Me.columnFoot_Mounts = MyBase.Columns("Foot Mounts")
            Me.columnTube_Supports = MyBase.Columns("Tube Supports")
            Me.columnFloat_Mounts = MyBase.Columns("Float Mounts")
            Me.columnMounting_Plates = MyBase.Columns("Mounting Plates")
            ' The slash in "w/piston" is part of the column name, which is why these fields start
            ' with an underscore.
            Me._columnAuxiliary_Carrier_w_piston = MyBase.Columns("Auxiliary Carrier w/piston")
            Me._columnAuxiliary_Carrier_wo_piston = MyBase.Columns("Auxiliary Carrier wo/piston")
            Me.columnDual_180 = MyBase.Columns("Dual 180")
            ' "Proximiity" is spelled the same here, in the field name and in the AddPnActDatRow
            ' parameter; changing the spelling in only one place would break the lookup.
            Me.columnProximiity_Sensors = MyBase.Columns("Proximiity Sensors")
            Me.columnLong_Carrier = MyBase.Columns("Long Carrier")
            ' The column name starts with a digit, so the field is column4_port and the matching
            ' parameter is _4_port.
            Me.column4_port = MyBase.Columns("4 port")
            Me.columnSingle_End_Port = MyBase.Columns("Single End Port")
            Me.columndcReeds = MyBase.Columns("dcReeds")
            Me.columnacTriac = MyBase.Columns("acTriac")
            Me.columndcHall = MyBase.Columns("dcHall")
            Me.columnKinetic_Energy = MyBase.Columns("Kinetic Energy")
            Me.columnLoad_Factor = MyBase.Columns("Load Factor")
            Me.columnBendingX = MyBase.Columns("BendingX")
            Me.columnBendingY = MyBase.Columns("BendingY")
            Me.columnBendingZ = MyBase.Columns("BendingZ")
            Me.columnMax_Load_Fz = MyBase.Columns("Max Load Fz")
            Me.columnMax_Load_Fy = MyBase.Columns("Max Load Fy")
            Me.columnLength_of_Carrier = MyBase.Columns("Length of Carrier")
            Me.columnDual_Carrier_Bending_X = MyBase.Columns("Dual Carrier Bending X")
            Me.columnDual_Carrier_Bending_Y = MyBase.Columns("Dual Carrier Bending Y")
            Me.columnDual_Carrier_Bending_Z = MyBase.Columns("Dual Carrier Bending Z")
            Me.columnDual_Carrier_Max_Load_Fz = MyBase.Columns("Dual Carrier Max Load Fz")
            Me.columnDual_Carrier_Max_Load_Fy = MyBase.Columns("Dual Carrier Max Load Fy")
            Me.columnWeight_per_Inch = MyBase.Columns("Weight per Inch")
            Me.columnBase_Weight = MyBase.Columns("Base Weight")
            ' "Weight per inch Dual 180" uses a lower-case "inch", unlike "Weight per Inch" above.
            ' The lookup tolerates case differences only when no other column matches exactly.
            Me.columnWeight_per_inch_Dual_180 = MyBase.Columns("Weight per inch Dual 180")
            Me.columnBase_Weight_Dual_180 = MyBase.Columns("Base Weight Dual 180")
            Me.columnIx = MyBase.Columns("Ix")
            Me.columnIy = MyBase.Columns("Iy")
            Me.columnJ = MyBase.Columns("J")
            Me.columnCrossArea = MyBase.Columns("CrossArea")
            ' This and the next line bind the two "Aux Carrier Distance" columns, whose slash
            ' names match the underscore fields.
            Me._columnAux_Carrier_Distance_w_piston = MyBase.Columns("Aux Carrier Distance w/piston")
            Me._columnAux_Carrier_Distance_wo_piston = MyBase.Columns("Aux Carrier Distance wo/piston")
            Me.columnLength_of_Ends = MyBase.Columns("Length of Ends")
            Me.columnBreakAway_Pressure_Single = MyBase.Columns("BreakAway Pressure Single")
            Me._columnBreakAway_Pressure_Aux_w_piston = MyBase.Columns("BreakAway Pressure Aux w/piston")
            Me._columnBreakAway_Pressure_Aux_wo_piston = MyBase.Columns("BreakAway Pressure Aux wo/piston")
            Me.columnBreakAway_Pressure_Two_Dual = MyBase.Columns("BreakAway Pressure Two Dual")
            Me.columnMaximum_Stroke = MyBase.Columns("Maximum Stroke")
            ' "Shock" is a separate column from "Allow External Shock", "Allow Adj Shock" and
            ' "Need Shock Kit".
            Me.columnShock = MyBase.Columns("Shock")
            Me.columnAllow_TNuts = MyBase.Columns("Allow TNuts")
            Me.columnLong_Carrier_My = MyBase.Columns("Long Carrier My")
            Me.columnLong_Carrier_Mz = MyBase.Columns("Long Carrier Mz")
            Me.columnAuxiliary_Carrier_Multiplier = MyBase.Columns("Auxiliary Carrier Multiplier")
            Me.columnDual_Magnets_Allowed = MyBase.Columns("Dual Magnets Allowed")
            Me.columnCall_Out_Magnet = MyBase.Columns("Call Out Magnet")
            Me.columnParallel_Porting_Allowed = MyBase.Columns("Parallel Porting Allowed")
            Me.columnNeed_Shock_Kit = MyBase.Columns("Need Shock Kit")
            Me.columnDeadLength = MyBase.Columns("DeadLength")
            Me.columnCushion_Length = MyBase.Columns("Cushion Length")
            Me.columnWeight_Carrier = MyBase.Columns("Weight Carrier")
            Me.columnExtra2 = MyBase.Columns("Extra2")
            Me.columnExtra3 = MyBase.Columns("Extra3")
            ' This is the last of the 64 bindings, matching the last element of the AddPnActDatRow
            ' ItemArray; a new column needs a line here, a property and a matching ItemArray
            ' position.
            Me.columnAllow_APF = MyBase.Columns("Allow APF")
        End Sub
        
    End Class
    
End Class
