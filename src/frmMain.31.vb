Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter on a settings box sends its number to the cell that ParseDataArray fills the box
    ''' from. Empty or non-numeric text is not sent.
    ''' </summary>
    Private Sub SettingBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxForwardGears.KeyDown, TextBoxEntryGear.KeyDown, TextBox15.KeyDown, TextBox11.KeyDown, AdaptiveMax.KeyDown, AdaptiveMin.KeyDown, TextBoxOdTps.KeyDown, TextBoxOdTpsDur.KeyDown, TextBoxUpShiftDebounce.KeyDown, TextBoxTCUtoRPM.KeyDown,
            TextBoxPPR.KeyDown, TBInputShaftPPR.KeyDown, TBOutputShaftPPR.KeyDown, TbSolADuty.KeyDown,
            LockMinMPH.KeyDown, LockMaxMPH.KeyDown, LockMinTPS.KeyDown, LockMaxTPS.KeyDown, LockupDebounce.KeyDown,
            Win1MinMPH.KeyDown, Win1MaxMPH.KeyDown, Win1MinTPS.KeyDown, Win1MaxTPS.KeyDown, Win1MinAI2.KeyDown, Win1MaxAI2.KeyDown,
            Win2MinMPH.KeyDown, Win2MaxMPH.KeyDown, Win2MinTPS.KeyDown, Win2MaxTPS.KeyDown, Win2MinAI2.KeyDown, Win2MaxAI2.KeyDown,
            Win1MinBrake.KeyDown, Win1MaxBrake.KeyDown, Win2MinBrake.KeyDown, Win2MaxBrake.KeyDown,
            StallMinMph.KeyDown, StallMaxMph.KeyDown, StallMinTps.KeyDown, StallMaxTps.KeyDown,
            TbSolAMinCurrent.KeyDown, TbSolBMinCurrent.KeyDown, TbSolCMinCurrent.KeyDown, TbSolDMinCurrent.KeyDown, TbSolDDuty.KeyDown,
            TextBoxDnShiftRPM.KeyDown, TextBoxPPM.KeyDown, LockMinRPM.KeyDown, LockMaxRPM.KeyDown, TbSolDFreq.KeyDown,
            StallMinRpm.KeyDown, StallMaxRpm.KeyDown, Win1MinRPM.KeyDown, Win1MaxRPM.KeyDown, Win2MinRPM.KeyDown, Win2MaxRPM.KeyDown,
            TextBoxRpm1to2.KeyDown, TextBoxRpm2to3.KeyDown, TextBoxRpm3to4.KeyDown, TextBoxRpm4to5.KeyDown, TextBoxRpm5to6.KeyDown, TbSolAFreq.KeyDown, TbSolBFreq.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key stops the TextBox from handling Enter itself.
            e.SuppressKeyPress = True
            If IsNumeric(sender.Text) Then SettingBox(sender, True)
        End If
    End Sub

    ''' <summary>
    ''' Bold marks a value not yet stored: the font is Regular only while the text equals the
    ''' box's last stored value numerically.
    ''' </summary>
    Private Sub SettingBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxForwardGears.TextChanged, TextBoxEntryGear.TextChanged, TextBox15.TextChanged, TextBox11.TextChanged, AdaptiveMax.TextChanged, AdaptiveMin.TextChanged, TextBoxOdTps.TextChanged, TextBoxOdTpsDur.TextChanged, TextBoxUpShiftDebounce.TextChanged, TextBoxTCUtoRPM.TextChanged,
            TextBoxPPR.TextChanged, TBInputShaftPPR.TextChanged, TBOutputShaftPPR.TextChanged, TbSolADuty.TextChanged,
            LockMinMPH.TextChanged, LockMaxMPH.TextChanged, LockMinTPS.TextChanged, LockMaxTPS.TextChanged, LockupDebounce.TextChanged,
            Win1MinMPH.TextChanged, Win1MaxMPH.TextChanged, Win1MinTPS.TextChanged, Win1MaxTPS.TextChanged, Win1MinAI2.TextChanged, Win1MaxAI2.TextChanged,
            Win2MinMPH.TextChanged, Win2MaxMPH.TextChanged, Win2MinTPS.TextChanged, Win2MaxTPS.TextChanged, Win2MinAI2.TextChanged, Win2MaxAI2.TextChanged,
            Win1MinBrake.TextChanged, Win1MaxBrake.TextChanged, Win2MinBrake.TextChanged, Win2MaxBrake.TextChanged,
            StallMinMph.TextChanged, StallMaxMph.TextChanged, StallMinTps.TextChanged, StallMaxTps.TextChanged,
            TbSolAMinCurrent.TextChanged, TbSolBMinCurrent.TextChanged, TbSolCMinCurrent.TextChanged, TbSolDMinCurrent.TextChanged, TbSolDDuty.TextChanged,
            TextBoxDnShiftRPM.TextChanged, TextBoxPPM.TextChanged, LockMinRPM.TextChanged, LockMaxRPM.TextChanged, TbSolDFreq.TextChanged,
            StallMinRpm.TextChanged, StallMaxRpm.TextChanged, Win1MinRPM.TextChanged, Win1MaxRPM.TextChanged, Win2MinRPM.TextChanged, Win2MaxRPM.TextChanged,
            TextBoxRpm1to2.TextChanged, TextBoxRpm2to3.TextChanged, TextBoxRpm3to4.TextChanged, TextBoxRpm4to5.TextChanged, TextBoxRpm5to6.TextChanged, TbSolAFreq.TextChanged, TbSolBFreq.TextChanged
        SettingBox(sender, False)
    End Sub

    ''' <summary>
    ''' Each box's cell (row, column as ParseDataArray reads it), its last stored value and its
    ''' status text. With send True the box's number is sent and stored; either way the font then
    ''' shows whether the text differs from the stored value. None of these boxes is scaled by
    ''' ParseDataArray, so the number goes out as typed.
    ''' </summary>
    Private Sub SettingBox(ByVal box As TextBox, ByVal send As Boolean)
        Select Case True
            Case box Is TextBoxForwardGears : SettingCell(box, send, 100, 2, textboxforwardgearsold, "Forward gears")
            Case box Is TextBoxEntryGear : SettingCell(box, send, 100, 3, textboxentrygearold, "Entry gear")
            Case box Is TextBox15 : SettingCell(box, send, 100, 4, textbox15old, "Display brightness")
            Case box Is TextBox11 : SettingCell(box, send, 100, 5, textbox11old, "Display scroll speed")
            Case box Is AdaptiveMax : SettingCell(box, send, 100, 9, adaptivemaxold, "Adaptive max")
            Case box Is AdaptiveMin : SettingCell(box, send, 100, 10, adaptiveminold, "Adaptive min")
            Case box Is TextBoxOdTps : SettingCell(box, send, 100, 12, textboxodtpsold, "Overdrive TPS")
            Case box Is TextBoxOdTpsDur : SettingCell(box, send, 100, 13, textboxodtpsdurold, "Overdrive TPS duration")
            Case box Is TextBoxUpShiftDebounce : SettingCell(box, send, 100, 16, textboxupshiftdebounceold, "Up shift debounce")
            Case box Is TextBoxTCUtoRPM : SettingCell(box, send, 100, 17, textboxtcutorpmold, "TCU to RPM")
            Case box Is TextBoxPPR : SettingCell(box, send, 101, 1, textboxpprold, "PPR")
            Case box Is TBInputShaftPPR : SettingCell(box, send, 101, 3, TBInputShaftPPRold, "Input shaft PPR")
            Case box Is TBOutputShaftPPR : SettingCell(box, send, 101, 4, TBOutputShaftPPRold, "Output shaft PPR")
            Case box Is TbSolADuty : SettingCell(box, send, 101, 13, SolADutyOld, "Solenoid A duty")
            Case box Is LockMinMPH : SettingCell(box, send, 102, 0, lockupminmphold, "Lockup min MPH")
            Case box Is LockMaxMPH : SettingCell(box, send, 102, 1, lockupmaxmphold, "Lockup max MPH")
            Case box Is LockMinTPS : SettingCell(box, send, 102, 2, lockupmintpsold, "Lockup min TPS")
            Case box Is LockMaxTPS : SettingCell(box, send, 102, 3, lockupmaxtpsold, "Lockup max TPS")
            Case box Is LockupDebounce : SettingCell(box, send, 102, 5, lockupdebounceold, "Lockup debounce")
            Case box Is Win1MinMPH : SettingCell(box, send, 102, 7, win1minmphold, "Window 1 min MPH")
            Case box Is Win1MaxMPH : SettingCell(box, send, 102, 8, win1maxmphold, "Window 1 max MPH")
            Case box Is Win1MinTPS : SettingCell(box, send, 102, 9, win1mintpsold, "Window 1 min TPS")
            Case box Is Win1MaxTPS : SettingCell(box, send, 102, 10, win1maxtpsold, "Window 1 max TPS")
            Case box Is Win1MinBrake : SettingBit(box, send, 0, win1minbrakeold, "Window 1 min brake")
            Case box Is Win1MaxBrake : SettingBit(box, send, 1, win1maxbrakeold, "Window 1 max brake")
            Case box Is Win2MinBrake : SettingBit(box, send, 2, win2minbrakeold, "Window 2 min brake")
            Case box Is Win2MaxBrake : SettingBit(box, send, 3, win2maxbrakeold, "Window 2 max brake")
            Case box Is Win1MinAI2 : SettingCell(box, send, 102, 12, win1minai2old, "Window 1 min AI2")
            Case box Is Win1MaxAI2 : SettingCell(box, send, 102, 13, win1maxai2old, "Window 1 max AI2")
            Case box Is Win2MinMPH : SettingCell(box, send, 102, 15, win2minmphold, "Window 2 min MPH")
            Case box Is Win2MaxMPH : SettingCell(box, send, 102, 16, win2maxmphold, "Window 2 max MPH")
            Case box Is Win2MinTPS : SettingCell(box, send, 102, 17, win2mintpsold, "Window 2 min TPS")
            Case box Is Win2MaxTPS : SettingCell(box, send, 102, 18, win2maxtpsold, "Window 2 max TPS")
            Case box Is Win2MinAI2 : SettingCell(box, send, 102, 19, win2minai2old, "Window 2 min AI2")
            Case box Is Win2MaxAI2 : SettingCell(box, send, 102, 20, win2maxai2old, "Window 2 max AI2")
            Case box Is StallMinMph : SettingCell(box, send, 102, 22, stallminmphold, "Stall min MPH")
            Case box Is StallMaxMph : SettingCell(box, send, 102, 23, stallmaxmphold, "Stall max MPH")
            Case box Is StallMinTps : SettingCell(box, send, 102, 24, stallmintpsold, "Stall min TPS")
            Case box Is StallMaxTps : SettingCell(box, send, 102, 25, stallmaxtpsold, "Stall max TPS")
            ' The minimum currents have no separate "old" field: the value ParseDataArray shows
            ' is the stored one.
            Case box Is TbSolAMinCurrent : SettingCell(box, send, 102, 26, MinACurrent, "Solenoid A min current")
            Case box Is TbSolBMinCurrent : SettingCell(box, send, 102, 27, MinBCurrent, "Solenoid B min current")
            Case box Is TbSolCMinCurrent : SettingCell(box, send, 102, 28, MinCCurrent, "Solenoid C min current")
            Case box Is TbSolDMinCurrent : SettingCell(box, send, 102, 29, MinDCurrent, "Solenoid D min current")
            Case box Is TbSolDDuty : SettingCell(box, send, 106, 0, SolDDutyOld, "Solenoid D duty")
            Case box Is TextBoxDnShiftRPM : SettingCell(box, send, 108, 0, TextBoxDnShiftRPMold, "Down shift RPM")
            ' ParseDataArray fills this box from row 101 column 2 and then again from row 108
            ' column 15; the second one is what stays shown, so that is the cell written.
            Case box Is TextBoxPPM : SettingCell(box, send, 108, 15, textboxppmold, "PPM")
            Case box Is LockMinRPM : SettingCell(box, send, 109, 6, lockupminrpmold, "Lockup min RPM")
            Case box Is LockMaxRPM : SettingCell(box, send, 109, 7, lockupmaxrpmold, "Lockup max RPM")
            Case box Is TbSolDFreq : SettingCell(box, send, 109, 10, SolDFreqOld, "Solenoid D frequency")
            Case box Is StallMinRpm : SettingCell(box, send, 109, 12, stallminrpmold, "Stall min RPM")
            Case box Is StallMaxRpm : SettingCell(box, send, 109, 13, stallmaxrpmold, "Stall max RPM")
            Case box Is Win1MinRPM : SettingCell(box, send, 109, 14, win1minrpmold, "Window 1 min RPM")
            Case box Is Win1MaxRPM : SettingCell(box, send, 109, 15, win1maxrpmold, "Window 1 max RPM")
            Case box Is Win2MinRPM : SettingCell(box, send, 109, 16, win2minrpmold, "Window 2 min RPM")
            Case box Is Win2MaxRPM : SettingCell(box, send, 109, 17, win2maxrpmold, "Window 2 max RPM")
            ' The shift RPMs have no separate "old" field either.
            Case box Is TextBoxRpm1to2 : SettingCell(box, send, 110, 0, RPM1to2, "RPM 1-2")
            Case box Is TextBoxRpm2to3 : SettingCell(box, send, 110, 1, RPM2to3, "RPM 2-3")
            Case box Is TextBoxRpm3to4 : SettingCell(box, send, 110, 2, RPM3to4, "RPM 3-4")
            Case box Is TextBoxRpm4to5 : SettingCell(box, send, 110, 3, RPM4to5, "RPM 4-5")
            Case box Is TextBoxRpm5to6 : SettingCell(box, send, 110, 4, RPM5to6, "RPM 5-6")
            Case box Is TbSolAFreq : SettingCell(box, send, 110, 11, SolAFreqOld, "Solenoid A frequency")
            Case box Is TbSolBFreq : SettingCell(box, send, 110, 12, SolBFreqOld, "Solenoid B frequency")
        End Select
    End Sub

    ''' <summary>
    ''' With send True, stores the box's number in old and LocalData(row, column) and sends it.
    ''' Then bolds the box unless its text equals old.
    ''' </summary>
    Private Sub SettingCell(ByVal box As TextBox, ByVal send As Boolean, ByVal row As Integer, ByVal column As Integer, ByRef old As Integer, ByVal what As String)
        If send Then
            ' Assigning the text to an Integer rounds, so "12.6" is stored and sent as 13.
            old = box.Text
            SendSetting(row, column, old)
            changes = True
            RTBStatus.AppendText("Data sent to device... " & what & vbNewLine)
            AutoSave()
        End If
        If IsNumeric(box.Text) AndAlso box.Text = old Then
            box.Font = New Font(box.Font, FontStyle.Regular)
        Else
            box.Font = New Font(box.Font, FontStyle.Bold)
        End If
    End Sub

    ''' <summary>
    ''' The four window brake boxes show bits 0-3 of row 102 column 11 (WinBrakeByte). A nonzero
    ''' number sets the box's bit, 0 clears it, and the whole byte is sent.
    ''' </summary>
    Private Sub SettingBit(ByVal box As TextBox, ByVal send As Boolean, ByVal bit As Integer, ByRef old As Integer, ByVal what As String)
        If send Then
            old = box.Text
            WinBrakeByte = WinBrakeByte And Not (1 << bit)
            If old <> 0 Then WinBrakeByte = WinBrakeByte Or (1 << bit)
            winbrakeold = WinBrakeByte
            SendSetting(102, 11, WinBrakeByte)
            changes = True
            RTBStatus.AppendText("Data sent to device... " & what & vbNewLine)
            AutoSave()
        End If
        SettingCell(box, False, 102, 11, old, what)
    End Sub

    ''' <summary>
    ''' Finds a duration or duty table box in its collection (LoadTables). Returns the table's
    ''' array, with i the box's 1-based place and row, column the cell ParseDataArray reads
    ''' Table(i) from.
    ''' </summary>
    Private Function TableCell(ByVal box As Object, ByRef i As Integer, ByRef row As Integer, ByRef column As Integer, ByRef what As String) As Integer()
        i = PlaceIn(tblUpShiftDur, box) : If i > 0 Then row = 96 : column = i - 1 : what = "Up shift duration " : Return TableUpShiftDur
        i = PlaceIn(tblDnShiftDur, box) : If i > 0 Then row = 97 : column = i - 1 : what = "Down shift duration " : Return TableDnShiftDur
        i = PlaceIn(tblUpShiftDuty, box) : If i > 0 Then row = 98 : column = i - 1 : what = "Up shift duty " : Return TableUpShiftDuty
        i = PlaceIn(tblDnShiftDuty, box) : If i > 0 Then row = 99 : column = i - 1 : what = "Down shift duty " : Return TableDnShiftDuty
        i = PlaceIn(tblBaseDutyVolt, box) : If i > 0 Then row = 101 : column = 20 + i : what = "Base duty volt " : Return TableBaseDutyVolt
        i = PlaceIn(tblBaseDutyPRN, box) : If i > 0 Then row = 101 : column = 26 + i : what = "Base duty PRN " : Return TableBaseDutyPRN
        i = PlaceIn(tblBaseDuty, box) : If i > 0 Then row = 103 : column = i - 1 : what = "Base duty " : Return TableBaseDuty
        i = PlaceIn(tblBaseDutyPRND, box) : If i > 0 Then row = 103 : column = 5 + i : what = "Base duty PRND " : Return TableBaseDutyPRND
        i = PlaceIn(tblShiftDurPRND, box) : If i > 0 Then row = 103 : column = 11 + i : what = "Shift duration PRND " : Return TableShiftDurPRND
        i = PlaceIn(tblShiftDurTemp, box) : If i > 0 Then row = 103 : column = 17 + i : what = "Shift duration temp " : Return TableShiftDurTemp
        i = PlaceIn(tblBaseDutyTemp, box) : If i > 0 Then row = 103 : column = 23 + i : what = "Base duty temp " : Return TableBaseDutyTemp
        Return Nothing
    End Function

    ''' <summary>
    ''' The 1-based place of box in tbl, or 0 when it is not there.
    ''' </summary>
    Private Function PlaceIn(ByVal tbl As Collection, ByVal box As Object) As Integer
        For n = 1 To tbl.Count
            If tbl(n) Is box Then Return n
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Enter on a table box (LoadTables attaches this to every box of every table) sends its
    ''' number to the table's cell and keeps it in Table(i).
    ''' </summary>
    Private Sub TableBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Dim box As TextBox = sender
            If IsNumeric(box.Text) Then
                Dim i, row, column As Integer
                Dim what As String = ""
                Dim table() As Integer = TableCell(box, i, row, column, what)
                table(i) = box.Text
                SendSetting(row, column, table(i))
                box.Font = New Font(box.Font, FontStyle.Regular)
                changes = True
                RTBStatus.AppendText("Data sent to device... " & what & i & vbNewLine)
                AutoSave()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bold while a table box's text differs from Table(i).
    ''' </summary>
    Private Sub TableBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim box As TextBox = sender
        Dim i, row, column As Integer
        Dim table() As Integer = TableCell(box, i, row, column, "")
        If IsNumeric(box.Text) AndAlso box.Text = table(i) Then
            box.Font = New Font(box.Font, FontStyle.Regular)
        Else
            box.Font = New Font(box.Font, FontStyle.Bold)
        End If
    End Sub

    ''' <summary>
    ''' The serial number box (hidden at load). The device reports its serial as a 5-digit number
    ''' in the "A" frame (0 means none) and parseData shows it with the two-digit prefix of the
    ''' device type and a "C". No settings cell or command carries a serial to the device, so Enter
    ''' only shows the number in LabelSerialNumber the way parseData does.
    ''' </summary>
    Private Sub TextBoxEnterSN_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxEnterSN.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TextBoxEnterSN.Text) Then
                LabelSerialNumber.Text = Choose(connectedtype, "41", "50", "31", "55", "60", "65", "70", "75") & Val(TextBoxEnterSN.Text) & "C"
                RTBStatus.AppendText("Serial number " & LabelSerialNumber.Text & vbNewLine)
            End If
        End If
    End Sub

End Class
