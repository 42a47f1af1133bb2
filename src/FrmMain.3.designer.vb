Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.GroupBox58 = New System.Windows.Forms.GroupBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelMainFrm = New System.Windows.Forms.Panel()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPageConn.SuspendLayout()
        Me.GroupBoxLoadedMapFile.SuspendLayout()
        CType(Me.FileLedOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileLedOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxStatus.SuspendLayout()
        Me.GroupBoxSave.SuspendLayout()
        Me.GroupBoxMaps.SuspendLayout()
        Me.GroupDatalog.SuspendLayout()
        CType(Me.DatalogLEDon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatalogLEDoff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAbout.SuspendLayout()
        CType(Me.UpdateIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxConnectedDevice.SuspendLayout()
        Me.CONN.SuspendLayout()
        CType(Me.PictureBoxConnecting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GreenStatusOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GreenStatusOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YellowStatusOn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AuxDevices.SuspendLayout()
        Me.GroupBoxSmartCan3.SuspendLayout()
        Me.GroupBoxSmartCan2.SuspendLayout()
        Me.GroupBoxSmartCan1.SuspendLayout()
        Me.TabPageInterface.SuspendLayout()
        Me.GBSmart2Expansion.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBoxColoredBoxes.SuspendLayout()
        Me.GroupBoxHoldDn.SuspendLayout()
        Me.GroupBoxHoldUp.SuspendLayout()
        Me.GroupBoxDisplay.SuspendLayout()
        Me.GroupBoxEcoLed.SuspendLayout()
        Me.GroupBoxAudioBeeps.SuspendLayout()
        Me.GroupBoxPRND.SuspendLayout()
        Me.GroupBoxDispProto.SuspendLayout()
        Me.TabPageDiag.SuspendLayout()
        Me.GbDoSwitchStates.SuspendLayout()
        Me.PanelDO4.SuspendLayout()
        CType(Me.DO4InputLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDO1.SuspendLayout()
        CType(Me.DO1InputLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDO3.SuspendLayout()
        CType(Me.DO3InputLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDO2.SuspendLayout()
        CType(Me.DO2InputLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GbAnalogSwitchStates.SuspendLayout()
        Me.PanelAI4.SuspendLayout()
        CType(Me.AI4Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI13LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAI1.SuspendLayout()
        CType(Me.AI1Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI10LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAI3.SuspendLayout()
        CType(Me.AI3Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI12LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAI2.SuspendLayout()
        CType(Me.AI2Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI11LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSOL.SuspendLayout()
        Me.PanelSolH.SuspendLayout()
        CType(Me.SolHLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSolD.SuspendLayout()
        CType(Me.SolDled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolDledOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSolG.SuspendLayout()
        CType(Me.SolGled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSolC.SuspendLayout()
        CType(Me.SolCled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolCledOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSolF.SuspendLayout()
        CType(Me.SolFled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.SolBled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolBledOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSolE.SuspendLayout()
        CType(Me.SolEled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolEledOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.SolAled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolAledOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDO.SuspendLayout()
        Me.GbTestDo4.SuspendLayout()
        CType(Me.DO4LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GbTestDo3.SuspendLayout()
        CType(Me.DO3LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GbTestDo2.SuspendLayout()
        CType(Me.DO2LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DO2LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GbTestDo1.SuspendLayout()
        CType(Me.DO1LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DO1LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAI.SuspendLayout()
        Me.GroupBoxRatchet.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBoxShiftSelect.SuspendLayout()
        Me.GroupBoxDI.SuspendLayout()
        Me.PanelDI1.SuspendLayout()
        CType(Me.DI1LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI1LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDI2.SuspendLayout()
        CType(Me.DI2LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI2LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDI5.SuspendLayout()
        CType(Me.DI5LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI5LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDI6.SuspendLayout()
        CType(Me.DI6LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI6LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDI7.SuspendLayout()
        CType(Me.DI7LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI7LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDI8.SuspendLayout()
        CType(Me.DI8LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI8LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDI4.SuspendLayout()
        CType(Me.DI4LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI4LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDI3.SuspendLayout()
        CType(Me.DI3LED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI3LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDF.SuspendLayout()
        Me.PanelAuto.SuspendLayout()
        CType(Me.AutoInputLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoInputLED2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMap.SuspendLayout()
        CType(Me.MapInputLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapInputLed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEco.SuspendLayout()
        CType(Me.EcoLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelOd.SuspendLayout()
        CType(Me.OdLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OdLedOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelStall.SuspendLayout()
        CType(Me.StallupInputLedOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StallupDiagLEDOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBrake.SuspendLayout()
        CType(Me.BrakeLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcsLed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTCU.SuspendLayout()
        CType(Me.TcuActiveLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelLimp.SuspendLayout()
        CType(Me.LimpModeLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimpModeLed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel39.SuspendLayout()
        CType(Me.DnBtnLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnBtnLedOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel40.SuspendLayout()
        CType(Me.UpBtnLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpBtnLedOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOutCurrent.SuspendLayout()
        Me.PanelCurrentDO34.SuspendLayout()
        Me.PanelCurrentEFG.SuspendLayout()
        Me.TabPageDnShift.SuspendLayout()
        Me.GroupBoxODdnshift.SuspendLayout()
        Me.GroupBoxDNSHFTPROTO.SuspendLayout()
        Me.TabPageUpShift.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxUpShiftEnable.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxRpmTps.SuspendLayout()
        Me.GroupBoxUpShiftDebounce.SuspendLayout()
        Me.GroupBoxRPM5to6.SuspendLayout()
        Me.GroupBoxRPM4to5.SuspendLayout()
        Me.GroupBoxRPM3to4.SuspendLayout()
        Me.GroupBoxRPM2to3.SuspendLayout()
        Me.GroupBoxRPM1to2.SuspendLayout()
        Me.TabPageAdv.SuspendLayout()
        Me.GBDIxPullDown.SuspendLayout()
        Me.GroupBoxAccelerometer.SuspendLayout()
        Me.GroupBoxCalibrateTPS.SuspendLayout()
        Me.GroupBoxRatchetCal.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.GroupBoxPPM.SuspendLayout()
        Me.GroupBoxUnit.SuspendLayout()
        Me.GroupBoxPPR.SuspendLayout()
        Me.GroupBoxGear.SuspendLayout()
        Me.GroupBoxNumGears.SuspendLayout()
        Me.GroupBoxSlip.SuspendLayout()
        Me.GroupBoxAdaptive.SuspendLayout()
        Me.GroupBoxPG.SuspendLayout()
        Me.GroupBoxDefaults.SuspendLayout()
        Me.GroupBoxRatio.SuspendLayout()
        Me.GroupBoxOutputRPM.SuspendLayout()
        Me.GroupBoxInputRPM.SuspendLayout()
        Me.GroupBoxDTCs.SuspendLayout()
        Me.TabPageLock.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBoxLockEnable.SuspendLayout()
        Me.PanelLockPWM.SuspendLayout()
        CType(Me.LockLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LockupBoxRPM.SuspendLayout()
        Me.LockupBoxMPH.SuspendLayout()
        Me.LockupBoxTPS.SuspendLayout()
        Me.LockupBoxConfig.SuspendLayout()
        Me.LockupBox6.SuspendLayout()
        Me.LockupBox5.SuspendLayout()
        Me.LockupBox4.SuspendLayout()
        Me.LockupBox3.SuspendLayout()
        Me.LockupBox2.SuspendLayout()
        Me.LockupBox1.SuspendLayout()
        Me.TabPageSoft.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBoxSoftshiftEnable.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBoxPCSdownshift2.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBoxPCSdownshift.SuspendLayout()
        Me.GroupBoxPCSupshift.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPageWin.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBoxStall.SuspendLayout()
        CType(Me.StallupLEDon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StallupLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxWin2.SuspendLayout()
        CType(Me.Window2LEDon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Window2LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxWin1.SuspendLayout()
        CType(Me.Window1LEDon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Window1LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageInput.SuspendLayout()
        Me.GroupBoxDIxConfig2.SuspendLayout()
        Me.GroupBox80.SuspendLayout()
        Me.GroupBox81.SuspendLayout()
        Me.GroupBox82.SuspendLayout()
        Me.GroupBox83.SuspendLayout()
        Me.GroupBox84.SuspendLayout()
        Me.GroupBox78.SuspendLayout()
        Me.GroupBox85.SuspendLayout()
        Me.GroupBoxDIxConfig3.SuspendLayout()
        Me.GroupBox86.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox89.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox88.SuspendLayout()
        Me.GroupBox73.SuspendLayout()
        Me.GroupBoxAI4.SuspendLayout()
        Me.GroupBox87.SuspendLayout()
        Me.GroupBox74.SuspendLayout()
        Me.GroupBoxAI3.SuspendLayout()
        Me.GroupBox79.SuspendLayout()
        Me.GroupBoxAI1.SuspendLayout()
        Me.GroupBoxAI2.SuspendLayout()
        Me.GroupBoxDIxConfig1.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox72.SuspendLayout()
        Me.GroupBox71.SuspendLayout()
        Me.GroupBox70.SuspendLayout()
        Me.GroupBox77.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBoxDIx.SuspendLayout()
        Me.GroupBoxDI10.SuspendLayout()
        Me.GroupBoxDI5.SuspendLayout()
        Me.GroupBoxDI9.SuspendLayout()
        Me.GroupBoxDI4.SuspendLayout()
        Me.GroupBoxDI8.SuspendLayout()
        Me.GroupBoxDI3.SuspendLayout()
        Me.GroupBoxDI7.SuspendLayout()
        Me.GroupBoxDI2.SuspendLayout()
        Me.GroupBoxDI6.SuspendLayout()
        Me.GroupBoxDI1.SuspendLayout()
        Me.GroupBoxAIx.SuspendLayout()
        Me.GroupBox90.SuspendLayout()
        Me.GroupBox91.SuspendLayout()
        Me.GbPres2.SuspendLayout()
        Me.GBpres1.SuspendLayout()
        Me.GBtemp.SuspendLayout()
        Me.GBprnd.SuspendLayout()
        Me.GBtps.SuspendLayout()
        Me.GBFreqInput.SuspendLayout()
        Me.GBmph2.SuspendLayout()
        Me.GBoutputRPM.SuspendLayout()
        Me.GBinputRpm.SuspendLayout()
        Me.GBmph.SuspendLayout()
        Me.GBrpm.SuspendLayout()
        Me.GroupBoxInvertDI.SuspendLayout()
        Me.PanelDI678910.SuspendLayout()
        Me.TabPageOutput.SuspendLayout()
        Me.TabControlOutputs.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBoxInvertDO.SuspendLayout()
        Me.GroupBoxInvertSolX.SuspendLayout()
        Me.GbSolMinCurrent.SuspendLayout()
        Me.GroupBoxSolNeutral.SuspendLayout()
        Me.PanelEFGneutral.SuspendLayout()
        Me.GroupBoxSolPark.SuspendLayout()
        Me.PanelEFGpark.SuspendLayout()
        Me.GroupBoxDOx.SuspendLayout()
        Me.GroupBoxDO4.SuspendLayout()
        Me.GroupBoxDO3.SuspendLayout()
        Me.GroupBoxDO2.SuspendLayout()
        Me.GroupBoxDO1.SuspendLayout()
        Me.GroupBoxSOLx.SuspendLayout()
        Me.GroupBoxSolH.SuspendLayout()
        Me.GroupBoxSolG.SuspendLayout()
        Me.GroupBoxSolF.SuspendLayout()
        Me.GroupBoxSolE.SuspendLayout()
        Me.GroupBoxSolD.SuspendLayout()
        Me.GroupBoxSolC.SuspendLayout()
        Me.GroupBoxSolB.SuspendLayout()
        Me.GroupBoxSolA.SuspendLayout()
        Me.GroupBoxSol1st.SuspendLayout()
        Me.PanelEFG1.SuspendLayout()
        Me.GroupBoxSolReverse.SuspendLayout()
        Me.PanelEFGreverse.SuspendLayout()
        Me.GroupBoxSol2nd.SuspendLayout()
        Me.PanelEFG2.SuspendLayout()
        Me.GroupBoxSol6th.SuspendLayout()
        Me.PanelEFG6.SuspendLayout()
        Me.GroupBoxSol3rd.SuspendLayout()
        Me.PanelEFG3.SuspendLayout()
        Me.GroupBoxSol5th.SuspendLayout()
        Me.PanelEFG5.SuspendLayout()
        Me.GroupBoxSol4th.SuspendLayout()
        Me.PanelEFG4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBoxDO4pwm.SuspendLayout()
        Me.GroupBoxDO3pwm.SuspendLayout()
        Me.GroupBoxSOLXpwm.SuspendLayout()
        Me.GroupBoxDO2pwm.SuspendLayout()
        Me.GroupBoxSolGPwm.SuspendLayout()
        Me.GroupBoxSolFPwm.SuspendLayout()
        Me.GroupBoxSolEPwm.SuspendLayout()
        Me.GroupBoxSolHPwm.SuspendLayout()
        Me.GroupBoxDO1pwm.SuspendLayout()
        Me.GroupBoxSolCPwm.SuspendLayout()
        Me.GroupBoxSolBPwm.SuspendLayout()
        Me.GroupBoxSolAPwm.SuspendLayout()
        Me.GroupBoxSolDPwm.SuspendLayout()
        Me.TabPageShiftE.SuspendLayout()
        CType(Me.PB56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox46.SuspendLayout()
        CType(Me.ledtcu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapEcoLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledEco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftMap2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageShiftS.SuspendLayout()
        CType(Me.PBS56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBS45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBS34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBS23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBS12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBS65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBS54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBS43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBS32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBS21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.ledtcu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapSportLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftMap2S, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMISC.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxPeriod4.SuspendLayout()
        Me.GroupBoxPeriod3.SuspendLayout()
        Me.GroupBoxPeriod2.SuspendLayout()
        Me.GroupBoxPeriod.SuspendLayout()
        Me.TabPageLog.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        Me.TabPageIOs.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.Panel31.SuspendLayout()
        CType(Me.IO1_LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        CType(Me.IO2_LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel33.SuspendLayout()
        CType(Me.IO5_LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel34.SuspendLayout()
        CType(Me.IO6_LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel35.SuspendLayout()
        CType(Me.IO7_LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel36.SuspendLayout()
        CType(Me.IO8_LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel41.SuspendLayout()
        CType(Me.IO4_LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel42.SuspendLayout()
        CType(Me.IO3_LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.DATA.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox56.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.PanelMainFrm.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageConn)
        Me.TabControl1.Controls.Add(Me.TabPageInterface)
        Me.TabControl1.Controls.Add(Me.TabPageDiag)
        Me.TabControl1.Controls.Add(Me.TabPageDnShift)
        Me.TabControl1.Controls.Add(Me.TabPageUpShift)
        Me.TabControl1.Controls.Add(Me.TabPageAdv)
        Me.TabControl1.Controls.Add(Me.TabPageLock)
        Me.TabControl1.Controls.Add(Me.TabPageSoft)
        Me.TabControl1.Controls.Add(Me.TabPageWin)
        Me.TabControl1.Controls.Add(Me.TabPageInput)
        Me.TabControl1.Controls.Add(Me.TabPageOutput)
        Me.TabControl1.Controls.Add(Me.TabPageShiftE)
        Me.TabControl1.Controls.Add(Me.TabPageShiftS)
        Me.TabControl1.Controls.Add(Me.TabPageMISC)
        Me.TabControl1.Controls.Add(Me.TabPageLog)
        Me.TabControl1.Controls.Add(Me.TabPageIOs)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(80, 30)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(6, 4)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1244, 661)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 14
        '
        'TabPageConn
        '
        Me.TabPageConn.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPageConn.Controls.Add(Me.BtnCheckForUpdates)
        Me.TabPageConn.Controls.Add(Me.GroupBoxLoadedMapFile)
        Me.TabPageConn.Controls.Add(Me.Button12)
        Me.TabPageConn.Controls.Add(Me.CheckBox33)
        Me.TabPageConn.Controls.Add(Me.GroupBoxStatus)
        Me.TabPageConn.Controls.Add(Me.ButtonWorkOffline)
        Me.TabPageConn.Controls.Add(Me.GroupBoxSave)
        Me.TabPageConn.Controls.Add(Me.GroupBoxMaps)
        Me.TabPageConn.Controls.Add(Me.GroupDatalog)
        Me.TabPageConn.Controls.Add(Me.GroupBoxAbout)
        Me.TabPageConn.Controls.Add(Me.GroupBoxConnectedDevice)
        Me.TabPageConn.Controls.Add(Me.CONN)
        Me.TabPageConn.Controls.Add(Me.AuxDevices)
        Me.TabPageConn.Location = New System.Drawing.Point(4, 34)
        Me.TabPageConn.Name = "TabPageConn"
        Me.TabPageConn.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageConn.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageConn.TabIndex = 0
        Me.TabPageConn.Text = "Connect"
        '
        'BtnCheckForUpdates
        '
        Me.BtnCheckForUpdates.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCheckForUpdates.Location = New System.Drawing.Point(353, 419)
        Me.BtnCheckForUpdates.Name = "BtnCheckForUpdates"
        Me.BtnCheckForUpdates.Size = New System.Drawing.Size(158, 23)
        Me.BtnCheckForUpdates.TabIndex = 124
        Me.BtnCheckForUpdates.Text = "Check for updates"
        Me.BtnCheckForUpdates.UseVisualStyleBackColor = True
        '
        'GroupBoxLoadedMapFile
        '
        Me.GroupBoxLoadedMapFile.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxLoadedMapFile.Controls.Add(Me.Label321)
        Me.GroupBoxLoadedMapFile.Controls.Add(Me.FileLedOn)
        Me.GroupBoxLoadedMapFile.Controls.Add(Me.LabelFileDevice)
        Me.GroupBoxLoadedMapFile.Controls.Add(Me.LabelFileFirmwareVersion)
        Me.GroupBoxLoadedMapFile.Controls.Add(Me.LabelFileName)
        Me.GroupBoxLoadedMapFile.Controls.Add(Me.LabelFileVersion)
        Me.GroupBoxLoadedMapFile.Controls.Add(Me.FileLedOff)
        Me.GroupBoxLoadedMapFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLoadedMapFile.Location = New System.Drawing.Point(629, 148)
        Me.GroupBoxLoadedMapFile.Name = "GroupBoxLoadedMapFile"
        Me.GroupBoxLoadedMapFile.Size = New System.Drawing.Size(300, 125)
        Me.GroupBoxLoadedMapFile.TabIndex = 123
        Me.GroupBoxLoadedMapFile.TabStop = False
        Me.GroupBoxLoadedMapFile.Text = "LOADED MAP FILE"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(227, 10)
        Me.Label321.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(41, 15)
        Me.Label321.TabIndex = 131
        Me.Label321.Text = "Status"
        '
        'FileLedOn
        '
        Me.FileLedOn.Image = CType(resources.GetObject("FileLedOn.Image"), System.Drawing.Image)
        Me.FileLedOn.Location = New System.Drawing.Point(266, 10)
        Me.FileLedOn.Name = "FileLedOn"
        Me.FileLedOn.Size = New System.Drawing.Size(31, 29)
        Me.FileLedOn.TabIndex = 129
        Me.FileLedOn.TabStop = False
        '
        'LabelFileDevice
        '
        Me.LabelFileDevice.AutoSize = True
        Me.LabelFileDevice.Location = New System.Drawing.Point(6, 79)
        Me.LabelFileDevice.Name = "LabelFileDevice"
        Me.LabelFileDevice.Size = New System.Drawing.Size(128, 15)
        Me.LabelFileDevice.TabIndex = 127
        Me.LabelFileDevice.Text = "File Device Type = N/A"
        '
        'LabelFileFirmwareVersion
        '
        Me.LabelFileFirmwareVersion.AutoSize = True
        Me.LabelFileFirmwareVersion.Location = New System.Drawing.Point(6, 102)
        Me.LabelFileFirmwareVersion.Name = "LabelFileFirmwareVersion"
        Me.LabelFileFirmwareVersion.Size = New System.Drawing.Size(158, 15)
        Me.LabelFileFirmwareVersion.TabIndex = 126
        Me.LabelFileFirmwareVersion.Text = "File Firmware Version = N/A"
        '
        'LabelFileName
        '
        Me.LabelFileName.AutoSize = True
        Me.LabelFileName.Location = New System.Drawing.Point(6, 32)
        Me.LabelFileName.Name = "LabelFileName"
        Me.LabelFileName.Size = New System.Drawing.Size(96, 15)
        Me.LabelFileName.TabIndex = 124
        Me.LabelFileName.Text = "File Name = N/A"
        '
        'LabelFileVersion
        '
        Me.LabelFileVersion.AutoSize = True
        Me.LabelFileVersion.Location = New System.Drawing.Point(6, 55)
        Me.LabelFileVersion.Name = "LabelFileVersion"
        Me.LabelFileVersion.Size = New System.Drawing.Size(103, 15)
        Me.LabelFileVersion.TabIndex = 125
        Me.LabelFileVersion.Text = "File Version = N/A"
        '
        'FileLedOff
        '
        Me.FileLedOff.Image = CType(resources.GetObject("FileLedOff.Image"), System.Drawing.Image)
        Me.FileLedOff.Location = New System.Drawing.Point(266, 10)
        Me.FileLedOff.Name = "FileLedOff"
        Me.FileLedOff.Size = New System.Drawing.Size(31, 29)
        Me.FileLedOff.TabIndex = 130
        Me.FileLedOff.TabStop = False
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(189, 419)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(158, 23)
        Me.Button12.TabIndex = 122
        Me.Button12.Text = "Updater"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox33.Location = New System.Drawing.Point(207, 450)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(101, 19)
        Me.CheckBox33.TabIndex = 120
        Me.CheckBox33.Text = "Update Mode"
        Me.ToolTip1.SetToolTip(Me.CheckBox33, "This must be checked to perform a firmware update. Do not leave checked for normal operation as resets may occour. ")
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'GroupBoxStatus
        '
        Me.GroupBoxStatus.AutoSize = True
        Me.GroupBoxStatus.Controls.Add(Me.RTBStatus)
        Me.GroupBoxStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxStatus.Location = New System.Drawing.Point(3, 475)
        Me.GroupBoxStatus.Name = "GroupBoxStatus"
        Me.GroupBoxStatus.Size = New System.Drawing.Size(1230, 145)
        Me.GroupBoxStatus.TabIndex = 90
        Me.GroupBoxStatus.TabStop = False
        Me.GroupBoxStatus.Text = "Device Status:"
        '
        'RTBStatus
        '
        Me.RTBStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RTBStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTBStatus.Location = New System.Drawing.Point(25, 25)
        Me.RTBStatus.Name = "RTBStatus"
        Me.RTBStatus.ReadOnly = True
        Me.RTBStatus.Size = New System.Drawing.Size(1000, 100)
        Me.RTBStatus.TabIndex = 89
        Me.RTBStatus.Text = ""
        '
        'ButtonWorkOffline
        '
        Me.ButtonWorkOffline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWorkOffline.Location = New System.Drawing.Point(517, 419)
        Me.ButtonWorkOffline.Name = "ButtonWorkOffline"
        Me.ButtonWorkOffline.Size = New System.Drawing.Size(158, 23)
        Me.ButtonWorkOffline.TabIndex = 88
        Me.ButtonWorkOffline.Text = "Work Offline"
        Me.ButtonWorkOffline.UseVisualStyleBackColor = True
        '
        'GroupBoxSave
        '
        Me.GroupBoxSave.Controls.Add(Me.CheckBoxChanges)
        Me.GroupBoxSave.Controls.Add(Me.btnSave)
        Me.GroupBoxSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSave.Location = New System.Drawing.Point(323, 18)
        Me.GroupBoxSave.Name = "GroupBoxSave"
        Me.GroupBoxSave.Size = New System.Drawing.Size(300, 125)
        Me.GroupBoxSave.TabIndex = 87
        Me.GroupBoxSave.TabStop = False
        Me.GroupBoxSave.Text = "SAVE CHANGES"
        '
        'CheckBoxChanges
        '
        Me.CheckBoxChanges.AutoSize = True
        Me.CheckBoxChanges.Checked = True
        Me.CheckBoxChanges.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxChanges.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CheckBoxChanges.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.CheckBoxChanges.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxChanges.Location = New System.Drawing.Point(55, 62)
        Me.CheckBoxChanges.Name = "CheckBoxChanges"
        Me.CheckBoxChanges.Size = New System.Drawing.Size(214, 38)
        Me.CheckBoxChanges.TabIndex = 86
        Me.CheckBoxChanges.Text = "Make changes permanent as " & vbCrLf & "changes are saved"
        Me.CheckBoxChanges.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxChanges.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnSave.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(14, 20)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(270, 28)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "Make Saved Changes Permanent"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'GroupBoxMaps
        '
        Me.GroupBoxMaps.Controls.Add(Me.BtnCloseMapFile)
        Me.GroupBoxMaps.Controls.Add(Me.BtnOpenMap)
        Me.GroupBoxMaps.Controls.Add(Me.BtnSaveMAP)
        Me.GroupBoxMaps.Controls.Add(Me.ProgressBarFileStatus)
        Me.GroupBoxMaps.Controls.Add(Me.BtnUploadMap)
        Me.GroupBoxMaps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMaps.Location = New System.Drawing.Point(629, 18)
        Me.GroupBoxMaps.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxMaps.Name = "GroupBoxMaps"
        Me.GroupBoxMaps.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxMaps.Size = New System.Drawing.Size(300, 125)
        Me.GroupBoxMaps.TabIndex = 84
        Me.GroupBoxMaps.TabStop = False
        Me.GroupBoxMaps.Text = "MAP FILE"
        '
        'BtnCloseMapFile
        '
        Me.BtnCloseMapFile.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnCloseMapFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCloseMapFile.Location = New System.Drawing.Point(154, 93)
        Me.BtnCloseMapFile.Name = "BtnCloseMapFile"
        Me.BtnCloseMapFile.Size = New System.Drawing.Size(130, 28)
        Me.BtnCloseMapFile.TabIndex = 25
        Me.BtnCloseMapFile.Text = "Close map file"
        Me.BtnCloseMapFile.UseVisualStyleBackColor = False
        '
        'BtnOpenMap
        '
        Me.BtnOpenMap.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnOpenMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpenMap.Location = New System.Drawing.Point(14, 93)
        Me.BtnOpenMap.Name = "BtnOpenMap"
        Me.BtnOpenMap.Size = New System.Drawing.Size(130, 28)
        Me.BtnOpenMap.TabIndex = 24
        Me.BtnOpenMap.Text = "Open map file"
        Me.BtnOpenMap.UseVisualStyleBackColor = False
        '
        'BtnSaveMAP
        '
        Me.BtnSaveMAP.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnSaveMAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveMAP.Location = New System.Drawing.Point(14, 63)
        Me.BtnSaveMAP.Name = "BtnSaveMAP"
        Me.BtnSaveMAP.Size = New System.Drawing.Size(270, 28)
        Me.BtnSaveMAP.TabIndex = 22
        Me.BtnSaveMAP.Text = "Save map to file"
        Me.BtnSaveMAP.UseVisualStyleBackColor = False
        '
        'ProgressBarFileStatus
        '
        Me.ProgressBarFileStatus.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ProgressBarFileStatus.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.ProgressBarFileStatus.Location = New System.Drawing.Point(14, 49)
        Me.ProgressBarFileStatus.Name = "ProgressBarFileStatus"
        Me.ProgressBarFileStatus.Size = New System.Drawing.Size(270, 12)
        Me.ProgressBarFileStatus.Step = 1
        Me.ProgressBarFileStatus.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarFileStatus.TabIndex = 27
        '
        'BtnUploadMap
        '
        Me.BtnUploadMap.BackColor = System.Drawing.Color.Transparent
        Me.BtnUploadMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUploadMap.Location = New System.Drawing.Point(14, 20)
        Me.BtnUploadMap.Name = "BtnUploadMap"
        Me.BtnUploadMap.Size = New System.Drawing.Size(270, 28)
        Me.BtnUploadMap.TabIndex = 21
        Me.BtnUploadMap.Text = "Upload map to device"
        Me.BtnUploadMap.UseVisualStyleBackColor = False
        '
        'GroupDatalog
        '
        Me.GroupDatalog.Controls.Add(Me.Button7)
        Me.GroupDatalog.Controls.Add(Me.DatalogTMR)
        Me.GroupDatalog.Controls.Add(Me.DatalogLabel)
        Me.GroupDatalog.Controls.Add(Me.BtnStopLogging)
        Me.GroupDatalog.Controls.Add(Me.BtnStartLogging)
        Me.GroupDatalog.Controls.Add(Me.DatalogLEDon)
        Me.GroupDatalog.Controls.Add(Me.DatalogLEDoff)
        Me.GroupDatalog.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDatalog.Location = New System.Drawing.Point(629, 278)
        Me.GroupDatalog.Name = "GroupDatalog"
        Me.GroupDatalog.Size = New System.Drawing.Size(300, 125)
        Me.GroupDatalog.TabIndex = 82
        Me.GroupDatalog.TabStop = False
        Me.GroupDatalog.Text = "DATALOG"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(202, 64)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(90, 45)
        Me.Button7.TabIndex = 82
        Me.Button7.Text = "Open Datalog"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'DatalogTMR
        '
        Me.DatalogTMR.AutoSize = True
        Me.DatalogTMR.Location = New System.Drawing.Point(52, 37)
        Me.DatalogTMR.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DatalogTMR.Name = "DatalogTMR"
        Me.DatalogTMR.Size = New System.Drawing.Size(45, 15)
        Me.DatalogTMR.TabIndex = 81
        Me.DatalogTMR.Text = "00:000"
        '
        'DatalogLabel
        '
        Me.DatalogLabel.AutoSize = True
        Me.DatalogLabel.Location = New System.Drawing.Point(46, 22)
        Me.DatalogLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DatalogLabel.Name = "DatalogLabel"
        Me.DatalogLabel.Size = New System.Drawing.Size(74, 15)
        Me.DatalogLabel.TabIndex = 80
        Me.DatalogLabel.Text = "Datalogging"
        '
        'BtnStopLogging
        '
        Me.BtnStopLogging.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnStopLogging.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStopLogging.Location = New System.Drawing.Point(106, 64)
        Me.BtnStopLogging.Name = "BtnStopLogging"
        Me.BtnStopLogging.Size = New System.Drawing.Size(90, 45)
        Me.BtnStopLogging.TabIndex = 77
        Me.BtnStopLogging.Text = "Stop Datalog"
        Me.BtnStopLogging.UseVisualStyleBackColor = False
        '
        'BtnStartLogging
        '
        Me.BtnStartLogging.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnStartLogging.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStartLogging.Location = New System.Drawing.Point(10, 64)
        Me.BtnStartLogging.Name = "BtnStartLogging"
        Me.BtnStartLogging.Size = New System.Drawing.Size(90, 45)
        Me.BtnStartLogging.TabIndex = 76
        Me.BtnStartLogging.Text = "Start Datalog"
        Me.BtnStartLogging.UseVisualStyleBackColor = False
        '
        'DatalogLEDon
        '
        Me.DatalogLEDon.Image = CType(resources.GetObject("DatalogLEDon.Image"), System.Drawing.Image)
        Me.DatalogLEDon.Location = New System.Drawing.Point(16, 22)
        Me.DatalogLEDon.Name = "DatalogLEDon"
        Me.DatalogLEDon.Size = New System.Drawing.Size(31, 29)
        Me.DatalogLEDon.TabIndex = 79
        Me.DatalogLEDon.TabStop = False
        '
        'DatalogLEDoff
        '
        Me.DatalogLEDoff.Image = CType(resources.GetObject("DatalogLEDoff.Image"), System.Drawing.Image)
        Me.DatalogLEDoff.Location = New System.Drawing.Point(16, 22)
        Me.DatalogLEDoff.Name = "DatalogLEDoff"
        Me.DatalogLEDoff.Size = New System.Drawing.Size(31, 29)
        Me.DatalogLEDoff.TabIndex = 78
        Me.DatalogLEDoff.TabStop = False
        '
        'GroupBoxAbout
        '
        Me.GroupBoxAbout.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxAbout.Controls.Add(Me.UpdateIcon)
        Me.GroupBoxAbout.Controls.Add(Me.Label225)
        Me.GroupBoxAbout.Controls.Add(Me.Label53)
        Me.GroupBoxAbout.Controls.Add(Me.Label51)
        Me.GroupBoxAbout.Controls.Add(Me.Label50)
        Me.GroupBoxAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAbout.Location = New System.Drawing.Point(17, 278)
        Me.GroupBoxAbout.Name = "GroupBoxAbout"
        Me.GroupBoxAbout.Size = New System.Drawing.Size(300, 125)
        Me.GroupBoxAbout.TabIndex = 12
        Me.GroupBoxAbout.TabStop = False
        Me.GroupBoxAbout.Text = "ABOUT"
        '
        'UpdateIcon
        '
        Me.UpdateIcon.Image = My.Resources.Resources.update
        Me.UpdateIcon.Location = New System.Drawing.Point(234, 59)
        Me.UpdateIcon.Name = "UpdateIcon"
        Me.UpdateIcon.Size = New System.Drawing.Size(60, 60)
        Me.UpdateIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateIcon.TabIndex = 125
        Me.UpdateIcon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.UpdateIcon, "Update available, click to download")
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(6, 21)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(237, 15)
        Me.Label225.TabIndex = 3
        Me.Label225.Text = "TelroNia PC Configuration App"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 68)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(160, 15)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "SMART PC Software Build ="
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Green
        Me.Label51.Location = New System.Drawing.Point(10, 89)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(181, 20)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "www.DorvaTo.example"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 44)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(173, 15)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "SMART PC Software Version ="
        '
        'GroupBoxConnectedDevice
        '
        Me.GroupBoxConnectedDevice.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxConnectedDevice.Controls.Add(Me.LabelSN)
        Me.GroupBoxConnectedDevice.Controls.Add(Me.LabelSerialNumber)
        Me.GroupBoxConnectedDevice.Controls.Add(Me.Label54)
        Me.GroupBoxConnectedDevice.Controls.Add(Me.ConnSn)
        Me.GroupBoxConnectedDevice.Controls.Add(Me.ConnVer)
        Me.GroupBoxConnectedDevice.Controls.Add(Me.ConnType)
        Me.GroupBoxConnectedDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxConnectedDevice.Location = New System.Drawing.Point(17, 148)
        Me.GroupBoxConnectedDevice.Name = "GroupBoxConnectedDevice"
        Me.GroupBoxConnectedDevice.Size = New System.Drawing.Size(300, 125)
        Me.GroupBoxConnectedDevice.TabIndex = 10
        Me.GroupBoxConnectedDevice.TabStop = False
        Me.GroupBoxConnectedDevice.Text = "CONNECTED SMART DEVICE"
        '
        'LabelSN
        '
        Me.LabelSN.AutoSize = True
        Me.LabelSN.Location = New System.Drawing.Point(187, 91)
        Me.LabelSN.Name = "LabelSN"
        Me.LabelSN.Size = New System.Drawing.Size(0, 15)
        Me.LabelSN.TabIndex = 5
        '
        'LabelSerialNumber
        '
        Me.LabelSerialNumber.AutoSize = True
        Me.LabelSerialNumber.Location = New System.Drawing.Point(173, 68)
        Me.LabelSerialNumber.Name = "LabelSerialNumber"
        Me.LabelSerialNumber.Size = New System.Drawing.Size(26, 15)
        Me.LabelSerialNumber.TabIndex = 4
        Me.LabelSerialNumber.Text = "N/A"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 91)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(166, 15)
        Me.Label54.TabIndex = 3
        Me.Label54.Text = "USB Enabled SMART Device"
        '
        'ConnSn
        '
        Me.ConnSn.AutoSize = True
        Me.ConnSn.Location = New System.Drawing.Point(6, 68)
        Me.ConnSn.Name = "ConnSn"
        Me.ConnSn.Size = New System.Drawing.Size(176, 15)
        Me.ConnSn.TabIndex = 2
        Me.ConnSn.Text = "Smart Device Serial Number = "
        '
        'ConnVer
        '
        Me.ConnVer.AutoSize = True
        Me.ConnVer.Location = New System.Drawing.Point(6, 44)
        Me.ConnVer.Name = "ConnVer"
        Me.ConnVer.Size = New System.Drawing.Size(223, 15)
        Me.ConnVer.TabIndex = 1
        Me.ConnVer.Text = "SMART Device Firmware Version =  N/A"
        '
        'ConnType
        '
        Me.ConnType.AutoSize = True
        Me.ConnType.Location = New System.Drawing.Point(6, 21)
        Me.ConnType.Name = "ConnType"
        Me.ConnType.Size = New System.Drawing.Size(150, 15)
        Me.ConnType.TabIndex = 0
        Me.ConnType.Text = "SMART Device Type = N/A"
        '
        'CONN
        '
        Me.CONN.BackColor = System.Drawing.Color.Transparent
        Me.CONN.Controls.Add(Me.PictureBoxConnecting)
        Me.CONN.Controls.Add(Me.ComboBoxBaud)
        Me.CONN.Controls.Add(Me.Label236)
        Me.CONN.Controls.Add(Me.BTN_refresh_ports)
        Me.CONN.Controls.Add(Me.status)
        Me.CONN.Controls.Add(Me.Label5)
        Me.CONN.Controls.Add(Me.btnDisconnect)
        Me.CONN.Controls.Add(Me.btnConnect)
        Me.CONN.Controls.Add(Me.cmbPort)
        Me.CONN.Controls.Add(Me.Label1)
        Me.CONN.Controls.Add(Me.GreenStatusOff)
        Me.CONN.Controls.Add(Me.GreenStatusOn)
        Me.CONN.Controls.Add(Me.YellowStatusOn)
        Me.CONN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CONN.Location = New System.Drawing.Point(17, 18)
        Me.CONN.Margin = New System.Windows.Forms.Padding(2)
        Me.CONN.Name = "CONN"
        Me.CONN.Padding = New System.Windows.Forms.Padding(2)
        Me.CONN.Size = New System.Drawing.Size(300, 125)
        Me.CONN.TabIndex = 8
        Me.CONN.TabStop = False
        Me.CONN.Text = "CONNECT"
        '
        'PictureBoxConnecting
        '
        Me.PictureBoxConnecting.BackColor = System.Drawing.Color.White
        Me.PictureBoxConnecting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxConnecting.Image = My.Resources.Resources.Loading_icon
        Me.PictureBoxConnecting.Location = New System.Drawing.Point(101, 15)
        Me.PictureBoxConnecting.Name = "PictureBoxConnecting"
        Me.PictureBoxConnecting.Size = New System.Drawing.Size(98, 102)
        Me.PictureBoxConnecting.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBoxConnecting.TabIndex = 85
        Me.PictureBoxConnecting.TabStop = False
        Me.PictureBoxConnecting.Visible = False
        '
        'ComboBoxBaud
        '
        Me.ComboBoxBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBaud.FormattingEnabled = True
        Me.ComboBoxBaud.Items.AddRange(New Object() {"AUTO", "19,200", "125,000"})
        Me.ComboBoxBaud.Location = New System.Drawing.Point(80, 83)
        Me.ComboBoxBaud.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxBaud.Name = "ComboBoxBaud"
        Me.ComboBoxBaud.Size = New System.Drawing.Size(110, 23)
        Me.ComboBoxBaud.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.ComboBoxBaud, "Select communication baud rate. SMART 150 uses 125,000, all other devices use 19,200. Auto will automatically try to determine the correct speed.")
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(12, 85)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(65, 15)
        Me.Label236.TabIndex = 14
        Me.Label236.Text = "Baud Rate"
        '
        'BTN_refresh_ports
        '
        Me.BTN_refresh_ports.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BTN_refresh_ports.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_refresh_ports.Location = New System.Drawing.Point(214, 83)
        Me.BTN_refresh_ports.Name = "BTN_refresh_ports"
        Me.BTN_refresh_ports.Size = New System.Drawing.Size(80, 26)
        Me.BTN_refresh_ports.TabIndex = 11
        Me.BTN_refresh_ports.Text = "Refresh Port"
        Me.ToolTip1.SetToolTip(Me.BTN_refresh_ports, "Update available list of COM ports, necessary if device plugged after app has been loaded.")
        Me.BTN_refresh_ports.UseVisualStyleBackColor = False
        '
        'status
        '
        Me.status.AutoSize = True
        Me.status.Location = New System.Drawing.Point(82, 23)
        Me.status.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(42, 15)
        Me.status.TabIndex = 10
        Me.status.Text = "Offline"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 22)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Status"
        '
        'btnDisconnect
        '
        Me.btnDisconnect.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnDisconnect.Location = New System.Drawing.Point(214, 50)
        Me.btnDisconnect.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(80, 26)
        Me.btnDisconnect.TabIndex = 5
        Me.btnDisconnect.Text = "Disconnect"
        Me.ToolTip1.SetToolTip(Me.btnDisconnect, "Disconnect from SMART device.")
        Me.btnDisconnect.UseVisualStyleBackColor = False
        '
        'btnConnect
        '
        Me.btnConnect.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnConnect.Location = New System.Drawing.Point(214, 17)
        Me.btnConnect.Margin = New System.Windows.Forms.Padding(2)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(80, 26)
        Me.btnConnect.TabIndex = 4
        Me.btnConnect.Text = "Connect"
        Me.ToolTip1.SetToolTip(Me.btnConnect, "Connect to the SMART device. Device must be powered up with 12V power to connect. ")
        Me.btnConnect.UseVisualStyleBackColor = False
        '
        'cmbPort
        '
        Me.cmbPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPort.FormattingEnabled = True
        Me.cmbPort.Location = New System.Drawing.Point(80, 50)
        Me.cmbPort.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbPort.Name = "cmbPort"
        Me.cmbPort.Size = New System.Drawing.Size(110, 23)
        Me.cmbPort.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 51)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "COM Port"
        '
        'GreenStatusOff
        '
        Me.GreenStatusOff.Image = CType(resources.GetObject("GreenStatusOff.Image"), System.Drawing.Image)
        Me.GreenStatusOff.Location = New System.Drawing.Point(46, 19)
        Me.GreenStatusOff.Name = "GreenStatusOff"
        Me.GreenStatusOff.Size = New System.Drawing.Size(31, 29)
        Me.GreenStatusOff.TabIndex = 6
    End Sub
End Class
