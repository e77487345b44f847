Option Strict Off
Option Explicit On

Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShocksDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnShock_Name = New Global.System.Data.DataColumn("Shock Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnShock_Name.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Shock_Name")
            Me.columnShock_Name.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Shock_NameColumn")
            Me.columnShock_Name.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnShock_Name")
            Me.columnShock_Name.ExtendedProperties.Add("Generator_UserColumnName", "Shock Name")
            MyBase.Columns.Add(Me.columnShock_Name)
            Me.columnDamping_Constant = New Global.System.Data.DataColumn("Damping Constant", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDamping_Constant.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Damping_Constant")
            Me.columnDamping_Constant.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Damping_ConstantColumn")
            Me.columnDamping_Constant.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDamping_Constant")
            Me.columnDamping_Constant.ExtendedProperties.Add("Generator_UserColumnName", "Damping Constant")
            MyBase.Columns.Add(Me.columnDamping_Constant)
            Me.columnBore = New Global.System.Data.DataColumn("Bore", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBore)
            Me.columnStroke = New Global.System.Data.DataColumn("Stroke", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStroke)
            Me.columnEnergy_Cycle_Max = New Global.System.Data.DataColumn("Energy Cycle Max", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.columnEnergy_Cycle_Max.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Energy_Cycle_Max")
            Me.columnEnergy_Cycle_Max.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Energy_Cycle_MaxColumn")
            Me.columnEnergy_Cycle_Max.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnEnergy_Cycle_Max")
            Me.columnEnergy_Cycle_Max.ExtendedProperties.Add("Generator_UserColumnName", "Energy Cycle Max")
            MyBase.Columns.Add(Me.columnEnergy_Cycle_Max)
            Me.columnEnergy_Cycle_Min = New Global.System.Data.DataColumn("Energy Cycle Min", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.columnEnergy_Cycle_Min.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Energy_Cycle_Min")
            Me.columnEnergy_Cycle_Min.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Energy_Cycle_MinColumn")
            Me.columnEnergy_Cycle_Min.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnEnergy_Cycle_Min")
            Me.columnEnergy_Cycle_Min.ExtendedProperties.Add("Generator_UserColumnName", "Energy Cycle Min")
            MyBase.Columns.Add(Me.columnEnergy_Cycle_Min)
            Me.columnEnergy_Hour_Limit = New Global.System.Data.DataColumn("Energy Hour Limit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.columnEnergy_Hour_Limit.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Energy_Hour_Limit")
            Me.columnEnergy_Hour_Limit.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Energy_Hour_LimitColumn")
            Me.columnEnergy_Hour_Limit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnEnergy_Hour_Limit")
            Me.columnEnergy_Hour_Limit.ExtendedProperties.Add("Generator_UserColumnName", "Energy Hour Limit")
            MyBase.Columns.Add(Me.columnEnergy_Hour_Limit)
            Me.columnDrive_Force_Limit = New Global.System.Data.DataColumn("Drive Force Limit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDrive_Force_Limit.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Drive_Force_Limit")
            Me.columnDrive_Force_Limit.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Drive_Force_LimitColumn")
            Me.columnDrive_Force_Limit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDrive_Force_Limit")
            Me.columnDrive_Force_Limit.ExtendedProperties.Add("Generator_UserColumnName", "Drive Force Limit")
            MyBase.Columns.Add(Me.columnDrive_Force_Limit)
            Me.columnEffective_Weight_Max = New Global.System.Data.DataColumn("Effective Weight Max", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.columnEffective_Weight_Max.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Effective_Weight_Max")
            Me.columnEffective_Weight_Max.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Effective_Weight_MaxColumn")
            Me.columnEffective_Weight_Max.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnEffective_Weight_Max")
            Me.columnEffective_Weight_Max.ExtendedProperties.Add("Generator_UserColumnName", "Effective Weight Max")
            MyBase.Columns.Add(Me.columnEffective_Weight_Max)
            Me.columnEffective_Weight_Min = New Global.System.Data.DataColumn("Effective Weight Min", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.columnEffective_Weight_Min.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Effective_Weight_Min")
            Me.columnEffective_Weight_Min.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Effective_Weight_MinColumn")
            Me.columnEffective_Weight_Min.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnEffective_Weight_Min")
            Me.columnEffective_Weight_Min.ExtendedProperties.Add("Generator_UserColumnName", "Effective Weight Min")
            MyBase.Columns.Add(Me.columnEffective_Weight_Min)
            Me.columnVelocity_Max = New Global.System.Data.DataColumn("Velocity Max", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnVelocity_Max.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Velocity_Max")
            Me.columnVelocity_Max.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Velocity_MaxColumn")
            Me.columnVelocity_Max.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnVelocity_Max")
            Me.columnVelocity_Max.ExtendedProperties.Add("Generator_UserColumnName", "Velocity Max")
            MyBase.Columns.Add(Me.columnVelocity_Max)
            Me.columnVelocity_Min = New Global.System.Data.DataColumn("Velocity Min", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.columnVelocity_Min.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Velocity_Min")
            Me.columnVelocity_Min.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Velocity_MinColumn")
            Me.columnVelocity_Min.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnVelocity_Min")
            Me.columnVelocity_Min.ExtendedProperties.Add("Generator_UserColumnName", "Velocity Min")
            MyBase.Columns.Add(Me.columnVelocity_Min)
            Me.columnEffeciency = New Global.System.Data.DataColumn("Effeciency", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffeciency)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnShock_Name.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShocksRow() As ShocksRow
            Return CType(Me.NewRow,ShocksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShocksRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShocksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ShocksRowChangedEvent) Is Nothing) Then
                RaiseEvent ShocksRowChanged(Me, New ShocksRowChangeEvent(CType(e.Row,ShocksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ShocksRowChangingEvent) Is Nothing) Then
                RaiseEvent ShocksRowChanging(Me, New ShocksRowChangeEvent(CType(e.Row,ShocksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ShocksRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShocksRowDeleted(Me, New ShocksRowChangeEvent(CType(e.Row,ShocksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ShocksRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShocksRowDeleting(Me, New ShocksRowChangeEvent(CType(e.Row,ShocksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShocksRow(ByVal row As ShocksRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As pneumaticDataSet = New pneumaticDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ShocksDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TempStorageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSizedNumber As Global.System.Data.DataColumn
        
        Private columnSweepVolume As Global.System.Data.DataColumn
        
        Private columnAddedStroke As Global.System.Data.DataColumn
        
        Private columnTotalWeight As Global.System.Data.DataColumn
        
        Private columnForceAvailable0 As Global.System.Data.DataColumn
        
        Private columnForceAvailable1 As Global.System.Data.DataColumn
        
        Private columnIndividualPrice As Global.System.Data.DataColumn
        
        Private columnConfigString As Global.System.Data.DataColumn
        
        Private columnActuator As Global.System.Data.DataColumn
        
        Private columnCarrier As Global.System.Data.DataColumn
        
        Private columnAuxPiston As Global.System.Data.DataColumn
        
        Private columnPassed As Global.System.Data.DataColumn
        
        Private columnStrokeLength As Global.System.Data.DataColumn
        
        Private columnPressure As Global.System.Data.DataColumn
        
        Private columnForce0 As Global.System.Data.DataColumn
        
        Private columnForce1 As Global.System.Data.DataColumn
        
        Private columnForce2 As Global.System.Data.DataColumn
        
        Private columnAuxCarrierError As Global.System.Data.DataColumn
        
        Private columnAuxCarrierDefaultDist As Global.System.Data.DataColumn
        
        Private columnCushionValue As Global.System.Data.DataColumn
        
        Private columnBore As Global.System.Data.DataColumn
        
        Private columnMaxLoad As Global.System.Data.DataColumn
        
        Private columnAllowTNuts As Global.System.Data.DataColumn
        
        Private columnAllowFloat As Global.System.Data.DataColumn
        
        Private columnAllowMount As Global.System.Data.DataColumn
        
        Private columnAllowSingleEnd As Global.System.Data.DataColumn
        
        Private columnAllowDualMagnets As Global.System.Data.DataColumn
        
        Private columnAllowParallel As Global.System.Data.DataColumn
        
        Private columnAllow4Port As Global.System.Data.DataColumn
        
        Private columnAllowHall As Global.System.Data.DataColumn
        
        Private columnAllowTS As Global.System.Data.DataColumn
        
        Private columnProximity As Global.System.Data.DataColumn
        
        Private columnCushionLength As Global.System.Data.DataColumn
        
        Private columnNeedShockKit As Global.System.Data.DataColumn
        
        Private columnCallOutMagnet As Global.System.Data.DataColumn
        
        Private columnFootMount As Global.System.Data.DataColumn
        
        Private columnMoment0 As Global.System.Data.DataColumn
        
        Private columnMoment1 As Global.System.Data.DataColumn
        
        Private columnMoment2 As Global.System.Data.DataColumn
        
        Private columnMomentValues0 As Global.System.Data.DataColumn
        
        Private columnMomentValues1 As Global.System.Data.DataColumn
        
        Private columnMomentValues2 As Global.System.Data.DataColumn
        
        Private columnForceValues0 As Global.System.Data.DataColumn
        
        Private columnForceValues1 As Global.System.Data.DataColumn
        
        Private columnActuatorValues0 As Global.System.Data.DataColumn
        
        Private columnActuatorValues1 As Global.System.Data.DataColumn
        
        Private columnActuatorValues2 As Global.System.Data.DataColumn
        
        Private columnActuatorValues3 As Global.System.Data.DataColumn
        
        Private columnSupports As Global.System.Data.DataColumn
        
        Private columnShockData0 As Global.System.Data.DataColumn
        
        Private columnShockData1 As Global.System.Data.DataColumn
        
        Private columnShockData2 As Global.System.Data.DataColumn
        
        Private columnShockData3 As Global.System.Data.DataColumn
        
        Private columnShockData4 As Global.System.Data.DataColumn
        
        Private columnSizeShock0 As Global.System.Data.DataColumn
        
        Private columnSizeShock1 As Global.System.Data.DataColumn
        
        Private columnSizeShock2 As Global.System.Data.DataColumn
        
        Private columnSizeShock3 As Global.System.Data.DataColumn
        
        Private columnSizeShock4 As Global.System.Data.DataColumn
        
        Private columnSizeShock5 As Global.System.Data.DataColumn
        
        Private columnShockMount As Global.System.Data.DataColumn
        
        Private columnTNuts As Global.System.Data.DataColumn
        
        Private columnLoadFactor As Global.System.Data.DataColumn
        
        Private columnKE As Global.System.Data.DataColumn
        
        Private columnDecel As Global.System.Data.DataColumn
        
        Private columnShockSelected As Global.System.Data.DataColumn
        
        Private columnShockMountError As Global.System.Data.DataColumn
        
        Private columnCushionMountError As Global.System.Data.DataColumn
        
        Private columnLoadFactorMessage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TempStorage"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizedNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSizedNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SweepVolumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSweepVolume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddedStrokeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddedStroke
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForceAvailable0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForceAvailable0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForceAvailable1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForceAvailable1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndividualPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndividualPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConfigStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActuatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActuator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CarrierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarrier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuxPistonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuxPiston
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PassedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrokeLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrokeLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PressureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPressure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Force0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForce0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Force1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForce1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Force2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForce2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuxCarrierErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuxCarrierError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuxCarrierDefaultDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuxCarrierDefaultDist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CushionValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCushionValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxLoadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxLoad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowTNutsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowTNuts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowFloatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowFloat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowMountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowMount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowSingleEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowSingleEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowDualMagnetsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowDualMagnets
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowParallelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowParallel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Allow4PortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllow4Port
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowHallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowHall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProximityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProximity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CushionLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCushionLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NeedShockKitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeedShockKit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallOutMagnetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallOutMagnet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FootMountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFootMount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Moment0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoment0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Moment1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoment1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Moment2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoment2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MomentValues0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomentValues0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MomentValues1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomentValues1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MomentValues2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMomentValues2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForceValues0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForceValues0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForceValues1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForceValues1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActuatorValues0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActuatorValues0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActuatorValues1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActuatorValues1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActuatorValues2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActuatorValues2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActuatorValues3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActuatorValues3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SupportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupports
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShockData0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShockData0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShockData1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShockData1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShockData2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShockData2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShockData3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShockData3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShockData4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShockData4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizeShock0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSizeShock0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizeShock1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSizeShock1
            End Get
        End Property
        
        Public Event TempStorageRowChanging As TempStorageRowChangeEventHandler
        
        Public Event TempStorageRowChanged As TempStorageRowChangeEventHandler
        
        Public Event TempStorageRowDeleting As TempStorageRowChangeEventHandler
        
        Public Event TempStorageRowDeleted As TempStorageRowChangeEventHandler
        
    End Class
    
End Class
