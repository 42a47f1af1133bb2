Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.IO
Imports System.Threading

''' <summary>
''' The shift controller's side of the link: parses what the program sends, keeps the settings
''' tables and the simulated drive, and answers data requests.
'''
''' Host to device (all by fixed length, never by searching for "&gt;", since value bytes may be
''' 60 or 62):
'''   settings write  "&lt;" row(90-111) column value(Int32, little-endian) "&gt;"   8 bytes
'''   command         "&lt;" code 0 0 0 0 0 "&gt;"                                    8 bytes
'''                   &amp;H2F stop, &amp;H49 reset, &amp;H52 data request, &amp;H53 make permanent
'''                   with an argument in the byte after the code (see Dispatch):
'''                   &amp;H54 output test, &amp;H50 TPS calibration, &amp;H41 accelerometer
'''                   calibration, &amp;H43 clear codes, &amp;H44 restore defaults, &amp;H4D update mode
'''   bootloader      "&lt;" &amp;H46 0 0 0 0 0 0 "&gt;"                                 9 bytes
''' Bytes outside frames (such as the &amp;H0F bytes after a reset) are logged and ignored.
'''
''' Device to host: a session's first request is answered with the version frame and the 20
''' tables, ConfigBatchesPerSession times over (so that the program's count of configuration
''' frames passes 80 and it loads them); later requests get one round of live frames. The
''' program sends a request after every accepted C and D frame, so a round brings two requests:
''' requests that come while a live round is still due (at most one per MinLiveGap) share that
''' round instead of each getting its own, which keeps the exchange from doubling every round.
''' A session starts at start-up and after a stop, reset or bootloader command; after those the
''' device sends nothing until the next request.
''' </summary>
Public NotInheritable Class Device
    Public Const ConfigBatchesPerSession As Integer = 5
    Public Shared ReadOnly MinLiveGap As TimeSpan = TimeSpan.FromMilliseconds(100)
    Private Const LogEveryNthLiveRequest As Integer = 100

    Private Const FrameOpen As Byte = &H3C   ' "<"
    Private Const FrameClose As Byte = &H3E  ' ">"
    Private Const CmdStop As Byte = &H2F
    Private Const CmdBootloader As Byte = &H46
    Private Const CmdReset As Byte = &H49
    Private Const CmdRequest As Byte = &H52
    Private Const CmdMakePermanent As Byte = &H53
    Private Const CmdOutputTest As Byte = &H54
    Private Const CmdTpsCalibrate As Byte = &H50
    Private Const CmdAccelCalibrate As Byte = &H41
    Private Const CmdClearCodes As Byte = &H43
    Private Const CmdRestoreDefaults As Byte = &H44
    Private Const CmdUpdateMode As Byte = &H4D

    ''' <summary>The output test's outputs by argument: 1-7 solenoids, 8-11 DO1-DO4, 12-15 buttons.</summary>
    Public Shared ReadOnly OutputNames As String() =
        {"", "solenoid A", "solenoid B", "solenoid C", "solenoid D", "solenoid E", "solenoid F", "solenoid G",
         "DO1", "DO2", "DO3", "DO4", "economy button", "overdrive button", "up button", "down button"}

    ''' <summary>Guards every field below, the tables, the simulation and the frame builder.</summary>
    Private ReadOnly Gate As New Object()
    Private ReadOnly tables As New Tables()
    Private ReadOnly sim As DriveSim
    Private ReadOnly frames As Frames
    Private ReadOnly clock As Stopwatch = Stopwatch.StartNew()
    Private ReadOnly output As Stream

    ' Session state.
    Private configBatchesQueued As Integer     ' configuration batches owed (each request adds one)
    Private configBatchesCounted As Integer    ' batches sent or owed in this session
    Private livePending As Boolean
    Private lastLiveSent As TimeSpan = TimeSpan.MinValue
    Private session As Integer = 1
    Private requests As Long
    Private liveRequests As Long
    Private liveRounds As Long
    Private versionPending As Boolean          ' the next live round starts with the version frame

    ' Frame parser state.
    Private Enum ParseState
        Idle
        Body
        BootloaderPad
        Close
    End Enum
    Private state As ParseState = ParseState.Idle
    Private ReadOnly body As New List(Of Byte)(8)
    Private ReadOnly outside As New List(Of Byte)()

    Public Sub New(output As Stream)
        Me.output = output
        sim = New DriveSim(tables)
        frames = New Frames(tables, sim)
    End Sub

    ' =======================================================================================
    ' Reading: called from the reader thread with each chunk read from the port.
    ' =======================================================================================

    Public Sub Feed(buffer As Byte(), count As Integer)
        SyncLock Gate
            For i = 0 To count - 1
                FeedByte(buffer(i))
            Next
            FlushOutside()
        End SyncLock
    End Sub

    Private Sub FeedByte(b As Byte)
        Select Case state
            Case ParseState.Idle
                If b = FrameOpen Then
                    FlushOutside()
                    body.Clear()
                    state = ParseState.Body
                Else
                    outside.Add(b)
                End If

            Case ParseState.Body
                body.Add(b)
                If body.Count = 6 Then
                    ' The bootloader command carries one zero more than the others.
                    state = If(body(0) = CmdBootloader, ParseState.BootloaderPad, ParseState.Close)
                End If

            Case ParseState.BootloaderPad
                If b = FrameClose Then
                    ' Also accept the bootloader code with the usual five zeros.
                    Dispatch()
                    state = ParseState.Idle
                Else
                    body.Add(b)
                    state = ParseState.Close
                End If

            Case ParseState.Close
                If b = FrameClose Then
                    Dispatch()
                    state = ParseState.Idle
                Else
                    Log.Write($"malformed frame dropped: < {Log.Hex(body)} then {b:X2} where "">"" was due")
                    state = ParseState.Idle
                    FeedByte(b)   ' it may start the next frame
                End If
        End Select
    End Sub

    Private Sub FlushOutside()
        If outside.Count = 0 Then Return
        Dim note = ""
        If outside.TrueForAll(Function(x) x = &HF) Then note = " (0x0F sync bytes, as sent after a reset)"
        Log.Write($"{outside.Count} byte(s) outside any frame: {Log.Hex(outside)}{note}")
        outside.Clear()
    End Sub

    Private Sub Dispatch()
        Dim code = body(0)
        If Tables.IsTableRow(code) Then
            SettingsWrite(code, body(1), BitConverter.ToInt32(body.ToArray(), 2))
            Return
        End If
        Select Case code
            Case CmdRequest : DataRequest()
            Case CmdStop
                Log.Write($"stop received (session {session} ended; nothing is sent until the next request)")
                EndSession()
            Case CmdReset
                Dim dropped = tables.RestoreSaved()
                Log.Write($"reset received: restarting; live tables reloaded from the saved set ({dropped} unsaved cell(s) dropped); session {session} ended")
                EndSession()
            Case CmdBootloader
                Log.Write($"bootloader requested ({Log.Hex(body)}); session {session} ended")
                EndSession()
            Case CmdMakePermanent
                tables.CopyLiveToSaved()
                Log.Write("make-permanent received: live tables copied to the saved set")
            Case CmdOutputTest
                Dim output As Integer = body(1)
                If output < 1 OrElse output >= OutputNames.Length Then
                    Log.Write($"output test ignored: no output {output}")
                Else
                    sim.AdvanceTo(clock.Elapsed.TotalSeconds)
                    If tables(100, 21) = 0 Then
                        frames.TestUntil(output) = sim.Seconds + Frames.TestSeconds
                        Log.Write($"output test: {OutputNames(output)} (output {output}) on for {Frames.TestSeconds:0} s")
                    Else
                        ' Manual test output mode (row 100, column 21): each press turns the output on or off.
                        frames.TestUntil(output) = If(frames.Testing(output), 0, Double.MaxValue)
                        Log.Write($"output test: {OutputNames(output)} (output {output}) {If(frames.Testing(output), "on", "off")} until pressed again (manual test output mode)")
                    End If
                End If
            Case CmdTpsCalibrate
                sim.AdvanceTo(clock.Elapsed.TotalSeconds)
                Dim column = If(body(1) = 0, 11, 12)
                Dim old = tables(101, column)
                tables(101, column) = sim.RawTps
                Log.Write($"TPS calibration: {If(body(1) = 0, 0, 100)} % point (row 101, column {column}) = raw {tables(101, column)} (was {old}) at {sim.Tps:0} % throttle")
            Case CmdAccelCalibrate
                sim.AdvanceTo(clock.Elapsed.TotalSeconds)
                If body(1) = 0 Then
                    frames.LevelAccelerometer()
                ElseIf body(1) <= 6 Then
                    frames.AccelOffset((body(1) - 1) \ 2) += If(body(1) Mod 2 = 1, -Frames.AccelStep, Frames.AccelStep)
                End If
                Log.Write($"accelerometer {If(body(1) = 0, "calibrated", "nudge " & body(1))}: offsets X {frames.AccelOffset(0)}, Y {frames.AccelOffset(1)}, Z {frames.AccelOffset(2)}")
            Case CmdClearCodes
                Log.Write($"clear codes received: {frames.Codes.Count} code(s) cleared")
                frames.Codes.Clear()
            Case CmdRestoreDefaults
                tables.RestoreDefaults()
                Array.Clear(frames.AccelOffset, 0, 3)
                configBatchesCounted = 0
                Log.Write("restore defaults received: live tables back to the defaults, accelerometer offsets cleared; the next request gets the configuration batches again")
            Case CmdUpdateMode
                frames.UpdateMode = body(1) <> 0
                versionPending = True
                Log.Write($"update mode {If(frames.UpdateMode, "set", "cleared")}; the next live round starts with the version frame")
            Case Else
                Log.Write($"unknown command 0x{code:X2} ignored (frame < {Log.Hex(body)} >)")
        End Select
    End Sub

    Private Sub SettingsWrite(row As Integer, column As Integer, value As Integer)
        If column >= Tables.Columns Then
            Log.Write($"settings write ignored: row {row}, column {column} is out of range (value {value})")
            Return
        End If
        Dim old = tables(row, column)
        tables(row, column) = value
        Dim note = ""
        Dim width = Tables.Digits(row)
        If width = 0 Then
            note = " (row not reported back)"
        ElseIf column >= Tables.ReportedColumns(row) Then
            note = " (column not reported back)"
        ElseIf value < 0 OrElse value > Fmt.MaxFor(width) Then
            note = $" (reads back clamped: the report has {width} digits)"
        End If
        Log.Write($"settings write: row {row}, column {column}, value {value} (was {old}){note}")
    End Sub

    Private Sub DataRequest()
        requests += 1
        If configBatchesCounted < ConfigBatchesPerSession Then
            configBatchesQueued += ConfigBatchesPerSession - configBatchesCounted
            configBatchesCounted = ConfigBatchesPerSession
            Log.Write($"request #{requests}: {ConfigBatchesPerSession} configuration batches (session {session})")
        Else
            liveRequests += 1
            If liveRequests = 1 OrElse liveRequests Mod LogEveryNthLiveRequest = 0 Then
                sim.AdvanceTo(clock.Elapsed.TotalSeconds)
                Log.Write($"request #{requests}: live (live requests {liveRequests}, rounds sent {liveRounds}; {Describe()})")
            End If
            livePending = True
        End If
        Monitor.PulseAll(Gate)
    End Sub

    Private Sub EndSession()
        configBatchesQueued = 0
        configBatchesCounted = 0
        livePending = False
        liveRequests = 0
        session += 1
        Monitor.PulseAll(Gate)
    End Sub

    Private Function Describe() As String
        Return $"gear {sim.Gear}, {sim.Mph:0} mph, {sim.EngineRpm:0} rpm, TPS {sim.Tps:0} %, {If(sim.Economy, "economy", "sport")}, lockup {If(sim.Lockup, "on", "off")}, {sim.TransTempC:0.0} C"
    End Function

    ' =======================================================================================
    ' Writing: the writer thread sends what the requests asked for.
    ' =======================================================================================

    Public Sub RunWriter()
        While True
            Dim bytes As Byte() = Nothing
            Dim what As String = Nothing
            SyncLock Gate
                While bytes Is Nothing
                    If configBatchesQueued > 0 Then
                        configBatchesQueued -= 1
                        bytes = ConfigBatch()
                        what = $"sent version + 20 tables ({bytes.Length} bytes)"
                    ElseIf livePending Then
                        Dim now = clock.Elapsed
                        Dim due = If(lastLiveSent = TimeSpan.MinValue, now, lastLiveSent + MinLiveGap)
                        If now < due Then
                            Monitor.Wait(Gate, due - now)
                        Else
                            livePending = False
                            lastLiveSent = now
                            liveRounds += 1
                            bytes = LiveRound()
                            If liveRounds = 1 Then what = $"sent first live round ({bytes.Length} bytes; {Describe()})"
                        End If
                    Else
                        Monitor.Wait(Gate)
                    End If
                End While
            End SyncLock

            output.Write(bytes, 0, bytes.Length)
            output.Flush()
            If what IsNot Nothing Then Log.Write(what)
        End While
    End Sub

    Private Function ConfigBatch() As Byte()
        Using ms As New MemoryStream()
            Dim add = Sub(payload As String)
                          Dim b = Frames.Wire(payload)
                          ms.Write(b, 0, b.Length)
                      End Sub
            add(frames.Version())
            For Each row In Tables.ReportedRows
                add(tables.TablePayload(row))
            Next
            Return ms.ToArray()
        End Using
    End Function

    Private Function LiveRound() As Byte()
        sim.AdvanceTo(clock.Elapsed.TotalSeconds)
        Using ms As New MemoryStream()
            If versionPending Then
                versionPending = False
                Dim v = Frames.Wire(frames.Version())
                ms.Write(v, 0, v.Length)
            End If
            For Each payload In frames.LiveRound()
                Dim b = Frames.Wire(payload)
                ms.Write(b, 0, b.Length)
            Next
            Return ms.ToArray()
        End Using
    End Function
End Class
