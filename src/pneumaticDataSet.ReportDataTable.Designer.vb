Option Strict Off
Option Explicit On

Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddReportRow(ByVal Reference As String, ByVal Engineer As String, ByVal DateCreated As Date, ByVal Customer As String, ByVal Distributor As String, ByVal Application As String, ByVal Stroke As Single, ByVal Orienation As String, ByVal Load As Single, ByVal Mx As Single, ByVal My As Single, ByVal Mz As Single, ByVal Fx As Single, ByVal Fy As Single, ByVal Fz As Single, ByVal Velocity As Single, ByVal Pressure As Single, ByVal Cycles As Single, ByVal Force As Single, ByVal Price As Decimal, ByVal Configurator As String, ByVal Comments As String, ByVal LengthUnit As String, ByVal LoadUnit As String, ByVal MomentUnit As String, ByVal ForceUnit As String, ByVal VelocityUnit As String, ByVal PressureUnit As String, ByVal BreakdownOption As String, ByVal BreakdownPrice As String, ByVal BreakdownDescription As String) As ReportRow
            Dim rowReportRow As ReportRow = CType(Me.NewRow,ReportRow)
            Dim columnValuesArray() As Object = New Object() {Reference, Engineer, DateCreated, Customer, Distributor, Application, Stroke, Orienation, Load, Mx, My, Mz, Fx, Fy, Fz, Velocity, Pressure, Cycles, Force, Price, Configurator, Comments, LengthUnit, LoadUnit, MomentUnit, ForceUnit, VelocityUnit, PressureUnit, BreakdownOption, BreakdownPrice, BreakdownDescription}
            rowReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportRow)
            Return rowReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportDataTable = CType(MyBase.Clone,ReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnEngineer = MyBase.Columns("Engineer")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCustomer = MyBase.Columns("Customer")
            Me.columnDistributor = MyBase.Columns("Distributor")
            Me.columnApplication = MyBase.Columns("Application")
            Me.columnStroke = MyBase.Columns("Stroke")
            Me.columnOrienation = MyBase.Columns("Orienation")
            Me.columnLoad = MyBase.Columns("Load")
            Me.columnMx = MyBase.Columns("Mx")
            Me.columnMy = MyBase.Columns("My")
            Me.columnMz = MyBase.Columns("Mz")
            Me.columnFx = MyBase.Columns("Fx")
            Me.columnFy = MyBase.Columns("Fy")
            Me.columnFz = MyBase.Columns("Fz")
            Me.columnVelocity = MyBase.Columns("Velocity")
            Me.columnPressure = MyBase.Columns("Pressure")
            Me.columnCycles = MyBase.Columns("Cycles")
            Me.columnForce = MyBase.Columns("Force")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnConfigurator = MyBase.Columns("Configurator")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnLengthUnit = MyBase.Columns("LengthUnit")
            Me.columnLoadUnit = MyBase.Columns("LoadUnit")
            Me.columnMomentUnit = MyBase.Columns("MomentUnit")
            Me.columnForceUnit = MyBase.Columns("ForceUnit")
            Me.columnVelocityUnit = MyBase.Columns("VelocityUnit")
            Me.columnPressureUnit = MyBase.Columns("PressureUnit")
            Me.columnBreakdownOption = MyBase.Columns("BreakdownOption")
            Me.columnBreakdownPrice = MyBase.Columns("BreakdownPrice")
            Me.columnBreakdownDescription = MyBase.Columns("BreakdownDescription")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnEngineer = New Global.System.Data.DataColumn("Engineer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngineer)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnCustomer = New Global.System.Data.DataColumn("Customer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomer)
            Me.columnDistributor = New Global.System.Data.DataColumn("Distributor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributor)
            Me.columnApplication = New Global.System.Data.DataColumn("Application", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplication)
            Me.columnStroke = New Global.System.Data.DataColumn("Stroke", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStroke)
            Me.columnOrienation = New Global.System.Data.DataColumn("Orienation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrienation)
            Me.columnLoad = New Global.System.Data.DataColumn("Load", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad)
            Me.columnMx = New Global.System.Data.DataColumn("Mx", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMx)
            Me.columnMy = New Global.System.Data.DataColumn("My", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMy)
            Me.columnMz = New Global.System.Data.DataColumn("Mz", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMz)
            Me.columnFx = New Global.System.Data.DataColumn("Fx", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFx)
            Me.columnFy = New Global.System.Data.DataColumn("Fy", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFy)
            Me.columnFz = New Global.System.Data.DataColumn("Fz", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFz)
            Me.columnVelocity = New Global.System.Data.DataColumn("Velocity", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVelocity)
            Me.columnPressure = New Global.System.Data.DataColumn("Pressure", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPressure)
            Me.columnCycles = New Global.System.Data.DataColumn("Cycles", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycles)
            Me.columnForce = New Global.System.Data.DataColumn("Force", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForce)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnConfigurator = New Global.System.Data.DataColumn("Configurator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigurator)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnLengthUnit = New Global.System.Data.DataColumn("LengthUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLengthUnit)
            Me.columnLoadUnit = New Global.System.Data.DataColumn("LoadUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadUnit)
            Me.columnMomentUnit = New Global.System.Data.DataColumn("MomentUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomentUnit)
            Me.columnForceUnit = New Global.System.Data.DataColumn("ForceUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForceUnit)
            Me.columnVelocityUnit = New Global.System.Data.DataColumn("VelocityUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVelocityUnit)
            Me.columnPressureUnit = New Global.System.Data.DataColumn("PressureUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPressureUnit)
            Me.columnBreakdownOption = New Global.System.Data.DataColumn("BreakdownOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakdownOption)
            Me.columnBreakdownPrice = New Global.System.Data.DataColumn("BreakdownPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakdownPrice)
            Me.columnBreakdownDescription = New Global.System.Data.DataColumn("BreakdownDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakdownDescription)
            Me.columnReference.MaxLength = 50
            Me.columnEngineer.MaxLength = 50
            Me.columnCustomer.MaxLength = 50
            Me.columnDistributor.MaxLength = 50
            Me.columnApplication.MaxLength = 50
            Me.columnOrienation.MaxLength = 50
            Me.columnConfigurator.MaxLength = 50
            Me.columnComments.MaxLength = 255
            Me.columnLengthUnit.MaxLength = 50
            Me.columnLoadUnit.MaxLength = 50
            Me.columnMomentUnit.MaxLength = 50
            Me.columnForceUnit.MaxLength = 50
            Me.columnVelocityUnit.MaxLength = 50
            Me.columnPressureUnit.MaxLength = 50
            Me.columnBreakdownOption.MaxLength = 200
            Me.columnBreakdownPrice.MaxLength = 200
            Me.columnBreakdownDescription.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewReportRow() As ReportRow
            Return CType(Me.NewRow,ReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ReportRowChangedEvent) Is Nothing) Then
                RaiseEvent ReportRowChanged(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReportRowChangingEvent) Is Nothing) Then
                RaiseEvent ReportRowChanging(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReportRowDeleted(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReportRowDeleting(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveReportRow(ByVal row As ReportRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "ReportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class ShocksDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnShock_Name As Global.System.Data.DataColumn
        
        Private columnDamping_Constant As Global.System.Data.DataColumn
        
        Private columnBore As Global.System.Data.DataColumn
        
        Private columnStroke As Global.System.Data.DataColumn
        
        Private columnEnergy_Cycle_Max As Global.System.Data.DataColumn
        
        Private columnEnergy_Cycle_Min As Global.System.Data.DataColumn
        
        Private columnEnergy_Hour_Limit As Global.System.Data.DataColumn
        
        Private columnDrive_Force_Limit As Global.System.Data.DataColumn
        
        Private columnEffective_Weight_Max As Global.System.Data.DataColumn
        
        Private columnEffective_Weight_Min As Global.System.Data.DataColumn
        
        Private columnVelocity_Max As Global.System.Data.DataColumn
        
        Private columnVelocity_Min As Global.System.Data.DataColumn
        
        Private columnEffeciency As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "Shocks"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Shock_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShock_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Damping_ConstantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDamping_Constant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StrokeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStroke
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Energy_Cycle_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnergy_Cycle_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Energy_Cycle_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnergy_Cycle_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Energy_Hour_LimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnergy_Hour_Limit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Drive_Force_LimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrive_Force_Limit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Effective_Weight_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffective_Weight_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Effective_Weight_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffective_Weight_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Velocity_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVelocity_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Velocity_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVelocity_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EffeciencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffeciency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShocksRow
            Get
                Return CType(Me.Rows(index),ShocksRow)
            End Get
        End Property
        
        Public Event ShocksRowChanging As ShocksRowChangeEventHandler
        
        Public Event ShocksRowChanged As ShocksRowChangeEventHandler
        
        Public Event ShocksRowDeleting As ShocksRowChangeEventHandler
        
        Public Event ShocksRowDeleted As ShocksRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddShocksRow(ByVal row As ShocksRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddShocksRow(ByVal Shock_Name As String, ByVal Damping_Constant As Short, ByVal Bore As Single, ByVal Stroke As Single, ByVal Energy_Cycle_Max As Single, ByVal Energy_Cycle_Min As Single, ByVal Energy_Hour_Limit As Single, ByVal Drive_Force_Limit As Integer, ByVal Effective_Weight_Max As Single, ByVal Effective_Weight_Min As Single, ByVal Velocity_Max As Integer, ByVal Velocity_Min As Single, ByVal Effeciency As Single) As ShocksRow
            Dim rowShocksRow As ShocksRow = CType(Me.NewRow,ShocksRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Shock_Name, Damping_Constant, Bore, Stroke, Energy_Cycle_Max, Energy_Cycle_Min, Energy_Hour_Limit, Drive_Force_Limit, Effective_Weight_Max, Effective_Weight_Min, Velocity_Max, Velocity_Min, Effeciency}
            rowShocksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShocksRow)
            Return rowShocksRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As Integer) As ShocksRow
            Return CType(Me.Rows.Find(New Object() {ID}),ShocksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShocksDataTable = CType(MyBase.Clone,ShocksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShocksDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnShock_Name = MyBase.Columns("Shock Name")
            Me.columnDamping_Constant = MyBase.Columns("Damping Constant")
            Me.columnBore = MyBase.Columns("Bore")
            Me.columnStroke = MyBase.Columns("Stroke")
            Me.columnEnergy_Cycle_Max = MyBase.Columns("Energy Cycle Max")
            Me.columnEnergy_Cycle_Min = MyBase.Columns("Energy Cycle Min")
            Me.columnEnergy_Hour_Limit = MyBase.Columns("Energy Hour Limit")
            Me.columnDrive_Force_Limit = MyBase.Columns("Drive Force Limit")
            Me.columnEffective_Weight_Max = MyBase.Columns("Effective Weight Max")
            Me.columnEffective_Weight_Min = MyBase.Columns("Effective Weight Min")
            Me.columnVelocity_Max = MyBase.Columns("Velocity Max")
            Me.columnVelocity_Min = MyBase.Columns("Velocity Min")
            Me.columnEffeciency = MyBase.Columns("Effeciency")
        End Sub
        
    End Class
    
End Class
