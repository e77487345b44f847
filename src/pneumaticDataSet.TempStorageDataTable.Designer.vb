Partial Public Class pneumaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempStorageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizeShock2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSizeShock2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizeShock3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSizeShock3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizeShock4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSizeShock4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizeShock5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSizeShock5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShockMountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShockMount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNutsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNuts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShockSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShockSelected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShockMountErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShockMountError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CushionMountErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCushionMountError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadFactorMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadFactorMessage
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TempStorageRow
            Get
                Return CType(Me.Rows(index),TempStorageRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTempStorageRow(ByVal row As TempStorageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTempStorageRow( _
                    ByVal SizedNumber As Integer,  _
                    ByVal SweepVolume As Single,  _
                    ByVal AddedStroke As Single,  _
                    ByVal TotalWeight As Single,  _
                    ByVal ForceAvailable0 As Single,  _
                    ByVal ForceAvailable1 As Single,  _
                    ByVal IndividualPrice As Single,  _
                    ByVal ConfigString As String,  _
                    ByVal Actuator As String,  _
                    ByVal Carrier As Short,  _
                    ByVal AuxPiston As Short,  _
                    ByVal Passed As Short,  _
                    ByVal StrokeLength As String,  _
                    ByVal Pressure As String,  _
                    ByVal Force0 As String,  _
                    ByVal Force1 As String,  _
                    ByVal Force2 As String,  _
                    ByVal AuxCarrierError As String,  _
                    ByVal AuxCarrierDefaultDist As String,  _
                    ByVal CushionValue As Single,  _
                    ByVal Bore As Single,  _
                    ByVal MaxLoad As Single,  _
                    ByVal AllowTNuts As Short,  _
                    ByVal AllowFloat As Short,  _
                    ByVal AllowMount As Short,  _
                    ByVal AllowSingleEnd As Short,  _
                    ByVal AllowDualMagnets As Short,  _
                    ByVal AllowParallel As Short,  _
                    ByVal Allow4Port As Short,  _
                    ByVal AllowHall As Short,  _
                    ByVal AllowTS As Short,  _
                    ByVal Proximity As Short,  _
                    ByVal CushionLength As Single,  _
                    ByVal NeedShockKit As Short,  _
                    ByVal CallOutMagnet As Short,  _
                    ByVal FootMount As Short,  _
                    ByVal Moment0 As String,  _
                    ByVal Moment1 As String,  _
                    ByVal Moment2 As String,  _
                    ByVal MomentValues0 As Single,  _
                    ByVal MomentValues1 As Single,  _
                    ByVal MomentValues2 As Single,  _
                    ByVal ForceValues0 As Single,  _
                    ByVal ForceValues1 As Single,  _
                    ByVal ActuatorValues0 As Single,  _
                    ByVal ActuatorValues1 As Single,  _
                    ByVal ActuatorValues2 As Single,  _
                    ByVal ActuatorValues3 As Single,  _
                    ByVal Supports As Short,  _
                    ByVal ShockData0 As Single,  _
                    ByVal ShockData1 As Single,  _
                    ByVal ShockData2 As Single,  _
                    ByVal ShockData3 As Single,  _
                    ByVal ShockData4 As Single,  _
                    ByVal SizeShock0 As Single,  _
                    ByVal SizeShock1 As Single,  _
                    ByVal SizeShock2 As Single,  _
                    ByVal SizeShock3 As Single,  _
                    ByVal SizeShock4 As Single,  _
                    ByVal SizeShock5 As Single,  _
                    ByVal ShockMount As Short,  _
                    ByVal TNuts As Short,  _
                    ByVal LoadFactor As Single,  _
                    ByVal KE As Single,  _
                    ByVal Decel As Single,  _
                    ByVal ShockSelected As String,  _
                    ByVal ShockMountError As String,  _
                    ByVal CushionMountError As String,  _
                    ByVal LoadFactorMessage As String) As TempStorageRow
            Dim rowTempStorageRow As TempStorageRow = CType(Me.NewRow,TempStorageRow)
            Dim columnValuesArray() As Object = New Object() {SizedNumber, SweepVolume, AddedStroke, TotalWeight, ForceAvailable0, ForceAvailable1, IndividualPrice, ConfigString, Actuator, Carrier, AuxPiston, Passed, StrokeLength, Pressure, Force0, Force1, Force2, AuxCarrierError, AuxCarrierDefaultDist, CushionValue, Bore, MaxLoad, AllowTNuts, AllowFloat, AllowMount, AllowSingleEnd, AllowDualMagnets, AllowParallel, Allow4Port, AllowHall, AllowTS, Proximity, CushionLength, NeedShockKit, CallOutMagnet, FootMount, Moment0, Moment1, Moment2, MomentValues0, MomentValues1, MomentValues2, ForceValues0, ForceValues1, ActuatorValues0, ActuatorValues1, ActuatorValues2, ActuatorValues3, Supports, ShockData0, ShockData1, ShockData2, ShockData3, ShockData4, SizeShock0, SizeShock1, SizeShock2, SizeShock3, SizeShock4, SizeShock5, ShockMount, TNuts, LoadFactor, KE, Decel, ShockSelected, ShockMountError, CushionMountError, LoadFactorMessage}
            rowTempStorageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTempStorageRow)
            Return rowTempStorageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySizedNumber(ByVal SizedNumber As Integer) As TempStorageRow
            Return CType(Me.Rows.Find(New Object() {SizedNumber}),TempStorageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempStorageDataTable = CType(MyBase.Clone,TempStorageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TempStorageDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSizedNumber = MyBase.Columns("SizedNumber")
            Me.columnSweepVolume = MyBase.Columns("SweepVolume")
            Me.columnAddedStroke = MyBase.Columns("AddedStroke")
            Me.columnTotalWeight = MyBase.Columns("TotalWeight")
            Me.columnForceAvailable0 = MyBase.Columns("ForceAvailable0")
            Me.columnForceAvailable1 = MyBase.Columns("ForceAvailable1")
            Me.columnIndividualPrice = MyBase.Columns("IndividualPrice")
            Me.columnConfigString = MyBase.Columns("ConfigString")
            Me.columnActuator = MyBase.Columns("Actuator")
            Me.columnCarrier = MyBase.Columns("Carrier")
            Me.columnAuxPiston = MyBase.Columns("AuxPiston")
            Me.columnPassed = MyBase.Columns("Passed")
            Me.columnStrokeLength = MyBase.Columns("StrokeLength")
            Me.columnPressure = MyBase.Columns("Pressure")
            Me.columnForce0 = MyBase.Columns("Force0")
            Me.columnForce1 = MyBase.Columns("Force1")
            Me.columnForce2 = MyBase.Columns("Force2")
            Me.columnAuxCarrierError = MyBase.Columns("AuxCarrierError")
            Me.columnAuxCarrierDefaultDist = MyBase.Columns("AuxCarrierDefaultDist")
            Me.columnCushionValue = MyBase.Columns("CushionValue")
            Me.columnBore = MyBase.Columns("Bore")
            Me.columnMaxLoad = MyBase.Columns("MaxLoad")
            Me.columnAllowTNuts = MyBase.Columns("AllowTNuts")
            Me.columnAllowFloat = MyBase.Columns("AllowFloat")
            Me.columnAllowMount = MyBase.Columns("AllowMount")
            Me.columnAllowSingleEnd = MyBase.Columns("AllowSingleEnd")
            Me.columnAllowDualMagnets = MyBase.Columns("AllowDualMagnets")
            Me.columnAllowParallel = MyBase.Columns("AllowParallel")
            Me.columnAllow4Port = MyBase.Columns("Allow4Port")
            Me.columnAllowHall = MyBase.Columns("AllowHall")
            Me.columnAllowTS = MyBase.Columns("AllowTS")
            Me.columnProximity = MyBase.Columns("Proximity")
            Me.columnCushionLength = MyBase.Columns("CushionLength")
            Me.columnNeedShockKit = MyBase.Columns("NeedShockKit")
            Me.columnCallOutMagnet = MyBase.Columns("CallOutMagnet")
            Me.columnFootMount = MyBase.Columns("FootMount")
            Me.columnMoment0 = MyBase.Columns("Moment0")
            Me.columnMoment1 = MyBase.Columns("Moment1")
            Me.columnMoment2 = MyBase.Columns("Moment2")
            Me.columnMomentValues0 = MyBase.Columns("MomentValues0")
            Me.columnMomentValues1 = MyBase.Columns("MomentValues1")
            Me.columnMomentValues2 = MyBase.Columns("MomentValues2")
            Me.columnForceValues0 = MyBase.Columns("ForceValues0")
            Me.columnForceValues1 = MyBase.Columns("ForceValues1")
            Me.columnActuatorValues0 = MyBase.Columns("ActuatorValues0")
            Me.columnActuatorValues1 = MyBase.Columns("ActuatorValues1")
            Me.columnActuatorValues2 = MyBase.Columns("ActuatorValues2")
            Me.columnActuatorValues3 = MyBase.Columns("ActuatorValues3")
            Me.columnSupports = MyBase.Columns("Supports")
            Me.columnShockData0 = MyBase.Columns("ShockData0")
            Me.columnShockData1 = MyBase.Columns("ShockData1")
            Me.columnShockData2 = MyBase.Columns("ShockData2")
            Me.columnShockData3 = MyBase.Columns("ShockData3")
            Me.columnShockData4 = MyBase.Columns("ShockData4")
            Me.columnSizeShock0 = MyBase.Columns("SizeShock0")
            Me.columnSizeShock1 = MyBase.Columns("SizeShock1")
            Me.columnSizeShock2 = MyBase.Columns("SizeShock2")
            Me.columnSizeShock3 = MyBase.Columns("SizeShock3")
            Me.columnSizeShock4 = MyBase.Columns("SizeShock4")
            Me.columnSizeShock5 = MyBase.Columns("SizeShock5")
            Me.columnShockMount = MyBase.Columns("ShockMount")
            Me.columnTNuts = MyBase.Columns("TNuts")
            Me.columnLoadFactor = MyBase.Columns("LoadFactor")
            Me.columnKE = MyBase.Columns("KE")
            Me.columnDecel = MyBase.Columns("Decel")
            Me.columnShockSelected = MyBase.Columns("ShockSelected")
            Me.columnShockMountError = MyBase.Columns("ShockMountError")
            Me.columnCushionMountError = MyBase.Columns("CushionMountError")
            Me.columnLoadFactorMessage = MyBase.Columns("LoadFactorMessage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSizedNumber = New Global.System.Data.DataColumn("SizedNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizedNumber)
            Me.columnSweepVolume = New Global.System.Data.DataColumn("SweepVolume", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSweepVolume)
            Me.columnAddedStroke = New Global.System.Data.DataColumn("AddedStroke", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddedStroke)
            Me.columnTotalWeight = New Global.System.Data.DataColumn("TotalWeight", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalWeight)
            Me.columnForceAvailable0 = New Global.System.Data.DataColumn("ForceAvailable0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForceAvailable0)
            Me.columnForceAvailable1 = New Global.System.Data.DataColumn("ForceAvailable1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForceAvailable1)
            Me.columnIndividualPrice = New Global.System.Data.DataColumn("IndividualPrice", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndividualPrice)
            Me.columnConfigString = New Global.System.Data.DataColumn("ConfigString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigString)
            Me.columnActuator = New Global.System.Data.DataColumn("Actuator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActuator)
            Me.columnCarrier = New Global.System.Data.DataColumn("Carrier", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrier)
            Me.columnAuxPiston = New Global.System.Data.DataColumn("AuxPiston", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxPiston)
            Me.columnPassed = New Global.System.Data.DataColumn("Passed", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassed)
            Me.columnStrokeLength = New Global.System.Data.DataColumn("StrokeLength", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrokeLength)
            Me.columnPressure = New Global.System.Data.DataColumn("Pressure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPressure)
            Me.columnForce0 = New Global.System.Data.DataColumn("Force0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForce0)
            Me.columnForce1 = New Global.System.Data.DataColumn("Force1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForce1)
            Me.columnForce2 = New Global.System.Data.DataColumn("Force2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForce2)
            Me.columnAuxCarrierError = New Global.System.Data.DataColumn("AuxCarrierError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxCarrierError)
            Me.columnAuxCarrierDefaultDist = New Global.System.Data.DataColumn("AuxCarrierDefaultDist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxCarrierDefaultDist)
            Me.columnCushionValue = New Global.System.Data.DataColumn("CushionValue", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCushionValue)
            Me.columnBore = New Global.System.Data.DataColumn("Bore", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBore)
            Me.columnMaxLoad = New Global.System.Data.DataColumn("MaxLoad", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxLoad)
            Me.columnAllowTNuts = New Global.System.Data.DataColumn("AllowTNuts", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowTNuts)
            Me.columnAllowFloat = New Global.System.Data.DataColumn("AllowFloat", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowFloat)
            Me.columnAllowMount = New Global.System.Data.DataColumn("AllowMount", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowMount)
            Me.columnAllowSingleEnd = New Global.System.Data.DataColumn("AllowSingleEnd", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowSingleEnd)
            Me.columnAllowDualMagnets = New Global.System.Data.DataColumn("AllowDualMagnets", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowDualMagnets)
            Me.columnAllowParallel = New Global.System.Data.DataColumn("AllowParallel", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowParallel)
            Me.columnAllow4Port = New Global.System.Data.DataColumn("Allow4Port", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllow4Port)
            Me.columnAllowHall = New Global.System.Data.DataColumn("AllowHall", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowHall)
            Me.columnAllowTS = New Global.System.Data.DataColumn("AllowTS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowTS)
            Me.columnProximity = New Global.System.Data.DataColumn("Proximity", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProximity)
            Me.columnCushionLength = New Global.System.Data.DataColumn("CushionLength", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCushionLength)
            Me.columnNeedShockKit = New Global.System.Data.DataColumn("NeedShockKit", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeedShockKit)
            Me.columnCallOutMagnet = New Global.System.Data.DataColumn("CallOutMagnet", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallOutMagnet)
            Me.columnFootMount = New Global.System.Data.DataColumn("FootMount", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFootMount)
            Me.columnMoment0 = New Global.System.Data.DataColumn("Moment0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoment0)
            Me.columnMoment1 = New Global.System.Data.DataColumn("Moment1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoment1)
            Me.columnMoment2 = New Global.System.Data.DataColumn("Moment2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoment2)
            Me.columnMomentValues0 = New Global.System.Data.DataColumn("MomentValues0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomentValues0)
            Me.columnMomentValues1 = New Global.System.Data.DataColumn("MomentValues1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomentValues1)
            Me.columnMomentValues2 = New Global.System.Data.DataColumn("MomentValues2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMomentValues2)
            Me.columnForceValues0 = New Global.System.Data.DataColumn("ForceValues0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForceValues0)
            Me.columnForceValues1 = New Global.System.Data.DataColumn("ForceValues1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForceValues1)
            Me.columnActuatorValues0 = New Global.System.Data.DataColumn("ActuatorValues0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActuatorValues0)
            Me.columnActuatorValues1 = New Global.System.Data.DataColumn("ActuatorValues1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActuatorValues1)
            Me.columnActuatorValues2 = New Global.System.Data.DataColumn("ActuatorValues2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActuatorValues2)
            Me.columnActuatorValues3 = New Global.System.Data.DataColumn("ActuatorValues3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActuatorValues3)
            Me.columnSupports = New Global.System.Data.DataColumn("Supports", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupports)
            Me.columnShockData0 = New Global.System.Data.DataColumn("ShockData0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShockData0)
            Me.columnShockData1 = New Global.System.Data.DataColumn("ShockData1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShockData1)
            Me.columnShockData2 = New Global.System.Data.DataColumn("ShockData2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShockData2)
            Me.columnShockData3 = New Global.System.Data.DataColumn("ShockData3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShockData3)
            Me.columnShockData4 = New Global.System.Data.DataColumn("ShockData4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShockData4)
            Me.columnSizeShock0 = New Global.System.Data.DataColumn("SizeShock0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizeShock0)
            Me.columnSizeShock1 = New Global.System.Data.DataColumn("SizeShock1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizeShock1)
            Me.columnSizeShock2 = New Global.System.Data.DataColumn("SizeShock2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizeShock2)
            Me.columnSizeShock3 = New Global.System.Data.DataColumn("SizeShock3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizeShock3)
            Me.columnSizeShock4 = New Global.System.Data.DataColumn("SizeShock4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizeShock4)
            Me.columnSizeShock5 = New Global.System.Data.DataColumn("SizeShock5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizeShock5)
            Me.columnShockMount = New Global.System.Data.DataColumn("ShockMount", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShockMount)
            Me.columnTNuts = New Global.System.Data.DataColumn("TNuts", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNuts)
            Me.columnLoadFactor = New Global.System.Data.DataColumn("LoadFactor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadFactor)
            Me.columnKE = New Global.System.Data.DataColumn("KE", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKE)
            Me.columnDecel = New Global.System.Data.DataColumn("Decel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecel)
            Me.columnShockSelected = New Global.System.Data.DataColumn("ShockSelected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShockSelected)
            Me.columnShockMountError = New Global.System.Data.DataColumn("ShockMountError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShockMountError)
            Me.columnCushionMountError = New Global.System.Data.DataColumn("CushionMountError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCushionMountError)
            Me.columnLoadFactorMessage = New Global.System.Data.DataColumn("LoadFactorMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadFactorMessage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSizedNumber}, true))
            Me.columnSizedNumber.AllowDBNull = false
            Me.columnSizedNumber.Unique = true
            Me.columnConfigString.MaxLength = 50
            Me.columnActuator.MaxLength = 50
            Me.columnStrokeLength.MaxLength = 50
            Me.columnPressure.MaxLength = 50
            Me.columnForce0.MaxLength = 50
            Me.columnForce1.MaxLength = 50
            Me.columnForce2.MaxLength = 50
            Me.columnAuxCarrierError.MaxLength = 50
            Me.columnAuxCarrierDefaultDist.MaxLength = 50
            Me.columnMoment0.MaxLength = 50
            Me.columnMoment1.MaxLength = 50
            Me.columnMoment2.MaxLength = 50
            Me.columnShockSelected.MaxLength = 50
            Me.columnShockMountError.MaxLength = 50
            Me.columnCushionMountError.MaxLength = 50
            Me.columnLoadFactorMessage.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTempStorageRow() As TempStorageRow
            Return CType(Me.NewRow,TempStorageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TempStorageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TempStorageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TempStorageRowChangedEvent) Is Nothing) Then
                RaiseEvent TempStorageRowChanged(Me, New TempStorageRowChangeEvent(CType(e.Row,TempStorageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TempStorageRowChangingEvent) Is Nothing) Then
                RaiseEvent TempStorageRowChanging(Me, New TempStorageRowChangeEvent(CType(e.Row,TempStorageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TempStorageRowDeletedEvent) Is Nothing) Then
                RaiseEvent TempStorageRowDeleted(Me, New TempStorageRowChangeEvent(CType(e.Row,TempStorageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TempStorageRowDeletingEvent) Is Nothing) Then
                RaiseEvent TempStorageRowDeleting(Me, New TempStorageRowChangeEvent(CType(e.Row,TempStorageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTempStorageRow(ByVal row As TempStorageRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
