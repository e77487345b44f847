Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("pneumaticDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablePnActDat As PnActDatDataTable
    
    Private tablePnPrices As PnPricesDataTable
    
    Private tableReport As ReportDataTable
    
    Private tableShocks As ShocksDataTable
    
    Private tableTempStorage As TempStorageDataTable
    
    Private tableGetPasswordData As GetPasswordDataDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PnActDat")) Is Nothing) Then
                MyBase.Tables.Add(New PnActDatDataTable(ds.Tables("PnActDat")))
            End If
            If (Not (ds.Tables("PnPrices")) Is Nothing) Then
                MyBase.Tables.Add(New PnPricesDataTable(ds.Tables("PnPrices")))
            End If
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("Shocks")) Is Nothing) Then
                MyBase.Tables.Add(New ShocksDataTable(ds.Tables("Shocks")))
            End If
            If (Not (ds.Tables("TempStorage")) Is Nothing) Then
                MyBase.Tables.Add(New TempStorageDataTable(ds.Tables("TempStorage")))
            End If
            If (Not (ds.Tables("GetPasswordData")) Is Nothing) Then
                MyBase.Tables.Add(New GetPasswordDataDataTable(ds.Tables("GetPasswordData")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property PnActDat() As PnActDatDataTable
        Get
            Return Me.tablePnActDat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property PnPrices() As PnPricesDataTable
        Get
            Return Me.tablePnPrices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Report() As ReportDataTable
        Get
            Return Me.tableReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Shocks() As ShocksDataTable
        Get
            Return Me.tableShocks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TempStorage() As TempStorageDataTable
        Get
            Return Me.tableTempStorage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property GetPasswordData() As GetPasswordDataDataTable
        Get
            Return Me.tableGetPasswordData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As pneumaticDataSet = CType(MyBase.Clone,pneumaticDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("PnActDat")) Is Nothing) Then
                MyBase.Tables.Add(New PnActDatDataTable(ds.Tables("PnActDat")))
            End If
            If (Not (ds.Tables("PnPrices")) Is Nothing) Then
                MyBase.Tables.Add(New PnPricesDataTable(ds.Tables("PnPrices")))
            End If
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("Shocks")) Is Nothing) Then
                MyBase.Tables.Add(New ShocksDataTable(ds.Tables("Shocks")))
            End If
            If (Not (ds.Tables("TempStorage")) Is Nothing) Then
                MyBase.Tables.Add(New TempStorageDataTable(ds.Tables("TempStorage")))
            End If
            If (Not (ds.Tables("GetPasswordData")) Is Nothing) Then
                MyBase.Tables.Add(New GetPasswordDataDataTable(ds.Tables("GetPasswordData")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePnActDat = CType(MyBase.Tables("PnActDat"),PnActDatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePnActDat) Is Nothing) Then
                Me.tablePnActDat.InitVars
            End If
        End If
        Me.tablePnPrices = CType(MyBase.Tables("PnPrices"),PnPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePnPrices) Is Nothing) Then
                Me.tablePnPrices.InitVars
            End If
        End If
        Me.tableReport = CType(MyBase.Tables("Report"),ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReport) Is Nothing) Then
                Me.tableReport.InitVars
            End If
        End If
        Me.tableShocks = CType(MyBase.Tables("Shocks"),ShocksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShocks) Is Nothing) Then
                Me.tableShocks.InitVars
            End If
        End If
        Me.tableTempStorage = CType(MyBase.Tables("TempStorage"),TempStorageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempStorage) Is Nothing) Then
                Me.tableTempStorage.InitVars
            End If
        End If
        Me.tableGetPasswordData = CType(MyBase.Tables("GetPasswordData"),GetPasswordDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetPasswordData) Is Nothing) Then
                Me.tableGetPasswordData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "pneumaticDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/pneumaticDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePnActDat = New PnActDatDataTable()
        MyBase.Tables.Add(Me.tablePnActDat)
        Me.tablePnPrices = New PnPricesDataTable()
        MyBase.Tables.Add(Me.tablePnPrices)
        Me.tableReport = New ReportDataTable()
        MyBase.Tables.Add(Me.tableReport)
        Me.tableShocks = New ShocksDataTable()
        MyBase.Tables.Add(Me.tableShocks)
        Me.tableTempStorage = New TempStorageDataTable()
        MyBase.Tables.Add(Me.tableTempStorage)
        Me.tableGetPasswordData = New GetPasswordDataDataTable()
        MyBase.Tables.Add(Me.tableGetPasswordData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePnActDat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePnPrices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShocks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTempStorage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetPasswordData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As pneumaticDataSet = New pneumaticDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PnActDatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnActuator As Global.System.Data.DataColumn
        
        Private columnFamily As Global.System.Data.DataColumn
        
        Private columnBore_Size As Global.System.Data.DataColumn
        
        Private columnAllow_External_Shock As Global.System.Data.DataColumn
        
        Private columnAllow_Adj_Shock As Global.System.Data.DataColumn
        
        Private columnCaliper_Disk_Brake As Global.System.Data.DataColumn
        
        Private columnFoot_Mounts As Global.System.Data.DataColumn
        
        Private columnTube_Supports As Global.System.Data.DataColumn
        
        Private columnFloat_Mounts As Global.System.Data.DataColumn
        
        Private columnMounting_Plates As Global.System.Data.DataColumn
        
        Private _columnAuxiliary_Carrier_w_piston As Global.System.Data.DataColumn
        
        Private _columnAuxiliary_Carrier_wo_piston As Global.System.Data.DataColumn
        
        Private columnDual_180 As Global.System.Data.DataColumn
        
        Private columnProximiity_Sensors As Global.System.Data.DataColumn
        
        Private columnLong_Carrier As Global.System.Data.DataColumn
        
        Private column4_port As Global.System.Data.DataColumn
        
        Private columnSingle_End_Port As Global.System.Data.DataColumn
        
        Private columndcReeds As Global.System.Data.DataColumn
        
        Private columnacTriac As Global.System.Data.DataColumn
        
        Private columndcHall As Global.System.Data.DataColumn
        
        Private columnKinetic_Energy As Global.System.Data.DataColumn
        
        Private columnLoad_Factor As Global.System.Data.DataColumn
        
        Private columnBendingX As Global.System.Data.DataColumn
        
        Private columnBendingY As Global.System.Data.DataColumn
        
        Private columnBendingZ As Global.System.Data.DataColumn
        
        Private columnMax_Load_Fz As Global.System.Data.DataColumn
        
        Private columnMax_Load_Fy As Global.System.Data.DataColumn
        
        Private columnLength_of_Carrier As Global.System.Data.DataColumn
        
        Private columnDual_Carrier_Bending_X As Global.System.Data.DataColumn
        
        Private columnDual_Carrier_Bending_Y As Global.System.Data.DataColumn
        
        Private columnDual_Carrier_Bending_Z As Global.System.Data.DataColumn
        
        Private columnDual_Carrier_Max_Load_Fz As Global.System.Data.DataColumn
        
        Private columnDual_Carrier_Max_Load_Fy As Global.System.Data.DataColumn
        
        Private columnWeight_per_Inch As Global.System.Data.DataColumn
        
        Private columnBase_Weight As Global.System.Data.DataColumn
        
        Private columnWeight_per_inch_Dual_180 As Global.System.Data.DataColumn
        
        Private columnBase_Weight_Dual_180 As Global.System.Data.DataColumn
        
        Private columnIx As Global.System.Data.DataColumn
        
        Private columnIy As Global.System.Data.DataColumn
        
        Private columnJ As Global.System.Data.DataColumn
        
        Private columnCrossArea As Global.System.Data.DataColumn
        
        Private _columnAux_Carrier_Distance_w_piston As Global.System.Data.DataColumn
        
        Private _columnAux_Carrier_Distance_wo_piston As Global.System.Data.DataColumn
        
        Private columnLength_of_Ends As Global.System.Data.DataColumn
        
        Private columnBreakAway_Pressure_Single As Global.System.Data.DataColumn
        
        Private _columnBreakAway_Pressure_Aux_w_piston As Global.System.Data.DataColumn
        
        Private _columnBreakAway_Pressure_Aux_wo_piston As Global.System.Data.DataColumn
        
        Private columnBreakAway_Pressure_Two_Dual As Global.System.Data.DataColumn
        
        Private columnMaximum_Stroke As Global.System.Data.DataColumn
        
        Private columnShock As Global.System.Data.DataColumn
        
        Private columnAllow_TNuts As Global.System.Data.DataColumn
        
        Private columnLong_Carrier_My As Global.System.Data.DataColumn
        
        Private columnLong_Carrier_Mz As Global.System.Data.DataColumn
        
        Private columnAuxiliary_Carrier_Multiplier As Global.System.Data.DataColumn
        
        Private columnDual_Magnets_Allowed As Global.System.Data.DataColumn
        
        Private columnCall_Out_Magnet As Global.System.Data.DataColumn
        
        Private columnParallel_Porting_Allowed As Global.System.Data.DataColumn
        
        Private columnNeed_Shock_Kit As Global.System.Data.DataColumn
        
        Private columnDeadLength As Global.System.Data.DataColumn
        
        Private columnCushion_Length As Global.System.Data.DataColumn
        
        Private columnWeight_Carrier As Global.System.Data.DataColumn
        
        Private columnExtra2 As Global.System.Data.DataColumn
        
        Private columnExtra3 As Global.System.Data.DataColumn
        
        Private columnAllow_APF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PnActDat"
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
        Public ReadOnly Property ActuatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActuator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamily
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bore_SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBore_Size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Allow_External_ShockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllow_External_Shock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Allow_Adj_ShockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllow_Adj_Shock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Caliper_Disk_BrakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaliper_Disk_Brake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Foot_MountsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoot_Mounts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tube_SupportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTube_Supports
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Float_MountsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloat_Mounts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mounting_PlatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMounting_Plates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Auxiliary_Carrier_w_pistonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAuxiliary_Carrier_w_piston
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Auxiliary_Carrier_wo_pistonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAuxiliary_Carrier_wo_piston
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dual_180Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDual_180
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Proximiity_SensorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProximiity_Sensors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Long_CarrierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLong_Carrier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _4_portColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column4_port
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Single_End_PortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSingle_End_Port
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dcReedsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndcReeds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acTriacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacTriac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dcHallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndcHall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kinetic_EnergyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinetic_Energy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Load_FactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad_Factor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BendingXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBendingX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BendingYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBendingY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BendingZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBendingZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Max_Load_FzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax_Load_Fz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Max_Load_FyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax_Load_Fy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Length_of_CarrierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLength_of_Carrier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dual_Carrier_Bending_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDual_Carrier_Bending_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dual_Carrier_Bending_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDual_Carrier_Bending_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dual_Carrier_Bending_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDual_Carrier_Bending_Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dual_Carrier_Max_Load_FzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDual_Carrier_Max_Load_Fz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dual_Carrier_Max_Load_FyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDual_Carrier_Max_Load_Fy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Weight_per_InchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight_per_Inch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Base_WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_Weight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Weight_per_inch_Dual_180Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight_per_inch_Dual_180
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Base_Weight_Dual_180Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_Weight_Dual_180
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CrossAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrossArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Aux_Carrier_Distance_w_pistonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAux_Carrier_Distance_w_piston
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Aux_Carrier_Distance_wo_pistonColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAux_Carrier_Distance_wo_piston
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Length_of_EndsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLength_of_Ends
            End Get
        End Property
        
        Public Event PnActDatRowChanging As PnActDatRowChangeEventHandler
        
        Public Event PnActDatRowChanged As PnActDatRowChangeEventHandler
        
        Public Event PnActDatRowDeleting As PnActDatRowChangeEventHandler
        
        Public Event PnActDatRowDeleted As PnActDatRowChangeEventHandler
        
    End Class
    
End Class
