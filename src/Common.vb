' Shared state and helpers used across the program: module-wide flags, arrays and structures that
' other code reads and writes directly, plus unit conversions, load and force sums, a password
' expiry check and a graph scaler. DefineUnits fills User from UserSettings.Units and has to run
' before MasstoWeight, which multiplies by User.Gravity. The mass and force sums walk MD(n).LFD
' from 0 through NumberLoads, so each motion's LFD must hold NumberLoads+1 initialised entries.
' GraphThis turns a GraphicData's values into window pixel positions through Larger, Smaller,
' RangeFind and Scale. Every routine except report_error catches its own exceptions and passes
' them to report_error, which appends them to log.txt, so a function that fails returns 0 or
' Nothing.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility.VB6

Module Common

    Public GotASegment As Boolean = False

    Public zgbitmap As Drawing.Image

    Public EditLoads As Boolean = False

    ''' <summary>
    ''' Two module-wide graph records; GraphThis sets readytograph on GData only, whichever record
    ''' it is passed.
    ''' </summary>
    Public GData As GraphicData, GData2 As GraphicData

    ''' <summary>
    ''' datax and datay hold the values and plotx and ploty the matching pixel positions, all
    ''' indexed 0 through size, so size is the last index rather than a count.
    ''' </summary>
    Structure GraphicData
        Public wsizex As Integer
        Public wsizey As Integer
        Public wherex As Integer
        Public wherey As Integer
        Public rangex As Integer
        Public rangey As Integer
        Public scalex As Single
        Public scaley As Single
        Public size As Integer
        Public graphtype As Integer
        Public readytograph As Boolean
        Public xintercept As Integer
        Public largestx As Single
        Public largesty As Single
        Public smallestx As Single
        Public smallesty As Single
        Public datax() As Single
        Public datay() As Single
        Public plotx() As Integer
        Public ploty() As Integer
        Public uintx As Single
        Public uinty As Single
        Public Namex As String
        Public Namey As String
        Public Name2x As String
        Public Name2y As String
        Public unitEnglish As Boolean
        ''' <summary>
        ''' ReDim to size gives size+1 slots, so size must be set before calling; earlier contents
        ''' are dropped and readytograph stays False until GraphThis runs again.
        ''' </summary>
        Public Sub Initialize()
            Try
                ReDim datax(size)
                ReDim datay(size)
                ReDim plotx(size)
                ReDim ploty(size)
                readytograph = False
            Catch ex As Exception
                Common.report_error("Common.Initialize-GraphicData", "Exception", "Exception: " & ex.ToString)
            End Try
        End Sub
    End Structure

    ''' <summary>
    ''' An entry counts toward GetMass only when IsLoad is True and toward GetFx, GetFy and GetFz
    ''' only when it is False, which read Force indexes 0, 1 and 2.
    ''' </summary>
    Structure LoadData
        ''' <summary>
        ''' VBFixedArray only describes the size for VB6-style file reads and writes; the array
        ''' itself stays Nothing until Initialize allocates it.
        ''' </summary>
        <VBFixedArray(2)> Public Force() As Single
        <VBFixedArray(2)> Public COG() As Single
        Public ActLoad As Single
        Public Description As String
        Public IsLoad As Boolean
        <VBFixedArray(2)> Public Supported() As Short
        Public PercentLoad As Single
        ''' <summary>
        ''' Allocates three slots, 0 to 2, per array; it must run on each new LoadData before the
        ''' force sums index Force.
        ''' </summary>
        Public Sub Initialize()
            Try
                ReDim Force(2)
                ReDim COG(2)
                ReDim Supported(2)
            Catch ex As Exception
                Common.report_error("Common.Initialize-ProfileData", "Exception", "Exception: " & ex.ToString)
            End Try
        End Sub
    End Structure

    Structure GraphInfoTable
        Public Title As String
        Public TitleLocation As System.Drawing.Point
        Public TableLoc As System.Drawing.Point
        Public TotalRows As Integer
        Public RowWidth As Integer
        Public RowHeight As Integer
        Public TotalColumns As Integer
        Public ColumnWidth As Integer
        Public ColumnHeight As Integer
    End Structure

    Public Table1 As GraphInfoTable

    Public table2 As GraphInfoTable


    ''' <summary>
    ''' LFD is read from index 0 through NumberLoads inclusive, so it must hold NumberLoads+1
    ''' entries.
    ''' </summary>
    Structure MotionData
        Public Pressure As Single
        Public IsProfile As Boolean
        Public ByTime As Boolean
        Public Method As Short
        'Method 0=valve 1=open
        Public FinalVel As Single
        Public Cap As Single
        Public Limiter As Single
        Public Distance As Single
        Public DwellTime As Single
        Public DistTraveled As Single
        Public MaxAccel As Single
        Public TotalTime As Single
        Public NumberLoads As Short
        Public LFD() As LoadData
        Public SelSegs As Boolean

    End Structure

    Public row() As String
    Public PrintMode As String

    Structure ProfileData
        Public Timedata() As Single
        Public Velocitydata() As Single
        Public Numpoints As Short
        Public WhatSeries() As Short
        Public DistanceData() As Single
    End Structure

    ''' <summary>
    ''' Units decides DefineUnits: exactly "Metric" picks metric labels and any other value picks
    ''' English.
    ''' </summary>
    Structure Settings
        Public Engineer As String
        Public AppDescription As String
        Public Distributor As String
        Public Customer As String
        Public DisplayPrice As Short
        'DisplayPrice=0 if vendor is viewing
        'DisplayPrice=1 if distributor is viewing
        'DisplayPrice=2 if customer is viewing
        Public Language As String
        Public Units As String
        Public SortOption As Short
        Public OptInertia As Single
        Public OptTorque As Single
        Public FirstSoMany As Short
        Public FailedOnes As Short
        Public Equiv As Single
        Public Monetary As String
        Public LogoFile As String
        Public Password As String
    End Structure

    ''' <summary>
    ''' Filled by DefineUnits; before that runs the strings are Nothing and Gravity is 0, which
    ''' makes MasstoWeight return 0.
    ''' </summary>
    Structure UnitLabels
        Public Length As String
        Public Load As String
        Public Moment As String
        Public Pressure As String
        Public Force As String
        Public e As Double
        Public Gravity As Single
        Public Velocity As String
        Public Volume As String
        Public AirFlow As String
        Public Accel As String
        Public Power As String
        Public Inertia As String
    End Structure

    ''' <summary>
    ''' Declared with upper bound 65, so it holds 66 messages indexed 0 to 65.
    ''' </summary>
    Public FailedMessages(65) As String
    Public advancetoAllLoading As Boolean
    Public Language As String
    Public exitprogram As Boolean
    Public FromWhat As Short

    ''' <summary>
    ''' Where the record in FromWhat came from. 0 is the benchmark sizing that the wizard runs.
    ''' </summary>
    Public Enum eDataSource As Short
        BenchMark = 0
    End Enum

    ''' <summary>
    ''' Carrier layouts in the index order of PR.CarrierSizing; SA.Carrier keeps one as a Short.
    ''' </summary>
    Public Enum CarrierType As Short
        NONE = 0
        BELT_DRIVE = 1
        LEAD_SCREW = 2
        PARALLEL_BELT_DRIVE = 3
        PLATE_ROD = 4
    End Enum

    Public UseExisting As Boolean
    Public WhichSegment As Short

    Public LastVelocity As Single

    Public EditMode As Boolean
    Public StartingNew As Boolean

    Public SegData() As Single
    Public grapharray(,) As Single

    Public NoSelSegs As Short
    Public EditWhichLoad As Short
    Public InsertMode As Boolean
    Public Cancelling As Boolean
    Public Orientation As Short

    ''' <summary>
    ''' Only five decimal places, so DegreetoRadian(180) returns 3.14159.
    ''' </summary>
    Public Const PI As Double = 3.14159
    Public Loading As Boolean
    Public PrintingIt As Boolean
    Public Needed As Short
    Public HowManyPages As Short
    Public NullTest As Boolean
    Public DoNotAdvance As Boolean
    Public LoadingFile As Boolean
    Public WhereAt As Integer
    Public Pages() As Boolean
    Public NumberPages As Integer
    Public CurrentForm As Form
    Public WhichActuators() As Boolean
    Public NumActuators As Integer
    Public HowManyActuators() As Integer
    ''' <summary>
    ''' Set by GraphThis so the maxima survive its return; its Graph argument is a copy, so that
    ''' copy's largestx and largesty do not.
    ''' </summary>
    Public Graphlargestx As Single
    Public Graphlargesty As Single
    Public AppPath As String
    Public listDyn As System.Collections.ArrayList
    Public dynIsClicked As Boolean = False
    ' One slot from the start, as InitializeRecord leaves it, for a file opened before any New.
    Public PD(0) As ProfileData
    ''' <summary>
    ''' MD is indexed by the WhichMotion argument of GetMass, GetFx, GetFy and GetFz.
    ''' </summary>
    Public MD() As MotionData
    Public BMD() As MotionData
    Public BNumberMotions As Short
    Public NumberMotions As Short
    Public IsMX As Boolean = False
    Public User As UnitLabels
    Public UserSettings As Settings
    Public Const TOLOSIZE_VERSION As String = "Vers. 4.0.1"
    Public secondTime As Boolean = False
    Public forInternalUseOnly As Boolean

    ''' <summary>
    ''' 0.7376 * 12 = 8.8512, so 1 N-m returns about 8.85 in-lb; like the other converters it logs
    ''' any exception and then returns 0.
    ''' </summary>
    Public Function NewtonMtoInLb(ByVal NewtonM As Single) As Single
        Try
            Return CType(NewtonM * 0.7376 * 12, Single)
        Catch ex As Exception
            Common.report_error("Common.NewtonMtoInLb", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function
    Public Function BarstoPSI(ByVal Bars As Single) As Single
        Try
            Return CType(Bars * 14.5, Single)
        Catch ex As Exception
            Common.report_error("Common.BarstoPSI", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Only an approximate inverse of BarstoPSI: 100 psi gives 6.89476 bars, and 6.89476 * 14.5
    ''' comes back as about 99.97 psi.
    ''' </summary>
    Public Function PSItoBars(ByVal PSI As Single) As Single
        Try
            Return CType(PSI * 0.0689476, Single)
        Catch ex As Exception
            Common.report_error("Common.PSItoBars", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    Public Function InchtoMM(ByVal Inch As Single) As Single
        Try
            InchtoMM = CType(Inch * 25.4, Single)
        Catch ex As Exception
            Common.report_error("Common.InchtoMM", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' 0.03937 is a rounded 1/25.4, so 25.4 mm returns 0.999998 in rather than exactly 1.
    ''' </summary>
    Public Function MMtoInch(ByVal MM As Single) As Single
        Try
            Return CType(MM * 0.03937, Single)
        Catch ex As Exception
            Common.report_error("Common.MMtoInch", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    Public Function InLbtoNewtonM(ByVal inlb As Single) As Single
        Try
            Return CType(inlb * 0.1129842, Single)
        Catch ex As Exception
            Common.report_error("Common.InLbtoNewtonM", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    Public Function DegreetoRadian(ByVal Degree As Double) As Double
        Try
            Return Degree * PI / 180
        Catch ex As Exception
            Common.report_error("Common.DegreetoRadian", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Ounce is ByRef but only read, so the caller's variable keeps its value.
    ''' </summary>
    Public Function OuncetoGram(ByRef Ounce As Double) As Double
        Try
            Return Ounce * 28.3495
        Catch ex As Exception
            Common.report_error("Common.OuncetoGram", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function
    Public Function KilogramtoPound(ByVal Kilogram As Single) As Single
        Try
            Return CType(Kilogram * 2.20462, Single)
        Catch ex As Exception
            Common.report_error("Common.KilogramtoPound", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    Public Function NewtontoLbf(ByVal Newton As Single) As Single
        Try
            Return CType(Newton * 0.2248, Single)
        Catch ex As Exception
            Common.report_error("Common.NewtontoLbf", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    Public Function LbftoNewton(ByVal Lbf As Single) As Single
        Try
            Return CType(Lbf * 4.4484, Single)

        Catch ex As Exception
            Common.report_error("Common.LbftoNewton", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    Public Function OunceIn2toKgramCm2(ByRef OunceIn2 As Single) As Single
        Try
            Return CType(OunceIn2 * 0.18326, Single)
        Catch ex As Exception
            Common.report_error("Common.OunceIn2toKgramCm2", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' The result follows DefineUnits: a mass of 1 gives 9.8 under metric, 386.4 under English and
    ''' 0 if DefineUnits has not run.
    ''' </summary>
    Public Function MasstoWeight(ByRef mass As Single) As Single
        Try
            Return mass * User.Gravity
        Catch ex As Exception
            Common.report_error("Common.MasstoWeight", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Divides by a fixed 386.4 whatever UserSettings.Units holds, so it undoes MasstoWeight only
    ''' once English units are chosen.
    ''' </summary>
    Public Function WeighttoMass(ByVal Weight As Single) As Single
        Try
            Return CType(Weight / 386.4, Single)
        Catch ex As Exception
            Common.report_error("Common.WeighttoMass", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Any Units value other than exactly "Metric", including an empty or unset one, takes the
    ''' English branch; under the default Option Compare Binary the test is case sensitive.
    ''' </summary>
    Public Sub DefineUnits()
        Try
            If UserSettings.Units = "Metric" Then
                'define the metric stuff

                User.Length = "mm"
                User.Load = "kg"
                User.Moment = "N-m"
                User.Pressure = "bars"
                User.Force = "N"
                User.e = 73084427308.0
                User.Gravity = 9.8
                User.Velocity = "mm/s"
                User.Volume = "cm^3"
                User.AirFlow = "sccm"
                User.Accel = "mm/s^2"
                User.Inertia = "kgcm^2"
                User.Power = "W"


            Else
                'english
                User.Length = "in"
                User.Load = "lb"
                User.Moment = "lbin"
                User.Pressure = "psi"
                User.Force = "lbf"
                User.e = 10600000.0
                User.Gravity = 386.4
                User.Velocity = "in/s"
                User.Volume = "in^3"
                User.AirFlow = "scfm"
                User.Accel = "in/s^2"
                User.Inertia = "lbin^2"
                User.Power = "hp"


            End If
        Catch ex As Exception
            Common.report_error("Common.DefineUnits", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' No return type is declared, so under Option Strict Off it returns an Object holding a
    ''' Double, because the Double constant widens the Single argument.
    ''' </summary>
    Public Function LbtoKg(ByVal lbs As Single)
        Try
            Return lbs * 0.4535924
        Catch ex As Exception
            Common.report_error("Common.LbtoKg", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    Public Function in3tocm3(ByVal in3 As Single) As Single
        Try
            Return CType(in3 * 16.387, Single)
        Catch ex As Exception
            Common.report_error("Common.in3tocm3", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Each cfm is multiplied by 28320, so 2 cfm returns 56640.
    ''' </summary>
    Public Function cfmtoccm(ByVal cfm As Single) As Single
        Try
            Return cfm * 28320
        Catch ex As Exception
            Common.report_error("Common.cfmtoccm", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    Public Sub CenterForm(ByRef frm As System.Windows.Forms.Form)
        Try
            ' At 15 twips per pixel, 6400 and 7200 twips are about 427 and 480 pixels; a tall form
            ' on a screen that short is pinned to the top edge.
            If PixelsToTwipsY(frm.Height) > 6400 And PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) <= 7200 Then
                frm.Top = 0
            Else
                ' Otherwise the top gets one fifth of the spare height, not half: a 600-pixel form
                ' on a 1080-pixel screen sits 96 pixels down, and a form taller than a larger
                ' screen gets a negative top.
                frm.Top = TwipsToPixelsY((PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - PixelsToTwipsY(frm.Height)) / 5)
            End If

            ' The spare width is split evenly; the round trip through twips only changes units and
            ' cancels out apart from rounding.
            frm.Left = TwipsToPixelsX((PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - PixelsToTwipsX(frm.Width)) / 2)
            frm.BringToFront()
            ' DoEvents lets the move and repaint be processed before the caller continues.
            Application.DoEvents()
        Catch ex As Exception
            Common.report_error("Common.CenterForm", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Bore is matched by exact Single equality against the listed sizes, each with its own
    ''' coefficient q; any other value, near misses included, falls through to 0.008.
    ''' </summary>
    Public Function CalcPressureDrop(ByVal vel As Single, ByVal Bore As Single) As Single
        Try
            Dim q As Single

            If Bore = 0.5 Then
                q = 0.075
            ElseIf Bore = 0.625 Then
                q = 0.016
            ElseIf Bore = 1 Then
                q = 0.019
            ElseIf Bore = 1.25 Then
                q = 0.0065
            ElseIf Bore = 1.5 Then
                q = 0.002
            ElseIf Bore = 2 Then
                q = 0.006
            ElseIf Bore = 2.5 Then
                q = 0.006
            ElseIf Bore = 3 Then
                q = 0.027
            ElseIf Bore = 4 Then
                q = 0.011
            Else
                q = 0.008
            End If

            ' The sign of vel is dropped, so the result is never negative: vel 10 with bore 2
            ' gives 0.006 * 12^1.5, about 0.249.
            Return CType((q * (1.2 * Math.Abs(vel)) ^ 1.5), Single)
        Catch ex As Exception
            Common.report_error("Common.CalcPressureDrop", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    Public Function GetMass(ByVal WhichMotion As Short) As Single
        Try
            Dim i As Short, Total As Single

            Total = 0
            ' Runs from 0 through NumberLoads inclusive and adds ActLoad only for entries flagged
            ' IsLoad.
            For i = 0 To MD(WhichMotion).NumberLoads
                If MD(WhichMotion).LFD(i).IsLoad = True Then
                    Total = MD(WhichMotion).LFD(i).ActLoad + Total
                End If
            Next i

            ' Two loads of 193 sum to 386, which English units divide by 386 to give 1; metric
            ' returns the plain sum.
            If UserSettings.Units = "English" Then
                Total = Total / 386.0F
            End If
            Return Total

        Catch ex As Exception
            Common.report_error("Common.GetMass", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Linear in velocity and inverse in bore: Velocity 12 with Bore 1 gives 3.8 * 12 * 60 / 12 =
    ''' 228, and a Bore of 0 gives infinity rather than an exception, because the division is
    ''' floating point.
    ''' </summary>
    Public Function CalcRPM(ByVal Velocity As Single, ByVal Bore As Single) As Single
        Try
            Return CType(3.8 * Velocity * 60 / 12 / Bore, Single)
        Catch ex As Exception
            Common.report_error("Common.CalcRPM", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Sums Force(2) over entries whose IsLoad is False, so entries marked as loads are left out of
    ''' the force total.
    ''' </summary>
    Public Function GetFz(ByVal WhichMotion As Short) As Single
        Try
            Dim i As Short, Total As Single
            Total = 0
            For i = 0 To MD(WhichMotion).NumberLoads
                If MD(WhichMotion).LFD(i).IsLoad = False Then
                    Total = MD(WhichMotion).LFD(i).Force(2) + Total
                End If
            Next i
            Return Total

        Catch ex As Exception
            Common.report_error("Common.GetFz", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' As GetFz, but summing Force(0) of the entries that are not loads.
    ''' </summary>
    Public Function GetFx(ByVal WhichMotion As Short) As Single
        Try
            Dim i As Short, Total As Single
            Total = 0
            For i = 0 To MD(WhichMotion).NumberLoads
                If MD(WhichMotion).LFD(i).IsLoad = False Then
                    Total = MD(WhichMotion).LFD(i).Force(0) + Total
                End If
            Next i
            Return Total

        Catch ex As Exception
            Common.report_error("Common.GetFx", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' As GetFz, but summing Force(1) of the entries that are not loads.
    ''' </summary>
    Public Function GetFy(ByVal WhichMotion As Short) As Single
        Try
            Dim i As Short, Total As Single
            Total = 0
            For i = 0 To MD(WhichMotion).NumberLoads
                If MD(WhichMotion).LFD(i).IsLoad = False Then
                    Total = MD(WhichMotion).LFD(i).Force(1) + Total
                End If
            Next i
            Return Total

        Catch ex As Exception
            Common.report_error("Common.GetFy", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' The constants described below fold into one divisor, 63025: 630.25 in-lb at a MaxSpeed of
    ''' 100 gives 1 hp.
    ''' </summary>
    Public Function inlbtoHP(ByVal inlb As Single, ByVal MaxSpeed As Single) As Single
        Try
            'Revolutions per second = rpm / 60  This constant is included in Factor.
            'convert inch-lb to ft lb.  This constant is included in factor.
            'The equation for Horsepoer is hp=T*rps
            'Factor=2pi/(33000*12*60)

            Return CType(inlb * MaxSpeed / 63025, Single)
        Catch ex As Exception
            Common.report_error("Common.inlbtoHP", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' 746 W per hp, so 0.5 hp returns 373.
    ''' </summary>
    Public Function HPtoW(ByVal hp As Single) As Single
        Try

            Return CType(hp * 746, Single)
        Catch ex As Exception
            Common.report_error("Common.HPtoW", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' The result starts as True and each check can only clear it, so a password passes only when
    ''' all three coded characters are recognised, the first matches the price sheet string and the
    ''' expiry has not passed.
    ''' </summary>
    Public Function CheckPassword(ByVal Password As String) As Boolean
        Try
            'According to spec the password is a string character as follows:  7 digits
            '1 letter/4 numbers  1 letter/2 numbers  1 letter/2 numbers  
            '1st letter has accounted for distributor number/price list and vendor #, one month after price list ships add 3 months to 
            'expiration date
            'second letter is month it expires.  Overkill, but have to hide the month from knowing it easily
            'third and fourth letter is year.
            Dim ExpirationYear As Short
            Dim sTemp As Short

            Dim PriceSheetAvail As String
            Dim PriceSheetMonth As Short, PriceSheetYear As Short


            ' A new PneumaticData is placed in the shared PData for this check and set back to
            ' Nothing at the end.
            PneumBandandLS.PData = New PneumaticData
            PriceSheetAvail = PneumBandandLS.PData.GetPriceSheetData

            ' Writes the price sheet string to the console, calling GetPriceSheetData a second
            ' time to get it.
            System.Console.WriteLine("PData.GetPriceSheetData: " & PneumBandandLS.PData.GetPriceSheetData.ToString())

            CheckPassword = True

            ' The expiry is compared with the current clock, not with anything read from the price
            ' sheet.
            PriceSheetMonth = Month(Now)
            PriceSheetYear = Year(Now)
            'need to convert first letter to string

            Dim sTempx As String = Mid(Password, 1, 1)

            ' The first character must be one listed here and the price sheet string must equal
            ' the value paired with it; an unlisted character or an empty password fails.
            Select Case sTempx

                Case "C"
                    If PriceSheetAvail <> "04/00" Then
                        CheckPassword = False
                    End If
                Case "8"
                    If PriceSheetAvail <> "04/01" Then
                        CheckPassword = False
                    End If
                Case "D"
                    If PriceSheetAvail <> "04/02" Then
                        CheckPassword = False
                    End If
                Case "7"
                    If PriceSheetAvail <> "04/02" Then
                        CheckPassword = False
                    End If
                Case "E"
                    If PriceSheetAvail <> "08/04" Then
                        CheckPassword = False
                    End If
                Case "6"
                    If PriceSheetAvail <> "04/04" Then
                        CheckPassword = False
                    End If

                Case "F"
                    If PriceSheetAvail <> "04/05" Then
                        CheckPassword = False
                    End If
                Case "5"
                    If PriceSheetAvail <> "04/06" Then
                        CheckPassword = False
                    End If
                Case "J"
                    If PriceSheetAvail <> "04/07" Then
                        CheckPassword = False
                    End If

                Case "1"
                    If PriceSheetAvail <> "04/08" Then
                        CheckPassword = False
                    End If

                Case "L"
                    If PriceSheetAvail <> "04/09" Then
                        CheckPassword = False
                    End If
                Case "K"
                    If PriceSheetAvail <> "04/10" Then
                        CheckPassword = False
                    End If
                Case "4"
                    If PriceSheetAvail <> "04/11" Then
                        CheckPassword = False
                    End If
                Case "W"
                    If PriceSheetAvail <> "04/12" Then
                        CheckPassword = False
                    End If
                Case Else
                    CheckPassword = False
            End Select

            'substring from character five length of 1 into a substring of sTemp

            Dim sTemp2 As String = Mid(Password, 5, 1)

            ' Character five gives the expiry month as 1 to 12 in sTemp; an unlisted character
            ' fails and leaves sTemp at 0.
            Select Case sTemp2

                Case "5"
                    sTemp = 1
                Case "X"
                    sTemp = 2
                Case "A"
                    sTemp = 3
                Case "Y"
                    sTemp = 4
                Case "7"
                    sTemp = 5
                Case "Z"
                    sTemp = 6
                Case "8"
                    sTemp = 7
                Case "6"
                    sTemp = 8
                Case "0"
                    sTemp = 9
                Case "9"
                    sTemp = 10
                Case "B"
                    sTemp = 11
                Case "C"
                    sTemp = 12
                Case Else
                    CheckPassword = False
            End Select


            'substring from character seven length of 1 into a substring of sTemp
            Dim sTemp3 As String = Mid(Password, 7, 1)

            ' Character seven gives the expiry year; an unlisted character fails and leaves
            ' ExpirationYear at 0.
            Select Case sTemp3

                Case "2"
                    ExpirationYear = 2000
                Case "E"
                    ExpirationYear = 2001
                Case "D"
                    ExpirationYear = 2002
                Case "3"
                    ExpirationYear = 2003
                Case "F"
                    ExpirationYear = 2004
                Case "4"
                    ExpirationYear = 2005
                Case "G"
                    ExpirationYear = 2006
                Case "5"
                    ExpirationYear = 2007
                Case "H"
                    ExpirationYear = 2008
                Case "7"
                    ExpirationYear = 2009
                Case "X"
                    ExpirationYear = 2010
                Case "9"
                    ExpirationYear = 2011
                Case "Q"
                    ExpirationYear = 2012
                Case Else
                    CheckPassword = False

            End Select

            ' The coded month is still valid: the password fails in a later year, or in the same
            ' year once the current month passes sTemp, so a month-6 code passes in month 6 and
            ' fails in month 7.
            If CheckPassword = True Then
                If PriceSheetYear > ExpirationYear Then
                    CheckPassword = False
                ElseIf ExpirationYear = PriceSheetYear Then
                    If PriceSheetMonth > sTemp Then
                        CheckPassword = False
                    End If
                End If
            End If
            'shoud now be set

            PneumBandandLS.PData = Nothing
        Catch ex As Exception
            Common.report_error("Common.CheckPassword", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Graph is passed by value, so the scalar fields set here stay on the local copy, while plotx
    ''' and ploty share storage with the caller's arrays and their new pixel values reach the
    ''' caller.
    ''' </summary>
    Public Sub GraphThis(ByVal Graph As GraphicData)
        Try
            Dim k As Integer
            Dim ploty As Integer

            'first find the largest and smallest of the data
            Graph.largestx = Larger(Graph.datax, Graph.size)

            Graphlargestx = Graph.largestx

            Graph.largesty = Larger(Graph.datay, Graph.size)

            Graphlargesty = Graph.largesty

            Graph.smallestx = Smaller(Graph.datax, Graph.size)

            Graph.smallesty = Smaller(Graph.datay, Graph.size)

            'now find the range
            Graph.rangex = CType(RangeFind(Graph.datax, Graph.size), Integer)

            Graph.rangey = CType(RangeFind(Graph.datay, Graph.size), Integer)

            ' A negative minimum makes the y bounds symmetric about zero: for y from -5 to 20,
            ' rangey goes from 25 to 20 to 40 and smallesty becomes -20, so the larger magnitude
            ' sets both ends.
            If Graph.smallesty < 0 Then
                If Graph.smallesty * -1 > Graph.largesty Then
                    Graph.rangey = CType(Graph.rangey - Graph.largesty, Integer)
                    Graph.largesty = Graph.smallesty * -1
                    Graph.rangey = CType(Graph.rangey + Graph.largesty, Integer)
                ElseIf Graph.smallesty * -1 < Graph.largesty Then
                    Graph.rangey = CType(Graph.rangey + Graph.smallesty, Integer)
                    Graph.smallesty = Graph.largesty * -1
                    Graph.rangey = CType(Graph.rangey - Graph.smallesty, Integer)
                End If
                Graph.xintercept = CType(Graph.wsizey / 2, Integer)
            End If

            ' The scales use the adjusted bounds; x has no offset subtracted, so a data x of 0
            ' maps to pixel 0.
            Graph.scalex = Scale(Graph.largestx - Graph.smallestx, Graph.wsizex)
            Graph.scaley = Scale(Graph.largesty - Graph.smallesty, Graph.wsizey)

            'now do the scaling conversion
            For k = 0 To Graph.size
                Graph.plotx(k) = CType(Graph.datax(k) * Graph.scalex, Integer)
                Graph.ploty(k) = CType(Graph.datay(k) * Graph.scaley, Integer)
            Next k
            ' The offset uses the raw data minimum, not the symmetric one: with wsizey 400, scale
            ' 10 and minimum -5 it is 50, so a y of 20 plots at 400 - 50 - 200 = 150.
            If Smaller(Graph.datay, Graph.size) < 0 Then
                'get the difference between zero and the smalles twice scaled y value
                ploty = CType(Smaller(Graph.datay, Graph.size) * Graph.scaley * -1, Integer)
            Else
                ploty = 0
            End If
            ' Screen y grows downward, so each value is flipped by subtracting it from wsizey; the
            ' flag inside the loop goes on GData, and stays unset when size is below 0 because the
            ' loop never runs.
            For k = 0 To Graph.size
                If ploty <> 0 Then
                    Graph.ploty(k) = Graph.wsizey - ploty - Graph.ploty(k)
                Else
                    Graph.ploty(k) = Graph.wsizey - Graph.ploty(k)
                End If
                GData.readytograph = True
            Next k
            ' xintercept becomes the pixel row of y = 0, which is 350 in the example above.
            Graph.xintercept = Graph.wsizey - ploty

        Catch ex As Exception
            Common.report_error("Common.GraphThis", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Pixels per data unit: a range of 40 over 400 pixels gives 10, and a range of 0 gives
    ''' infinity rather than an exception, because / is floating point.
    ''' </summary>
    Public Function Scale(ByVal range As Single, ByVal drawarea As Integer) As Single
        Try
            Return drawarea / range
        Catch ex As Exception
            Common.report_error("Common.Scale", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Scans the data twice, once in Larger and once in Smaller, each over indexes 0 through size.
    ''' </summary>
    Public Function RangeFind(ByVal data() As Single, ByVal size As Integer) As Single
        Try
            Return Larger(data, size) - Smaller(data, size)
        Catch ex As Exception
            Common.report_error("Common.RangeFind", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Starts from -1000000, so that value comes back if every item is below it or size is below 0;
    ''' if size passes the array's last index, the out-of-range read is logged and the largest value
    ''' seen so far is returned.
    ''' </summary>
    Public Function Larger(ByVal data() As Single, ByVal size As Integer) As Single
        Dim i As Integer
        Try
            i = 0
            Larger = -1000000
            For i = 0 To size

                If Larger < data(i) Then
                    Larger = data(i)
                End If
            Next i


        Catch ex As Exception
            Common.report_error("Common.Larger", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Mirrors Larger with a start of 100000000, which comes back unchanged when every item is
    ''' above it or size is below 0.
    ''' </summary>
    Public Function Smaller(ByVal data() As Single, ByVal size As Integer) As Single
        Dim i As Integer
        Try
            i = 0
            Smaller = 100000000
            For i = 0 To size

                If Smaller > data(i) Then
                    Smaller = data(i)
                End If
            Next i


        Catch ex As Exception
            Common.report_error("Common.Smaller", "Exception", "Exception: " & ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Appends a block with the location, the current time, the status and the text, closed by a
    ''' row of asterisks, to log.txt in the current working directory, creating the file on first
    ''' use.
    ''' </summary>
    Public Sub report_error(ByVal addr As String, ByVal status As String, ByVal statusText As String)
        Dim reportFile As System.IO.StreamWriter
        Dim tmpStr As String

        System.Console.WriteLine("Logfile write")

        ' There is no handler here, so an error opening or writing the file propagates out of the
        ' Catch block that called it.
        If System.IO.File.Exists("log.txt") Then
            reportFile = System.IO.File.AppendText("log.txt")
        Else
            reportFile = System.IO.File.CreateText("log.txt")
        End If

        tmpStr = "[" & addr & "]" & vbCrLf
        tmpStr = tmpStr & "date: " & Now & vbCrLf
        tmpStr = tmpStr & "status: " & status & vbCrLf
        tmpStr = tmpStr & "statusText: " & statusText & vbCrLf
        tmpStr = tmpStr & "*****" & vbCrLf

        ' WriteLine adds its own line break after the block's last one, which leaves a blank line
        ' between entries.
        reportFile.WriteLine(tmpStr)

        ' Closing on every call flushes the entry and releases the file for the next append.
        reportFile.Close()


    End Sub


End Module
