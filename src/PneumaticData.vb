Option Strict Off
Option Explicit On

''' <summary>
''' Reads the catalogue, the SQLite database named by My.Settings.pneumaticConnectionString: fills
''' AD, SD and PRD for sizing, and gives the price-sheet code and the French texts of LangXref.
''' Creating an instance reads nothing; each call opens and closes its own connection.
''' </summary>
Public Class PneumaticData

    ''' <summary>
    ''' Fills AD with the PnActDat rows whose Family is in actuatorschosen, SD with every shock and
    ''' PRD with every price, each in table order, since results refer to actuators by their
    ''' position in AD. NoAD, NoSD and NoPRD are last indexes, -1 when empty.
    ''' </summary>
    Public Sub Pneum_Filter()
        ' Used as the index for both the SD and the PRD loops. Each loop leaves it at its table's
        ' last index.
        Dim I As Short
        Try
            ' The three last-index counters are reset before any query runs, so they count only
            ' the rows this call copies.
            NoAD = -1
            NoSD = -1
            NoPRD = -1
            ' The table adapter's GetData returns every PnActDat row. Filtering by family happens
            ' in the loop below, not in the query.
            Dim Actuators As pneumaticDataSet.PnActDatDataTable = New pneumaticDataSetTableAdapters.PnActDatTableAdapter().GetData()
            ' AD is first sized for every row, the largest number that can match, and then trimmed
            ' at the end. For example, 40 rows with 12 matching families gives AD(0 To 39), which
            ' is later cut to AD(0 To 11).
            ReDim AD(Actuators.Count - 1)
            For Each Row As pneumaticDataSet.PnActDatRow In Actuators
                ' Array.IndexOf needs an exact match with an entry of actuatorschosen. NoAD is
                ' raised before the With, so the first match goes to AD(0).
                If Array.IndexOf(actuatorschosen, Row.Family) >= 0 Then
                    NoAD = NoAD + 1S
                    With AD(NoAD)
                        .Actuator = Row.Actuator
                        .Family = Row.Family
                        .BoreSize = Row.Bore_Size
                        .AllowExternalShock = Row.Allow_External_Shock
                        .AllowAdjShock = Row.Allow_Adj_Shock
                        .CaliperDiskBrake = Row.Caliper_Disk_Brake
                        .FootMounts = Row.Foot_Mounts
                        .TubeSupports = Row.Tube_Supports
                        .FloatMounts = Row.Float_Mounts
                        ' Mounting_Plates is converted to Short to fit the MountPlates field.
                        .MountPlates = CShort(Row.Mounting_Plates)
                        .AuxiliaryCarrierwpiston = Row._Auxiliary_Carrier_w_piston
                        .AuxiliaryCarrierwopiston = Row._Auxiliary_Carrier_wo_piston
                        .Dual180 = Row.Dual_180
                        .ProximitySensors = Row.Proximiity_Sensors
                        .LongCarrier = Row.Long_Carrier
                        .FourPort = Row._4_port
                        .SingleEndPort = Row.Single_End_Port
                        .dcReeds = Row.dcReeds
                        .acTriac = Row.acTriac
                        .dcHall = Row.dcHall
                        .KineticEnergy = Row.Kinetic_Energy
                        .LoadFactor = Row.Load_Factor
                        .Mx = Row.BendingX
                        ' The Y bending value goes into My_Renamed, because My is a reserved name
                        ' in Visual Basic.
                        .My_Renamed = Row.BendingY
                        .Mz = Row.BendingZ
                        .Fz = Row.Max_Load_Fz
                        .Fy = Row.Max_Load_Fy
                        .LengthofCarrier = Row.Length_of_Carrier
                        .DualCarrierMx = Row.Dual_Carrier_Bending_X
                        .DualCarrierMy = Row.Dual_Carrier_Bending_Y
                        .DualCarrierMz = Row.Dual_Carrier_Bending_Z
                        .DualCarrierFz = Row.Dual_Carrier_Max_Load_Fz
                        .DualCarrierFy = Row.Dual_Carrier_Max_Load_Fy
                        .WeightperInch = Row.Weight_per_Inch
                        .BaseWeight = Row.Base_Weight
                        .WeightperInchDual180 = Row.Weight_per_inch_Dual_180
                        .BaseWeightDual180 = Row.Base_Weight_Dual_180
                        .Ix = Row.Ix
                        .Iy = Row.Iy
                        .j = Row.J
                        .CrossArea = Row.CrossArea
                        .AuxCarrierDistancewpiston = Row._Aux_Carrier_Distance_w_piston
                        .AuxCarrierDistancewopiston = Row._Aux_Carrier_Distance_wo_piston
                        .LengthofEnds = Row.Length_of_Ends
                        .BreakawaySingle = Row.BreakAway_Pressure_Single
                        .BreakawayAuxwpiston = Row._BreakAway_Pressure_Aux_w_piston
                        .BreakawayAuxwopiston = Row._BreakAway_Pressure_Aux_wo_piston
                        .BreakawayTwoDual180 = Row.BreakAway_Pressure_Two_Dual
                        .MaximumStroke = Row.Maximum_Stroke
                        .Shock = Row.Shock
                        .AllowTNuts = Row.Allow_TNuts
                        .LongCarrierMy = Row.Long_Carrier_My
                        .LongCarrierMz = Row.Long_Carrier_Mz
                        .AuxCarrierMultiplier = Row.Auxiliary_Carrier_Multiplier
                        ' True becomes -1, the value the sizing compares these with.
                        .DualMagnetsAllowed = CShort(Row.Dual_Magnets_Allowed)
                        .CallOutMagnet = CShort(Row.Call_Out_Magnet)
                        .ParallelPortingAllowed = CShort(Row.Parallel_Porting_Allowed)
                        .NeedShockKit = CShort(Row.Need_Shock_Kit)
                        .DeadLengthforShocks = Row.DeadLength
                        .CushionLength = Row.Cushion_Length
                        .WeightCarrier = Row.Weight_Carrier
                        .AllowAPF = Row.Allow_APF
                    End With
                End If
            Next
            ' Preserve keeps the copied entries and drops the unused slots. When nothing matched,
            ' NoAD is still -1, and AD(-1) leaves AD with no elements.
            ReDim Preserve AD(NoAD)

            ' A fresh dataset is created on each call, so the Shocks and PnPrices tables start
            ' empty. FillTable therefore never adds rows on top of old ones.
            Dim Catalogue As New pneumaticDataSet
            ' ORDER BY ID fixes the order of SD. Any code that refers to a shock by its index in
            ' SD depends on this order.
            FillTable(Catalogue.Shocks, "SELECT * FROM Shocks ORDER BY ID")
            FillTable(Catalogue.PnPrices, "SELECT * FROM PnPrices ORDER BY rowid")

            ' An empty Shocks table gives SD(-1), which is an empty array. The loop then does not
            ' run, and NoSD stays -1.
            ReDim SD(Catalogue.Shocks.Count - 1)
            For I = 0 To CShort(Catalogue.Shocks.Count - 1)
                With Catalogue.Shocks(I)
                    SD(I).ShockName = .Shock_Name
                    SD(I).Constant = .Damping_Constant
                    SD(I).Bore = .Bore
                    SD(I).Stroke = .Stroke
                    SD(I).EnergyCycleMax = .Energy_Cycle_Max
                    SD(I).EnergyCycleMin = .Energy_Cycle_Min
                    SD(I).EnergyHourLimit = .Energy_Hour_Limit
                    SD(I).DriveForceLimit = .Drive_Force_Limit
                    SD(I).EffectiveWeightMax = .Effective_Weight_Max
                    SD(I).EffectiveWeightMin = .Effective_Weight_Min
                    SD(I).VelocityMax = .Velocity_Max
                    SD(I).VelocityMin = .Velocity_Min
                    SD(I).Effeciency = .Effeciency
                End With
                ' NoSD is updated on each pass, so it ends as the last filled index. If a later
                ' row throws, it still points at the last row that was copied.
                NoSD = I
            Next I

            ' An empty PnPrices table works the same way as Shocks: PRD becomes an empty array and
            ' NoPRD stays -1.
            ReDim PRD(Catalogue.PnPrices.Count - 1)
            For I = 0 To CShort(Catalogue.PnPrices.Count - 1)
                With Catalogue.PnPrices(I)
                    PRD(I).Actuator = .Actuator
                    PRD(I).Option_Renamed = ._Option
                    ' Price is converted to Single as it is stored in PRD.
                    PRD(I).Price = CSng(.Price)
                    PRD(I).Description = .Description
                End With
                NoPRD = I
            Next I
        Catch ex As Exception
            ' The error is reported without being rethrown. Any arrays filled before the failure
            ' keep their new contents.
            report_error("PneumaticData.Pneum_Filter", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The price-sheet code ("MM/YY") that CheckPassword compares, or "" when there is none.
    ''' </summary>
    Public Function GetPriceSheetData() As String
        Try
            ' A standalone typed table is enough here, because only this one result is read.
            Dim Sheet As New pneumaticDataSet.GetPasswordDataDataTable
            ' Every Description row is read. The query has no ORDER BY, so the row that comes
            ' first is whichever one SQLite returns first.
            FillTable(Sheet, "SELECT Description FROM GetPasswordData")
            If Sheet.Count > 0 Then Return Sheet(0).Description
        Catch ex As Exception
            report_error("PneumaticData.GetPriceSheetData", "Exception", "Exception: " & ex.ToString)
        End Try
        ' Reached when the table has no rows or when the read throws. The caller therefore gets ""
        ' in both cases.
        Return ""
    End Function

    ''' <summary>
    ''' The French text of LangXref row ID, or "" when there is none.
    ''' </summary>
    Public Function LangRetrieve(ByVal ID As Integer) As String
        ' The ID is passed as a command parameter, not joined into the SQL text. When more than
        ' one row has this ID, ExecuteScalar takes the first.
        Dim Text As Object = ReadValue("SELECT French FROM LangXref WHERE ID = @ID", "@ID", ID)
        ' No row, a NULL French value and a failed read all return "". For example, the French
        ' title in SavePneumApp would then start with " - ".
        If Text Is Nothing Then Return ""
        Return CStr(Text)
    End Function

    ''' <summary>
    ''' The French text of a price description from LangXref, or the description itself when it has
    ''' none.
    ''' </summary>
    Public Function PriceLang(ByVal Description As String) As String
        ' The description must equal the English column exactly, so any difference in spelling or
        ' spacing finds no row.
        Dim Text As Object = ReadValue("SELECT French FROM LangXref WHERE English = @English", "@English", Description)
        ' Falling back to the description itself means untranslated prices still show their
        ' English text.
        If Text Is Nothing Then Return Description
        Return CStr(Text)
    End Function

    ''' <summary>
    ''' Fills the typed table with the rows the query gives.
    ''' </summary>
    Private Sub FillTable(ByVal Table As Global.System.Data.DataTable, ByVal Query As String)
        ' The adapter's Fill opens the closed connection and closes it again, so no Open call is
        ' needed here. This method has no Try, so failures reach the caller's Catch.
        Using Connection As New Global.Mono.Data.Sqlite.SqliteConnection(My.Settings.pneumaticConnectionString)
            Using Adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(Query, Connection)
                Adapter.Fill(Table)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The first value the query gives for the one parameter, or Nothing.
    ''' </summary>
    Private Function ReadValue(ByVal Query As String, ByVal Name As String, ByVal Value As Object) As Object
        Try
            Using Connection As New Global.Mono.Data.Sqlite.SqliteConnection(My.Settings.pneumaticConnectionString)
                ' ExecuteScalar needs an open connection, so this method opens it here. FillTable
                ' relies on the adapter to open its connection instead.
                Connection.Open()
                Using Command As New Global.Mono.Data.Sqlite.SqliteCommand(Query, Connection)
                    Command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Name, Value))
                    ' ExecuteScalar gives the first column of the first row. It gives Nothing when
                    ' the query returns no rows.
                    Dim Result As Object = Command.ExecuteScalar()
                    ' DBNull is turned into Nothing, so callers check for one value only.
                    If Result Is Nothing OrElse Result Is DBNull.Value Then Return Nothing
                    Return Result
                End Using
            End Using
        Catch ex As Exception
            report_error("PneumaticData.ReadValue", "Exception", "Exception: " & ex.ToString)
        End Try
        ' Only reached after an exception, because every other path returns inside the Using
        ' blocks.
        Return Nothing
    End Function

End Class
