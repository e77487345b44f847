Option Strict Off
Option Explicit On

Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempStorageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As pneumaticDataSet = New pneumaticDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TempStorageDataTable"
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
    Partial Public Class GetPasswordDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetPasswordData"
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetPasswordDataRow
            Get
                Return CType(Me.Rows(index),GetPasswordDataRow)
            End Get
        End Property
        
        Public Event GetPasswordDataRowChanging As GetPasswordDataRowChangeEventHandler
        
        Public Event GetPasswordDataRowChanged As GetPasswordDataRowChangeEventHandler
        
        Public Event GetPasswordDataRowDeleting As GetPasswordDataRowChangeEventHandler
        
        Public Event GetPasswordDataRowDeleted As GetPasswordDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetPasswordDataRow(ByVal row As GetPasswordDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetPasswordDataRow(ByVal Description As String) As GetPasswordDataRow
            Dim rowGetPasswordDataRow As GetPasswordDataRow = CType(Me.NewRow,GetPasswordDataRow)
            Dim columnValuesArray() As Object = New Object() {Description}
            rowGetPasswordDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetPasswordDataRow)
            Return rowGetPasswordDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetPasswordDataDataTable = CType(MyBase.Clone,GetPasswordDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetPasswordDataDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDescription.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetPasswordDataRow() As GetPasswordDataRow
            Return CType(Me.NewRow,GetPasswordDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetPasswordDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetPasswordDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetPasswordDataRowChangedEvent) Is Nothing) Then
                RaiseEvent GetPasswordDataRowChanged(Me, New GetPasswordDataRowChangeEvent(CType(e.Row,GetPasswordDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetPasswordDataRowChangingEvent) Is Nothing) Then
                RaiseEvent GetPasswordDataRowChanging(Me, New GetPasswordDataRowChangeEvent(CType(e.Row,GetPasswordDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetPasswordDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetPasswordDataRowDeleted(Me, New GetPasswordDataRowChangeEvent(CType(e.Row,GetPasswordDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetPasswordDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetPasswordDataRowDeleting(Me, New GetPasswordDataRowChangeEvent(CType(e.Row,GetPasswordDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetPasswordDataRow(ByVal row As GetPasswordDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As pneumaticDataSet = New pneumaticDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetPasswordDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PnActDatRow
        Inherits Global.System.Data.DataRow
        
        Private tablePnActDat As PnActDatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePnActDat = CType(Me.Table,PnActDatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actuator() As String
            Get
                Return CType(Me(Me.tablePnActDat.ActuatorColumn),String)
            End Get
            Set
                Me(Me.tablePnActDat.ActuatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Family() As String
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.FamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Family' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.FamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bore_Size() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Bore_SizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bore Size' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Bore_SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allow_External_Shock() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Allow_External_ShockColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allow External Shock' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Allow_External_ShockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allow_Adj_Shock() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Allow_Adj_ShockColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allow Adj Shock' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Allow_Adj_ShockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caliper_Disk_Brake() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Caliper_Disk_BrakeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caliper Disk Brake' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Caliper_Disk_BrakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Foot_Mounts() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Foot_MountsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Foot Mounts' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Foot_MountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tube_Supports() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Tube_SupportsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tube Supports' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Tube_SupportsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Float_Mounts() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Float_MountsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Float Mounts' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Float_MountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mounting_Plates() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Mounting_PlatesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mounting Plates' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Mounting_PlatesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Auxiliary_Carrier_w_piston() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat._Auxiliary_Carrier_w_pistonColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Auxiliary Carrier w/piston' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat._Auxiliary_Carrier_w_pistonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Auxiliary_Carrier_wo_piston() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat._Auxiliary_Carrier_wo_pistonColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Auxiliary Carrier wo/piston' in table 'PnActDat' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat._Auxiliary_Carrier_wo_pistonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dual_180() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Dual_180Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dual 180' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Dual_180Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proximiity_Sensors() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Proximiity_SensorsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proximiity Sensors' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Proximiity_SensorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Long_Carrier() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Long_CarrierColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Long Carrier' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Long_CarrierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _4_port() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat._4_portColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '4 port' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat._4_portColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Single_End_Port() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Single_End_PortColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Single End Port' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Single_End_PortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dcReeds() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.dcReedsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dcReeds' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.dcReedsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acTriac() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.acTriacColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acTriac' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.acTriacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dcHall() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.dcHallColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dcHall' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.dcHallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kinetic_Energy() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Kinetic_EnergyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kinetic Energy' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Kinetic_EnergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Load_Factor() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePnActDat.Load_FactorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Load Factor' in table 'PnActDat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePnActDat.Load_FactorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
