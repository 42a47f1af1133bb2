Imports System.Text

''' <summary>
''' The device's settings: rows 90 to 111 of 30 Int32 columns each, addressed exactly as the
''' program addresses them in a settings write (row byte, column byte). There is a live set, which
''' every settings write changes and every configuration batch reports, and a saved set, which the
''' make-permanent command (&amp;H53) copies the live set into and a reset (&amp;H49) reloads the
''' live set from.
''' Callers hold the device lock (Device.Gate) around every use.
''' </summary>
Public NotInheritable Class Tables
    Public Const FirstRow As Integer = 90
    Public Const LastRow As Integer = 111
    Public Const Columns As Integer = 30

    Private ReadOnly live(LastRow - FirstRow, Columns - 1) As Integer
    Private ReadOnly saved(LastRow - FirstRow, Columns - 1) As Integer

    Public Sub New()
        LoadDefaults()
        CopyLiveToSaved()
    End Sub

    Public Shared Function IsTableRow(row As Integer) As Boolean
        Return row >= FirstRow AndAlso row <= LastRow
    End Function

    ''' <summary>Live value of a cell. Rows 90-111, columns 0-29.</summary>
    Default Public Property Item(row As Integer, column As Integer) As Integer
        Get
            Return live(row - FirstRow, column)
        End Get
        Set(value As Integer)
            live(row - FirstRow, column) = value
        End Set
    End Property

    ''' <summary>Puts the live set back to the defaults (the restore-defaults command, &amp;H44).</summary>
    Public Sub RestoreDefaults()
        LoadDefaults()
    End Sub

    Public Sub CopyLiveToSaved()
        Array.Copy(live, saved, live.Length)
    End Sub

    ''' <summary>Reloads the live set from the saved set and returns how many cells differed.</summary>
    Public Function RestoreSaved() As Integer
        Dim differing As Integer = 0
        For r = 0 To LastRow - FirstRow
            For c = 0 To Columns - 1
                If live(r, c) <> saved(r, c) Then differing += 1
            Next
        Next
        Array.Copy(saved, live, saved.Length)
        Return differing
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Report format (parseData in the program): each reported row has a letter, and either
    ' thirty 3-digit values in a 96-character payload, twenty 3-digit values in a 66-character
    ' payload (the four shift maps), or eighteen 5-digit values in a 96-character payload
    ' (rows 108-111). Padding up to the exact length is zeros. Rows 90 and 91 are not reported.
    ' ---------------------------------------------------------------------------------------

    ''' <summary>Reported rows in the order a configuration batch sends them.</summary>
    Public Shared ReadOnly ReportedRows As Integer() =
        {92, 93, 94, 95, 96, 97, 98, 99, 100, 101, 102, 103, 104, 105, 106, 107, 108, 109, 110, 111}

    Public Shared Function Letter(row As Integer) As Char
        Select Case row
            Case 92 : Return "F"c
            Case 93 : Return "H"c
            Case 94 : Return "I"c
            Case 95 : Return "J"c
            Case 96 : Return "W"c
            Case 97 : Return "X"c
            Case 98 : Return "Y"c
            Case 99 : Return "Z"c
            Case 100 : Return "G"c
            Case 101 : Return "B"c
            Case 102 : Return "L"c
            Case 103 : Return "U"c
            Case 104 : Return "O"c
            Case 105 : Return "Q"c
            Case 106 : Return "V"c
            Case 107 : Return "1"c
            Case 108 : Return "2"c
            Case 109 : Return "3"c
            Case 110 : Return "4"c
            Case 111 : Return "5"c
            Case Else : Throw New ArgumentOutOfRangeException(NameOf(row), row, "row is not reported")
        End Select
    End Function

    ''' <summary>How many columns of the row are reported.</summary>
    Public Shared Function ReportedColumns(row As Integer) As Integer
        If row >= 92 AndAlso row <= 95 Then Return 20
        If row >= 108 AndAlso row <= 111 Then Return 18
        If row >= 96 AndAlso row <= 107 Then Return 30
        Return 0
    End Function

    ''' <summary>Digits per value in the row's report (0 for rows that are not reported).</summary>
    Public Shared Function Digits(row As Integer) As Integer
        If row >= 108 AndAlso row <= 111 Then Return 5
        If row >= 92 AndAlso row <= 107 Then Return 3
        Return 0
    End Function

    Public Shared Function PayloadLength(row As Integer) As Integer
        If row >= 92 AndAlso row <= 95 Then Return 66
        Return 96
    End Function

    ''' <summary>The payload (no "S"/"E") that reports one row of the live set.</summary>
    Public Function TablePayload(row As Integer) As String
        Dim sb As New StringBuilder()
        sb.Append(Letter(row))
        Dim width = Digits(row)
        For c = 0 To ReportedColumns(row) - 1
            sb.Append(Fmt.Num(Item(row, c), width))
        Next
        Return sb.ToString().PadRight(PayloadLength(row), "0"c)
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Defaults: plain values of the stand-in's own that make sense to the program
    ' (ParseDataArray in frmMain.11.vb says what each row and column is).
    ' ---------------------------------------------------------------------------------------

    Private Sub SetRow(row As Integer, startColumn As Integer, ParamArray values As Integer())
        For i = 0 To values.Length - 1
            Item(row, startColumn + i) = values(i)
        Next
    End Sub

    Private Sub LoadDefaults()
        Array.Clear(live, 0, live.Length)

        ' Rows 92-95, the shift maps in mph: five shifts of four points each, at about 5, 35, 66
        ' and 95 % throttle (the map drawing's bends). Up-shift rows list 1-2, 2-3, 3-4, 4-5, 5-6;
        ' down-shift rows list 2-1, 3-2, 4-3, 5-4, 6-5. Columns 20-29 stay 0.
        ' 92: economy up-shifts
        SetRow(92, 0, 10, 15, 25, 40, 20, 28, 42, 65, 32, 40, 58, 90, 42, 52, 72, 110, 52, 64, 88, 130)
        ' 93: economy down-shifts
        SetRow(93, 0, 6, 8, 14, 25, 14, 18, 28, 45, 24, 30, 42, 70, 34, 42, 56, 88, 44, 54, 70, 108)
        ' 94: sport up-shifts
        SetRow(94, 0, 12, 20, 32, 48, 24, 35, 52, 78, 38, 50, 72, 105, 50, 64, 88, 125, 62, 78, 105, 150)
        ' 95: sport down-shifts
        SetRow(95, 0, 8, 12, 20, 32, 18, 26, 38, 58, 30, 40, 56, 85, 42, 54, 72, 105, 54, 66, 90, 130)

        ' Rows 96-99, GEARxTPS tables: five shifts (1-2 .. 5-6, or 2-1 .. 6-5) of six throttle
        ' columns (0, 20, 40, 60, 80, 100 %), column = shift * 6 + throttle step.
        For shift = 0 To 4
            For stepIndex = 0 To 5
                Dim c = shift * 6 + stepIndex
                Item(96, c) = 600 - 25 * shift - 50 * stepIndex    ' up-shift duration, ms (600 .. 250)
                Item(97, c) = 400 - 20 * shift - 30 * stepIndex    ' down-shift duration, ms (400 .. 170)
                Item(98, c) = 30 + 2 * shift + 10 * stepIndex      ' up-shift duty, % (30 .. 88)
                Item(99, c) = 35 + 2 * shift + 9 * stepIndex       ' down-shift duty, % (35 .. 88)
            Next
        Next

        ' Row 100, general settings.
        Item(100, 1) = 2      ' transmission type: Toyota A340E
        Item(100, 2) = 4      ' forward gears
        Item(100, 3) = 1      ' entry gear
        Item(100, 4) = 3      ' display brightness (1-5)
        Item(100, 5) = 1
        Item(100, 6) = 1      ' protocol: SMART Protocol 2.0
        Item(100, 7) = 1      ' audio on
        Item(100, 9) = 110    ' adaptive max
        Item(100, 10) = 90    ' adaptive min
        Item(100, 11) = 0     ' overdrive shifter off
        Item(100, 12) = 95    ' max TPS for overdrive, %
        Item(100, 13) = 50    ' overdrive TPS duration
        Item(100, 14) = 1     ' down-shift protection on
        Item(100, 15) = 0     ' up-shifter bits
        Item(100, 16) = 50    ' up-shift debounce
        Item(100, 17) = 4     ' TCU-to-RPM
        Item(100, 22) = 0     ' invert digital A (bit mask)
        Item(100, 23) = 0     ' invert digital B
        Item(100, 24) = 0     ' invert digital C
        Item(100, 25) = 0     ' invert outputs
        Item(100, 27) = 121   ' lockup byte: enabled (1) + 3rd, 4th, 5th, 6th (8+16+32+64)
        Item(100, 28) = 3     ' lockup solenoid: C
        Item(100, 29) = 1     ' pressure control (soft shift) on

        ' Row 101, sensors and solenoid duties.
        SetRow(101, 0, 4, 4, 0, 12, 16, 4, 4, 4, 4)   ' PCS solenoid D, tach PPR 4, (PPM is row 108 col 15), input/output shaft PPR 12/16, smoothing 4 x4
        Item(101, 11) = 55    ' TPS calibration 0 %: raw 55 = 1.0 V
        Item(101, 12) = 231   ' TPS calibration 100 %: raw 231 = 4.5 V
        SetRow(101, 13, 100, 100, 100)                ' solenoid A, B, C duty %
        Item(101, 16) = 0     ' DI pull-downs
        Item(101, 17) = 0     ' invert solenoid outputs
        SetRow(101, 21, 60, 55, 50, 45, 40, 35)      ' base duty by supply voltage
        SetRow(101, 27, 80, 80, 80)                   ' base duty P, R, N

        ' Row 102, lockup, windows, stall-up, minimum solenoid currents.
        SetRow(102, 0, 35, 150, 5, 60, 1, 50)         ' lockup mph 35-150, TPS 5-60 %, release on brake, debounce 50
        SetRow(102, 6, 0, 20, 60, 10, 80, 0, 0, 100)  ' window 1 off: mph 20-60, TPS 10-80, brake bits, AI2 0-100
        SetRow(102, 14, 0, 40, 90, 10, 80, 0, 100)    ' window 2 off: mph 40-90, TPS 10-80, AI2 0-100
        SetRow(102, 21, 0, 0, 15, 50, 100)            ' stall-up off: mph 0-15, TPS 50-100
        SetRow(102, 26, 200, 200, 200, 200)           ' minimum current A-D, mA

        ' Row 103, pressure control duties and shift durations.
        SetRow(103, 0, 30, 35, 40, 50, 60, 70)        ' base duty by TPS
        SetRow(103, 6, 80, 90, 80, 40, 50, 60)        ' base duty by selector position
        SetRow(103, 12, 500, 500, 500, 400, 400, 400) ' shift duration by selector position, ms
        SetRow(103, 18, 600, 500, 400, 350, 300, 300) ' shift duration by temperature, ms (cold .. hot)
        SetRow(103, 24, 60, 55, 50, 45, 40, 40)       ' base duty by temperature

        ' Row 104, input functions: engine rpm on frequency input 1, road speed on 2, input
        ' shaft on 3, output shaft on 4; TPS on analog 1, temperature on analog 2, pressure on
        ' analog 3; up button DI1, down button DI2, brake DI3.
        SetRow(104, 0, 1, 2, 3, 4, 0, 1, 0, 2, 3)
        SetRow(104, 12, 1, 2, 3)

        ' Row 105, solenoid pattern per gear (bit 1 = A, 2 = B, 4 = C, 8 = D, 16 = E, 32 = F,
        ' ...) and solenoid roles. 1st A, 2nd A+B, 3rd B, 4th none, 5th E, 6th E+F, reverse none.
        SetRow(105, 19, 1, 3, 2, 0, 16, 48, 0)
        SetRow(105, 26, 1, 1, 2, 3)                   ' A, B shift; C lockup; D pressure control

        ' Row 106, outputs and input types.
        SetRow(106, 0, 100, 100, 0, 0, 0, 0)          ' solenoid D duty, DO1 duty, DO1-DO4 types
        SetRow(106, 6, 1, 2, 3, 0, 0)                 ' DI1 up button, DI2 down button, DI3 brake
        SetRow(106, 11, 1, 4, 4, 0)                   ' AI1 throttle, AI2 and AI3 raw analog
        SetRow(106, 15, 1, 1, 0, 0)                   ' solenoids E, F shift; G, H none
        SetRow(106, 19, 100, 100, 100, 100)           ' solenoid E-H duty
        SetRow(106, 23, 100, 100, 100)                ' DO2-DO4 duty

        ' Row 108 (5-digit values).
        Item(108, 0) = 4500                           ' down-shift protection rpm
        SetRow(108, 3, 0, 100, 0, 7000, 0, 150)       ' chart axis limits
        Item(108, 15) = 4000                          ' speed sensor pulses per mile

        ' Row 109 (5-digit values).
        SetRow(109, 6, 1200, 4500, 50, 300, 300, 100, 1500, 3000, 1000, 5000, 1000, 5000)

        ' Row 110 (5-digit values): rpm shift points 1-2 .. 5-6, solenoid frequencies (Hz).
        SetRow(110, 0, 5800, 5800, 5800, 5800, 5800)
        SetRow(110, 11, 50, 50, 50, 50, 50, 50, 50)
    End Sub
End Class

''' <summary>Fixed-width number formatting for the device's text frames.</summary>
Public NotInheritable Class Fmt
    Private Sub New()
    End Sub

    ''' <summary>The largest value that fits in the given number of digits.</summary>
    Public Shared Function MaxFor(width As Integer) As Integer
        Return CInt(Math.Pow(10, width)) - 1
    End Function

    ''' <summary>Zero-padded, clamped into 0 .. 10^width - 1 so the width never changes.</summary>
    Public Shared Function Num(value As Double, width As Integer) As String
        Dim v As Long = CLng(Math.Round(value))
        If v < 0 Then v = 0
        Dim max As Long = MaxFor(width)
        If v > max Then v = max
        Return v.ToString().PadLeft(width, "0"c)
    End Function
End Class
