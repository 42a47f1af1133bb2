''' <summary>
''' A small simulated drive that the live frames report. Time drives it: a 60-second throttle
''' cycle (stand still, pull away, ease off, cruise, coast and brake, kick-down, light throttle),
''' road speed from a plain force balance, the gear from the device's own shift maps (rows
''' 92-95, economy and sport maps taking turns every cycle) and rpm shift points (row 110),
''' engine and shaft speeds from gear ratios and converter slip, lockup from rows 100 and 102,
''' and transmission temperature, line pressure, battery voltage and accelerations drifting with
''' it.
''' Callers hold the device lock (Device.Gate), since it reads the live tables.
''' </summary>
Public NotInheritable Class DriveSim
    Public Const CycleSeconds As Double = 60.0
    Private Const StepSeconds As Double = 0.02
    Private Const MaxCatchUpSeconds As Double = 120.0
    Private Const OutputRpmPerMph As Double = 46.0   ' 3.55 axle, 26-inch tyres
    Private Const IdleRpm As Double = 750.0

    Private ReadOnly tables As Tables
    Private simTime As Double

    ' State the frames report.
    Public Property Tps As Double             ' throttle, %
    Public Property Mph As Double
    Public Property Gear As Integer = 1
    Public Property EngineRpm As Double = IdleRpm
    Public Property InputRpm As Double
    Public Property OutputRpm As Double
    Public Property Lockup As Boolean
    Public Property Braking As Boolean
    Public Property Economy As Boolean = True
    Public Property Shifting As Boolean
    Public Property PcsDuty As Integer        ' pressure control duty now, %
    Public Property LastShiftMs As Integer    ' duration of the last shift, ms
    Public Property NumShifts As Integer
    Public Property TransTempC As Double = 40.0
    Public Property LinePsi As Double = 60.0
    Public Property BatteryVolts As Double = 13.9
    Public Property AccelMphPerSec As Double  ' longitudinal
    Public Property LateralG As Double
    Public Property TpsX1 As Integer          ' throttle columns around the current throttle (T frame)
    Public Property TpsX2 As Integer
    Public Property DutyY1 As Integer
    Public Property DutyY2 As Integer

    Private shiftTimeLeft As Double

    Public Sub New(tables As Tables)
        Me.tables = tables
    End Sub

    Public ReadOnly Property Seconds As Double
        Get
            Return simTime
        End Get
    End Property

    ''' <summary>Forward gears from row 100 column 2, kept within 3 to 6.</summary>
    Public ReadOnly Property ForwardGears As Integer
        Get
            Dim g = tables(100, 2)
            If g < 3 OrElse g > 6 Then Return 4
            Return g
        End Get
    End Property

    Public ReadOnly Property Ratio As Double
        Get
            Return GearRatio(Gear, ForwardGears)
        End Get
    End Property

    Public Shared Function GearRatio(gear As Integer, forwardGears As Integer) As Double
        Dim ratios As Double()
        Select Case forwardGears
            Case 3 : ratios = {2.45, 1.45, 1.0}
            Case 5 : ratios = {3.1, 1.81, 1.41, 1.0, 0.83}
            Case 6 : ratios = {4.17, 2.34, 1.52, 1.14, 0.87, 0.69}
            Case Else : ratios = {2.8, 1.53, 1.0, 0.71}
        End Select
        Dim i = Math.Max(1, Math.Min(gear, ratios.Length)) - 1
        Return ratios(i)
    End Function

    ''' <summary>Runs the simulation up to the given time since start (seconds).</summary>
    Public Sub AdvanceTo(seconds As Double)
        If seconds - simTime > MaxCatchUpSeconds Then simTime = seconds - MaxCatchUpSeconds
        While simTime + StepSeconds <= seconds
            StepOnce(StepSeconds)
        End While
    End Sub

    ''' <summary>Throttle the driver asks for at a time in the cycle, and whether the brake is on.</summary>
    Private Shared Function DriverTps(t As Double, ByRef brake As Boolean) As Double
        Dim p = t Mod CycleSeconds
        brake = False
        Dim wobble = 4.0 * Math.Sin(t * 1.3) + 2.0 * Math.Sin(t * 3.1)
        If p < 3 Then brake = True : Return 0
        If p < 15 Then Return 20 + (p - 3) * (40.0 / 12.0) + wobble        ' pull away, 20 -> 60 %
        If p < 25 Then Return 60 - (p - 15) * 3.5 + wobble                  ' ease off, 60 -> 25 %
        If p < 40 Then Return 25 + wobble                                    ' cruise
        If p < 44 Then Return 0                                              ' coast
        If p < 48 Then brake = True : Return 0                               ' brake
        If p < 52 Then Return 85                                             ' kick-down
        Return 15 + wobble                                                   ' light throttle
    End Function

    ''' <summary>
    ''' Shift speed (mph) of one shift of a map row at a throttle, interpolated between the four
    ''' points at 5, 35, 66 and 95 % throttle.
    ''' </summary>
    Private Function MapSpeed(row As Integer, shiftIndex As Integer, tps As Double) As Double
        Dim xs As Double() = {5, 35, 66, 95}
        Dim c0 = shiftIndex * 4
        If tps <= xs(0) Then Return tables(row, c0)
        For i = 0 To 2
            If tps <= xs(i + 1) Then
                Dim f = (tps - xs(i)) / (xs(i + 1) - xs(i))
                Return tables(row, c0 + i) + f * (tables(row, c0 + i + 1) - tables(row, c0 + i))
            End If
        Next
        Return tables(row, c0 + 3)
    End Function

    ''' <summary>Value of a GEARxTPS row (96-99) for a shift at a throttle, nearest 20 % column.</summary>
    Private Function GearTpsValue(row As Integer, shiftIndex As Integer, tps As Double) As Integer
        Dim stepIndex = CInt(Math.Round(Math.Max(0, Math.Min(100, tps)) / 20.0))
        Return tables(row, Math.Max(0, Math.Min(4, shiftIndex)) * 6 + stepIndex)
    End Function

    Private Sub StepOnce(dt As Double)
        simTime += dt
        Dim t = simTime
        Economy = (CInt(Math.Floor(t / CycleSeconds)) Mod 2) = 0

        ' Throttle follows the driver at up to 80 %/s.
        Dim brake As Boolean
        Dim target = Math.Max(0, Math.Min(100, DriverTps(t, brake)))
        Braking = brake
        Dim maxMove = 80.0 * dt
        Tps += Math.Max(-maxMove, Math.Min(maxMove, target - Tps))
        Tps = Math.Max(0, Math.Min(100, Tps))

        ' Road speed: drive force grows with throttle and the gear ratio; rolling and air drag
        ' and the brake slow the car. A shift in progress cuts the drive a little.
        Dim drive = Tps / 100.0 * 5.0 * Math.Sqrt(Ratio)
        If Shifting Then drive *= 0.6
        Dim drag = If(Mph > 0.1, 0.25 + 0.00025 * Mph * Mph, 0.0)
        Dim brakeDecel = If(Braking, 6.0, 0.0)
        AccelMphPerSec = drive - drag - brakeDecel
        Mph = Math.Max(0, Math.Min(160, Mph + AccelMphPerSec * dt))
        If Mph = 0 AndAlso AccelMphPerSec < 0 Then AccelMphPerSec = 0

        ' Gear from the shift maps of the current mode.
        Dim upRow = If(Economy, 92, 94)
        Dim downRow = If(Economy, 93, 95)
        If Shifting Then
            shiftTimeLeft -= dt
            If shiftTimeLeft <= 0 Then Shifting = False
        Else
            ' Up-shift past the map speed, or past the gear's rpm shift point (row 110, 0 = none).
            Dim rpmLimit = If(Gear <= 5, tables(110, Gear - 1), 0)
            If Gear < ForwardGears AndAlso (Mph > MapSpeed(upRow, Gear - 1, Tps) OrElse (rpmLimit > 0 AndAlso EngineRpm > rpmLimit)) Then
                StartShift(Gear + 1, 96, 98, Gear - 1)
            ElseIf Gear > 1 AndAlso Mph < MapSpeed(downRow, Gear - 2, Tps) Then
                StartShift(Gear - 1, 97, 99, Gear - 2)
            End If
        End If
        If Gear > ForwardGears Then Gear = ForwardGears

        ' Lockup from row 100 column 27 (bit 0 overall, bits 1-6 per gear when any is set) and
        ' the row 102 speed and throttle limits; the brake releases it when row 102 column 4 says so.
        Dim lockByte = tables(100, 27)
        Dim perGear = (lockByte And 126) <> 0
        Dim gearAllowed = (Not perGear AndAlso Gear >= 3) OrElse (perGear AndAlso (lockByte And (1 << Gear)) <> 0)
        Lockup = (lockByte And 1) <> 0 AndAlso gearAllowed AndAlso Not Shifting AndAlso
                 Mph >= tables(102, 0) AndAlso Mph <= tables(102, 1) AndAlso
                 Tps >= tables(102, 2) AndAlso Tps <= tables(102, 3) AndAlso
                 Not (Braking AndAlso tables(102, 4) <> 0)

        ' Shaft and engine speeds.
        OutputRpm = Mph * OutputRpmPerMph
        InputRpm = OutputRpm * Ratio
        Dim engineTarget As Double
        If Lockup Then
            engineTarget = InputRpm
        Else
            Dim slip = 0.05 + 0.2 * Tps / 100.0
            engineTarget = Math.Max(IdleRpm + Tps * 18.0, InputRpm * (1.0 + slip))
        End If
        engineTarget = Math.Min(6500, engineTarget)
        EngineRpm += (engineTarget - EngineRpm) * Math.Min(1.0, dt * 6.0)

        ' Pressure control duty: shift duty while shifting, else base duty by throttle (row 103).
        If Not Shifting Then
            Dim stepIndex = CInt(Math.Round(Tps / 20.0))
            PcsDuty = tables(103, Math.Max(0, Math.Min(5, stepIndex)))
        End If
        Dim lowStep = Math.Max(0, Math.Min(4, CInt(Math.Floor(Tps / 20.0))))
        TpsX1 = lowStep * 20
        TpsX2 = TpsX1 + 20
        DutyY1 = tables(103, lowStep)
        DutyY2 = tables(103, lowStep + 1)

        ' Slow drifts.
        Dim tempTarget = 82.0 + 12.0 * Tps / 100.0 + 3.0 * Math.Sin(t / 47.0)
        TransTempC += (tempTarget - TransTempC) * dt / 240.0
        Dim psiTarget = 55.0 + 1.1 * Tps + If(Shifting, 25.0, 0.0) + 2.0 * Math.Sin(t * 0.7)
        LinePsi += (psiTarget - LinePsi) * Math.Min(1.0, dt * 3.0)
        BatteryVolts = 13.9 + 0.15 * Math.Sin(t / 23.0) - If(Braking, 0.1, 0.0)
        LateralG = 0.15 * Math.Sin(t / 6.0) * Math.Min(1.0, Mph / 30.0)
    End Sub

    Private Sub StartShift(newGear As Integer, durationRow As Integer, dutyRow As Integer, shiftIndex As Integer)
        Gear = newGear
        Shifting = True
        LastShiftMs = GearTpsValue(durationRow, shiftIndex, Tps)
        PcsDuty = GearTpsValue(dutyRow, shiftIndex, Tps)
        shiftTimeLeft = LastShiftMs / 1000.0
        NumShifts += 1
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Sensor readings derived from the state.
    ' ---------------------------------------------------------------------------------------

    ''' <summary>Raw TPS reading on the (value - 5) / 50.2 volt scale, between the calibration points.</summary>
    Public ReadOnly Property RawTps As Integer
        Get
            Dim cal0 = tables(101, 11)
            Dim cal100 = tables(101, 12)
            Return CInt(Math.Round(cal0 + (cal100 - cal0) * Tps / 100.0))
        End Get
    End Property

    Public ReadOnly Property TpsVolts As Double
        Get
            Return Math.Max(0, (RawTps - 5) / 50.2)
        End Get
    End Property

    ''' <summary>Temperature sender: 40 C gives 3.4 V, 90 C gives 1.9 V.</summary>
    Public ReadOnly Property TempVolts As Double
        Get
            Return Math.Max(0.1, Math.Min(4.9, 4.6 - TransTempC * 0.03))
        End Get
    End Property

    ''' <summary>Pressure sender: 0.5 V at 0 psi, 4.5 V at 200 psi.</summary>
    Public ReadOnly Property PressureVolts As Double
        Get
            Return Math.Max(0.1, Math.Min(4.9, 0.5 + LinePsi * 0.02))
        End Get
    End Property

    ''' <summary>Analog input reading on the (value - 20) / 200 volt scale.</summary>
    Public Shared Function AnalogRaw(volts As Double) As Integer
        Return CInt(Math.Round(20 + volts * 200))
    End Function

    ''' <summary>Accelerometer reading: 500 is 0 g, 166.67 counts per g.</summary>
    Public Shared Function AccelRaw(g As Double) As Integer
        Return CInt(Math.Round(Math.Max(0, Math.Min(1000, 500 + g * 166.67))))
    End Function

    Public ReadOnly Property LongitudinalG As Double
        Get
            Return AccelMphPerSec / 21.94
        End Get
    End Property
End Class
