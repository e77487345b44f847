Namespace pneumaticDataSetTableAdapters
    
    Partial Public Class TempStorageTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SizedNumber As Global.System.Nullable(Of Integer), ByVal SweepVolume As Global.System.Nullable(Of Single), ByVal AddedStroke As Global.System.Nullable(Of Single), ByVal TotalWeight As Global.System.Nullable(Of Single), ByVal ForceAvailable0 As Global.System.Nullable(Of Single), ByVal ForceAvailable1 As Global.System.Nullable(Of Single), ByVal IndividualPrice As Global.System.Nullable(Of Single), ByVal ConfigString As String, ByVal Actuator As String, ByVal Carrier As Global.System.Nullable(Of Short), ByVal AuxPiston As Global.System.Nullable(Of Short), ByVal Passed As Global.System.Nullable(Of Short), ByVal StrokeLength As String, ByVal Pressure As String, ByVal Force0 As String, ByVal Force1 As String, ByVal Force2 As String, ByVal AuxCarrierError As String, ByVal AuxCarrierDefaultDist As String, ByVal CushionValue As Global.System.Nullable(Of Single), ByVal Bore As Global.System.Nullable(Of Single), ByVal MaxLoad As Global.System.Nullable(Of Single), ByVal AllowTNuts As Global.System.Nullable(Of Short), ByVal AllowFloat As Global.System.Nullable(Of Short), ByVal AllowMount As Global.System.Nullable(Of Short), ByVal AllowSingleEnd As Global.System.Nullable(Of Short), ByVal AllowDualMagnets As Global.System.Nullable(Of Short), ByVal AllowParallel As Global.System.Nullable(Of Short), ByVal Allow4Port As Global.System.Nullable(Of Short), ByVal AllowHall As Global.System.Nullable(Of Short), ByVal AllowTS As Global.System.Nullable(Of Short), ByVal Proximity As Global.System.Nullable(Of Short), ByVal CushionLength As Global.System.Nullable(Of Single), ByVal NeedShockKit As Global.System.Nullable(Of Short), ByVal CallOutMagnet As Global.System.Nullable(Of Short), ByVal FootMount As Global.System.Nullable(Of Short), ByVal Moment0 As String, ByVal Moment1 As String, ByVal Moment2 As String, ByVal MomentValues0 As Global.System.Nullable(Of Single), ByVal MomentValues1 As Global.System.Nullable(Of Single), ByVal MomentValues2 As Global.System.Nullable(Of Single), ByVal ForceValues0 As Global.System.Nullable(Of Single), ByVal ForceValues1 As Global.System.Nullable(Of Single), ByVal ActuatorValues0 As Global.System.Nullable(Of Single), ByVal ActuatorValues1 As Global.System.Nullable(Of Single), ByVal ActuatorValues2 As Global.System.Nullable(Of Single), ByVal ActuatorValues3 As Global.System.Nullable(Of Single), ByVal Supports As Global.System.Nullable(Of Short), ByVal ShockData0 As Global.System.Nullable(Of Single), ByVal ShockData1 As Global.System.Nullable(Of Single), ByVal ShockData2 As Global.System.Nullable(Of Single), ByVal ShockData3 As Global.System.Nullable(Of Single), ByVal ShockData4 As Global.System.Nullable(Of Single), ByVal SizeShock0 As Global.System.Nullable(Of Single), ByVal SizeShock1 As Global.System.Nullable(Of Single), ByVal SizeShock2 As Global.System.Nullable(Of Single), ByVal SizeShock3 As Global.System.Nullable(Of Single), ByVal SizeShock4 As Global.System.Nullable(Of Single), ByVal SizeShock5 As Global.System.Nullable(Of Single), ByVal ShockMount As Global.System.Nullable(Of Short), ByVal TNuts As Global.System.Nullable(Of Short), ByVal LoadFactor As Global.System.Nullable(Of Single), ByVal KE As Global.System.Nullable(Of Single), ByVal Decel As Global.System.Nullable(Of Single), ByVal ShockSelected As String, ByVal ShockMountError As String, ByVal CushionMountError As String, ByVal LoadFactorMessage As String) As Integer
            If (SizedNumber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(SizedNumber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SweepVolume.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SweepVolume.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AddedStroke.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AddedStroke.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TotalWeight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TotalWeight.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ForceAvailable0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ForceAvailable0.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ForceAvailable1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ForceAvailable1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (IndividualPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IndividualPrice.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ConfigString Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ConfigString,String)
            End If
            If (Actuator Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Actuator,String)
            End If
            If (Carrier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Carrier.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AuxPiston.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(AuxPiston.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Passed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Passed.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (StrokeLength Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(StrokeLength,String)
            End If
            If (Pressure Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Pressure,String)
            End If
            If (Force0 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Force0,String)
            End If
            If (Force1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Force1,String)
            End If
            If (Force2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Force2,String)
            End If
            If (AuxCarrierError Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(AuxCarrierError,String)
            End If
            If (AuxCarrierDefaultDist Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(AuxCarrierDefaultDist,String)
            End If
            If (CushionValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CushionValue.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Bore.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Bore.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (MaxLoad.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MaxLoad.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (AllowTNuts.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(AllowTNuts.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (AllowFloat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(AllowFloat.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (AllowMount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(AllowMount.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (AllowSingleEnd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(AllowSingleEnd.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (AllowDualMagnets.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(AllowDualMagnets.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (AllowParallel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(AllowParallel.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Allow4Port.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Allow4Port.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (AllowHall.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(AllowHall.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (AllowTS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(AllowTS.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Proximity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Proximity.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (CushionLength.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(CushionLength.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (NeedShockKit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(NeedShockKit.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (CallOutMagnet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CallOutMagnet.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FootMount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(FootMount.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Moment0 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Moment0,String)
            End If
            If (Moment1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Moment1,String)
            End If
            If (Moment2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Moment2,String)
            End If
            If (MomentValues0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(MomentValues0.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (MomentValues1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MomentValues1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (MomentValues2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(MomentValues2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ForceValues0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ForceValues0.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ForceValues1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ForceValues1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ActuatorValues0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(ActuatorValues0.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ActuatorValues1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ActuatorValues1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ActuatorValues2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ActuatorValues2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ActuatorValues3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ActuatorValues3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Supports.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Supports.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ShockData0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ShockData0.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ShockData1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ShockData1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ShockData2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ShockData2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ShockData3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ShockData3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ShockData4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ShockData4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (SizeShock0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(SizeShock0.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (SizeShock1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(SizeShock1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (SizeShock2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(SizeShock2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (SizeShock3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(SizeShock3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (SizeShock4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(SizeShock4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (SizeShock5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(SizeShock5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ShockMount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ShockMount.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (TNuts.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(TNuts.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (LoadFactor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(LoadFactor.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (KE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(KE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Decel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Decel.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ShockSelected Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(ShockSelected,String)
            End If
            If (ShockMountError Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ShockMountError,String)
            End If
            If (CushionMountError Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(CushionMountError,String)
            End If
            If (LoadFactorMessage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(LoadFactorMessage,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
