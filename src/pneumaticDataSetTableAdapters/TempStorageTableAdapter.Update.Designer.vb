Option Strict Off
Option Explicit On

Namespace pneumaticDataSetTableAdapters
    
    Partial Public Class TempStorageTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal SizedNumber As Global.System.Nullable(Of Integer), ByVal SweepVolume As Global.System.Nullable(Of Single), ByVal AddedStroke As Global.System.Nullable(Of Single), ByVal TotalWeight As Global.System.Nullable(Of Single), ByVal ForceAvailable0 As Global.System.Nullable(Of Single), ByVal ForceAvailable1 As Global.System.Nullable(Of Single), ByVal IndividualPrice As Global.System.Nullable(Of Single), ByVal ConfigString As String, ByVal Actuator As String, ByVal Carrier As Global.System.Nullable(Of Short), ByVal AuxPiston As Global.System.Nullable(Of Short), ByVal Passed As Global.System.Nullable(Of Short), ByVal StrokeLength As String, ByVal Pressure As String, ByVal Force0 As String, ByVal Force1 As String, ByVal Force2 As String, ByVal AuxCarrierError As String, ByVal AuxCarrierDefaultDist As String, ByVal CushionValue As Global.System.Nullable(Of Single), ByVal Bore As Global.System.Nullable(Of Single), ByVal MaxLoad As Global.System.Nullable(Of Single), ByVal AllowTNuts As Global.System.Nullable(Of Short), ByVal AllowFloat As Global.System.Nullable(Of Short), ByVal AllowMount As Global.System.Nullable(Of Short), ByVal AllowSingleEnd As Global.System.Nullable(Of Short), ByVal AllowDualMagnets As Global.System.Nullable(Of Short), ByVal AllowParallel As Global.System.Nullable(Of Short), ByVal Allow4Port As Global.System.Nullable(Of Short), ByVal AllowHall As Global.System.Nullable(Of Short), ByVal AllowTS As Global.System.Nullable(Of Short), ByVal Proximity As Global.System.Nullable(Of Short), ByVal CushionLength As Global.System.Nullable(Of Single), ByVal NeedShockKit As Global.System.Nullable(Of Short), ByVal CallOutMagnet As Global.System.Nullable(Of Short), ByVal FootMount As Global.System.Nullable(Of Short), ByVal Moment0 As String, ByVal Moment1 As String, ByVal Moment2 As String, ByVal MomentValues0 As Global.System.Nullable(Of Single), ByVal MomentValues1 As Global.System.Nullable(Of Single), ByVal MomentValues2 As Global.System.Nullable(Of Single), ByVal ForceValues0 As Global.System.Nullable(Of Single), ByVal ForceValues1 As Global.System.Nullable(Of Single), ByVal ActuatorValues0 As Global.System.Nullable(Of Single), ByVal ActuatorValues1 As Global.System.Nullable(Of Single), ByVal ActuatorValues2 As Global.System.Nullable(Of Single), ByVal ActuatorValues3 As Global.System.Nullable(Of Single), ByVal Supports As Global.System.Nullable(Of Short), ByVal ShockData0 As Global.System.Nullable(Of Single), ByVal ShockData1 As Global.System.Nullable(Of Single), ByVal ShockData2 As Global.System.Nullable(Of Single), ByVal ShockData3 As Global.System.Nullable(Of Single), ByVal ShockData4 As Global.System.Nullable(Of Single), ByVal SizeShock0 As Global.System.Nullable(Of Single), ByVal SizeShock1 As Global.System.Nullable(Of Single), ByVal SizeShock2 As Global.System.Nullable(Of Single), ByVal SizeShock3 As Global.System.Nullable(Of Single), ByVal SizeShock4 As Global.System.Nullable(Of Single), ByVal SizeShock5 As Global.System.Nullable(Of Single), ByVal ShockMount As Global.System.Nullable(Of Short), ByVal TNuts As Global.System.Nullable(Of Short), ByVal LoadFactor As Global.System.Nullable(Of Single), ByVal KE As Global.System.Nullable(Of Single), ByVal Decel As Global.System.Nullable(Of Single), ByVal ShockSelected As String, ByVal ShockMountError As String, ByVal CushionMountError As String, ByVal LoadFactorMessage As String, ByVal Original_SizedNumber As Global.System.Nullable(Of Integer), ByVal Original_SweepVolume As Global.System.Nullable(Of Single), ByVal Original_AddedStroke As Global.System.Nullable(Of Single), ByVal Original_TotalWeight As Global.System.Nullable(Of Single), ByVal Original_ForceAvailable0 As Global.System.Nullable(Of Single), ByVal Original_ForceAvailable1 As Global.System.Nullable(Of Single), ByVal Original_IndividualPrice As Global.System.Nullable(Of Single), ByVal Original_ConfigString As String, ByVal Original_Actuator As String, ByVal Original_Carrier As Global.System.Nullable(Of Short), ByVal Original_AuxPiston As Global.System.Nullable(Of Short), ByVal Original_Passed As Global.System.Nullable(Of Short), ByVal Original_StrokeLength As String, ByVal Original_Pressure As String, ByVal Original_Force0 As String, ByVal Original_Force1 As String, ByVal Original_Force2 As String, ByVal Original_AuxCarrierError As String, ByVal Original_AuxCarrierDefaultDist As String, ByVal Original_CushionValue As Global.System.Nullable(Of Single), ByVal Original_Bore As Global.System.Nullable(Of Single), ByVal Original_MaxLoad As Global.System.Nullable(Of Single), ByVal Original_AllowTNuts As Global.System.Nullable(Of Short), ByVal Original_AllowFloat As Global.System.Nullable(Of Short), ByVal Original_AllowMount As Global.System.Nullable(Of Short), ByVal Original_AllowSingleEnd As Global.System.Nullable(Of Short), ByVal Original_AllowDualMagnets As Global.System.Nullable(Of Short), ByVal Original_AllowParallel As Global.System.Nullable(Of Short), ByVal Original_Allow4Port As Global.System.Nullable(Of Short), ByVal Original_AllowHall As Global.System.Nullable(Of Short), ByVal Original_AllowTS As Global.System.Nullable(Of Short), ByVal Original_Proximity As Global.System.Nullable(Of Short), ByVal Original_CushionLength As Global.System.Nullable(Of Single), ByVal Original_NeedShockKit As Global.System.Nullable(Of Short), ByVal Original_CallOutMagnet As Global.System.Nullable(Of Short), ByVal Original_FootMount As Global.System.Nullable(Of Short), ByVal Original_Moment0 As String, ByVal Original_Moment1 As String, ByVal Original_Moment2 As String, ByVal Original_MomentValues0 As Global.System.Nullable(Of Single), ByVal Original_MomentValues1 As Global.System.Nullable(Of Single), ByVal Original_MomentValues2 As Global.System.Nullable(Of Single), ByVal Original_ForceValues0 As Global.System.Nullable(Of Single), ByVal Original_ForceValues1 As Global.System.Nullable(Of Single), ByVal Original_ActuatorValues0 As Global.System.Nullable(Of Single), ByVal Original_ActuatorValues1 As Global.System.Nullable(Of Single), ByVal Original_ActuatorValues2 As Global.System.Nullable(Of Single), ByVal Original_ActuatorValues3 As Global.System.Nullable(Of Single), ByVal Original_Supports As Global.System.Nullable(Of Short), ByVal Original_ShockData0 As Global.System.Nullable(Of Single), ByVal Original_ShockData1 As Global.System.Nullable(Of Single), ByVal Original_ShockData2 As Global.System.Nullable(Of Single), ByVal Original_ShockData3 As Global.System.Nullable(Of Single), ByVal Original_ShockData4 As Global.System.Nullable(Of Single), ByVal Original_SizeShock0 As Global.System.Nullable(Of Single), ByVal Original_SizeShock1 As Global.System.Nullable(Of Single), ByVal Original_SizeShock2 As Global.System.Nullable(Of Single), ByVal Original_SizeShock3 As Global.System.Nullable(Of Single), ByVal Original_SizeShock4 As Global.System.Nullable(Of Single), ByVal Original_SizeShock5 As Global.System.Nullable(Of Single), ByVal Original_ShockMount As Global.System.Nullable(Of Short), ByVal Original_TNuts As Global.System.Nullable(Of Short), ByVal Original_LoadFactor As Global.System.Nullable(Of Single), ByVal Original_KE As Global.System.Nullable(Of Single), ByVal Original_Decel As Global.System.Nullable(Of Single), ByVal Original_ShockSelected As String, ByVal Original_ShockMountError As String, ByVal Original_CushionMountError As String, ByVal Original_LoadFactorMessage As String) As Integer
            If (SizedNumber.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SizedNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SweepVolume.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SweepVolume.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AddedStroke.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AddedStroke.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TotalWeight.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TotalWeight.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ForceAvailable0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ForceAvailable0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ForceAvailable1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ForceAvailable1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (IndividualPrice.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IndividualPrice.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ConfigString Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ConfigString,String)
            End If
            If (Actuator Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Actuator,String)
            End If
            If (Carrier.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Carrier.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AuxPiston.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AuxPiston.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Passed.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Passed.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (StrokeLength Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(StrokeLength,String)
            End If
            If (Pressure Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Pressure,String)
            End If
            If (Force0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Force0,String)
            End If
            If (Force1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Force1,String)
            End If
            If (Force2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Force2,String)
            End If
            If (AuxCarrierError Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(AuxCarrierError,String)
            End If
            If (AuxCarrierDefaultDist Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(AuxCarrierDefaultDist,String)
            End If
            If (CushionValue.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CushionValue.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Bore.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Bore.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (MaxLoad.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(MaxLoad.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (AllowTNuts.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(AllowTNuts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (AllowFloat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(AllowFloat.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (AllowMount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(AllowMount.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (AllowSingleEnd.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(AllowSingleEnd.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (AllowDualMagnets.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(AllowDualMagnets.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (AllowParallel.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(AllowParallel.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Allow4Port.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Allow4Port.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (AllowHall.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(AllowHall.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (AllowTS.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(AllowTS.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Proximity.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Proximity.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (CushionLength.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(CushionLength.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (NeedShockKit.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(NeedShockKit.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (CallOutMagnet.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CallOutMagnet.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FootMount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(FootMount.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Moment0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Moment0,String)
            End If
            If (Moment1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Moment1,String)
            End If
            If (Moment2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Moment2,String)
            End If
            If (MomentValues0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(MomentValues0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (MomentValues1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(MomentValues1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (MomentValues2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(MomentValues2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ForceValues0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(ForceValues0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ForceValues1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ForceValues1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ActuatorValues0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(ActuatorValues0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ActuatorValues1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ActuatorValues1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ActuatorValues2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ActuatorValues2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ActuatorValues3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ActuatorValues3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Supports.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Supports.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ShockData0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(ShockData0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ShockData1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(ShockData1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ShockData2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ShockData2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ShockData3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ShockData3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ShockData4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(ShockData4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (SizeShock0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(SizeShock0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (SizeShock1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(SizeShock1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (SizeShock2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(SizeShock2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (SizeShock3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(SizeShock3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (SizeShock4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(SizeShock4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (SizeShock5.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(SizeShock5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ShockMount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ShockMount.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (TNuts.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(TNuts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (LoadFactor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(LoadFactor.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (KE.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(KE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Decel.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Decel.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ShockSelected Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(ShockSelected,String)
            End If
            If (ShockMountError Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(ShockMountError,String)
            End If
            If (CushionMountError Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(CushionMountError,String)
            End If
            If (LoadFactorMessage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(LoadFactorMessage,String)
            End If
            If (Original_SizedNumber.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_SizedNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Original_SweepVolume.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_SweepVolume.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Original_AddedStroke.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_AddedStroke.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalWeight.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_TotalWeight.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_ForceAvailable0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_ForceAvailable0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_ForceAvailable1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_ForceAvailable1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_IndividualPrice.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_IndividualPrice.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_ConfigString Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_ConfigString,String)
            End If
            If (Original_Actuator Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Actuator,String)
            End If
            If (Original_Carrier.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Carrier.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_AuxPiston.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_AuxPiston.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_Passed.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Passed.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_StrokeLength Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_StrokeLength,String)
            End If
            If (Original_Pressure Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Pressure,String)
            End If
            If (Original_Force0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Force0,String)
            End If
            If (Original_Force1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Force1,String)
            End If
            If (Original_Force2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Force2,String)
            End If
            If (Original_AuxCarrierError Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_AuxCarrierError,String)
            End If
            If (Original_AuxCarrierDefaultDist Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_AuxCarrierDefaultDist,String)
            End If
            If (Original_CushionValue.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_CushionValue.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_Bore.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Bore.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxLoad.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_MaxLoad.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_AllowTNuts.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_AllowTNuts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_AllowFloat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_AllowFloat.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_AllowMount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_AllowMount.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_AllowSingleEnd.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_AllowSingleEnd.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_AllowDualMagnets.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_AllowDualMagnets.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_AllowParallel.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_AllowParallel.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_Allow4Port.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Allow4Port.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_AllowHall.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_AllowHall.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_AllowTS.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_AllowTS.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_Proximity.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Proximity.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_CushionLength.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_CushionLength.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_NeedShockKit.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_NeedShockKit.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_CallOutMagnet.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_CallOutMagnet.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_FootMount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_FootMount.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_Moment0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Moment0,String)
            End If
            If (Original_Moment1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Moment1,String)
            End If
            If (Original_Moment2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Moment2,String)
            End If
            If (Original_MomentValues0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_MomentValues0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_MomentValues1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_MomentValues1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_MomentValues2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_MomentValues2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_ForceValues0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_ForceValues0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_ForceValues1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_ForceValues1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_ActuatorValues0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_ActuatorValues0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_ActuatorValues1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_ActuatorValues1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_ActuatorValues2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_ActuatorValues2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_ActuatorValues3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_ActuatorValues3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_Supports.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Supports.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_ShockData0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_ShockData0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_ShockData1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_ShockData1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_ShockData2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_ShockData2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_ShockData3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_ShockData3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_ShockData4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_ShockData4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_SizeShock0.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_SizeShock0.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_SizeShock1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_SizeShock1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_SizeShock2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_SizeShock2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_SizeShock3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_SizeShock3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_SizeShock4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_SizeShock4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_SizeShock5.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_SizeShock5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_ShockMount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_ShockMount.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_TNuts.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_TNuts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_LoadFactor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_LoadFactor.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_KE.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_KE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_Decel.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_Decel.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_ShockSelected Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_ShockSelected,String)
            End If
            If (Original_ShockMountError Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_ShockMountError,String)
            End If
            If (Original_CushionMountError Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_CushionMountError,String)
            End If
            If (Original_LoadFactorMessage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_LoadFactorMessage,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
