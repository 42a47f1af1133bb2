' Loads a configuration block, from the connected device or from a loaded file, into this form's
' fields, tables and settings controls. ParseDataArray copies rows 90-111 of FileData or McuData
' into LocalData and LocalData2, then reads fixed row and column positions into fields, 1-based
' tables and text boxes, decoding bit masks into check boxes and radio buttons. ConfigLoad runs
' when the device's configuration arrives: it calls ShowSettings and then marks the connection
' online. ShowSettings keeps Filling set across the whole refresh and runs ParseDataArray before
' RefreshShiftMaps. RefreshShiftMaps needs the gear count and the map rows that ParseDataArray has
' just set, and it hides the map cells and graph parts for gears beyond that count.
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.IO.Ports
Imports System.IO


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True, the next ParseDataArray call skips the copy from FileData or McuData and decodes
    ''' LocalData as it already stands. Every call resets it to False, so one skip covers exactly
    ''' one call.
    ''' </summary>
    Dim DataSkip As Boolean
    ''' <summary>
    ''' Each field whose name ends in old holds a setting exactly as ParseDataArray last read it
    ''' from LocalData. Where a second field holds the same setting, both start equal.
    ''' </summary>
    Dim textboxforwardgearsold As Integer
    Dim textboxentrygearold As Integer
    Dim textbox15old As Integer
    Dim textbox11old As Integer
    ''' <summary>
    ''' Set from row 100 column 7 through CBool, so any nonzero stored value gives True and only 0
    ''' gives False.
    ''' </summary>
    Dim audio As Boolean
    Dim adaptivemaxold As Integer
    Dim adaptiveminold As Integer
    Dim OdShifter As Integer
    Dim textboxodtpsold As Integer
    Dim textboxodtpsdurold As Integer
    Dim DnShiftEnable As Integer
    Dim TCUtoRPM As Integer
    Dim textboxtcutorpmold As Integer
    Dim InvertDigitalA As Integer
    Dim InvertDigitalB As Integer
    Dim InvertDigitalC As Integer
    Dim InvertOutputs As Integer
    Dim LockSol As Integer
    Dim PCS As Integer
    Dim PcsSol As Integer
    Dim textboxpprold As Integer
    Dim textboxppmold As Integer
    Dim TBInputShaftPPRold As Integer
    Dim InputShaftPPR As Integer
    Dim TBOutputShaftPPRold As Integer
    Dim OutputShaftPPR As Integer
    Dim SolADuty As Integer
    Dim SolADutyOld As Integer
    Dim SolBDuty As Integer
    Dim SolBDutyOld As Integer
    Dim SolCDuty As Integer
    Dim SolCDutyOld As Integer
    Dim DIxPullDown As Integer
    Dim InvertSolOutputs As Integer
    Dim lockupminmphold As Integer
    Dim lockupmaxmphold As Integer
    Dim lockupmintpsold As Integer
    Dim lockupmaxtpsold As Integer
    Dim LockupBrake As Integer
    Dim lockupdebounceold As Integer
    Dim Win1Enable As Integer
    Dim win1minmphold As Integer
    Dim win1maxmphold As Integer
    Dim win1mintpsold As Integer
    Dim win1maxtpsold As Integer
    Dim winbrakeold As Integer
    ''' <summary>
    ''' Holds four flags in bits 0-3, which ParseDataArray splits into the four Win brake boxes.
    ''' </summary>
    Dim WinBrakeByte As Integer
    Dim win1minbrakeold As Integer
    Dim win1maxbrakeold As Integer
    Dim win2minbrakeold As Integer
    Dim win2maxbrakeold As Integer
    Dim win1minai2old As Integer
    Dim win1maxai2old As Integer
    Dim Win2Enable As Integer
    Dim win2minmphold As Integer
    Dim win2maxmphold As Integer
    Dim win2mintpsold As Integer
    Dim win2maxtpsold As Integer
    Dim win2minai2old As Integer
    Dim win2maxai2old As Integer
    Dim stallminmphold As Integer
    Dim stallmaxmphold As Integer
    Dim stallmintpsold As Integer
    Dim stallmaxtpsold As Integer
    Dim MinACurrent As Integer
    Dim MinBCurrent As Integer
    Dim MinCCurrent As Integer
    Dim MinDCurrent As Integer
    Dim FnKickDownSw As Integer
    Dim FnCruiseControlSw As Integer
    Dim SolAConfigOld As Integer
    Dim SolBConfigOld As Integer
    Dim SolDDutyOld As Integer
    Dim SolDDuty As Integer
    Dim DO1DutyOld As Integer
    Dim do3type As Integer
    Dim do4type As Integer
    Dim AI1TypeOld As Integer
    Dim AI2TypeOld As Integer
    Dim AI3TypeOld As Integer
    Dim AI4TypeOld As Integer
    Dim SolEConfigOld As Integer
    Dim SolFConfigOld As Integer
    Dim SolGConfigOld As Integer
    Dim SolHConfigOld As Integer
    Dim SolEDutyOld As Integer
    Dim SolEDuty As Integer
    Dim SolFDutyOld As Integer
    Dim SolFDuty As Integer
    Dim SolGDutyOld As Integer
    Dim SolGDuty As Integer
    Dim SolHDutyOld As Integer
    Dim SolHDuty As Integer
    Dim Do2DutyOld As Integer
    Dim Do2Duty As Integer
    Dim Do3DutyOld As Integer
    Dim Do3Duty As Integer
    Dim Do4DutyOld As Integer
    Dim Do4Duty As Integer
    Dim TextBoxDnShiftRPMold As Integer
    ''' <summary>
    ''' These six bounds come from row 108, columns 3 to 8, in the order x min, x max, y min, y max,
    ''' z min, z max.
    ''' </summary>
    Dim xAxisMin As Integer
    Dim xAxisMax As Integer
    Dim yAxisMin As Integer
    Dim yAxisMax As Integer
    Dim zAxisMin As Integer
    Dim zAxisMax As Integer
    Dim lockupminrpmold As Integer
    Dim lockupmaxrpmold As Integer
    Dim LockFreq As Integer
    Dim SolDFreqOld As Integer
    Dim DO1FreqOld As Integer
    Dim stallminrpmold As Integer
    Dim stallmaxrpmold As Integer
    Dim win1minrpmold As Integer
    Dim win1maxrpmold As Integer
    Dim win2minrpmold As Integer
    Dim win2maxrpmold As Integer
    ''' <summary>
    ''' RPM values for each upshift, read from row 110, columns 0 to 4.
    ''' </summary>
    Dim RPM1to2 As Integer
    Dim RPM2to3 As Integer
    Dim RPM3to4 As Integer
    Dim RPM4to5 As Integer
    Dim RPM5to6 As Integer
    ''' <summary>
    ''' Frequencies for solenoids A, B, C, E, F, G and H come from row 110, columns 11-17. Solenoid
    ''' D's frequency comes from row 109 column 10 instead.
    ''' </summary>
    Dim SolAFreq As Integer
    Dim SolAFreqOld As Integer
    Dim SolBFreq As Integer
    Dim SolBFreqOld As Integer
    Dim SolCFreq As Integer
    Dim SolCFreqOld As Integer
    Dim SolEFreq As Integer
    Dim SolEFreqOld As Integer
    Dim SolFFreq As Integer
    Dim SolFFreqOld As Integer
    Dim SolGFreq As Integer
    Dim SolGFreqOld As Integer
    Dim SolHFreq As Integer
    Dim SolHFreqOld As Integer

    ''' <summary>
    ''' Decodes LocalData rows 92-110 into fields, tables and controls. When DataSkip is False it
    ''' first refills rows 90-111 from the current source. Every value is read from a fixed
    ''' position, so moving a setting to another row or column must be matched wherever that block
    ''' is written.
    ''' </summary>
    Private Sub ParseDataArray()
        Dim j As Integer
        If DataSkip = False Then
            Dim xdataarray As Integer
            Dim ydataarray As Integer
            ' LoadedFile chooses the source. The block is copied into both LocalData and
            ' LocalData2, so the two arrays start identical over 22 rows of 30 columns, which is
            ' 660 values.
            If LoadedFile = True Then
                Label323.Text = "Loaded File Data"
                RTBStatus.AppendText("File Data" & vbCrLf)
                For xdataarray = 90 To 111
                    For ydataarray = 0 To 29
                        LocalData(xdataarray, ydataarray) = FileData(xdataarray, ydataarray)
                        LocalData2(xdataarray, ydataarray) = FileData(xdataarray, ydataarray)

                    Next
                Next
            Else
                Label323.Text = "Loaded MCU Data"
                RTBStatus.AppendText("USB Data" & vbCrLf)
                For xdataarray = 90 To 111
                    For ydataarray = 0 To 29
                        LocalData(xdataarray, ydataarray) = McuData(xdataarray, ydataarray)
                        LocalData2(xdataarray, ydataarray) = McuData(xdataarray, ydataarray)
                    Next
                Next
            End If
        End If
        ' The reset runs whether or not the copy was skipped, so a skip never carries over to a
        ' later load.
        DataSkip = False
        ' Each of the four shift maps has 20 cells in rows 92-95, columns 0-19. The km/h copy is
        ' the stored mph value times 1.609, so a stored 30 becomes 48.27.
        For j = 0 To 19
            ShiftMapE_MPH(j) = LocalData(92, j)
            ShiftMapE_KPH(j) = LocalData(92, j) * 1.609
            ShiftMapED_MPH(j) = LocalData(93, j)
            ShiftMapED_KPH(j) = LocalData(93, j) * 1.609
            ShiftMapS_MPH(j) = LocalData(94, j)
            ShiftMapS_KPH(j) = LocalData(94, j) * 1.609
            ShiftMapSD_MPH(j) = LocalData(95, j)
            ShiftMapSD_KPH(j) = LocalData(95, j) * 1.609
        Next
        ' Rows 96-99 each hold a 30-entry table. LocalData column j goes to index j + 1, so column
        ' 0 lands in index 1 and column 29 in index 30. The In-prefixed copy of each table
        ' receives the same value.
        For j = 0 To 29
            TableUpShiftDur(j + 1) = LocalData(96, j)
            InTableUpShiftDur(j + 1) = LocalData(96, j)
            TableDnShiftDur(j + 1) = LocalData(97, j)
            InTableDnShiftDur(j + 1) = LocalData(97, j)
            TableUpShiftDuty(j + 1) = LocalData(98, j)
            InTableUpShiftDuty(j + 1) = LocalData(98, j)
            TableDnShiftDuty(j + 1) = LocalData(99, j)
            InTableDnShiftDuty(j + 1) = LocalData(99, j)
        Next
        ' Box j of each 30-entry table (LoadTables) shows Table(j).
        For j = 1 To tblUpShiftDur.Count
            tblUpShiftDur(j).Text = TableUpShiftDur(j)
            tblDnShiftDur(j).Text = TableDnShiftDur(j)
            tblUpShiftDuty(j).Text = TableUpShiftDuty(j)
            tblDnShiftDuty(j).Text = TableDnShiftDuty(j)
        Next

        ' Row 100 holds general settings. Columns 0, 8 and 18-21 are not read here: they keep
        ' options that the live frames report back (frmMain.12.vb).
        TransType = LocalData(100, 1)
        ' ForWardGears is the same variable that RefreshShiftMaps reads as forwardgears, because
        ' VB names ignore case. It decides which map cells and graph parts are visible.
        textboxforwardgearsold = LocalData(100, 2)
        ForWardGears = textboxforwardgearsold
        TextBoxForwardGears.Text = textboxforwardgearsold
        textboxentrygearold = LocalData(100, 3)
        TextBoxEntryGear.Text = LocalData(100, 3)
        textbox15old = LocalData(100, 4)
        TextBox15.Text = textbox15old
        textbox11old = LocalData(100, 5)
        TextBox11.Text = textbox11old
        Protocol = LocalData(100, 6)
        ' Any nonzero value in column 7 checks the audio box.
        audio = CBool(LocalData(100, 7))
        CheckBoxAudio.Checked = audio
        adaptivemaxold = LocalData(100, 9)
        AdaptiveMax.Text = adaptivemaxold
        adaptiveminold = LocalData(100, 10)
        AdaptiveMin.Text = adaptiveminold
        OdShifter = LocalData(100, 11)
        textboxodtpsold = LocalData(100, 12)
        TextBoxOdTps.Text = textboxodtpsold
        textboxodtpsdurold = LocalData(100, 13)
        TextBoxOdTpsDur.Text = textboxodtpsdurold
        DnShiftEnable = LocalData(100, 14)
        UpShifter = LocalData(100, 15)
        ' 2 ^ 5 is 32, so only bit 5 of UpShifter decides the box. For example, 33 And 32 gives
        ' 32, which is nonzero, so the box is checked, while 31 gives 0 and leaves it unchecked.
        CheckBox2.Checked = UpShifter And (2 ^ 5)
        textboxupshiftdebounceold = LocalData(100, 16)
        TextBoxUpShiftDebounce.Text = LocalData(100, 16)
        TCUtoRPM = LocalData(100, 17)
        textboxtcutorpmold = TCUtoRPM
        TextBoxTCUtoRPM.Text = TCUtoRPM
        InvertDigitalA = LocalData(100, 22)
        InvertDigitalB = LocalData(100, 23)
        InvertDigitalC = LocalData(100, 24)
        ' Each input's High button shows its bit of InvertDigitalA or B, in the order that
        ' InvertDigitalA_CheckedChanged and InvertDigitalB_CheckedChanged build them.
        ShowInputLevels(InvertDigitalA, {RBfnUpBtnHigh, RBfnDnBtnHigh, RBfnBrakeHigh, RBfnStallHigh, RBfnAutoHigh, RBfnMapHigh, RBfnWinterHigh, RBfnOverdriveHigh}, {RBfnUpBtnLow, RBfnDnBtnLow, RBfnBrakeLow, RBfnStallLow, RBfnAutoLow, RBfnMapLow, RBfnWinterLow, RBfnOverdriveLow})
        ShowInputLevels(InvertDigitalB, {RBfnParkHigh, RBfnReverseHigh, RBfnNeutralHigh, RBfnDriveHigh, RBfn3rdHigh, RBfn2ndHigh, RBfnLowHigh}, {RBfnParkLow, RBfnReverseLow, RBfnNeutralLow, RBfnDriveLow, RBfn3rdLow, RBfn2ndLow, RBfnLowLow})
        ' Bits 0-3 of InvertOutputs map to DO1-DO4 in order. A stored 9, binary 1001, checks DO1
        ' and DO4 only.
        InvertOutputs = LocalData(100, 25)
        CheckBoxInvertDO1.Checked = InvertOutputs And (2 ^ 0)
        CheckBoxInvertDO2.Checked = InvertOutputs And (2 ^ 1)
        CheckBoxInvertDo3.Checked = InvertOutputs And (2 ^ 2)
        CheckBoxInvertDo4.Checked = InvertOutputs And (2 ^ 3)
        ' The hold button functions, 0 Overdrive Off or 1 Auto/Manual Mode.
        UpBtnFnOld = LocalData(100, HoldUpColumn)
        ' A value other than 0 or 1 matches neither test, which leaves both radio buttons of that
        ' pair as they were.
        If UpBtnFnOld = 0 Then RadioButton85.Checked = True
        If UpBtnFnOld = 1 Then RadioButton86.Checked = True
        DnBtnFnOld = LocalData(HoldDnRow, HoldDnColumn)
        If DnBtnFnOld = 0 Then RadioButton88.Checked = True
        If DnBtnFnOld = 1 Then RadioButton87.Checked = True
        LockupByte = LocalData(100, 27)
        LockSol = LocalData(100, 28)
        PCS = LocalData(100, 29)
        ' Bit 0 is soft shift on; bits 1-5 are its options, shown from the live frames.
        CheckBoxSoft.Checked = PCS And 1
        ' Row 101 column 0 sets PcsSol, separately from the PCS flag in row 100 column 29.
        PcsSol = LocalData(101, 0)
        ' Column 2 of row 101 also goes to TextBoxPPM here, but row 108 column 15 is written to
        ' the same box further down, so that later value is what the box ends up showing.
        textboxpprold = LocalData(101, 1)
        TextBoxPPR.Text = textboxpprold
        textboxppmold = LocalData(101, 2)
        TextBoxPPM.Text = textboxppmold
        TBInputShaftPPRold = LocalData(101, 3)
        InputShaftPPR = TBInputShaftPPRold
        TBInputShaftPPR.Text = InputShaftPPR
        TBOutputShaftPPRold = LocalData(101, 4)
        OutputShaftPPR = TBOutputShaftPPRold
        TBOutputShaftPPR.Text = OutputShaftPPR
        smoothing1 = LocalData(101, 5)
        TBSmoothing1.Text = LocalData(101, 5)
        smoothing2 = LocalData(101, 6)
        TBSmoothing2.Text = LocalData(101, 6)
        smoothing3 = LocalData(101, 7)
        TBSmoothing3.Text = LocalData(101, 7)
        smoothing4 = LocalData(101, 8)
        TBSmoothing4.Text = LocalData(101, 8)
        ' The raw calibration value has 5 subtracted, is divided by 50.2 and is rounded to one
        ' decimal place before the V suffix is added. A raw 5 therefore shows as 0V.
        TPSCal0 = LocalData(101, 11)
        TPSCal0 = TPSCal0 - 5
        TPSCal0 = TPSCal0 / 50.2
        TPSCal0 = Round(TPSCal0, 1)
        LabelTPScal0.Text = TPSCal0 & "V"
        TPSCal100 = LocalData(101, 12)
        TPSCal100 = TPSCal100 - 5
        TPSCal100 = TPSCal100 / 50.2
        TPSCal100 = Round(TPSCal100, 1)
        LabelTPScal100.Text = TPSCal100 & "V"
        ' Each solenoid duty is stored twice, as the working value and its Old copy, and shown
        ' once in its text box.
        SolADuty = LocalData(101, 13)
        SolADutyOld = SolADuty
        TbSolADuty.Text = SolADuty
        SolBDuty = LocalData(101, 14)
        SolBDutyOld = SolBDuty
        TbSolBDuty.Text = SolBDuty
        SolCDuty = LocalData(101, 15)
        SolCDutyOld = SolCDuty
        TbSolCDuty.Text = SolCDuty
        ' Bit i of DIxPullDown checks the pull-down box of input i + 1 across all 8 bits. For
        ' example, 3 checks DI1 and DI2.
        DIxPullDown = LocalData(101, 16)
        CbDI1PullDown.Checked = DIxPullDown And (2 ^ 0)
        CbDI2PullDown.Checked = DIxPullDown And (2 ^ 1)
        CbDI3PullDown.Checked = DIxPullDown And (2 ^ 2)
        CbDI4PullDown.Checked = DIxPullDown And (2 ^ 3)
        CbDI5PullDown.Checked = DIxPullDown And (2 ^ 4)
        CbDI6PullDown.Checked = DIxPullDown And (2 ^ 5)
        CbDI7PullDown.Checked = DIxPullDown And (2 ^ 6)
        CbDI8PullDown.Checked = DIxPullDown And (2 ^ 7)
        ' Only bits 0-3 are decoded, one per solenoid A to D.
        InvertSolOutputs = LocalData(101, 17)
        CheckBoxInvertSolA.Checked = InvertSolOutputs And (2 ^ 0)
        CheckBoxInvertSolB.Checked = InvertSolOutputs And (2 ^ 1)
        CheckBoxInvertSolC.Checked = InvertSolOutputs And (2 ^ 2)
        CheckBoxInvertSolD.Checked = InvertSolOutputs And (2 ^ 3)


        ' Row 101 columns 21-26 fill the six-entry 1-based TableBaseDutyVolt, and columns 27-29
        ' fill the three-entry TableBaseDutyPRN. Each value goes to the table, to its In-prefixed
        ' copy and to its text box.
        TableBaseDutyVolt(1) = LocalData(101, 21)
        InTableBaseDutyVolt(1) = LocalData(101, 21)
        TBBaseDutyVolt1.Text = LocalData(101, 21)
        TableBaseDutyVolt(2) = LocalData(101, 22)
        InTableBaseDutyVolt(2) = LocalData(101, 22)
        TBBaseDutyVolt2.Text = LocalData(101, 22)
        TableBaseDutyVolt(3) = LocalData(101, 23)
        InTableBaseDutyVolt(3) = LocalData(101, 23)
        TBBaseDutyVolt3.Text = LocalData(101, 23)
        TableBaseDutyVolt(4) = LocalData(101, 24)
        InTableBaseDutyVolt(4) = LocalData(101, 24)
        TBBaseDutyVolt4.Text = LocalData(101, 24)
        TableBaseDutyVolt(5) = LocalData(101, 25)
        InTableBaseDutyVolt(5) = LocalData(101, 25)
        TBBaseDutyVolt5.Text = LocalData(101, 25)
        TableBaseDutyVolt(6) = LocalData(101, 26)
        InTableBaseDutyVolt(6) = LocalData(101, 26)
        TBBaseDutyVolt6.Text = LocalData(101, 26)


        TableBaseDutyPRN(1) = LocalData(101, 27)
        InTableBaseDutyPRN(1) = LocalData(101, 27)
        TBBaseDutyPRN1.Text = LocalData(101, 27)
        TableBaseDutyPRN(2) = LocalData(101, 28)
        InTableBaseDutyPRN(2) = LocalData(101, 28)
        TBBaseDutyPRN2.Text = LocalData(101, 28)
        TableBaseDutyPRN(3) = LocalData(101, 29)
        InTableBaseDutyPRN(3) = LocalData(101, 29)
        TBBaseDutyPRN3.Text = LocalData(101, 29)
        ' Row 102 holds the lockup, Win1, Win2 and stall windows, along with the solenoid minimum
        ' currents in columns 26-29. The matching RPM limits live in row 109.
        lockupminmphold = LocalData(102, 0)
        LockMinMPH.Text = lockupminmphold
        lockupmaxmphold = LocalData(102, 1)
        LockMaxMPH.Text = lockupmaxmphold
        lockupmintpsold = LocalData(102, 2)
        LockMinTPS.Text = lockupmintpsold
        lockupmaxtpsold = LocalData(102, 3)
        LockMaxTPS.Text = lockupmaxtpsold
        LockupBrake = LocalData(102, 4)
        lockupdebounceold = LocalData(102, 5)
        LockupDebounce.Text = lockupdebounceold
        Win1Enable = LocalData(102, 6)
        win1minmphold = LocalData(102, 7)
        Win1MinMPH.Text = win1minmphold
        win1maxmphold = LocalData(102, 8)
        Win1MaxMPH.Text = win1maxmphold
        win1mintpsold = LocalData(102, 9)
        Win1MinTPS.Text = win1mintpsold
        win1maxtpsold = LocalData(102, 10)
        Win1MaxTPS.Text = win1maxtpsold
        ' Column 11 is kept whole in winbrakeold and WinBrakeByte and is then split into four 0/1
        ' flags.
        winbrakeold = LocalData(102, 11)
        WinBrakeByte = LocalData(102, 11)
        ' The flags are cleared first so that a bit clear in this load shows 0 rather than keeping
        ' a 1 from an earlier load.
        win1minbrakeold = 0
        win1maxbrakeold = 0
        win2minbrakeold = 0
        win2maxbrakeold = 0

        ' With a stored 5, binary 0101, win1minbrakeold and win2minbrakeold become 1 and the two
        ' max flags stay 0.
        If WinBrakeByte And (1 << 0) Then win1minbrakeold = 1
        If WinBrakeByte And (1 << 1) Then win1maxbrakeold = 1
        If WinBrakeByte And (1 << 2) Then win2minbrakeold = 1
        If WinBrakeByte And (1 << 3) Then win2maxbrakeold = 1

        Win1MinBrake.Text = win1minbrakeold
        Win1MaxBrake.Text = win1maxbrakeold
        Win2MinBrake.Text = win2minbrakeold
        Win2MaxBrake.Text = win2maxbrakeold
        win1minai2old = LocalData(102, 12)
        Win1MinAI2.Text = win1minai2old
        win1maxai2old = LocalData(102, 13)
        Win1MaxAI2.Text = win1maxai2old
        Win2Enable = LocalData(102, 14)
        win2minmphold = LocalData(102, 15)
        Win2MinMPH.Text = win2minmphold
        win2maxmphold = LocalData(102, 16)
        Win2MaxMPH.Text = win2maxmphold
        win2mintpsold = LocalData(102, 17)
        Win2MinTPS.Text = win2mintpsold
        win2maxtpsold = LocalData(102, 18)
        Win2MaxTPS.Text = win2maxtpsold
        win2minai2old = LocalData(102, 19)
        Win2MinAI2.Text = win2minai2old
        win2maxai2old = LocalData(102, 20)
        Win2MaxAI2.Text = win2maxai2old
        StallByte = LocalData(102, 21)
        stallminmphold = LocalData(102, 22)
        StallMinMph.Text = stallminmphold
        stallmaxmphold = LocalData(102, 23)
        StallMaxMph.Text = stallmaxmphold
        stallmintpsold = LocalData(102, 24)
        StallMinTps.Text = stallmintpsold
        stallmaxtpsold = LocalData(102, 25)
        StallMaxTps.Text = stallmaxtpsold
        MinACurrent = LocalData(102, 26)
        TbSolAMinCurrent.Text = MinACurrent
        MinBCurrent = LocalData(102, 27)
        TbSolBMinCurrent.Text = MinBCurrent
        MinCCurrent = LocalData(102, 28)
        TbSolCMinCurrent.Text = MinCCurrent
        MinDCurrent = LocalData(102, 29)
        TbSolDMinCurrent.Text = MinDCurrent

        ' All 30 columns of row 103 form five consecutive six-entry tables: base duty in columns
        ' 0-5, base duty PRND in 6-11, shift duration PRND in 12-17, shift duration temp in 18-23
        ' and base duty temp in 24-29. Table index n comes from column offset n - 1.
        TableBaseDuty(1) = LocalData(103, 0)
        InTableBaseDuty(1) = LocalData(103, 0)
        TBBaseDuty1.Text = LocalData(103, 0)
        TableBaseDuty(2) = LocalData(103, 1)
        InTableBaseDuty(2) = LocalData(103, 1)
        TBBaseDuty2.Text = LocalData(103, 1)
        TableBaseDuty(3) = LocalData(103, 2)
        InTableBaseDuty(3) = LocalData(103, 2)
        TBBaseDuty3.Text = LocalData(103, 2)
        TableBaseDuty(4) = LocalData(103, 3)
        InTableBaseDuty(4) = LocalData(103, 3)
        TBBaseDuty4.Text = LocalData(103, 3)
        TableBaseDuty(5) = LocalData(103, 4)
        InTableBaseDuty(5) = LocalData(103, 4)
        TBBaseDuty5.Text = LocalData(103, 4)
        TableBaseDuty(6) = LocalData(103, 5)
        InTableBaseDuty(6) = LocalData(103, 5)
        TBBaseDuty6.Text = LocalData(103, 5)


        TableBaseDutyPRND(1) = LocalData(103, 6)
        InTableBaseDutyPRND(1) = LocalData(103, 6)
        TBBaseDutyPRND1.Text = LocalData(103, 6)
        TableBaseDutyPRND(2) = LocalData(103, 7)
        InTableBaseDutyPRND(2) = LocalData(103, 7)
        TBBaseDutyPRND2.Text = LocalData(103, 7)
        TableBaseDutyPRND(3) = LocalData(103, 8)
        InTableBaseDutyPRND(3) = LocalData(103, 8)
        TBBaseDutyPRND3.Text = LocalData(103, 8)
        TableBaseDutyPRND(4) = LocalData(103, 9)
        InTableBaseDutyPRND(4) = LocalData(103, 9)
        TBBaseDutyPRND4.Text = LocalData(103, 9)
        TableBaseDutyPRND(5) = LocalData(103, 10)
        InTableBaseDutyPRND(5) = LocalData(103, 10)
        TBBaseDutyPRND5.Text = LocalData(103, 10)
        TableBaseDutyPRND(6) = LocalData(103, 11)
        InTableBaseDutyPRND(6) = LocalData(103, 11)
        TBBaseDutyPRND6.Text = LocalData(103, 11)


        TableShiftDurPRND(1) = LocalData(103, 12)
        InTableShiftDurPRND(1) = LocalData(103, 12)
        TBShiftDurPRND1.Text = LocalData(103, 12)
        TableShiftDurPRND(2) = LocalData(103, 13)
        InTableShiftDurPRND(2) = LocalData(103, 13)
        TBShiftDurPRND2.Text = LocalData(103, 13)
        TableShiftDurPRND(3) = LocalData(103, 14)
        InTableShiftDurPRND(3) = LocalData(103, 14)
        TBShiftDurPRND3.Text = LocalData(103, 14)
        TableShiftDurPRND(4) = LocalData(103, 15)
        InTableShiftDurPRND(4) = LocalData(103, 15)
        TBShiftDurPRND4.Text = LocalData(103, 15)
        TableShiftDurPRND(5) = LocalData(103, 16)
        InTableShiftDurPRND(5) = LocalData(103, 16)
        TBShiftDurPRND5.Text = LocalData(103, 16)
        TableShiftDurPRND(6) = LocalData(103, 17)
        InTableShiftDurPRND(6) = LocalData(103, 17)
        TBShiftDurPRND6.Text = LocalData(103, 17)


        TableShiftDurTemp(1) = LocalData(103, 18)
        InTableShiftDurTemp(1) = LocalData(103, 18)
        TBShiftDurTemp1.Text = LocalData(103, 18)
        TableShiftDurTemp(2) = LocalData(103, 19)
        InTableShiftDurTemp(2) = LocalData(103, 19)
        TBShiftDurTemp2.Text = LocalData(103, 19)
        TableShiftDurTemp(3) = LocalData(103, 20)
        InTableShiftDurTemp(3) = LocalData(103, 20)
        TBShiftDurTemp3.Text = LocalData(103, 20)
        TableShiftDurTemp(4) = LocalData(103, 21)
        InTableShiftDurTemp(4) = LocalData(103, 21)
        TBShiftDurTemp4.Text = LocalData(103, 21)
        TableShiftDurTemp(5) = LocalData(103, 22)
        InTableShiftDurTemp(5) = LocalData(103, 22)
        TBShiftDurTemp5.Text = LocalData(103, 22)
        TableShiftDurTemp(6) = LocalData(103, 23)
        InTableShiftDurTemp(6) = LocalData(103, 23)
        TBShiftDurTemp6.Text = LocalData(103, 23)


        TableBaseDutyTemp(1) = LocalData(103, 24)
        InTableBaseDutyTemp(1) = LocalData(103, 24)
        TBBaseDutyTemp1.Text = LocalData(103, 24)
        TableBaseDutyTemp(2) = LocalData(103, 25)
        InTableBaseDutyTemp(2) = LocalData(103, 25)
        TBBaseDutyTemp2.Text = LocalData(103, 25)
        TableBaseDutyTemp(3) = LocalData(103, 26)
        InTableBaseDutyTemp(3) = LocalData(103, 26)
        TBBaseDutyTemp3.Text = LocalData(103, 26)
        TableBaseDutyTemp(4) = LocalData(103, 27)
        InTableBaseDutyTemp(4) = LocalData(103, 27)
        TBBaseDutyTemp4.Text = LocalData(103, 27)
        TableBaseDutyTemp(5) = LocalData(103, 28)
        InTableBaseDutyTemp(5) = LocalData(103, 28)
        TBBaseDutyTemp5.Text = LocalData(103, 28)
        TableBaseDutyTemp(6) = LocalData(103, 29)
        InTableBaseDutyTemp(6) = LocalData(103, 29)
        TBBaseDutyTemp6.Text = LocalData(103, 29)

        ' Row 104 holds input function assignments. Columns 9-11 are not read here, and column 29
        ' is the hold down button's function, read with the hold up button's above.
        FnRpm = LocalData(104, 0)
        FnMph = LocalData(104, 1)
        FnInputRpm = LocalData(104, 2)
        FnOutputRpm = LocalData(104, 3)
        FnMph2 = LocalData(104, 4)
        FnTps = LocalData(104, 5)
        FnPrnd = LocalData(104, 6)
        FnTemp = LocalData(104, 7)
        FnPres = LocalData(104, 8)
        FnUpBtn = LocalData(104, 12)
        FnDnBtn = LocalData(104, 13)
        FnBrakeSw = LocalData(104, 14)
        FnAutoSw = LocalData(104, 15)
        FnMapSw = LocalData(104, 16)
        FnOverdriveSw = LocalData(104, 17)
        FnStallSw = LocalData(104, 18)
        FnParkSw = LocalData(104, 19)
        FnReverseSw = LocalData(104, 20)
        FnNeutralSw = LocalData(104, 21)
        FnDriveSw = LocalData(104, 22)
        Fn3rdSw = LocalData(104, 23)
        Fn2ndSw = LocalData(104, 24)
        FnLowSw = LocalData(104, 25)
        FnWinterSw = LocalData(104, 26)
        ' These two function assignments are kept in this file's own fields, while the other Fn
        ' values are assigned to names declared outside it.
        FnKickDownSw = LocalData(104, 27)
        FnCruiseControlSw = LocalData(104, 28)

        ' Row 105 columns 19-25 give the solenoid for each of the six forward gears and reverse.
        ' Columns 26-29 give the configurations of solenoids A to D, each stored both as current
        ' and Old.
        FirstSol = LocalData(105, 19)
        SecondSol = LocalData(105, 20)
        ThirdSol = LocalData(105, 21)
        FourthSol = LocalData(105, 22)
        FifthSol = LocalData(105, 23)
        SixthSol = LocalData(105, 24)
        ReverseSol = LocalData(105, 25)

        SolAConfig = LocalData(105, 26)
        SolAConfigOld = LocalData(105, 26)
        SolBConfig = LocalData(105, 27)
        SolBConfigOld = LocalData(105, 27)
        SolCConfig = LocalData(105, 28)
        SolCConfigOld = LocalData(105, 28)
        SolDConfig = LocalData(105, 29)
        SolDConfigOld = LocalData(105, 29)

        ' Row 106 holds output duties and types, input types, the configurations of solenoids E to
        ' H in columns 15-18, and their duties in columns 19-22.
        SolDDutyOld = LocalData(106, 0)
        SolDDuty = SolDDutyOld
        TbSolDDuty.Text = SolDDutyOld
        DO1DutyOld = LocalData(106, 1)
        TbDO1Duty.Text = DO1DutyOld
        ' Each output and analog input type is read into both its Old copy and its working
        ' variable. The digital input types in columns 6-10 get only the working variable.
        DO1TypeOld = LocalData(106, 2)
        do1type = LocalData(106, 2)
        DO2TypeOld = LocalData(106, 3)
        do2type = LocalData(106, 3)

        do3type = LocalData(106, 4)
        do4type = LocalData(106, 5)
        di1type = LocalData(106, 6)
        di2type = LocalData(106, 7)
        di3type = LocalData(106, 8)
        di4type = LocalData(106, 9)
        di5type = LocalData(106, 10)
        AI1TypeOld = LocalData(106, 11)
        ai1type = AI1TypeOld
        AI2TypeOld = LocalData(106, 12)
        ai2type = AI2TypeOld
        AI3TypeOld = LocalData(106, 13)
        ai3type = AI3TypeOld
        AI4TypeOld = LocalData(106, 14)
        ai4type = AI4TypeOld

        SolEConfig = LocalData(106, 15)
        SolEConfigOld = LocalData(106, 15)
        SolFConfig = LocalData(106, 16)
        SolFConfigOld = LocalData(106, 16)
        SolGConfig = LocalData(106, 17)
        SolGConfigOld = LocalData(106, 17)
        SolHConfig = LocalData(106, 18)
        SolHConfigOld = LocalData(106, 18)
        SolEDutyOld = LocalData(106, 19)
        SolEDuty = SolEDutyOld
        TbSolEDuty.Text = SolEDutyOld
        SolFDutyOld = LocalData(106, 20)
        SolFDuty = SolFDutyOld
        TbSolFDuty.Text = SolFDutyOld
        SolGDutyOld = LocalData(106, 21)
        SolGDuty = SolGDutyOld
        TbSolGDuty.Text = SolGDutyOld
        SolHDutyOld = LocalData(106, 22)
        SolHDuty = SolHDutyOld
        TbSolHDuty.Text = SolHDutyOld

        Do2DutyOld = LocalData(106, 23)
        Do2Duty = Do2DutyOld
        TbDO2Duty.Text = Do2DutyOld
        Do3DutyOld = LocalData(106, 24)
        Do3Duty = Do3DutyOld
        TbDO3Duty.Text = Do3DutyOld

        Do4DutyOld = LocalData(106, 25)
        Do4Duty = Do4DutyOld
        TbDO4Duty.Text = Do4DutyOld

        ' Row 108 column 0 is the downshift RPM, shown in TextBoxDnShiftRPM.
        TextBoxDnShiftRPMold = LocalData(108, 0)
        TextBoxDnShiftRPM.Text = TextBoxDnShiftRPMold

        xAxisMin = LocalData(108, 3)
        xAxisMax = LocalData(108, 4)
        yAxisMin = LocalData(108, 5)
        yAxisMax = LocalData(108, 6)
        zAxisMin = LocalData(108, 7)
        zAxisMax = LocalData(108, 8)

        ' This replaces the TextBoxPPM value set from row 101 column 2 earlier in this method.
        textboxppmold = LocalData(108, 15)
        TextBoxPPM.Text = textboxppmold

        lockupminrpmold = LocalData(109, 6)
        LockMinRPM.Text = lockupminrpmold
        lockupmaxrpmold = LocalData(109, 7)
        LockMaxRPM.Text = lockupmaxrpmold
        LockFreq = LocalData(109, 8)
        TbLockFreq.Text = LockFreq
        textboxpcsfreqold = LocalData(109, 9)
        ' Column 10 feeds four boxes: TbSolDFreq shows the bare number and the other three add an
        ' Hz suffix.
        SolDFreqOld = LocalData(109, 10)
        TbSolDFreq.Text = SolDFreqOld
        TextBoxPcsFreq.Text = SolDFreqOld & "Hz"
        TextBox64.Text = SolDFreqOld & "Hz"
        TextBox68.Text = SolDFreqOld & "Hz"
        DO1FreqOld = LocalData(109, 11)
        TbDO1Freq.Text = DO1FreqOld
        ' The stall, Win1 and Win2 RPM windows sit in row 109 columns 12-17, in min/max pairs.
        stallminrpmold = LocalData(109, 12)
        StallMinRpm.Text = stallminrpmold
        stallmaxrpmold = LocalData(109, 13)
        StallMaxRpm.Text = stallmaxrpmold
        win1minrpmold = LocalData(109, 14)
        Win1MinRPM.Text = win1minrpmold
        win1maxrpmold = LocalData(109, 15)
        Win1MaxRPM.Text = win1maxrpmold
        win2minrpmold = LocalData(109, 16)
        Win2MinRPM.Text = win2minrpmold
        win2maxrpmold = LocalData(109, 17)
        Win2MaxRPM.Text = win2maxrpmold


        ' Row 110 columns 0-4 hold one RPM per upshift, from 1-2 through 5-6.
        RPM1to2 = LocalData(110, 0)
        TextBoxRPM1to2.Text = RPM1to2
        RPM2to3 = LocalData(110, 1)
        TextBoxRPM2to3.Text = RPM2to3
        RPM3to4 = LocalData(110, 2)
        TextBoxRPM3to4.Text = RPM3to4
        RPM4to5 = LocalData(110, 3)
        TextBoxRPM4to5.Text = RPM4to5
        RPM5to6 = LocalData(110, 4)
        TextBoxRPM5to6.Text = RPM5to6


        ' Each frequency is kept as the working value, its Old copy and its text box, mirroring
        ' the duty fields.
        SolAFreq = LocalData(110, 11)
        SolAFreqOld = SolAFreq
        TbSolAFreq.Text = SolAFreq
        SolBFreq = LocalData(110, 12)
        SolBFreqOld = SolBFreq
        TbSolBFreq.Text = SolBFreq
        SolCFreq = LocalData(110, 13)
        SolCFreqOld = SolCFreq
        TbSolCFreq.Text = SolCFreq
        SolEFreq = LocalData(110, 14)
        SolEFreqOld = SolEFreq
        TbSolEFreq.Text = SolEFreq
        SolFFreq = LocalData(110, 15)
        SolFFreqOld = SolFFreq
        TbSolFFreq.Text = SolFFreq
        SolGFreq = LocalData(110, 16)
        SolGFreqOld = SolGFreq
        TbSolGFreq.Text = SolGFreq
        SolHFreq = LocalData(110, 17)
        SolHFreqOld = SolHFreq
        TbSolHFreq.Text = SolHFreq


    End Sub ' ParseDataArray

    ''' <summary>
    ''' Checks the High button of input i when bit i of mask is set, its Low button when not.
    ''' </summary>
    Private Sub ShowInputLevels(ByVal mask As Integer, ByVal high() As RadioButton, ByVal low() As RadioButton)
        ' Input i is shown High when bit i of mask is set. A mask of 5 shows inputs 0 and 2 as
        ' High and the rest as Low. Bits at or beyond the array length are ignored, so bit 7 of
        ' InvertDigitalB shows nowhere. The low array needs at least as many entries as high.
        For i = 0 To high.Length - 1
            high(i).Checked = (mask And (1 << i)) <> 0
            ' Setting the Low button explicitly keeps each pair consistent even when the buttons
            ' do not share a group.
            low(i).Checked = Not high(i).Checked
        Next
    End Sub

    ''' <summary>
    ''' Runs once the device's configuration has arrived: fills the settings and shows the online
    ''' state.
    ''' </summary>
    Private Sub ConfigLoad()
        ' Once ConfigLoaded is True, later arrivals change nothing, so the settings are filled
        ' only once per load.
        If ConfigLoaded = True Then Exit Sub

        ' ShowSettings runs while ConfigLoaded is still False. The connection flags and the online
        ' status are set only after the fill has completed.
        ShowSettings()

        USBConnected = True
        ConfigLoaded = True
        DataStarted = True
        connecting = False
        FirstTime = False

        status.Text = "USB Device Online"
        RTBStatus.AppendText("Configuration loaded" & vbNewLine)
        GreenStatusOn.Visible = True
        YellowStatusOn.Visible = False
        PictureBoxConnecting.Visible = False
        ' Any connectedtype other than 1 to 5 shows as N/A.
        ConnType.Text = "SMART Device Type = " & DeviceTypeName(connectedtype)
        CheckBoxChanges.Enabled = True
    End Sub

    ''' <summary>
    ''' The name of a device type, as the connection page and the loaded map file show it.
    ''' </summary>
    Private Function DeviceTypeName(ByVal type As Integer) As String
        ' Types 1-3 name shift boxes and 4-5 name TCMs. Every other value, including 0 and
        ' negatives, returns N/A.
        Select Case type
            Case 1 : Return "SMART 75 Shift Box"
            Case 2 : Return "SMART 100.1 Shift Box"
            Case 3 : Return "SMART 50.1 Shift Box"
            Case 4 : Return "SMART 150 TCM"
            Case 5 : Return "SMART 250 TCM"
            Case Else : Return "N/A"
        End Select
    End Function

    ''' <summary>
    ''' True while the program itself fills the settings controls, so that their change events
    ''' send nothing back.
    ''' </summary>
    Dim Filling As Boolean

    ''' <summary>
    ''' Fills the settings controls and the shift maps from the device's or the file's data.
    ''' </summary>
    Private Sub ShowSettings()
        ' Filling wraps every step below, so that controls changed by ParseDataArray and the
        ' refreshes do not send their new values back.
        Filling = True
        showitems()
        FillComboBoxes()
        ' ParseDataArray must come before RefreshShiftMaps, which reads ForWardGears and LocalData
        ' rows 92-95 as ParseDataArray has just set them. RefreshComboBox also runs after the
        ' fill.
        ParseDataArray()
        RefreshComboBox()
        RefreshShiftMaps()
        Filling = False
    End Sub

    ''' <summary>
    ''' Shows the four shift maps in mph or km/h as StandardMeasure says, in the cells and the
    ''' graphs, from LocalData rows 92-95, where the map cells keep each value they send (in mph).
    ''' </summary>
    Private Sub RefreshShiftMaps()
        ' Values are stored in mph, so the factor is 1 when StandardMeasure is True and 1.609
        ' otherwise. A stored 40 shows as 40 in mph or 64.36 in km/h.
        Dim unit As Double = 1.609
        If StandardMeasure = True Then unit = 1
        For j = 0 To 19
            ShiftMapE(j) = LocalData(92, j) * unit
            ShiftMapED(j) = LocalData(93, j) * unit
            ShiftMapS(j) = LocalData(94, j) * unit
            ShiftMapSD(j) = LocalData(95, j) * unit
            ' Cells are found by name, from TBShiftMapE0 to TBShiftMapSD19. Controls.Find returns
            ' an empty array when no control has that name, and indexing it with (0) then throws,
            ' so every one of the 80 named boxes must exist.
            Controls.Find("TBShiftMapE" & j, True)(0).Text = ShiftMapE(j)
            Controls.Find("TBShiftMapED" & j, True)(0).Text = ShiftMapED(j)
            Controls.Find("TBShiftMapS" & j, True)(0).Text = ShiftMapS(j)
            Controls.Find("TBShiftMapSD" & j, True)(0).Text = ShiftMapSD(j)
            ' Cells 8 to 19 belong to the 3-4, 4-5 and 5-6 shifts, shown as the graphs draw them.
            For Each map In New String() {"E", "ED", "S", "SD"}
                ' Integer division groups the cells in fours, and a group is shown when
                ' forwardgears exceeds its group number plus one. With 4 gears, cells 0-11 stay
                ' visible and cells 12-19 are hidden, because for j = 12 the test is 4 > 4, which
                ' is False.
                Controls.Find("TBShiftMap" & map & j, True)(0).Visible = forwardgears > j \ 4 + 1
            Next
        Next
        ' Each set of pictures and labels follows the same gear count: the first set needs more
        ' than 3 gears, the next more than 4 and the last more than 5.
        For Each c As Control In New Control() {PB34, PB43, PBS34, PBS43, Label44, Label77, Label162, Label170}
            c.Visible = forwardgears > 3
        Next
        For Each c As Control In New Control() {PB45, PB54, PBS45, PBS54, Label85, Label83, Label161, Label169}
            c.Visible = forwardgears > 4
        Next
        For Each c As Control In New Control() {PB56, PB65, PBS56, PBS65, Label89, Label87, Label160, Label163}
            c.Visible = forwardgears > 5
        Next
        ' Both graphs are redrawn last, after the cell values and visibility are in place.
        UpdateShiftMap()
        UpdateShiftMapS()
    End Sub

End Class
