' Holds the shared data for pneumatic actuator sizing: catalog rows for actuators, shocks and
' prices, result rows for each sized actuator, and the user's current record. The data sits in
' module-level arrays and records that any code can reach. Structures marked with VBFixedArray get
' no arrays until their Initialize runs, so Initialize must come before any indexed field is read
' or written. PneumaticRecord adds FillValues to zero the allocated arrays. It also adds Copy,
' which makes a saved state that does not share those arrays.
#Region " Imports "

Imports System.Math

#End Region

Module PneumStruct

#Region " Structures "

	''' <summary>
	''' Module members are visible program-wide without qualifying by PneumStruct, so any code can
	''' read or change these values between steps.
	''' </summary>
	Public PneumaticSizing As Boolean
	Public WhereAtInProgram As Integer
    Public ActinListLoad As Integer

	''' <summary>
	''' Holds no array fields, so assigning an AD element to a variable copies all of its values;
	''' its strings are immutable, so sharing them is harmless.
	''' </summary>
	Structure ActuatorData
		Dim Actuator As String
        Dim Family As String
        Dim BoreSize As Single
        Dim AllowExternalShock As Short
        Dim AllowAdjShock As Short
        Dim CaliperDiskBrake As Short
        Dim FootMounts As Short
        Dim TubeSupports As Short
        Dim FloatMounts As Short
        Dim MountPlates As Short
        Dim AuxiliaryCarrierwpiston As Short
        Dim AuxiliaryCarrierwopiston As Short
        Dim Dual180 As Short
        Dim ProximitySensors As Short
        Dim LongCarrier As Short
        Dim FourPort As Short
        Dim SingleEndPort As Short
        Dim dcReeds As Short
        Dim acTriac As Short
        Dim dcHall As Short
        Dim KineticEnergy As Single
        Dim LoadFactor As Single
        Dim Mx As Single
        ''' <summary>
        ''' A field named My would clash with the Visual Basic My keyword, so this moment sits
        ''' beside Mx and Mz under this name.
        ''' </summary>
        Dim My_Renamed As Single
        Dim Mz As Single
        Dim Fz As Single
        Dim Fy As Single
        Dim LengthofCarrier As Single
        Dim DualCarrierMx As Single
        Dim DualCarrierMy As Single
        Dim DualCarrierMz As Single
        Dim DualCarrierFz As Single
        Dim DualCarrierFy As Single
        Dim WeightperInch As Single
		Dim BaseWeight As Single
        Dim WeightperInchDual180 As Single
        Dim BaseWeightDual180 As Single
        Dim Ix As Double
        Dim Iy As Double
        Dim j As Double
        Dim CrossArea As Single
        Dim AuxCarrierDistancewpiston As Single
        Dim AuxCarrierDistancewopiston As Single
        Dim LengthofEnds As Single
		Dim BreakawaySingle As Single
		Dim BreakawayAuxwpiston As Single
		Dim BreakawayAuxwopiston As Single
        Dim BreakawayTwoDual180 As Single
        Dim MaximumStroke As Single
        Dim Shock As String
        Dim AllowTNuts As Short
        Dim LongCarrierMy As Single
        Dim LongCarrierMz As Single
        Dim AuxCarrierMultiplier As Single
        Dim DualMagnetsAllowed As Short
        Dim CallOutMagnet As Short
        Dim ParallelPortingAllowed As Short
        Dim NeedShockKit As Short
        Dim DeadLengthforShocks As Single
        Dim CushionLength As Single
        Dim WeightCarrier As Single
        Dim AllowAPF As Short
        Dim MXType As String
        Dim AuxCarrierFz As Single
        Dim AuxCarrierFy As Single
		Dim AuxCarrierFzYInt As Single
		Dim AuxCarrierFyYInt As Single
	End Structure

	Public AD() As ActuatorData
	''' <summary>
	''' A Short, so the count it holds cannot go past 32767.
	''' </summary>
	Public NoAD As Short

	''' <summary>
	''' VBFixedArray only records a bound for Visual Basic file I/O and Len; the arrays stay Nothing
	''' until Initialize allocates them.
	''' </summary>
	Structure SizedActuators
		Dim MaxVel As Single
		Dim TotalTime As Single
        Dim ProfileFailure As String
		Dim SweepVolume As Single
		Dim AddedStroke As Single
		Dim TotalWeight As Single
		''' <summary>
		''' The attribute's number is the upper bound, so (1) gives indices 0 and 1, and SizeShock's
		''' (5) gives six elements.
		''' </summary>
		<VBFixedArray(1)> Dim ForceAvailable() As Single
        Dim BetweenSafety As String
		Dim IndividualPrice As Decimal
		Dim ConfigString As String
		Dim Actuator As String
		Dim Carrier As Short
		Dim AuxPiston As Boolean
		Dim Passed As Boolean
        Dim StrokeLength As String
        Dim Pressure As String
        <VBFixedArray(2)> Dim Force() As String
        Dim AuxCarrierError As String
		Dim AuxCarrierDefaultDist As Single
        Dim CushionValue As Single
		Dim Bore As Single
		Dim MaxLoad As Single
        Dim AllowTNuts As Short
		Dim AllowFloat As Boolean
		Dim AllowMount As Boolean
        Dim AllowSingleEnd As Short
        Dim AllowDualMagnets As Boolean
		Dim AllowParallel As Boolean
		Dim Allow4Port As Boolean
        Dim AllowHall As Boolean
        Dim AllowTS As Boolean
		Dim Proximity As Short
		Dim CushionLength As Single
		Dim NeedShockKit As Boolean
		Dim CallOutMagnet As Boolean
        Dim FootMount As Short
        <VBFixedArray(2)> Dim Moment() As String
        <VBFixedArray(2)> Dim MomentValues() As Single
		<VBFixedArray(2)> Dim ForceValues() As Single
        <VBFixedArray(4)> Dim ActuatorValues() As Single
		Dim Supports As Short
		''' <summary>
		''' Inside this structure, the name ShockData means this Single array, not the module's
		''' ShockData structure.
		''' </summary>
		<VBFixedArray(4)> Dim ShockData() As Single
		<VBFixedArray(5)> Dim SizeShock() As Single
		Dim ShockMount As Boolean
        Dim TNuts As Short
		Dim LoadFactor As Single
		Dim KE As Single
		Dim Decel As Single
		Dim ShockSelected As String
		Dim ShockMountError As String
		Dim CushionMountError As String
		Dim LoadFactorMessage As String
        Dim ActinList As Short
        Dim BriefConfig As String
		''' <summary>
		''' Each ReDim runs without Preserve, so calling Initialize again replaces the arrays and
		''' drops their values. Numeric elements start at 0, and the elements of the String arrays
		''' Force and Moment start as Nothing.
		''' </summary>
		Sub Initialize()
			Try
                ReDim ForceAvailable(1)
                ReDim Force(2)
                ReDim Moment(2)
                ReDim MomentValues(2)
                ReDim ForceValues(2)
                ReDim ActuatorValues(4)
				ReDim ShockData(4)
                ReDim SizeShock(5)
			Catch ex As Exception
                ' Reports the method name and exception text to report_error and then returns, so
                ' any array after the failing ReDim stays unallocated.
                report_error("PneumStruct.Initialize", "Exception", "Exception: " & ex.ToString)
			End Try
		End Sub
	End Structure

	''' <summary>
	''' SizedActuators has no Copy. Assigning an SA element to SelectedSA copies the scalars, but
	''' both keep the same Force, Moment and other arrays.
	''' </summary>
	Public SA() As SizedActuators
	Public SelectedSA As SizedActuators
	Public MatchedActuators As Short

	''' <summary>
	''' Holds only scalars and a name, so an SD element copies fully on assignment.
	''' </summary>
	Structure ShockData
		Dim ShockName As String
        Dim Constant As Short
        Dim Bore As Single
		Dim Stroke As Single
		Dim EnergyCycleMax As Single
		Dim EnergyCycleMin As Single
		Dim EnergyHourLimit As Single
		Dim DriveForceLimit As Single
		Dim EffectiveWeightMax As Single
		Dim EffectiveWeightMin As Single
		Dim VelocityMax As Single
		Dim VelocityMin As Single
        Dim Effeciency As Single
	End Structure

	Public SD() As ShockData
	Public NoSD As Short

    Structure PriceData
        Dim Actuator As String
        ''' <summary>
        ''' Option is a Visual Basic keyword, so the field carries this name.
        ''' </summary>
        Dim Option_Renamed As String
        Dim Price As Single
        Dim Description As String
    End Structure

	Public PRD() As PriceData
	Public NoPRD As Short

	''' <summary>
	''' Element type of PneumaticRecord.CBD; each entry pairs an abbreviation with its price and
	''' description.
	''' </summary>
	Structure ConfigBreakDown
		Dim Abbrev As String
        Dim Price As Single
        Dim Description As String
    End Structure

	''' <summary>
	''' FourPort and CarrierSizing have no VBFixedArray bound, but Initialize still sizes them. CBD
	''' and SD are left for other code to allocate.
	''' </summary>
	Structure PneumaticRecord
		Dim DisplayItems As Short
		Dim StrokeUsed As Single
		Dim GoingUp As Short
		Dim CustomPrice As String
		Dim MetricAct As Short
		Dim LatestAct As String
        <VBFixedArray(1)> Dim SafetyFactor() As Single
        Dim SpecialDescription As String
        Dim SpecialPrice As Single
        Dim Special As Short
        Dim Expires As Date
        Dim WorstLoading As Short

		Dim CurrentScreen As Short
		Dim FurthestScreen As Short

		Dim ActuatorType As Short
		Dim ShockAlignment As Short
		Dim Stroke As Single
		Dim AdvanceSizing As Boolean
		Dim Orientation As Short
        Dim AirPressure As Single
        Dim Cycles As Single
		Dim Motion As Boolean
        Dim ApplicationDescr As String
        Dim Customer As String
        Dim Distributor As String
        Dim Reference As String
        Dim Engineer As String
        Dim Configurator As String
        Dim TotalPrice As Single
        Dim NumberOptions As Short
        ''' <summary>
        ''' Neither Initialize nor FillValues allocates or clears CBD, so it stays Nothing until
        ''' something dimensions it.
        ''' </summary>
        Dim CBD() As ConfigBreakDown
        Dim DateCreated As Date

		Dim MoveTime As Single
        Dim MoveVelocity As Single
        <VBFixedArray(1)> Dim Dwells() As Single
		Dim TotalTime As Single
		Dim LoadSupported As Boolean

		<VBFixedArray(2)> Dim ForceCenter() As Single
		<VBFixedArray(2)> Dim Force() As Single
		<VBFixedArray(2)> Dim LoadCenter() As Single
		Dim ActLoad As Single
		<VBFixedArray(2)> Dim Load() As Single
		<VBFixedArray(2)> Dim ExtLoadCenter() As Single
		Dim ExtLoad As Single
		Dim extForce As Single
        Dim Deflection As Single

		''' <summary>
		''' Five Short entries, indexed 0 to 4, while ExtSupported below holds three Booleans.
		''' </summary>
		<VBFixedArray(4)> Dim Supported() As Short
        <VBFixedArray(2)> Dim ExtSupported() As Boolean
        Dim AddTNuts As Short
		Dim Incline As Single
        Dim Tilt As Single
        Dim TubeSupport As Short
		Dim MountPlates As Short
        Dim FloatMount As Short
        Dim FootMount As Short
        Dim FourPort() As Boolean
		Dim SingleEnd As Boolean
		Dim ActuatorSelected As Short
        Dim CarrierSizing() As Short
		Dim DefaultDistanceAux As Boolean
		Dim AuxCarrierDist As Single
		Dim DefaultDistanceDual180 As Boolean
        Dim Dual180Distance As Single
		<VBFixedArray(1)> Dim Proximities() As Short
		Dim AuxPiston As Boolean
        <VBFixedArray(2)> Dim ShocksType() As Boolean
        <VBFixedArray(1)> Dim ShockQuantity() As Short
        Dim ShockPosition As Short
        Dim ShockHardware As Boolean
		Dim ShockMount As Boolean
		''' <summary>
		''' Inside this structure, SD means this SwitchData array; it hides the module's ShockData
		''' array of the same name.
		''' </summary>
		Dim SD() As SwitchData
		Dim NumberSwitches As Short
		Dim Magnet As Short
		<VBFixedArray(7)> Dim Series() As Short
		Dim Taper As Boolean
        Dim APF As Short
        Dim APFCable As Short
        Dim APFVoltage As Short

		''' <summary>
		''' Must run before FillValues or any indexed access. Otherwise those fields are Nothing,
		''' and FillValues ends in a caught NullReferenceException.
		''' </summary>
		Sub Initialize()
			Try
                ReDim SafetyFactor(1)
                ReDim Dwells(1)
                ReDim ForceCenter(2)
                ReDim Force(2)
                ReDim LoadCenter(2)
                ReDim Load(2)
                ReDim ExtLoadCenter(2)
                ReDim Supported(4)
                ReDim ExtSupported(2)
                ReDim FourPort(1)
                ' Bound 4 matches Supported, and FillValues clears indices 0 to 4 of both.
                ReDim CarrierSizing(4)
                ReDim Proximities(1)
                ReDim ShocksType(2)
                ReDim ShockQuantity(1)
                ReDim Series(7)
			Catch ex As Exception
                report_error("PneumStruct.Initialize", "Exception", "Exception: " & ex.ToString)
			End Try
		End Sub

		''' <summary>
		''' The three loops and the final lines together clear ForceCenter, Force, LoadCenter, Load
		''' and ExtLoadCenter at indices 0 to 2. Supported and CarrierSizing are cleared at 0 to 4,
		''' and Series at 0 to 3. SafetyFactor, Dwells, Proximities and ShockQuantity are cleared at
		''' 0 and 1. FourPort and ExtSupported are set to False. Other elements, such as Series(4)
		''' to Series(7) and ShocksType, keep their values.
		''' </summary>
		Sub FillValues()
            ' Loop values are whole numbers from 0 to 3, so each Single converts exactly to the
            ' array index it names.
            Dim ix As Single
			Try
				For ix = 0 To 1
                    SafetyFactor(ix) = 0
                    Dwells(ix) = 0
                    ForceCenter(ix) = 0
                    Force(ix) = 0
                    LoadCenter(ix) = 0
                    Load(ix) = 0
                    ExtLoadCenter(ix) = 0
                    Supported(ix) = 0
                    CarrierSizing(ix) = 0
                    Proximities(ix) = 0
                    ShockQuantity(ix) = 0
                    Series(ix) = 0
				Next ix
				' Index 1 was already zeroed by the first loop; writing 0 again leaves it
				' unchanged.
				For ix = 1 To 2
                    ForceCenter(ix) = 0
                    Force(ix) = 0
                    LoadCenter(ix) = 0
                    Load(ix) = 0
                    ExtLoadCenter(ix) = 0
                    Supported(ix) = 0
                    CarrierSizing(ix) = 0
                    Series(ix) = 0
				Next ix
				' Only the arrays with upper bound 3 or more are touched here: Supported,
				' CarrierSizing and Series.
				For ix = 2 To 3
                    Supported(ix) = 0
                    CarrierSizing(ix) = 0
                    Series(ix) = 0
				Next ix
                ' Index 4 exists only in Supported and CarrierSizing among the arrays cleared
                ' here, so it is set outside the loops.
                Supported(4) = 0
                CarrierSizing(4) = 0
                FourPort(0) = False
                FourPort(1) = False
				ExtSupported(0) = False
				ExtSupported(1) = False
                ExtSupported(2) = False
			Catch ex As Exception
                report_error("PneumStruct.FillValues", "Exception", "Exception: " & ex.ToString)
			End Try
		End Sub

		''' <summary>
		''' A copy that holds its own arrays, as assigning a record did in VB6, so a saved-state
		''' copy keeps its values when the record's arrays change.
		''' </summary>
		Function Copy() As PneumaticRecord
			' CopyArray gives each structure in the array its own copies of the arrays it holds.
			Return CType(Microsoft.VisualBasic.Compatibility.VB6.CopyArray(New PneumaticRecord() {Me}), PneumaticRecord())(0)
		End Function
	End Structure

	''' <summary>
	''' Element type of PneumaticRecord.SD, pairing a switch count with a lead value.
	''' </summary>
	Structure SwitchData
		Dim Switches As Short
		Dim Lead As Short
	End Structure

#End Region

#Region " Variables "

    ''' <summary>
    ''' Records are value types, so BPR = PR copies the scalar fields, but array fields are
    ''' references and both records then share the same arrays until one is re-dimensioned.
    ''' The saved-state copy is therefore taken with PR.Copy().
    ''' </summary>
    Public BPR As PneumaticRecord
	''' <summary>
	''' As a module field, PR starts with every array field Nothing; call PR.Initialize before using
	''' it. Later records of the same kind need the same call.
	''' </summary>
	Public PR As PneumaticRecord
	''' <summary>
	''' Upper bound 7 gives eight entries, indices 0 to 7, the same count as PneumaticRecord.Series.
	''' </summary>
	Public actuatorschosen(7) As String

#End Region

End Module
