Imports System.Text

''' <summary>
''' Builds every device-to-host payload from the device's state: the 43-character version frame,
''' the live frames C, D, K, N, R, P, T and 6 in the layouts parseData (frmMain.14.vb) accepts,
''' with their checksum trailers computed over exactly the fields parseData adds up. Frames go on
''' the wire as "S" + payload + "E"; a payload holds only digits and its type letter.
''' Callers hold the device lock (Device.Gate).
''' </summary>
Public NotInheritable Class Frames
    ' Version frame contents.
    Public Const DeviceType As Integer = 4          ' SMART 150 TCM (serial prefix 55)
    Public Const FirmwareHundredths As Integer = 215 ' shown as 2.15
    Public Const SerialNumber As Integer = 1234     ' shown as 551234C

    Private ReadOnly tables As Tables
    Private ReadOnly sim As DriveSim

    ' Maxima since start, reported in the P frame.
    Private ReadOnly maxAiVolts(3) As Double
    Private ReadOnly maxCurrentMa(6) As Integer
    Private maxBattery As Double

    ' What the host's commands set (Device.vb): outputs on test, the stored fault codes, the
    ' accelerometer offsets and the update mode flag.
    Public Const TestSeconds As Double = 3.0
    Public Const AccelStep As Integer = 10                       ' counts per nudge, 0.06 g
    Public Shared ReadOnly AccelBias As Integer() = {25, -20, 12} ' how far off the uncalibrated sensor reads, counts
    ''' <summary>Sim time until which output 1-15 (Device.OutputNames) stays on for its test.</summary>
    Public ReadOnly TestUntil(15) As Double
    ''' <summary>Stored fault codes, by parseData's numbers (1 = P0121, 16 = P0753).</summary>
    Public ReadOnly Codes As New List(Of Integer) From {1, 16}
    Public ReadOnly AccelOffset(2) As Integer
    Public Property UpdateMode As Boolean

    Public Sub New(tables As Tables, sim As DriveSim)
        Me.tables = tables
        Me.sim = sim
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Checksums: the fields parseData adds up, as (start, length) pairs, and where the 5-digit
    ' trailer (sum \ 8) goes. R's sum is only shown by the program, not checked; it is computed
    ' the same way anyway.
    ' ---------------------------------------------------------------------------------------
    Private Shared ReadOnly SumC As Integer(,) = {{1, 3}, {4, 3}, {7, 3}, {10, 3}, {13, 3}, {16, 3}, {19, 3}, {22, 4}, {26, 3}, {29, 5}, {34, 5}, {39, 3}, {42, 3}, {45, 3}, {48, 3}, {51, 3}}
    Private Shared ReadOnly SumD As Integer(,) = {{1, 3}, {4, 3}, {7, 3}, {10, 3}, {13, 4}, {17, 4}, {21, 4}, {25, 4}, {29, 3}, {32, 3}, {35, 1}, {36, 3}, {39, 3}, {42, 3}, {45, 3}, {48, 3}, {51, 3}, {54, 1}}
    Private Shared ReadOnly SumK As Integer(,) = {{1, 2}, {3, 3}, {6, 3}, {9, 3}, {12, 3}, {15, 3}, {18, 3}, {21, 3}, {24, 3}, {27, 3}, {30, 3}, {33, 3}, {36, 3}, {39, 3}, {42, 3}, {45, 5}, {50, 5}}
    Private Shared ReadOnly SumN As Integer(,) = {{1, 3}, {4, 3}, {7, 5}, {12, 5}, {17, 5}, {22, 5}, {27, 4}, {31, 4}, {35, 4}, {39, 4}, {43, 4}, {47, 4}, {51, 4}}
    Private Shared ReadOnly SumR As Integer(,) = {{1, 4}, {5, 4}, {9, 4}, {13, 4}, {17, 4}, {21, 4}, {25, 4}, {29, 4}, {33, 3}, {36, 3}, {39, 3}, {42, 5}, {47, 5}}
    Private Shared ReadOnly SumP As Integer(,) = {{1, 3}, {4, 3}, {7, 3}, {10, 3}, {13, 3}, {16, 3}, {19, 3}, {22, 3}, {25, 3}, {28, 3}, {31, 3}, {34, 3}, {37, 3}, {40, 3}, {43, 3}, {46, 3}, {49, 5}}

    ''' <summary>sum \ 8 of the listed fields, as parseData computes it.</summary>
    Public Shared Function Checksum(payload As String, fields As Integer(,)) As Long
        Dim sum As Long = 0
        For i = 0 To fields.GetLength(0) - 1
            sum += Long.Parse(payload.Substring(fields(i, 0), fields(i, 1)))
        Next
        Return sum \ 8
    End Function

    Private Shared Function WithTrailer(body As String, fields As Integer(,), trailerAt As Integer, length As Integer) As String
        If body.Length <> trailerAt Then Throw New InvalidOperationException($"{body(0)} frame body is {body.Length} characters, trailer expected at {trailerAt}")
        Dim payload = body & Fmt.Num(Checksum(body, fields), 5)
        If payload.Length <> length Then Throw New InvalidOperationException($"{body(0)} frame is {payload.Length} characters, expected {length}")
        Return payload
    End Function

    Private Shared Function Exactly(payload As String, length As Integer) As String
        If payload.Length <> length Then Throw New InvalidOperationException($"{payload(0)} frame is {payload.Length} characters, expected {length}")
        Return payload
    End Function

    ''' <summary>"S" + payload + "E" as bytes.</summary>
    Public Shared Function Wire(payload As String) As Byte()
        Return Encoding.ASCII.GetBytes("S" & payload & "E")
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Version frame, 43 characters: A, type digit (1), version in hundredths (2-4), unused (5),
    ' serial (6-10), flags (11-13, bit 0 = reset-MCU box), zeros to the end.
    ' ---------------------------------------------------------------------------------------
    Public Function Version() As String
        Dim sb As New StringBuilder("A")
        sb.Append(Fmt.Num(DeviceType, 1))
        sb.Append(Fmt.Num(FirmwareHundredths, 3))
        sb.Append("0"c)
        sb.Append(Fmt.Num(SerialNumber, 5))
        sb.Append(Fmt.Num(Bit(UpdateMode, 1), 3))
        Return sb.ToString().PadRight(43, "0"c)
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Solenoids and inputs as the settings configure them.
    ' ---------------------------------------------------------------------------------------

    ''' <summary>Role of solenoid 0-7 (A-H): 1 shift, 2 lockup, 3 pressure control, else none.</summary>
    Private Function SolenoidRole(index As Integer) As Integer
        If index < 4 Then Return tables(105, 26 + index)
        Return tables(106, 15 + index - 4)
    End Function

    Private Function SolenoidOn(index As Integer) As Boolean
        If index < 7 AndAlso Testing(index + 1) Then Return True   ' solenoids A-G are outputs 1-7 of the output test
        Select Case SolenoidRole(index)
            Case 1
                Dim gear = Math.Max(1, Math.Min(6, sim.Gear))
                Return (tables(105, 18 + gear) And (1 << index)) <> 0
            Case 2
                Return sim.Lockup
            Case 3
                Return sim.PcsDuty > 0
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>Solenoid current, mA.</summary>
    Private Function SolenoidCurrent(index As Integer) As Integer
        If Not SolenoidOn(index) Then Return 0
        If SolenoidRole(index) = 3 Then Return 12 * sim.PcsDuty
        Return CInt(850 + 15 * Math.Sin(sim.Seconds * 2.0 + index))
    End Function

    ''' <summary>1-8 for the first solenoid with the role, 0 when none has it.</summary>
    Private Function SolenoidWithRole(role As Integer) As Integer
        For i = 0 To 7
            If SolenoidRole(i) = role Then Return i + 1
        Next
        Return 0
    End Function

    ''' <summary>Volts on analog input 1-4, by the row 104 functions (TPS, temperature, pressure).</summary>
    Private Function AnalogVolts(input As Integer) As Double
        If tables(104, 5) = input Then Return sim.TpsVolts
        If tables(104, 7) = input Then Return sim.TempVolts
        If tables(104, 8) = input Then Return sim.PressureVolts
        Return 0.0
    End Function

    ''' <summary>Frequency input 1-4 in tenths of a hertz, by the row 104 functions.</summary>
    Private Function FrequencyTenths(input As Integer) As Double
        Dim hz As Double = 0
        If tables(104, 0) = input Then hz = sim.EngineRpm / 60.0 * Math.Max(1, tables(101, 1))
        If tables(104, 1) = input Then hz = sim.Mph * Math.Max(1, tables(108, 15)) / 3600.0
        If tables(104, 2) = input Then hz = sim.InputRpm / 60.0 * Math.Max(1, tables(101, 3))
        If tables(104, 3) = input Then hz = sim.OutputRpm / 60.0 * Math.Max(1, tables(101, 4))
        Return hz * 10.0
    End Function

    ''' <summary>Digital inputs 1-8 as bits: the input typed "brake switch" (row 106) follows the brake.</summary>
    Private Function DigitalInputs() As Integer
        Dim bits = 0
        For i = 0 To 4
            If tables(106, 6 + i) = 3 AndAlso sim.Braking Then bits = bits Or (1 << i)
        Next
        Return bits
    End Function

    Private Function InWindow(enabled As Boolean, minMph As Integer, maxMph As Integer, minTps As Integer, maxTps As Integer) As Boolean
        Return enabled AndAlso sim.Mph >= minMph AndAlso sim.Mph <= maxMph AndAlso sim.Tps >= minTps AndAlso sim.Tps <= maxTps
    End Function

    Private Shared Function Bit(condition As Boolean, value As Integer) As Integer
        Return If(condition, value, 0)
    End Function

    Private Shared Function TempF(c As Double) As Double
        Return c * 9.0 / 5.0 + 32.0
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Output tests and accelerometer calibration.
    ' ---------------------------------------------------------------------------------------

    Public Function Testing(output As Integer) As Boolean
        Return sim.Seconds < TestUntil(output)
    End Function

    ''' <summary>R frame test bits: bit 0 the manual test output mode option (row 100, column 21), bit 1 for output first, bit 2 for the next, ...</summary>
    Private Function TestBits(first As Integer, count As Integer) As Integer
        Dim bits = Bit(tables(100, 21) <> 0, 1)
        For i = 0 To count - 1
            If Testing(first + i) Then bits = bits Or (2 << i)
        Next
        Return bits
    End Function

    ''' <summary>Reading of axis 0-2 (X, Y, Z) for an acceleration in g, bias and offset added.</summary>
    Private Function Accel(axis As Integer, g As Double) As Integer
        Return Math.Max(0, Math.Min(1000, DriveSim.AccelRaw(g) + AccelBias(axis) + AccelOffset(axis)))
    End Function

    ''' <summary>Sets the offsets so that the readings now show level: X and Y 0 g, Z 1 g.</summary>
    Public Sub LevelAccelerometer()
        Dim reading = {sim.LongitudinalG, sim.LateralG, 1.0}
        Dim level = {DriveSim.AccelRaw(0.0), DriveSim.AccelRaw(0.0), DriveSim.AccelRaw(1.0)}
        For axis = 0 To 2
            AccelOffset(axis) = level(axis) - DriveSim.AccelRaw(reading(axis)) - AccelBias(axis)
        Next
    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Live frames.
    ' ---------------------------------------------------------------------------------------

    ''' <summary>The live frames of one round, in the order they are sent.</summary>
    Public Function LiveRound() As String()
        Return {FrameC(), FrameD(), FrameK(), FrameN(), FrameR(), FrameP(), FrameT(), Frame6()}
    End Function

    ''' <summary>
    ''' C, 59: solenoids A-C (1, 4, 7), up/down button (10, 13), overdrive LED (16), gear (19),
    ''' transmission temperature F (22, 4, not shown), TPS (26, not shown), engine rpm (29, 5),
    ''' output shaft rpm (34, 5, not shown), economy (39), adaptive % (42), mph (45, not shown),
    ''' lockup solenoid letter (48), pressure control solenoid letter (51), trailer (54).
    ''' Accepted C and D frames make the program send the next data request.
    ''' </summary>
    Public Function FrameC() As String
        Dim sb As New StringBuilder("C")
        sb.Append(Fmt.Num(Bit(SolenoidOn(0), 1), 3))
        sb.Append(Fmt.Num(Bit(SolenoidOn(1), 1), 3))
        sb.Append(Fmt.Num(Bit(SolenoidOn(2), 1), 3))
        sb.Append(Fmt.Num(Bit(Testing(14), 1), 3))
        sb.Append(Fmt.Num(Bit(Testing(15), 1), 3))
        sb.Append(Fmt.Num(Bit(Testing(13), 1), 3))
        sb.Append(Fmt.Num(sim.Gear, 3))
        sb.Append(Fmt.Num(TempF(sim.TransTempC), 4))
        sb.Append(Fmt.Num(sim.Tps, 3))
        sb.Append(Fmt.Num(sim.EngineRpm, 5))
        sb.Append(Fmt.Num(sim.OutputRpm, 5))
        sb.Append(Fmt.Num(Bit(sim.Economy OrElse Testing(12), 1), 3))
        sb.Append(Fmt.Num(100, 3))
        sb.Append(Fmt.Num(sim.Mph, 3))
        sb.Append(Fmt.Num(SolenoidWithRole(2), 3))
        sb.Append(Fmt.Num(SolenoidWithRole(3), 3))
        Return WithTrailer(sb.ToString(), SumC, 54, 59)
    End Function

    ''' <summary>
    ''' D, 60: solenoid D (1), unused (4), raw TPS (7), TPS % (10), analog inputs 1-4 (13, 17,
    ''' 21, 25, 4 each), TPS calibration points (29, 32), ratchet (35, 1), digital inputs (36),
    ''' analog switched states (39), temperature C and line pressure psi (42, 45, not shown),
    ''' unused (48, 51), shift lever position (54, 1: 4 = drive), trailer (55).
    ''' </summary>
    Public Function FrameD() As String
        Dim volts(3) As Double
        Dim aiBits = 0
        For i = 0 To 3
            volts(i) = AnalogVolts(i + 1)
            maxAiVolts(i) = Math.Max(maxAiVolts(i), volts(i))
            If volts(i) > 2.5 Then aiBits = aiBits Or (1 << i)
        Next
        Dim sb As New StringBuilder("D")
        sb.Append(Fmt.Num(Bit(SolenoidOn(3), 1), 3))
        sb.Append(Fmt.Num(0, 3))
        sb.Append(Fmt.Num(sim.RawTps, 3))
        sb.Append(Fmt.Num(sim.Tps, 3))
        For i = 0 To 3
            sb.Append(Fmt.Num(DriveSim.AnalogRaw(volts(i)), 4))
        Next
        sb.Append(Fmt.Num(tables(101, 11), 3))
        sb.Append(Fmt.Num(tables(101, 12), 3))
        sb.Append(Fmt.Num(0, 1))
        sb.Append(Fmt.Num(DigitalInputs(), 3))
        sb.Append(Fmt.Num(aiBits, 3))
        sb.Append(Fmt.Num(sim.TransTempC, 3))
        sb.Append(Fmt.Num(sim.LinePsi, 3))
        sb.Append(Fmt.Num(0, 3))
        sb.Append(Fmt.Num(0, 3))
        sb.Append(Fmt.Num(4, 1))
        Return WithTrailer(sb.ToString(), SumD, 55, 60)
    End Function

    ''' <summary>
    ''' K, 60: fault code count (1, 2) and nine code slots (3 .. 27), status bits (30: TCU shifter
    ''' option, TCU active, map input, auto, brake, PRND display option, ignore limp option), mode
    ''' bits (33: DO1, DO2, overdrive shifter, ECO LED option, sport map, adaptive option), window
    ''' and stall-up bits (36), pressure control bits (39), lockup bits (42), ratio in hundredths
    ''' (45, 5), converter slip in hundredths of a percent (50, 5), trailer (55). The options are
    ''' the cells of row 100 that the program keeps them in: 0, 8, 18, 19, 20.
    ''' </summary>
    Public Function FrameK() As String
        Dim status = Bit(tables(100, 0) <> 0, 1) Or 2 Or 8 Or Bit(Not sim.Economy, 4) Or Bit(sim.Braking, 16) Or Bit(tables(100, 8) <> 0, 32) Or Bit(tables(100, 18) <> 0, 128)
        Dim modes = Bit(tables(100, 11) <> 0, 4) Or Bit(tables(100, 19) <> 0, 8) Or Bit(Not sim.Economy, 16) Or Bit(tables(100, 20) <> 0, 32)
        modes = modes Or Bit(Testing(8), 1) Or Bit(Testing(9), 2)   ' DO1 and DO2 on test
        Dim windows = Bit(InWindow(tables(102, 6) <> 0, tables(102, 7), tables(102, 8), tables(102, 9), tables(102, 10)), 1) Or
                      Bit(InWindow(tables(102, 14) <> 0, tables(102, 15), tables(102, 16), tables(102, 17), tables(102, 18)), 2) Or
                      Bit(InWindow((tables(102, 21) And 1) <> 0, tables(102, 22), tables(102, 23), tables(102, 24), tables(102, 25)), 4)
        Dim pcs = tables(100, 29) And 63   ' soft shift on and its five options
        Dim slip As Double = 0
        If sim.EngineRpm > 1 Then slip = (sim.EngineRpm - sim.InputRpm) / sim.EngineRpm * 10000.0
        Dim sb As New StringBuilder("K")
        sb.Append(Fmt.Num(Codes.Count, 2))
        For i = 1 To 9
            sb.Append(Fmt.Num(If(i <= Codes.Count, Codes(i - 1), 0), 3))
        Next
        sb.Append(Fmt.Num(status, 3))
        sb.Append(Fmt.Num(modes, 3))
        sb.Append(Fmt.Num(windows, 3))
        sb.Append(Fmt.Num(pcs, 3))
        sb.Append(Fmt.Num(tables(100, 27) And 127, 3))
        sb.Append(Fmt.Num(sim.Ratio * 100.0, 5))
        sb.Append(Fmt.Num(Math.Min(9999, slip), 5))
        Return WithTrailer(sb.ToString(), SumK, 55, 60)
    End Function

    ''' <summary>
    ''' N, 60: unused (1), raw ratchet (4), frequency inputs 1-4 in tenths of a hertz (7, 12, 17,
    ''' 22, 5 each), currents of solenoids A-F and DO1 in mA (27 .. 51, 4 each), trailer (55).
    ''' </summary>
    Public Function FrameN() As String
        Dim sb As New StringBuilder("N")
        sb.Append(Fmt.Num(0, 3))
        sb.Append(Fmt.Num(0, 3))
        For i = 1 To 4
            sb.Append(Fmt.Num(FrequencyTenths(i), 5))
        Next
        For i = 0 To 5
            Dim ma = SolenoidCurrent(i)
            maxCurrentMa(i) = Math.Max(maxCurrentMa(i), ma)
            sb.Append(Fmt.Num(ma, 4))
        Next
        sb.Append(Fmt.Num(0, 4))
        Return WithTrailer(sb.ToString(), SumN, 55, 60)
    End Function

    ''' <summary>
    ''' R, 60: DO2 current (1, 4), battery in hundredths of a volt (5, 4), accelerations X, Y, Z
    ''' (9, 13, 17; 500 = 0 g, 166.67 per g) and their raw readings (21, 25, 29), output test bits
    ''' (33), DO test bits (36), lockup LED (39), I/O LEDs (42), input and output shaft rpm (45,
    ''' 50, 5 each), trailer (55).
    ''' </summary>
    Public Function FrameR() As String
        maxBattery = Math.Max(maxBattery, sim.BatteryVolts)
        Dim gx = sim.LongitudinalG, gy = sim.LateralG, gz = 1.0 + 0.02 * Math.Sin(sim.Seconds * 5.0)
        Dim sb As New StringBuilder("R")
        sb.Append(Fmt.Num(0, 4))
        sb.Append(Fmt.Num(sim.BatteryVolts * 100.0, 4))
        sb.Append(Fmt.Num(Accel(0, gx), 4))
        sb.Append(Fmt.Num(Accel(1, gy), 4))
        sb.Append(Fmt.Num(Accel(2, gz), 4))
        sb.Append(Fmt.Num(2048 + gx * 410, 4))
        sb.Append(Fmt.Num(2048 + gy * 410, 4))
        sb.Append(Fmt.Num(2048 + gz * 410, 4))
        sb.Append(Fmt.Num(TestBits(1, 7), 3))
        sb.Append(Fmt.Num(TestBits(8, 4), 3))
        sb.Append(Fmt.Num(Bit(sim.Lockup, 1), 3))
        sb.Append(Fmt.Num(0, 3))
        sb.Append(Fmt.Num(sim.InputRpm, 5))
        sb.Append(Fmt.Num(sim.OutputRpm, 5))
        Return WithTrailer(sb.ToString(), SumR, 55, 60)
    End Function

    ''' <summary>
    ''' P, 59: auxiliary device type and firmware (1, 4; 0 = none), unused (7 .. 16), PWM faults
    ''' (19), number of shifts (22), max AI1 and AI2 in hundredths of a volt (25, 28), max current
    ''' of solenoids A-D and DO1 in tens of mA (31 .. 43), max battery in tenths of a volt (46),
    ''' road speed in tenths of a mph (49, 5), trailer (54).
    ''' </summary>
    Public Function FrameP() As String
        Dim sb As New StringBuilder("P")
        sb.Append(Fmt.Num(0, 3))
        sb.Append(Fmt.Num(0, 3))
        For i = 1 To 4
            sb.Append(Fmt.Num(0, 3))
        Next
        sb.Append(Fmt.Num(0, 3))
        sb.Append(Fmt.Num(sim.NumShifts Mod 1000, 3))
        sb.Append(Fmt.Num(maxAiVolts(0) * 100.0, 3))
        sb.Append(Fmt.Num(maxAiVolts(1) * 100.0, 3))
        For i = 0 To 3
            sb.Append(Fmt.Num(maxCurrentMa(i) / 10.0, 3))
        Next
        sb.Append(Fmt.Num(maxCurrentMa(6) / 10.0, 3))
        sb.Append(Fmt.Num(maxBattery * 10.0, 3))
        sb.Append(Fmt.Num(sim.Mph * 10.0, 5))
        Return WithTrailer(sb.ToString(), SumP, 54, 59)
    End Function

    ''' <summary>
    ''' T, 42 (no length check or checksum in the program): ticks in ms (1, 5), result (6),
    ''' pressure control duty % (9), throttle columns and duties around the current throttle X1,
    ''' X2, Y1, Y2 (12 .. 21), TPS (24), last shift duration ms (27, 4), IOx (31), IO7 and IO8
    ''' (34, 38, 4 each).
    ''' </summary>
    Public Function FrameT() As String
        Dim sb As New StringBuilder("T")
        sb.Append(Fmt.Num(CLng(sim.Seconds * 1000.0) Mod 100000, 5))
        sb.Append(Fmt.Num(0, 3))
        sb.Append(Fmt.Num(sim.PcsDuty, 3))
        sb.Append(Fmt.Num(sim.TpsX1, 3))
        sb.Append(Fmt.Num(sim.TpsX2, 3))
        sb.Append(Fmt.Num(sim.DutyY1, 3))
        sb.Append(Fmt.Num(sim.DutyY2, 3))
        sb.Append(Fmt.Num(sim.Tps, 3))
        sb.Append(Fmt.Num(sim.LastShiftMs, 4))
        sb.Append(Fmt.Num(0, 3))
        sb.Append(Fmt.Num(0, 4))
        sb.Append(Fmt.Num(0, 4))
        Return Exactly(sb.ToString(), 42)
    End Function

    ''' <summary>
    ''' 6, 33: solenoids E, F, G (1, 4, 7), unused (10 .. 15), accelerations X, Y, Z (16, 20, 24,
    ''' 4 each), unused (28 .. 32).
    ''' </summary>
    Public Function Frame6() As String
        Dim sb As New StringBuilder("6")
        sb.Append(Fmt.Num(Bit(SolenoidOn(4), 1), 3))
        sb.Append(Fmt.Num(Bit(SolenoidOn(5), 1), 3))
        sb.Append(Fmt.Num(Bit(SolenoidOn(6), 1), 3))
        sb.Append("000000")
        sb.Append(Fmt.Num(Accel(0, sim.LongitudinalG), 4))
        sb.Append(Fmt.Num(Accel(1, sim.LateralG), 4))
        sb.Append(Fmt.Num(Accel(2, 1.0), 4))
        sb.Append("00000")
        Return Exactly(sb.ToString(), 33)
    End Function
End Class
