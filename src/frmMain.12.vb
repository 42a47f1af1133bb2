' Holds this form's settings for a transmission controller as integer codes and bit masks. It
' shows them in the settings page and sends each change the user makes back through SendSetting.
' RefreshComboBox turns the stored fields into checkbox states and combo box texts. FillComboBoxes
' has to give the combo boxes their lists first, because a SelectedItem assignment can only pick
' an entry already in Items. The click and selection handlers work the other way: each turns a
' control's state into a code or bit, stores it in the matching field, sends it to a fixed row and
' column, sets changes, writes a status line and calls AutoSave. The text arrays connect the two
' directions, since a text's index in its array is the code that is sent, and every handler
' returns at once while Filling is True so values set by the program are not sent back.
Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Solenoid role codes run from 0 to 11 in SolConfigTexts order. C and D are declared apart
    ''' from the other six but use the same table. Integer fields start at 0, so until values are
    ''' loaded RefreshComboBox shows "None" for every role.
    ''' </summary>
    Dim SolCConfig As Integer
    Dim SolDConfig As Integer
    ''' <summary>
    ''' Bit mask of the RPM up-shift options. UpShifter_Click fills it with the value of row 100
    ''' column 15 after sending.
    ''' </summary>
    Dim upshifter As Integer
    ''' <summary>
    ''' Bit mask from row 100 column 27. Bit 1 turns lockup on and bits 2 to 64 choose its gears,
    ''' which is how LockupByte_Click sends them.
    ''' </summary>
    Dim LockupByte As Integer
    ''' <summary>
    ''' Bit mask from row 102 column 21, written back by StallByte_Click after each click.
    ''' </summary>
    Dim StallByte As Integer
    ''' <summary>
    ''' One byte per forward gear from row 105, columns 19 (first) to 24 (sixth). Each of the eight
    ''' bits picks one of solenoids A to H for that gear.
    ''' </summary>
    Dim FirstSol As Integer
    Dim SecondSol As Integer
    Dim ThirdSol As Integer
    Dim FourthSol As Integer
    Dim FifthSol As Integer
    Dim SixthSol As Integer
    ''' <summary>
    ''' Reverse gear's solenoid byte, row 105 column 25, with the same bit layout as the forward
    ''' gears.
    ''' </summary>
    Dim ReverseSol As Integer
    ''' <summary>
    ''' Index into ProtocolTexts, sent to row 100 column 6. This table has no None entry, so the
    ''' default 0 is the first protocol.
    ''' </summary>
    Dim protocol As Integer
    ''' <summary>
    ''' Roles of solenoids A, B and E to H. A and B go to row 105 columns 26 and 27, and E to H go
    ''' to row 106 columns 15 to 18.
    ''' </summary>
    Dim SolAConfig As Integer
    Dim SolBConfig As Integer
    Dim SolEConfig As Integer
    Dim SolFConfig As Integer
    Dim SolGConfig As Integer
    Dim SolHConfig As Integer
    ''' <summary>
    ''' Analog input types, indexes into AITypeTexts stored in row 106 columns 11 to 14. Both
    ''' ComboBoxAI1 and ComboBox14 write ai1type.
    ''' </summary>
    Dim ai1type As Integer
    Dim ai2type As Integer
    Dim ai3type As Integer
    Dim ai4type As Integer
    ''' <summary>
    ''' Digital input types, indexes into DITypeTexts. The selection handler writes di1type to
    ''' di5type to row 106 columns 6 to 10.
    ''' </summary>
    Dim di1type As Integer
    Dim di2type As Integer
    Dim di3type As Integer
    Dim di4type As Integer
    Dim di5type As Integer
    Dim di6type As Integer
    Dim di7type As Integer
    Dim di8type As Integer
    ''' <summary>
    ''' Output functions for DO1 and DO2, indexes into DOTypeTexts sent to row 106 columns 2 and 3.
    ''' </summary>
    Dim do1type As Integer
    Dim do2type As Integer
    ''' <summary>
    ''' Frequency input used for the second speed signal, 0 for None or 1 to 4, sent to row 104
    ''' column 4.
    ''' </summary>
    Dim FnMph2 As Integer
    ''' <summary>
    ''' Digital function selectors, each 0 to 16 in DigitalFunctionTexts order.
    ''' DigitalFunction_SelectedIndexChanged sends them to row 104 columns 12 to 26 in the order of
    ''' its Select.
    ''' </summary>
    Dim FnUpBtn As Integer
    Dim FnDnBtn As Integer
    Dim FnBrakeSw As Integer
    Dim FnStallSw As Integer
    Dim FnAutoSw As Integer
    Dim FnMapSw As Integer
    Dim FnWinterSw As Integer
    Dim FnOverdriveSw As Integer
    Dim FnParkSw As Integer
    Dim FnReverseSw As Integer
    Dim FnNeutralSw As Integer
    Dim FnDriveSw As Integer
    Dim Fn3rdSw As Integer
    Dim Fn2ndSw As Integer
    Dim FnLowSw As Integer

    ''' <summary>
    ''' Copies the stored configuration values into the settings controls. Each coded value goes
    ''' through a separate If for every code, so a value outside a table's range matches nothing and
    ''' that control keeps whatever it showed before. Checkboxes, by contrast, are always assigned,
    ''' either checked or cleared.
    ''' </summary>
    Private Sub RefreshComboBox()
        ' Code 2 is "Lockup Solenoid" in the solenoid table below. Only solenoid C is tested here,
        ' and this line only ever enables the checkbox, never disables it.
        If SolCConfig = 2 Then CheckLockup.Enabled = True 'With solenoid set to lockup, enable checkbox on the main page
        ' Code 3 is "PCS Solenoid" in the solenoid table, and only solenoid D is tested. These two
        ' lines read the stored codes, not the combo boxes, so they do not depend on the combos
        ' being filled first.
        If SolDConfig = 3 Then CheckBoxSoft.Enabled = True 'enable references to soft shift if enabled
        ' The extra panels add up as the gear count grows. For example, forwardgears = 5 shows
        ' Panel6, Panel17, Panel2 and Panel9, but not Panel1 or Panel10. This block only ever sets
        ' Visible to True.
        If forwardgears > 3 Then
            Panel6.Visible = True
            Panel17.Visible = True
        End If
        If forwardgears > 4 Then
            Panel2.Visible = True
            Panel9.Visible = True
        End If
        If forwardgears > 5 Then
            Panel1.Visible = True
            Panel10.Visible = True
        End If
        ' OnOffChoice_Click stores the box's own Checked value in audio, so this shows what was
        ' last clicked or loaded into that field rather than reading row 100 column 7 again.
        CheckBoxAudio.Checked = audio
        ' These read fixed columns 11 and 14 of row 100 of LocalData. Any nonzero value
        ' counts as checked, not just 1.
        CheckBoxOdShifter.Checked = LocalData(100, 11) <> 0
        CheckBoxEnableDnShiftPro.Checked = LocalData(100, 14) <> 0
        ' upshifter bits 1, 2, 4, 8 and 16 map in that order to CheckBox44, CheckBox6, CheckBox5,
        ' CheckBox4 and CheckBox3, so the box numbers run opposite to the bit values. For example,
        ' upshifter = 5 checks CheckBox44 and CheckBox5. Bits from 32 upward are not shown.
        CheckBox44.Checked = (upshifter And 1) <> 0
        ' CheckBox6 is at index 1 in UpShifter_Click's array, so a click writes back the same bit
        ' 2 that this line shows.
        CheckBox6.Checked = (upshifter And 2) <> 0
        CheckBox5.Checked = (upshifter And 4) <> 0
        CheckBox4.Checked = (upshifter And 8) <> 0
        CheckBox3.Checked = (upshifter And 16) <> 0

        ' Bit 1 goes to CheckLockup, and bits 2 to 64 go to CheckLockup1 to CheckLockup6 in order.
        ' Bit 128 is not read. For example, LockupByte = 3 checks CheckLockup and CheckLockup1 and
        ' clears the other five.
        CheckLockup.Checked = (LockupByte And 1) <> 0
        ' CheckLockup1 is at index 1 of LockupByte_Click's array, so showing and sending agree on
        ' bit 2; the same holds for each later box.
        CheckLockup1.Checked = (LockupByte And 2) <> 0
        CheckLockup2.Checked = (LockupByte And 4) <> 0
        CheckLockup3.Checked = (LockupByte And 8) <> 0
        CheckLockup4.Checked = (LockupByte And 16) <> 0
        CheckLockup5.Checked = (LockupByte And 32) <> 0
        CheckLockup6.Checked = (LockupByte And 64) <> 0
        ' This reads row 102, column 4 of LocalData.
        ' Any nonzero value counts as checked.
        CheckLockupBrake.Checked = LocalData(102, 4) <> 0


        ' CheckBoxWin1Enable reads LocalData(102, 6) directly, while CheckBoxWin2Enable reads the
        ' Win2Enable variable. Nonzero means checked in both.
        CheckBoxWin1Enable.Checked = LocalData(102, 6) <> 0
        CheckBoxWin2Enable.Checked = Win2Enable <> 0
        ' Bits 2 to 64 of the same cells select gears 1 to 6, as the "L" settings message shows.
        CheckBoxWin1first.Checked = (Win1Enable And 2) <> 0
        ' Window 1's gear boxes are at indexes 1 to 6 in Win1Enable_Click's array, which gives the
        ' same bits 2 to 64 read here.
        CheckBoxWin1second.Checked = (Win1Enable And 4) <> 0
        CheckBoxWin1third.Checked = (Win1Enable And 8) <> 0
        CheckBoxWin1fourth.Checked = (Win1Enable And 16) <> 0
        CheckBoxWin1fifth.Checked = (Win1Enable And 32) <> 0
        CheckBoxWin1Sixth.Checked = (Win1Enable And 64) <> 0
        CheckBoxWin2first.Checked = (Win2Enable And 2) <> 0
        CheckBoxWin2second.Checked = (Win2Enable And 4) <> 0
        CheckBoxWin2third.Checked = (Win2Enable And 8) <> 0
        CheckBoxWin2Fourth.Checked = (Win2Enable And 16) <> 0
        CheckBoxWin2fifth.Checked = (Win2Enable And 32) <> 0
        CheckBoxWin2sixth.Checked = (Win2Enable And 64) <> 0
        ' Only bits 1, 2, 4 and 8 of StallByte are shown; higher bits are ignored here. For
        ' example, StallByte = 9 checks CheckBoxStallEnable and CheckBoxStall2ND.
        CheckBoxStallEnable.Checked = (StallByte And 1) <> 0
        ' StallByte_Click lists the four boxes in this order, so enable, brake, input and hold-2nd
        ' send bits 1, 2, 4 and 8, as they are shown.
        CheckBoxStallBrake.Checked = (StallByte And 2) <> 0
        CheckBoxStallInput.Checked = (StallByte And 4) <> 0
        CheckBoxStall2ND.Checked = (StallByte And 8) <> 0
        ' Each gear byte holds one bit per box. Bits 1 and 2 drive CheckBox15 and CheckBox18, then
        ' bits 4 to 128 drive the C to H boxes. For example, FirstSol = 5 (binary 101) checks
        ' CheckBox15 and CheckBox1stC and clears the other six. All eight bits are read.
        CheckBox15.Checked = (FirstSol And 1) <> 0
        CheckBox18.Checked = (FirstSol And 2) <> 0
        ' CheckBox1stC is at index 2 in FirstSol_Click's array, so clicking it changes bit 4, the
        ' same bit shown here.
        CheckBox1stC.Checked = (FirstSol And 4) <> 0
        CheckBox1stD.Checked = (FirstSol And 8) <> 0
        CheckBox1stE.Checked = (FirstSol And 16) <> 0
        CheckBox1stF.Checked = (FirstSol And 32) <> 0
        CheckBox1stG.Checked = (FirstSol And 64) <> 0
        CheckBox1stH.Checked = (FirstSol And 128) <> 0

        ' SecondSol uses the same eight-bit layout, with CheckBox16 for bit 1 and CheckBox14 for
        ' bit 2.
        CheckBox16.Checked = (SecondSol And 1) <> 0
        CheckBox14.Checked = (SecondSol And 2) <> 0
        CheckBox2ndC.Checked = (SecondSol And 4) <> 0
        CheckBox2ndD.Checked = (SecondSol And 8) <> 0
        CheckBox2ndE.Checked = (SecondSol And 16) <> 0
        CheckBox2ndF.Checked = (SecondSol And 32) <> 0
        CheckBox2ndG.Checked = (SecondSol And 64) <> 0
        CheckBox2ndH.Checked = (SecondSol And 128) <> 0
        ' Bit 1 of ThirdSol is set here, above the gap, and the other seven bits follow after it.
        ' The layout matches FirstSol.
        CheckBox23.Checked = (ThirdSol And 1) <> 0

        ' CheckBox22 is second in ThirdSol_Click's array, so it writes bit 2 of row 105 column 21
        ' just as it shows it.
        CheckBox22.Checked = (ThirdSol And 2) <> 0
        CheckBox3rdC.Checked = (ThirdSol And 4) <> 0
        CheckBox3rdD.Checked = (ThirdSol And 8) <> 0
        CheckBox3rdE.Checked = (ThirdSol And 16) <> 0
        CheckBox3rdF.Checked = (ThirdSol And 32) <> 0
        CheckBox3rdG.Checked = (ThirdSol And 64) <> 0
        CheckBox3rdH.Checked = (ThirdSol And 128) <> 0
        ' Same for FourthSol: bit 1 is set here, and bits 2 to 128 come after the gap.
        CheckBox27.Checked = (FourthSol And 1) <> 0

        ' CheckBox26 is second in FourthSol_Click's array and so stands for bit 2 of row 105
        ' column 22 in both directions.
        CheckBox26.Checked = (FourthSol And 2) <> 0
        CheckBox4thC.Checked = (FourthSol And 4) <> 0
        CheckBox4thD.Checked = (FourthSol And 8) <> 0
        CheckBox4thE.Checked = (FourthSol And 16) <> 0
        CheckBox4thF.Checked = (FourthSol And 32) <> 0
        CheckBox4thG.Checked = (FourthSol And 64) <> 0
        CheckBox4thH.Checked = (FourthSol And 128) <> 0
        ' The fifth and sixth gear bytes are filled whatever forwardgears is, so their boxes
        ' already hold the stored bits when their gear count is not reached.
        CheckBox31.Checked = (FifthSol And 1) <> 0

        ' CheckBox30 is second in FifthSol_Click's array and stands for bit 2 of row 105 column
        ' 23.
        CheckBox30.Checked = (FifthSol And 2) <> 0
        CheckBox5thC.Checked = (FifthSol And 4) <> 0
        CheckBox5thD.Checked = (FifthSol And 8) <> 0
        CheckBox5thE.Checked = (FifthSol And 16) <> 0
        CheckBox5thF.Checked = (FifthSol And 32) <> 0
        CheckBox5thG.Checked = (FifthSol And 64) <> 0
        CheckBox5thH.Checked = (FifthSol And 128) <> 0
        ' SixthSol follows the same layout, with bit 1 set here before the gap.
        CheckBox43.Checked = (SixthSol And 1) <> 0

        ' CheckBox42 is second in SixthSol_Click's array and stands for bit 2 of row 105 column
        ' 24.
        CheckBox42.Checked = (SixthSol And 2) <> 0
        CheckBox6thC.Checked = (SixthSol And 4) <> 0
        CheckBox6thD.Checked = (SixthSol And 8) <> 0
        CheckBox6thE.Checked = (SixthSol And 16) <> 0
        CheckBox6thF.Checked = (SixthSol And 32) <> 0
        CheckBox6thG.Checked = (SixthSol And 64) <> 0
        CheckBox6thH.Checked = (SixthSol And 128) <> 0
        ' ReverseSol uses the same eight-bit layout as the forward gears, with CheckBox61 for bit
        ' 1 and CheckBox60 for bit 2.
        CheckBox61.Checked = (ReverseSol And 1) <> 0

        ' CheckBox60 is second in ReverseSol_Click's array and stands for bit 2 of row 105 column
        ' 25.
        CheckBox60.Checked = (ReverseSol And 2) <> 0
        CheckBoxRevC.Checked = (ReverseSol And 4) <> 0
        CheckBoxRevD.Checked = (ReverseSol And 8) <> 0
        CheckBoxRevE.Checked = (ReverseSol And 16) <> 0
        CheckBoxRevF.Checked = (ReverseSol And 32) <> 0
        CheckBoxRevG.Checked = (ReverseSol And 64) <> 0
        CheckBoxRevH.Checked = (ReverseSol And 128) <> 0

        ' Protocol codes 0 to 3 map to the four protocol names. Any other value leaves
        ' ComboBoxProtocol showing its previous text.
        If protocol = 0 Then ComboBoxProtocol.Text = "SMART Protocol 1.0"
        ' ProtocolTexts holds these four names in the same order, and the selection handler sends
        ' each name's index, so code and text stay paired.
        If protocol = 1 Then ComboBoxProtocol.Text = "SMART Protocol 2.0"
        If protocol = 2 Then ComboBoxProtocol.Text = "SMART Protocol 3.0"
        If protocol = 3 Then ComboBoxProtocol.Text = "SMART Protocol 4.0"


        ' SelectedItem finds its entry in the Items list by string equality, which is case
        ' sensitive. These names must therefore match an entry exactly, including spaces, or
        ' nothing new is selected.
        If TransType = 0 Then CBTransType.SelectedItem = "None"
        ' These names equal TransTypeTexts entry for entry. CBTransType_SelectedIndexChanged sends
        ' the index of the chosen text to row 100 column 1.
        If TransType = 1 Then CBTransType.SelectedItem = "Mitsu W4A33"
        If TransType = 2 Then CBTransType.SelectedItem = "Toyota A340E"
        If TransType = 3 Then CBTransType.SelectedItem = "Subaru 4EAT P1"
        If TransType = 4 Then CBTransType.SelectedItem = "Custom"

        ' Solenoid role codes run from 0 to 11, and solenoids A to H all share this table. Codes 2
        ' and 3 are the ones tested at the top of this method, so renumbering this table means
        ' changing those tests too.
        If SolAConfig = 0 Then ComboBoxSolAConfig.Text = "None"
        ' These strings repeat SolConfigTexts in the same order. The selection handler looks the
        ' shown text up in that array to get the code it sends, so edit both together.
        If SolAConfig = 1 Then ComboBoxSolAConfig.Text = "Shift Solenoid"
        If SolAConfig = 2 Then ComboBoxSolAConfig.Text = "Lockup Solenoid"
        If SolAConfig = 3 Then ComboBoxSolAConfig.Text = "PCS Solenoid"
        If SolAConfig = 4 Then ComboBoxSolAConfig.Text = "Overdrive Off"
        If SolAConfig = 5 Then ComboBoxSolAConfig.Text = "Torque Reduction"
        If SolAConfig = 6 Then ComboBoxSolAConfig.Text = "Windowed #1"
        If SolAConfig = 7 Then ComboBoxSolAConfig.Text = "Windowed #2"
        If SolAConfig = 8 Then ComboBoxSolAConfig.Text = "Economy / Sport"
        If SolAConfig = 9 Then ComboBoxSolAConfig.Text = "Auto / Manual"
        If SolAConfig = 10 Then ComboBoxSolAConfig.Text = "Stallup Mode"
        If SolAConfig = 11 Then ComboBoxSolAConfig.Text = "Digital Output"

        ' Solenoid B. SolConfig_SelectedIndexChanged writes this code to row 105 column 27.
        If SolBConfig = 0 Then ComboBoxSolBConfig.Text = "None"
        If SolBConfig = 1 Then ComboBoxSolBConfig.Text = "Shift Solenoid"
        If SolBConfig = 2 Then ComboBoxSolBConfig.Text = "Lockup Solenoid"
        If SolBConfig = 3 Then ComboBoxSolBConfig.Text = "PCS Solenoid"
        If SolBConfig = 4 Then ComboBoxSolBConfig.Text = "Overdrive Off"
        If SolBConfig = 5 Then ComboBoxSolBConfig.Text = "Torque Reduction"
        If SolBConfig = 6 Then ComboBoxSolBConfig.Text = "Windowed #1"
        If SolBConfig = 7 Then ComboBoxSolBConfig.Text = "Windowed #2"
        If SolBConfig = 8 Then ComboBoxSolBConfig.Text = "Economy / Sport"
        If SolBConfig = 9 Then ComboBoxSolBConfig.Text = "Auto / Manual"
        If SolBConfig = 10 Then ComboBoxSolBConfig.Text = "Stallup Mode"
        If SolBConfig = 11 Then ComboBoxSolBConfig.Text = "Digital Output"


        ' Solenoid C, stored in row 105 column 28. The selection handler repeats the code-2 test
        ' after each change.
        If SolCConfig = 0 Then ComboBoxSolCConfig.Text = "None"
        If SolCConfig = 1 Then ComboBoxSolCConfig.Text = "Shift Solenoid"
        If SolCConfig = 2 Then ComboBoxSolCConfig.Text = "Lockup Solenoid"
        If SolCConfig = 3 Then ComboBoxSolCConfig.Text = "PCS Solenoid"
        If SolCConfig = 4 Then ComboBoxSolCConfig.Text = "Overdrive Off"
        If SolCConfig = 5 Then ComboBoxSolCConfig.Text = "Torque Reduction"
        If SolCConfig = 6 Then ComboBoxSolCConfig.Text = "Windowed #1"
        If SolCConfig = 7 Then ComboBoxSolCConfig.Text = "Windowed #2"
        If SolCConfig = 8 Then ComboBoxSolCConfig.Text = "Economy / Sport"
        If SolCConfig = 9 Then ComboBoxSolCConfig.Text = "Auto / Manual"
        If SolCConfig = 10 Then ComboBoxSolCConfig.Text = "Stallup Mode"
        If SolCConfig = 11 Then ComboBoxSolCConfig.Text = "Digital Output"

        ' Solenoid D, stored in row 105 column 29. The selection handler repeats the code-3 test
        ' after each change.
        If SolDConfig = 0 Then ComboBoxSolDConfig.Text = "None"
        If SolDConfig = 1 Then ComboBoxSolDConfig.Text = "Shift Solenoid"
        If SolDConfig = 2 Then ComboBoxSolDConfig.Text = "Lockup Solenoid"
        If SolDConfig = 3 Then ComboBoxSolDConfig.Text = "PCS Solenoid"
        If SolDConfig = 4 Then ComboBoxSolDConfig.Text = "Overdrive Off"
        If SolDConfig = 5 Then ComboBoxSolDConfig.Text = "Torque Reduction"
        If SolDConfig = 6 Then ComboBoxSolDConfig.Text = "Windowed #1"
        If SolDConfig = 7 Then ComboBoxSolDConfig.Text = "Windowed #2"
        If SolDConfig = 8 Then ComboBoxSolDConfig.Text = "Economy / Sport"
        If SolDConfig = 9 Then ComboBoxSolDConfig.Text = "Auto / Manual"
        If SolDConfig = 10 Then ComboBoxSolDConfig.Text = "Stallup Mode"
        If SolDConfig = 11 Then ComboBoxSolDConfig.Text = "Digital Output"


        ' Solenoids E to H are stored in row 106, columns 15 to 18, not in row 105 with A to D.
        If SolEConfig = 0 Then ComboBoxSolEConfig.Text = "None"
        If SolEConfig = 1 Then ComboBoxSolEConfig.Text = "Shift Solenoid"
        If SolEConfig = 2 Then ComboBoxSolEConfig.Text = "Lockup Solenoid"
        If SolEConfig = 3 Then ComboBoxSolEConfig.Text = "PCS Solenoid"
        If SolEConfig = 4 Then ComboBoxSolEConfig.Text = "Overdrive Off"
        If SolEConfig = 5 Then ComboBoxSolEConfig.Text = "Torque Reduction"
        If SolEConfig = 6 Then ComboBoxSolEConfig.Text = "Windowed #1"
        If SolEConfig = 7 Then ComboBoxSolEConfig.Text = "Windowed #2"
        If SolEConfig = 8 Then ComboBoxSolEConfig.Text = "Economy / Sport"
        If SolEConfig = 9 Then ComboBoxSolEConfig.Text = "Auto / Manual"
        If SolEConfig = 10 Then ComboBoxSolEConfig.Text = "Stallup Mode"
        If SolEConfig = 11 Then ComboBoxSolEConfig.Text = "Digital Output"

        ' Solenoid F, row 106 column 16.
        If SolFConfig = 0 Then ComboBoxSolFConfig.Text = "None"
        If SolFConfig = 1 Then ComboBoxSolFConfig.Text = "Shift Solenoid"
        If SolFConfig = 2 Then ComboBoxSolFConfig.Text = "Lockup Solenoid"
        If SolFConfig = 3 Then ComboBoxSolFConfig.Text = "PCS Solenoid"
        If SolFConfig = 4 Then ComboBoxSolFConfig.Text = "Overdrive Off"
        If SolFConfig = 5 Then ComboBoxSolFConfig.Text = "Torque Reduction"
        If SolFConfig = 6 Then ComboBoxSolFConfig.Text = "Windowed #1"
        If SolFConfig = 7 Then ComboBoxSolFConfig.Text = "Windowed #2"
        If SolFConfig = 8 Then ComboBoxSolFConfig.Text = "Economy / Sport"
        If SolFConfig = 9 Then ComboBoxSolFConfig.Text = "Auto / Manual"
        If SolFConfig = 10 Then ComboBoxSolFConfig.Text = "Stallup Mode"
        If SolFConfig = 11 Then ComboBoxSolFConfig.Text = "Digital Output"

        ' Solenoid G, row 106 column 17.
        If SolGConfig = 0 Then ComboBoxSolGConfig.Text = "None"
        If SolGConfig = 1 Then ComboBoxSolGConfig.Text = "Shift Solenoid"
        If SolGConfig = 2 Then ComboBoxSolGConfig.Text = "Lockup Solenoid"
        If SolGConfig = 3 Then ComboBoxSolGConfig.Text = "PCS Solenoid"
        If SolGConfig = 4 Then ComboBoxSolGConfig.Text = "Overdrive Off"
        If SolGConfig = 5 Then ComboBoxSolGConfig.Text = "Torque Reduction"
        If SolGConfig = 6 Then ComboBoxSolGConfig.Text = "Windowed #1"
        If SolGConfig = 7 Then ComboBoxSolGConfig.Text = "Windowed #2"
        If SolGConfig = 8 Then ComboBoxSolGConfig.Text = "Economy / Sport"
        If SolGConfig = 9 Then ComboBoxSolGConfig.Text = "Auto / Manual"
        If SolGConfig = 10 Then ComboBoxSolGConfig.Text = "Stallup Mode"
        If SolGConfig = 11 Then ComboBoxSolGConfig.Text = "Digital Output"


        ' Solenoid H, row 106 column 18.
        If SolHConfig = 0 Then ComboBoxSolHConfig.Text = "None"
        If SolHConfig = 1 Then ComboBoxSolHConfig.Text = "Shift Solenoid"
        If SolHConfig = 2 Then ComboBoxSolHConfig.Text = "Lockup Solenoid"
        If SolHConfig = 3 Then ComboBoxSolHConfig.Text = "PCS Solenoid"
        If SolHConfig = 4 Then ComboBoxSolHConfig.Text = "Overdrive Off"
        If SolHConfig = 5 Then ComboBoxSolHConfig.Text = "Torque Reduction"
        If SolHConfig = 6 Then ComboBoxSolHConfig.Text = "Windowed #1"
        If SolHConfig = 7 Then ComboBoxSolHConfig.Text = "Windowed #2"
        If SolHConfig = 8 Then ComboBoxSolHConfig.Text = "Economy / Sport"
        If SolHConfig = 9 Then ComboBoxSolHConfig.Text = "Auto / Manual"
        If SolHConfig = 10 Then ComboBoxSolHConfig.Text = "Stallup Mode"
        If SolHConfig = 11 Then ComboBoxSolHConfig.Text = "Digital Output"

        ' Analog input type codes 0 to 4 are common to all four analog inputs.
        If ai1type = 0 Then ComboBoxAI1.Text = "None"
        ' AIType_SelectedIndexChanged looks the chosen text up in AITypeTexts and sends its index
        ' to row 106 column 11 for AI-1.
        If ai1type = 1 Then ComboBoxAI1.Text = "Throttle Position"
        If ai1type = 2 Then ComboBoxAI1.Text = "Ratchet Shifter"
        If ai1type = 3 Then ComboBoxAI1.Text = "Shift Selector"
        If ai1type = 4 Then ComboBoxAI1.Text = "RAW Analog"

        ' AI-2 is stored in row 106 column 12.
        If ai2type = 0 Then ComboBoxAI2.Text = "None"
        If ai2type = 1 Then ComboBoxAI2.Text = "Throttle Position"
        If ai2type = 2 Then ComboBoxAI2.Text = "Ratchet Shifter"
        If ai2type = 3 Then ComboBoxAI2.Text = "Shift Selector"
        If ai2type = 4 Then ComboBoxAI2.Text = "RAW Analog"
        ' Code 5 exists only for AI-2 to AI-4. An ai1type of 5 matches no line above and leaves
        ' ComboBoxAI1 unchanged.
        If ai2type = 5 Then ComboBoxAI2.Text = "Digital Input DI5"

        ' AI-3 is stored in row 106 column 13.
        If ai3type = 0 Then ComboBoxAI3.Text = "None"
        If ai3type = 1 Then ComboBoxAI3.Text = "Throttle Position"
        If ai3type = 2 Then ComboBoxAI3.Text = "Ratchet Shifter"
        If ai3type = 3 Then ComboBoxAI3.Text = "Shift Selector"
        If ai3type = 4 Then ComboBoxAI3.Text = "RAW Analog"
        If ai3type = 5 Then ComboBoxAI3.Text = "Digital Input DI5"

        ' AI-4 is stored in row 106 column 14.
        If ai4type = 0 Then ComboBoxAI4.Text = "None"
        If ai4type = 1 Then ComboBoxAI4.Text = "Throttle Position"
        If ai4type = 2 Then ComboBoxAI4.Text = "Ratchet Shifter"
        If ai4type = 3 Then ComboBoxAI4.Text = "Shift Selector"
        If ai4type = 4 Then ComboBoxAI4.Text = "RAW Analog"
        If ai4type = 5 Then ComboBoxAI4.Text = "Digital Input DI5"

        ' Digital input type codes run from 0 to 16 and are shared by DI1 to DI8. Codes 9 to 12
        ' take the switched state of AI-1 to AI-4, and 13 to 16 take that of DO-1 to DO-4.
        ' "Overdrive Off" is code 5 here, not the 4 it has in the solenoid table.
        If di1type = 0 Then ComboBoxDI1.Text = "None"
        ' These texts match DITypeTexts by position. So di1type = 4 shows "Stallup Switch", and
        ' choosing that text sends 4 to row 106 column 6.
        If di1type = 1 Then ComboBoxDI1.Text = "Up Button"
        If di1type = 2 Then ComboBoxDI1.Text = "Down Button"
        If di1type = 3 Then ComboBoxDI1.Text = "Brake Switch"
        If di1type = 4 Then ComboBoxDI1.Text = "Stallup Switch"
        If di1type = 5 Then ComboBoxDI1.Text = "Overdrive Off"
        If di1type = 6 Then ComboBoxDI1.Text = "Auto / Manual"
        ' The digital input lists spell this "Sport / Economy", but the solenoid and output lists
        ' spell it "Economy / Sport". Keep each spelling with its own list when editing.
        If di1type = 7 Then ComboBoxDI1.Text = "Sport / Economy"
        If di1type = 8 Then ComboBoxDI1.Text = "Reverse Switch"
        If di1type = 9 Then ComboBoxDI1.Text = "AI-1 Switched State"
        If di1type = 10 Then ComboBoxDI1.Text = "AI-2 Switched State"
        If di1type = 11 Then ComboBoxDI1.Text = "AI-3 Switched State"
        If di1type = 12 Then ComboBoxDI1.Text = "AI-4 Switched State"
        If di1type = 13 Then ComboBoxDI1.Text = "DO-1 Switched State"
        If di1type = 14 Then ComboBoxDI1.Text = "DO-2 Switched State"
        If di1type = 15 Then ComboBoxDI1.Text = "DO-3 Switched State"
        If di1type = 16 Then ComboBoxDI1.Text = "DO-4 Switched State"

        ' DI2 is stored in row 106 column 7.
        If di2type = 0 Then ComboBoxDI2.Text = "None"
        If di2type = 1 Then ComboBoxDI2.Text = "Up Button"
        If di2type = 2 Then ComboBoxDI2.Text = "Down Button"
        If di2type = 3 Then ComboBoxDI2.Text = "Brake Switch"
        If di2type = 4 Then ComboBoxDI2.Text = "Stallup Switch"
        If di2type = 5 Then ComboBoxDI2.Text = "Overdrive Off"
        If di2type = 6 Then ComboBoxDI2.Text = "Auto / Manual"
        If di2type = 7 Then ComboBoxDI2.Text = "Sport / Economy"
        If di2type = 8 Then ComboBoxDI2.Text = "Reverse Switch"
        If di2type = 9 Then ComboBoxDI2.Text = "AI-1 Switched State"
        If di2type = 10 Then ComboBoxDI2.Text = "AI-2 Switched State"
        If di2type = 11 Then ComboBoxDI2.Text = "AI-3 Switched State"
        If di2type = 12 Then ComboBoxDI2.Text = "AI-4 Switched State"
        If di2type = 13 Then ComboBoxDI2.Text = "DO-1 Switched State"
        If di2type = 14 Then ComboBoxDI2.Text = "DO-2 Switched State"
        If di2type = 15 Then ComboBoxDI2.Text = "DO-3 Switched State"
        If di2type = 16 Then ComboBoxDI2.Text = "DO-4 Switched State"

        ' DI3 is stored in row 106 column 8.
        If di3type = 0 Then ComboBoxDI3.Text = "None"
        If di3type = 1 Then ComboBoxDI3.Text = "Up Button"
        If di3type = 2 Then ComboBoxDI3.Text = "Down Button"
        If di3type = 3 Then ComboBoxDI3.Text = "Brake Switch"
        If di3type = 4 Then ComboBoxDI3.Text = "Stallup Switch"
        If di3type = 5 Then ComboBoxDI3.Text = "Overdrive Off"
        If di3type = 6 Then ComboBoxDI3.Text = "Auto / Manual"
        If di3type = 7 Then ComboBoxDI3.Text = "Sport / Economy"
        If di3type = 8 Then ComboBoxDI3.Text = "Reverse Switch"
        If di3type = 9 Then ComboBoxDI3.Text = "AI-1 Switched State"
        If di3type = 10 Then ComboBoxDI3.Text = "AI-2 Switched State"
        If di3type = 11 Then ComboBoxDI3.Text = "AI-3 Switched State"
        If di3type = 12 Then ComboBoxDI3.Text = "AI-4 Switched State"
        If di3type = 13 Then ComboBoxDI3.Text = "DO-1 Switched State"
        If di3type = 14 Then ComboBoxDI3.Text = "DO-2 Switched State"
        If di3type = 15 Then ComboBoxDI3.Text = "DO-3 Switched State"
        If di3type = 16 Then ComboBoxDI3.Text = "DO-4 Switched State"

        ' DI4 is stored in row 106 column 9.
        If di4type = 0 Then ComboBoxDI4.Text = "None"
        If di4type = 1 Then ComboBoxDI4.Text = "Up Button"
        If di4type = 2 Then ComboBoxDI4.Text = "Down Button"
        If di4type = 3 Then ComboBoxDI4.Text = "Brake Switch"
        If di4type = 4 Then ComboBoxDI4.Text = "Stallup Switch"
        If di4type = 5 Then ComboBoxDI4.Text = "Overdrive Off"
        If di4type = 6 Then ComboBoxDI4.Text = "Auto / Manual"
        If di4type = 7 Then ComboBoxDI4.Text = "Sport / Economy"
        If di4type = 8 Then ComboBoxDI4.Text = "Reverse Switch"
        If di4type = 9 Then ComboBoxDI4.Text = "AI-1 Switched State"
        If di4type = 10 Then ComboBoxDI4.Text = "AI-2 Switched State"
        If di4type = 11 Then ComboBoxDI4.Text = "AI-3 Switched State"
        If di4type = 12 Then ComboBoxDI4.Text = "AI-4 Switched State"
        If di4type = 13 Then ComboBoxDI4.Text = "DO-1 Switched State"
        If di4type = 14 Then ComboBoxDI4.Text = "DO-2 Switched State"
        If di4type = 15 Then ComboBoxDI4.Text = "DO-3 Switched State"
        If di4type = 16 Then ComboBoxDI4.Text = "DO-4 Switched State"

        ' DI5 is stored in row 106 column 10.
        If di5type = 0 Then ComboBoxDI5.Text = "None"
        If di5type = 1 Then ComboBoxDI5.Text = "Up Button"
        If di5type = 2 Then ComboBoxDI5.Text = "Down Button"
        If di5type = 3 Then ComboBoxDI5.Text = "Brake Switch"
        If di5type = 4 Then ComboBoxDI5.Text = "Stallup Switch"
        If di5type = 5 Then ComboBoxDI5.Text = "Overdrive Off"
        If di5type = 6 Then ComboBoxDI5.Text = "Auto / Manual"
        If di5type = 7 Then ComboBoxDI5.Text = "Sport / Economy"
        If di5type = 8 Then ComboBoxDI5.Text = "Reverse Switch"
        If di5type = 9 Then ComboBoxDI5.Text = "AI-1 Switched State"
        If di5type = 10 Then ComboBoxDI5.Text = "AI-2 Switched State"
        If di5type = 11 Then ComboBoxDI5.Text = "AI-3 Switched State"
        If di5type = 12 Then ComboBoxDI5.Text = "AI-4 Switched State"
        If di5type = 13 Then ComboBoxDI5.Text = "DO-1 Switched State"
        If di5type = 14 Then ComboBoxDI5.Text = "DO-2 Switched State"
        If di5type = 15 Then ComboBoxDI5.Text = "DO-3 Switched State"
        If di5type = 16 Then ComboBoxDI5.Text = "DO-4 Switched State"

        ' FillComboBoxes and DIType_SelectedIndexChanged name only ComboBoxDI1 to ComboBoxDI5, so
        ' DI6 to DI8 are set here from their fields alone.
        If di6type = 0 Then ComboBoxDI6.Text = "None"
        If di6type = 1 Then ComboBoxDI6.Text = "Up Button"
        If di6type = 2 Then ComboBoxDI6.Text = "Down Button"
        If di6type = 3 Then ComboBoxDI6.Text = "Brake Switch"
        If di6type = 4 Then ComboBoxDI6.Text = "Stallup Switch"
        If di6type = 5 Then ComboBoxDI6.Text = "Overdrive Off"
        If di6type = 6 Then ComboBoxDI6.Text = "Auto / Manual"
        If di6type = 7 Then ComboBoxDI6.Text = "Sport / Economy"
        If di6type = 8 Then ComboBoxDI6.Text = "Reverse Switch"
        If di6type = 9 Then ComboBoxDI6.Text = "AI-1 Switched State"
        If di6type = 10 Then ComboBoxDI6.Text = "AI-2 Switched State"
        If di6type = 11 Then ComboBoxDI6.Text = "AI-3 Switched State"
        If di6type = 12 Then ComboBoxDI6.Text = "AI-4 Switched State"
        If di6type = 13 Then ComboBoxDI6.Text = "DO-1 Switched State"
        If di6type = 14 Then ComboBoxDI6.Text = "DO-2 Switched State"
        If di6type = 15 Then ComboBoxDI6.Text = "DO-3 Switched State"
        If di6type = 16 Then ComboBoxDI6.Text = "DO-4 Switched State"

        If di7type = 0 Then ComboBoxDI7.Text = "None"
        If di7type = 1 Then ComboBoxDI7.Text = "Up Button"
        If di7type = 2 Then ComboBoxDI7.Text = "Down Button"
        If di7type = 3 Then ComboBoxDI7.Text = "Brake Switch"
        If di7type = 4 Then ComboBoxDI7.Text = "Stallup Switch"
        If di7type = 5 Then ComboBoxDI7.Text = "Overdrive Off"
        If di7type = 6 Then ComboBoxDI7.Text = "Auto / Manual"
        If di7type = 7 Then ComboBoxDI7.Text = "Sport / Economy"
        If di7type = 8 Then ComboBoxDI7.Text = "Reverse Switch"
        If di7type = 9 Then ComboBoxDI7.Text = "AI-1 Switched State"
        If di7type = 10 Then ComboBoxDI7.Text = "AI-2 Switched State"
        If di7type = 11 Then ComboBoxDI7.Text = "AI-3 Switched State"
        If di7type = 12 Then ComboBoxDI7.Text = "AI-4 Switched State"
        If di7type = 13 Then ComboBoxDI7.Text = "DO-1 Switched State"
        If di7type = 14 Then ComboBoxDI7.Text = "DO-2 Switched State"
        If di7type = 15 Then ComboBoxDI7.Text = "DO-3 Switched State"
        If di7type = 16 Then ComboBoxDI7.Text = "DO-4 Switched State"

        If di8type = 0 Then ComboBoxDI8.Text = "None"
        If di8type = 1 Then ComboBoxDI8.Text = "Up Button"
        If di8type = 2 Then ComboBoxDI8.Text = "Down Button"
        If di8type = 3 Then ComboBoxDI8.Text = "Brake Switch"
        If di8type = 4 Then ComboBoxDI8.Text = "Stallup Switch"
        If di8type = 5 Then ComboBoxDI8.Text = "Overdrive Off"
        If di8type = 6 Then ComboBoxDI8.Text = "Auto / Manual"
        If di8type = 7 Then ComboBoxDI8.Text = "Sport / Economy"
        If di8type = 8 Then ComboBoxDI8.Text = "Reverse Switch"
        If di8type = 9 Then ComboBoxDI8.Text = "AI-1 Switched State"
        If di8type = 10 Then ComboBoxDI8.Text = "AI-2 Switched State"
        If di8type = 11 Then ComboBoxDI8.Text = "AI-3 Switched State"
        If di8type = 12 Then ComboBoxDI8.Text = "AI-4 Switched State"
        If di8type = 13 Then ComboBoxDI8.Text = "DO-1 Switched State"
        If di8type = 14 Then ComboBoxDI8.Text = "DO-2 Switched State"
        If di8type = 15 Then ComboBoxDI8.Text = "DO-3 Switched State"
        If di8type = 16 Then ComboBoxDI8.Text = "DO-4 Switched State"

        ' Output codes differ from solenoid codes. An output function's code is the solenoid code
        ' minus 3, so "Overdrive Off" is 1 here and 4 on a solenoid, and "Stallup Mode" is 7 here
        ' and 10 there. This list has no shift, lockup, PCS or "Digital Output" entry, so a
        ' do1type above 7 matches no line and ComboBoxDO1 keeps the text it already had.
        If do1type = 1 Then ComboBoxDO1.Text = "Overdrive Off"
        ' These texts match DOTypeTexts by position. DOType_SelectedIndexChanged sends the chosen
        ' index to row 106 column 2 for DO1.
        If do1type = 2 Then ComboBoxDO1.Text = "Torque Reduction"
        If do1type = 3 Then ComboBoxDO1.Text = "Windowed #1"
        If do1type = 4 Then ComboBoxDO1.Text = "Windowed #2"
        If do1type = 5 Then ComboBoxDO1.Text = "Economy / Sport"
        If do1type = 6 Then ComboBoxDO1.Text = "Auto / Manual"
        If do1type = 7 Then ComboBoxDO1.Text = "Stallup Mode"
        ' In this list the None case comes last, unlike the other tables. Each line tests a
        ' different value, so at most one assignment runs and the order makes no difference.
        If do1type = 0 Then ComboBoxDO1.Text = "None"

        ' DO2 uses the same list and is stored in row 106 column 3.
        If do2type = 1 Then ComboBoxDO2.Text = "Overdrive Off"
        If do2type = 2 Then ComboBoxDO2.Text = "Torque Reduction"
        If do2type = 3 Then ComboBoxDO2.Text = "Windowed #1"
        If do2type = 4 Then ComboBoxDO2.Text = "Windowed #2"
        If do2type = 5 Then ComboBoxDO2.Text = "Economy / Sport"
        If do2type = 6 Then ComboBoxDO2.Text = "Auto / Manual"
        If do2type = 7 Then ComboBoxDO2.Text = "Stallup Mode"
        If do2type = 0 Then ComboBoxDO2.Text = "None"

        ' For the frequency selectors, the value is the frequency input number 1 to 4, with 0 for
        ' None. CBSpeed, CBInputRpm, CBOutputRPM and CBSpeed2 below use the same table. Nothing
        ' here stops two functions from naming the same input.
        If FnRpm = 0 Then CBRPM.SelectedItem = "None"
        ' Frequency function codes go to row 104: CBRPM in column 0, CBSpeed 1, CBInputRpm 2,
        ' CBOutputRPM 3 and CBSpeed2 4.
        If FnRpm = 1 Then CBRPM.SelectedItem = "Frequency Input #1"
        If FnRpm = 2 Then CBRPM.SelectedItem = "Frequency Input #2"
        If FnRpm = 3 Then CBRPM.SelectedItem = "Frequency Input #3"
        If FnRpm = 4 Then CBRPM.SelectedItem = "Frequency Input #4"

        ' Like every SelectedItem line, these can only select something after FillComboBoxes has
        ' put FreqFunctionTexts into the box.
        If FnMph = 0 Then CBSpeed.SelectedItem = "None"
        If FnMph = 1 Then CBSpeed.SelectedItem = "Frequency Input #1"
        If FnMph = 2 Then CBSpeed.SelectedItem = "Frequency Input #2"
        If FnMph = 3 Then CBSpeed.SelectedItem = "Frequency Input #3"
        If FnMph = 4 Then CBSpeed.SelectedItem = "Frequency Input #4"
        If FnInputRpm = 0 Then CBInputRpm.SelectedItem = "None"
        If FnInputRpm = 1 Then CBInputRpm.SelectedItem = "Frequency Input #1"
        If FnInputRpm = 2 Then CBInputRpm.SelectedItem = "Frequency Input #2"
        If FnInputRpm = 3 Then CBInputRpm.SelectedItem = "Frequency Input #3"
        If FnInputRpm = 4 Then CBInputRpm.SelectedItem = "Frequency Input #4"
        If FnOutputRpm = 0 Then CBOutputRPM.SelectedItem = "None"
        If FnOutputRpm = 1 Then CBOutputRPM.SelectedItem = "Frequency Input #1"
        If FnOutputRpm = 2 Then CBOutputRPM.SelectedItem = "Frequency Input #2"
        If FnOutputRpm = 3 Then CBOutputRPM.SelectedItem = "Frequency Input #3"
        If FnOutputRpm = 4 Then CBOutputRPM.SelectedItem = "Frequency Input #4"
        If FnMph2 = 0 Then CBSpeed2.SelectedItem = "None"
        If FnMph2 = 1 Then CBSpeed2.SelectedItem = "Frequency Input #1"
        If FnMph2 = 2 Then CBSpeed2.SelectedItem = "Frequency Input #2"
        If FnMph2 = 3 Then CBSpeed2.SelectedItem = "Frequency Input #3"
        If FnMph2 = 4 Then CBSpeed2.SelectedItem = "Frequency Input #4"
        ' For the analog selectors, the value is the analog input number 1 to 4, with 0 for None.
        ' The same table serves CbFnTPS, CbFnPRND, CbFnTemp and CbFnPres.
        If FnTps = 0 Then CbFnTPS.SelectedItem = "None"
        ' Analog function codes go to row 104 columns 5 (TPS), 6 (PRND), 7 (temperature) and 8
        ' (pressure).
        If FnTps = 1 Then CbFnTPS.SelectedItem = "Analog Input #1"
        If FnTps = 2 Then CbFnTPS.SelectedItem = "Analog Input #2"
        If FnTps = 3 Then CbFnTPS.SelectedItem = "Analog Input #3"
        If FnTps = 4 Then CbFnTPS.SelectedItem = "Analog Input #4"
        ' PRND selector, row 104 column 6.
        If FnPrnd = 0 Then CbFnPRND.SelectedItem = "None"
        If FnPrnd = 1 Then CbFnPRND.SelectedItem = "Analog Input #1"
        If FnPrnd = 2 Then CbFnPRND.SelectedItem = "Analog Input #2"
        If FnPrnd = 3 Then CbFnPRND.SelectedItem = "Analog Input #3"
        If FnPrnd = 4 Then CbFnPRND.SelectedItem = "Analog Input #4"
        ' Temperature selector, row 104 column 7.
        If FnTemp = 0 Then CbFnTemp.SelectedItem = "None"
        If FnTemp = 1 Then CbFnTemp.SelectedItem = "Analog Input #1"
        If FnTemp = 2 Then CbFnTemp.SelectedItem = "Analog Input #2"
        If FnTemp = 3 Then CbFnTemp.SelectedItem = "Analog Input #3"
        If FnTemp = 4 Then CbFnTemp.SelectedItem = "Analog Input #4"
        ' Pressure selector, row 104 column 8.
        If FnPres = 0 Then CbFnPres.SelectedItem = "None"
        If FnPres = 1 Then CbFnPres.SelectedItem = "Analog Input #1"
        If FnPres = 2 Then CbFnPres.SelectedItem = "Analog Input #2"
        If FnPres = 3 Then CbFnPres.SelectedItem = "Analog Input #3"
        If FnPres = 4 Then CbFnPres.SelectedItem = "Analog Input #4"
        ' For the digital function selectors, values 1 to 8 are the digital input number, and 9 to
        ' 16 match the switched-state codes of the DI type table. For example, FnUpBtn = 10
        ' selects "AI-2 Switched State". Every button and switch selector below uses this 0 to 16
        ' table. Nothing here checks that a selector agrees with the di1type to di8type codes
        ' shown above.
        If FnUpBtn = 0 Then CbFnUpBtn.SelectedItem = "None"
        ' Example: FnUpBtn = 3 selects "Digital Input #3", and picking that text later sends 3 to
        ' row 104 column 12.
        If FnUpBtn = 1 Then CbFnUpBtn.SelectedItem = "Digital Input #1"
        If FnUpBtn = 2 Then CbFnUpBtn.SelectedItem = "Digital Input #2"
        If FnUpBtn = 3 Then CbFnUpBtn.SelectedItem = "Digital Input #3"
        If FnUpBtn = 4 Then CbFnUpBtn.SelectedItem = "Digital Input #4"
        If FnUpBtn = 5 Then CbFnUpBtn.SelectedItem = "Digital Input #5"
        If FnUpBtn = 6 Then CbFnUpBtn.SelectedItem = "Digital Input #6"
        If FnUpBtn = 7 Then CbFnUpBtn.SelectedItem = "Digital Input #7"
        If FnUpBtn = 8 Then CbFnUpBtn.SelectedItem = "Digital Input #8"
        If FnUpBtn = 9 Then CbFnUpBtn.SelectedItem = "AI-1 Switched State"
        If FnUpBtn = 10 Then CbFnUpBtn.SelectedItem = "AI-2 Switched State"
        If FnUpBtn = 11 Then CbFnUpBtn.SelectedItem = "AI-3 Switched State"
        If FnUpBtn = 12 Then CbFnUpBtn.SelectedItem = "AI-4 Switched State"
        If FnUpBtn = 13 Then CbFnUpBtn.SelectedItem = "DO-1 Switched State"
        If FnUpBtn = 14 Then CbFnUpBtn.SelectedItem = "DO-2 Switched State"
        If FnUpBtn = 15 Then CbFnUpBtn.SelectedItem = "DO-3 Switched State"
        If FnUpBtn = 16 Then CbFnUpBtn.SelectedItem = "DO-4 Switched State"

        ' Down button, row 104 column 13.
        If FnDnBtn = 0 Then CBfnDnBtn.SelectedItem = "None"
        If FnDnBtn = 1 Then CBfnDnBtn.SelectedItem = "Digital Input #1"
        If FnDnBtn = 2 Then CBfnDnBtn.SelectedItem = "Digital Input #2"
        If FnDnBtn = 3 Then CBfnDnBtn.SelectedItem = "Digital Input #3"
        If FnDnBtn = 4 Then CBfnDnBtn.SelectedItem = "Digital Input #4"
        If FnDnBtn = 5 Then CBfnDnBtn.SelectedItem = "Digital Input #5"
        If FnDnBtn = 6 Then CBfnDnBtn.SelectedItem = "Digital Input #6"
        If FnDnBtn = 7 Then CBfnDnBtn.SelectedItem = "Digital Input #7"
        If FnDnBtn = 8 Then CBfnDnBtn.SelectedItem = "Digital Input #8"
        If FnDnBtn = 9 Then CBfnDnBtn.SelectedItem = "AI-1 Switched State"
        If FnDnBtn = 10 Then CBfnDnBtn.SelectedItem = "AI-2 Switched State"
        If FnDnBtn = 11 Then CBfnDnBtn.SelectedItem = "AI-3 Switched State"
        If FnDnBtn = 12 Then CBfnDnBtn.SelectedItem = "AI-4 Switched State"
        If FnDnBtn = 13 Then CBfnDnBtn.SelectedItem = "DO-1 Switched State"
        If FnDnBtn = 14 Then CBfnDnBtn.SelectedItem = "DO-2 Switched State"
        If FnDnBtn = 15 Then CBfnDnBtn.SelectedItem = "DO-3 Switched State"
        If FnDnBtn = 16 Then CBfnDnBtn.SelectedItem = "DO-4 Switched State"

        ' Brake switch, row 104 column 14.
        If FnBrakeSw = 0 Then CBfnBrakeSw.SelectedItem = "None"
        If FnBrakeSw = 1 Then CBfnBrakeSw.SelectedItem = "Digital Input #1"
        If FnBrakeSw = 2 Then CBfnBrakeSw.SelectedItem = "Digital Input #2"
        If FnBrakeSw = 3 Then CBfnBrakeSw.SelectedItem = "Digital Input #3"
        If FnBrakeSw = 4 Then CBfnBrakeSw.SelectedItem = "Digital Input #4"
        If FnBrakeSw = 5 Then CBfnBrakeSw.SelectedItem = "Digital Input #5"
        If FnBrakeSw = 6 Then CBfnBrakeSw.SelectedItem = "Digital Input #6"
        If FnBrakeSw = 7 Then CBfnBrakeSw.SelectedItem = "Digital Input #7"
        If FnBrakeSw = 8 Then CBfnBrakeSw.SelectedItem = "Digital Input #8"
        If FnBrakeSw = 9 Then CBfnBrakeSw.SelectedItem = "AI-1 Switched State"
        If FnBrakeSw = 10 Then CBfnBrakeSw.SelectedItem = "AI-2 Switched State"
        If FnBrakeSw = 11 Then CBfnBrakeSw.SelectedItem = "AI-3 Switched State"
        If FnBrakeSw = 12 Then CBfnBrakeSw.SelectedItem = "AI-4 Switched State"
        If FnBrakeSw = 13 Then CBfnBrakeSw.SelectedItem = "DO-1 Switched State"
        If FnBrakeSw = 14 Then CBfnBrakeSw.SelectedItem = "DO-2 Switched State"
        If FnBrakeSw = 15 Then CBfnBrakeSw.SelectedItem = "DO-3 Switched State"
        If FnBrakeSw = 16 Then CBfnBrakeSw.SelectedItem = "DO-4 Switched State"

        ' Stall switch, row 104 column 18. The columns follow the order of the selection handler's
        ' Select, not the order of these blocks.
        If FnStallSw = 0 Then CBfnStallSw.SelectedItem = "None"
        If FnStallSw = 1 Then CBfnStallSw.SelectedItem = "Digital Input #1"
        If FnStallSw = 2 Then CBfnStallSw.SelectedItem = "Digital Input #2"
        If FnStallSw = 3 Then CBfnStallSw.SelectedItem = "Digital Input #3"
        If FnStallSw = 4 Then CBfnStallSw.SelectedItem = "Digital Input #4"
        If FnStallSw = 5 Then CBfnStallSw.SelectedItem = "Digital Input #5"
        If FnStallSw = 6 Then CBfnStallSw.SelectedItem = "Digital Input #6"
        If FnStallSw = 7 Then CBfnStallSw.SelectedItem = "Digital Input #7"
        If FnStallSw = 8 Then CBfnStallSw.SelectedItem = "Digital Input #8"
        If FnStallSw = 9 Then CBfnStallSw.SelectedItem = "AI-1 Switched State"
        If FnStallSw = 10 Then CBfnStallSw.SelectedItem = "AI-2 Switched State"
        If FnStallSw = 11 Then CBfnStallSw.SelectedItem = "AI-3 Switched State"
        If FnStallSw = 12 Then CBfnStallSw.SelectedItem = "AI-4 Switched State"
        If FnStallSw = 13 Then CBfnStallSw.SelectedItem = "DO-1 Switched State"
        If FnStallSw = 14 Then CBfnStallSw.SelectedItem = "DO-2 Switched State"
        If FnStallSw = 15 Then CBfnStallSw.SelectedItem = "DO-3 Switched State"
        If FnStallSw = 16 Then CBfnStallSw.SelectedItem = "DO-4 Switched State"


        ' Auto switch, row 104 column 15.
        If FnAutoSw = 0 Then CBfnAutoSw.SelectedItem = "None"
        If FnAutoSw = 1 Then CBfnAutoSw.SelectedItem = "Digital Input #1"
        If FnAutoSw = 2 Then CBfnAutoSw.SelectedItem = "Digital Input #2"
        If FnAutoSw = 3 Then CBfnAutoSw.SelectedItem = "Digital Input #3"
        If FnAutoSw = 4 Then CBfnAutoSw.SelectedItem = "Digital Input #4"
        If FnAutoSw = 5 Then CBfnAutoSw.SelectedItem = "Digital Input #5"
        If FnAutoSw = 6 Then CBfnAutoSw.SelectedItem = "Digital Input #6"
        If FnAutoSw = 7 Then CBfnAutoSw.SelectedItem = "Digital Input #7"
        If FnAutoSw = 8 Then CBfnAutoSw.SelectedItem = "Digital Input #8"
        If FnAutoSw = 9 Then CBfnAutoSw.SelectedItem = "AI-1 Switched State"
        If FnAutoSw = 10 Then CBfnAutoSw.SelectedItem = "AI-2 Switched State"
        If FnAutoSw = 11 Then CBfnAutoSw.SelectedItem = "AI-3 Switched State"
        If FnAutoSw = 12 Then CBfnAutoSw.SelectedItem = "AI-4 Switched State"
        If FnAutoSw = 13 Then CBfnAutoSw.SelectedItem = "DO-1 Switched State"
        If FnAutoSw = 14 Then CBfnAutoSw.SelectedItem = "DO-2 Switched State"
        If FnAutoSw = 15 Then CBfnAutoSw.SelectedItem = "DO-3 Switched State"
        If FnAutoSw = 16 Then CBfnAutoSw.SelectedItem = "DO-4 Switched State"

        ' Map switch, row 104 column 16.
        If FnMapSw = 0 Then CBfnMapSw.SelectedItem = "None"
        If FnMapSw = 1 Then CBfnMapSw.SelectedItem = "Digital Input #1"
        If FnMapSw = 2 Then CBfnMapSw.SelectedItem = "Digital Input #2"
        If FnMapSw = 3 Then CBfnMapSw.SelectedItem = "Digital Input #3"
        If FnMapSw = 4 Then CBfnMapSw.SelectedItem = "Digital Input #4"
        If FnMapSw = 5 Then CBfnMapSw.SelectedItem = "Digital Input #5"
        If FnMapSw = 6 Then CBfnMapSw.SelectedItem = "Digital Input #6"
        If FnMapSw = 7 Then CBfnMapSw.SelectedItem = "Digital Input #7"
        If FnMapSw = 8 Then CBfnMapSw.SelectedItem = "Digital Input #8"
        If FnMapSw = 9 Then CBfnMapSw.SelectedItem = "AI-1 Switched State"
        If FnMapSw = 10 Then CBfnMapSw.SelectedItem = "AI-2 Switched State"
        If FnMapSw = 11 Then CBfnMapSw.SelectedItem = "AI-3 Switched State"
        If FnMapSw = 12 Then CBfnMapSw.SelectedItem = "AI-4 Switched State"
        If FnMapSw = 13 Then CBfnMapSw.SelectedItem = "DO-1 Switched State"
        If FnMapSw = 14 Then CBfnMapSw.SelectedItem = "DO-2 Switched State"
        If FnMapSw = 15 Then CBfnMapSw.SelectedItem = "DO-3 Switched State"
        If FnMapSw = 16 Then CBfnMapSw.SelectedItem = "DO-4 Switched State"


        ' Winter switch, row 104 column 26, the last of the digital function columns.
        If FnWinterSw = 0 Then CBfnWinterSw.SelectedItem = "None"
        If FnWinterSw = 1 Then CBfnWinterSw.SelectedItem = "Digital Input #1"
        If FnWinterSw = 2 Then CBfnWinterSw.SelectedItem = "Digital Input #2"
        If FnWinterSw = 3 Then CBfnWinterSw.SelectedItem = "Digital Input #3"
        If FnWinterSw = 4 Then CBfnWinterSw.SelectedItem = "Digital Input #4"
        If FnWinterSw = 5 Then CBfnWinterSw.SelectedItem = "Digital Input #5"
        If FnWinterSw = 6 Then CBfnWinterSw.SelectedItem = "Digital Input #6"
        If FnWinterSw = 7 Then CBfnWinterSw.SelectedItem = "Digital Input #7"
        If FnWinterSw = 8 Then CBfnWinterSw.SelectedItem = "Digital Input #8"
        If FnWinterSw = 9 Then CBfnWinterSw.SelectedItem = "AI-1 Switched State"
        If FnWinterSw = 10 Then CBfnWinterSw.SelectedItem = "AI-2 Switched State"
        If FnWinterSw = 11 Then CBfnWinterSw.SelectedItem = "AI-3 Switched State"
        If FnWinterSw = 12 Then CBfnWinterSw.SelectedItem = "AI-4 Switched State"
        If FnWinterSw = 13 Then CBfnWinterSw.SelectedItem = "DO-1 Switched State"
        If FnWinterSw = 14 Then CBfnWinterSw.SelectedItem = "DO-2 Switched State"
        If FnWinterSw = 15 Then CBfnWinterSw.SelectedItem = "DO-3 Switched State"
        If FnWinterSw = 16 Then CBfnWinterSw.SelectedItem = "DO-4 Switched State"

        ' Overdrive switch, row 104 column 17.
        If FnOverdriveSw = 0 Then CBfnOverdriveSw.SelectedItem = "None"
        If FnOverdriveSw = 1 Then CBfnOverdriveSw.SelectedItem = "Digital Input #1"
        If FnOverdriveSw = 2 Then CBfnOverdriveSw.SelectedItem = "Digital Input #2"
        If FnOverdriveSw = 3 Then CBfnOverdriveSw.SelectedItem = "Digital Input #3"
        If FnOverdriveSw = 4 Then CBfnOverdriveSw.SelectedItem = "Digital Input #4"
        If FnOverdriveSw = 5 Then CBfnOverdriveSw.SelectedItem = "Digital Input #5"
        If FnOverdriveSw = 6 Then CBfnOverdriveSw.SelectedItem = "Digital Input #6"
        If FnOverdriveSw = 7 Then CBfnOverdriveSw.SelectedItem = "Digital Input #7"
        If FnOverdriveSw = 8 Then CBfnOverdriveSw.SelectedItem = "Digital Input #8"
        If FnOverdriveSw = 9 Then CBfnOverdriveSw.SelectedItem = "AI-1 Switched State"
        If FnOverdriveSw = 10 Then CBfnOverdriveSw.SelectedItem = "AI-2 Switched State"
        If FnOverdriveSw = 11 Then CBfnOverdriveSw.SelectedItem = "AI-3 Switched State"
        If FnOverdriveSw = 12 Then CBfnOverdriveSw.SelectedItem = "AI-4 Switched State"
        If FnOverdriveSw = 13 Then CBfnOverdriveSw.SelectedItem = "DO-1 Switched State"
        If FnOverdriveSw = 14 Then CBfnOverdriveSw.SelectedItem = "DO-2 Switched State"
        If FnOverdriveSw = 15 Then CBfnOverdriveSw.SelectedItem = "DO-3 Switched State"
        If FnOverdriveSw = 16 Then CBfnOverdriveSw.SelectedItem = "DO-4 Switched State"


        ' Park switch, row 104 column 19.
        If FnParkSw = 0 Then CBfnParkSw.SelectedItem = "None"
        If FnParkSw = 1 Then CBfnParkSw.SelectedItem = "Digital Input #1"
        If FnParkSw = 2 Then CBfnParkSw.SelectedItem = "Digital Input #2"
        If FnParkSw = 3 Then CBfnParkSw.SelectedItem = "Digital Input #3"
        If FnParkSw = 4 Then CBfnParkSw.SelectedItem = "Digital Input #4"
        If FnParkSw = 5 Then CBfnParkSw.SelectedItem = "Digital Input #5"
        If FnParkSw = 6 Then CBfnParkSw.SelectedItem = "Digital Input #6"
        If FnParkSw = 7 Then CBfnParkSw.SelectedItem = "Digital Input #7"
        If FnParkSw = 8 Then CBfnParkSw.SelectedItem = "Digital Input #8"
        If FnParkSw = 9 Then CBfnParkSw.SelectedItem = "AI-1 Switched State"
        If FnParkSw = 10 Then CBfnParkSw.SelectedItem = "AI-2 Switched State"
        If FnParkSw = 11 Then CBfnParkSw.SelectedItem = "AI-3 Switched State"
        If FnParkSw = 12 Then CBfnParkSw.SelectedItem = "AI-4 Switched State"
        If FnParkSw = 13 Then CBfnParkSw.SelectedItem = "DO-1 Switched State"
        If FnParkSw = 14 Then CBfnParkSw.SelectedItem = "DO-2 Switched State"
        If FnParkSw = 15 Then CBfnParkSw.SelectedItem = "DO-3 Switched State"
        If FnParkSw = 16 Then CBfnParkSw.SelectedItem = "DO-4 Switched State"

        ' Reverse switch, row 104 column 20.
        If FnReverseSw = 0 Then CBfnReverseSw.SelectedItem = "None"
        If FnReverseSw = 1 Then CBfnReverseSw.SelectedItem = "Digital Input #1"
        If FnReverseSw = 2 Then CBfnReverseSw.SelectedItem = "Digital Input #2"
        If FnReverseSw = 3 Then CBfnReverseSw.SelectedItem = "Digital Input #3"
        If FnReverseSw = 4 Then CBfnReverseSw.SelectedItem = "Digital Input #4"
        If FnReverseSw = 5 Then CBfnReverseSw.SelectedItem = "Digital Input #5"
        If FnReverseSw = 6 Then CBfnReverseSw.SelectedItem = "Digital Input #6"
        If FnReverseSw = 7 Then CBfnReverseSw.SelectedItem = "Digital Input #7"
        If FnReverseSw = 8 Then CBfnReverseSw.SelectedItem = "Digital Input #8"
        If FnReverseSw = 9 Then CBfnReverseSw.SelectedItem = "AI-1 Switched State"
        If FnReverseSw = 10 Then CBfnReverseSw.SelectedItem = "AI-2 Switched State"
        If FnReverseSw = 11 Then CBfnReverseSw.SelectedItem = "AI-3 Switched State"
        If FnReverseSw = 12 Then CBfnReverseSw.SelectedItem = "AI-4 Switched State"
        If FnReverseSw = 13 Then CBfnReverseSw.SelectedItem = "DO-1 Switched State"
        If FnReverseSw = 14 Then CBfnReverseSw.SelectedItem = "DO-2 Switched State"
        If FnReverseSw = 15 Then CBfnReverseSw.SelectedItem = "DO-3 Switched State"
        If FnReverseSw = 16 Then CBfnReverseSw.SelectedItem = "DO-4 Switched State"

        ' Neutral switch, row 104 column 21.
        If FnNeutralSw = 0 Then CBfnNeutralSw.SelectedItem = "None"
        If FnNeutralSw = 1 Then CBfnNeutralSw.SelectedItem = "Digital Input #1"
        If FnNeutralSw = 2 Then CBfnNeutralSw.SelectedItem = "Digital Input #2"
        If FnNeutralSw = 3 Then CBfnNeutralSw.SelectedItem = "Digital Input #3"
        If FnNeutralSw = 4 Then CBfnNeutralSw.SelectedItem = "Digital Input #4"
        If FnNeutralSw = 5 Then CBfnNeutralSw.SelectedItem = "Digital Input #5"
        If FnNeutralSw = 6 Then CBfnNeutralSw.SelectedItem = "Digital Input #6"
        If FnNeutralSw = 7 Then CBfnNeutralSw.SelectedItem = "Digital Input #7"
        If FnNeutralSw = 8 Then CBfnNeutralSw.SelectedItem = "Digital Input #8"
        If FnNeutralSw = 9 Then CBfnNeutralSw.SelectedItem = "AI-1 Switched State"
        If FnNeutralSw = 10 Then CBfnNeutralSw.SelectedItem = "AI-2 Switched State"
        If FnNeutralSw = 11 Then CBfnNeutralSw.SelectedItem = "AI-3 Switched State"
        If FnNeutralSw = 12 Then CBfnNeutralSw.SelectedItem = "AI-4 Switched State"
        If FnNeutralSw = 13 Then CBfnNeutralSw.SelectedItem = "DO-1 Switched State"
        If FnNeutralSw = 14 Then CBfnNeutralSw.SelectedItem = "DO-2 Switched State"
        If FnNeutralSw = 15 Then CBfnNeutralSw.SelectedItem = "DO-3 Switched State"
        If FnNeutralSw = 16 Then CBfnNeutralSw.SelectedItem = "DO-4 Switched State"

        ' Drive switch, row 104 column 22.
        If FnDriveSw = 0 Then CBfnDriveSw.SelectedItem = "None"
        If FnDriveSw = 1 Then CBfnDriveSw.SelectedItem = "Digital Input #1"
        If FnDriveSw = 2 Then CBfnDriveSw.SelectedItem = "Digital Input #2"
        If FnDriveSw = 3 Then CBfnDriveSw.SelectedItem = "Digital Input #3"
        If FnDriveSw = 4 Then CBfnDriveSw.SelectedItem = "Digital Input #4"
        If FnDriveSw = 5 Then CBfnDriveSw.SelectedItem = "Digital Input #5"
        If FnDriveSw = 6 Then CBfnDriveSw.SelectedItem = "Digital Input #6"
        If FnDriveSw = 7 Then CBfnDriveSw.SelectedItem = "Digital Input #7"
        If FnDriveSw = 8 Then CBfnDriveSw.SelectedItem = "Digital Input #8"
        If FnDriveSw = 9 Then CBfnDriveSw.SelectedItem = "AI-1 Switched State"
        If FnDriveSw = 10 Then CBfnDriveSw.SelectedItem = "AI-2 Switched State"
        If FnDriveSw = 11 Then CBfnDriveSw.SelectedItem = "AI-3 Switched State"
        If FnDriveSw = 12 Then CBfnDriveSw.SelectedItem = "AI-4 Switched State"
        If FnDriveSw = 13 Then CBfnDriveSw.SelectedItem = "DO-1 Switched State"
        If FnDriveSw = 14 Then CBfnDriveSw.SelectedItem = "DO-2 Switched State"
        If FnDriveSw = 15 Then CBfnDriveSw.SelectedItem = "DO-3 Switched State"
        If FnDriveSw = 16 Then CBfnDriveSw.SelectedItem = "DO-4 Switched State"

        ' Third-gear switch, row 104 column 23.
        If Fn3rdSw = 0 Then CBfn3rdSw.SelectedItem = "None"
        If Fn3rdSw = 1 Then CBfn3rdSw.SelectedItem = "Digital Input #1"
        If Fn3rdSw = 2 Then CBfn3rdSw.SelectedItem = "Digital Input #2"
        If Fn3rdSw = 3 Then CBfn3rdSw.SelectedItem = "Digital Input #3"
        If Fn3rdSw = 4 Then CBfn3rdSw.SelectedItem = "Digital Input #4"
        If Fn3rdSw = 5 Then CBfn3rdSw.SelectedItem = "Digital Input #5"
        If Fn3rdSw = 6 Then CBfn3rdSw.SelectedItem = "Digital Input #6"
        If Fn3rdSw = 7 Then CBfn3rdSw.SelectedItem = "Digital Input #7"
        If Fn3rdSw = 8 Then CBfn3rdSw.SelectedItem = "Digital Input #8"
        If Fn3rdSw = 9 Then CBfn3rdSw.SelectedItem = "AI-1 Switched State"
        If Fn3rdSw = 10 Then CBfn3rdSw.SelectedItem = "AI-2 Switched State"
        If Fn3rdSw = 11 Then CBfn3rdSw.SelectedItem = "AI-3 Switched State"
        If Fn3rdSw = 12 Then CBfn3rdSw.SelectedItem = "AI-4 Switched State"
        If Fn3rdSw = 13 Then CBfn3rdSw.SelectedItem = "DO-1 Switched State"
        If Fn3rdSw = 14 Then CBfn3rdSw.SelectedItem = "DO-2 Switched State"
        If Fn3rdSw = 15 Then CBfn3rdSw.SelectedItem = "DO-3 Switched State"
        If Fn3rdSw = 16 Then CBfn3rdSw.SelectedItem = "DO-4 Switched State"

        ' Second-gear switch, row 104 column 24.
        If Fn2ndSw = 0 Then CBfn2ndSw.SelectedItem = "None"
        If Fn2ndSw = 1 Then CBfn2ndSw.SelectedItem = "Digital Input #1"
        If Fn2ndSw = 2 Then CBfn2ndSw.SelectedItem = "Digital Input #2"
        If Fn2ndSw = 3 Then CBfn2ndSw.SelectedItem = "Digital Input #3"
        If Fn2ndSw = 4 Then CBfn2ndSw.SelectedItem = "Digital Input #4"
        If Fn2ndSw = 5 Then CBfn2ndSw.SelectedItem = "Digital Input #5"
        If Fn2ndSw = 6 Then CBfn2ndSw.SelectedItem = "Digital Input #6"
        If Fn2ndSw = 7 Then CBfn2ndSw.SelectedItem = "Digital Input #7"
        If Fn2ndSw = 8 Then CBfn2ndSw.SelectedItem = "Digital Input #8"
        If Fn2ndSw = 9 Then CBfn2ndSw.SelectedItem = "AI-1 Switched State"
        If Fn2ndSw = 10 Then CBfn2ndSw.SelectedItem = "AI-2 Switched State"
        If Fn2ndSw = 11 Then CBfn2ndSw.SelectedItem = "AI-3 Switched State"
        If Fn2ndSw = 12 Then CBfn2ndSw.SelectedItem = "AI-4 Switched State"
        If Fn2ndSw = 13 Then CBfn2ndSw.SelectedItem = "DO-1 Switched State"
        If Fn2ndSw = 14 Then CBfn2ndSw.SelectedItem = "DO-2 Switched State"
        If Fn2ndSw = 15 Then CBfn2ndSw.SelectedItem = "DO-3 Switched State"
        If Fn2ndSw = 16 Then CBfn2ndSw.SelectedItem = "DO-4 Switched State"

        ' Low switch, row 104 column 25.
        If FnLowSw = 0 Then CBfnLowSw.SelectedItem = "None"
        If FnLowSw = 1 Then CBfnLowSw.SelectedItem = "Digital Input #1"
        If FnLowSw = 2 Then CBfnLowSw.SelectedItem = "Digital Input #2"
        If FnLowSw = 3 Then CBfnLowSw.SelectedItem = "Digital Input #3"
        If FnLowSw = 4 Then CBfnLowSw.SelectedItem = "Digital Input #4"
        If FnLowSw = 5 Then CBfnLowSw.SelectedItem = "Digital Input #5"
        If FnLowSw = 6 Then CBfnLowSw.SelectedItem = "Digital Input #6"
        If FnLowSw = 7 Then CBfnLowSw.SelectedItem = "Digital Input #7"
        If FnLowSw = 8 Then CBfnLowSw.SelectedItem = "Digital Input #8"
        If FnLowSw = 9 Then CBfnLowSw.SelectedItem = "AI-1 Switched State"
        If FnLowSw = 10 Then CBfnLowSw.SelectedItem = "AI-2 Switched State"
        If FnLowSw = 11 Then CBfnLowSw.SelectedItem = "AI-3 Switched State"
        If FnLowSw = 12 Then CBfnLowSw.SelectedItem = "AI-4 Switched State"
        If FnLowSw = 13 Then CBfnLowSw.SelectedItem = "DO-1 Switched State"
        If FnLowSw = 14 Then CBfnLowSw.SelectedItem = "DO-2 Switched State"
        If FnLowSw = 15 Then CBfnLowSw.SelectedItem = "DO-3 Switched State"
        If FnLowSw = 16 Then CBfnLowSw.SelectedItem = "DO-4 Switched State"

    End Sub

    ''' <summary>
    ''' The texts of each kind of settings combo box in code order, as RefreshComboBox shows
    ''' them: a text's place in its list is its code.
    ''' </summary>
    Dim SolConfigTexts() As String = {"None", "Shift Solenoid", "Lockup Solenoid", "PCS Solenoid", "Overdrive Off", "Torque Reduction", "Windowed #1", "Windowed #2", "Economy / Sport", "Auto / Manual", "Stallup Mode", "Digital Output"}
    ''' <summary>
    ''' None sits at index 0, so each index equals the do1type and do2type values. The other seven
    ''' are solenoid roles 4 to 10 shifted down by 3.
    ''' </summary>
    Dim DOTypeTexts() As String = {"None", "Overdrive Off", "Torque Reduction", "Windowed #1", "Windowed #2", "Economy / Sport", "Auto / Manual", "Stallup Mode"}
    ''' <summary>
    ''' FillComboBoxes gives this whole list, including index 5, to every analog type box,
    ''' ComboBoxAI1 and ComboBox14 among them.
    ''' </summary>
    Dim AITypeTexts() As String = {"None", "Throttle Position", "Ratchet Shifter", "Shift Selector", "RAW Analog", "Digital Input DI5"}
    ''' <summary>
    ''' Seventeen codes, 0 to 16, in the order the DI blocks of RefreshComboBox test them.
    ''' </summary>
    Dim DITypeTexts() As String = {"None", "Up Button", "Down Button", "Brake Switch", "Stallup Switch", "Overdrive Off", "Auto / Manual", "Sport / Economy", "Reverse Switch", "AI-1 Switched State", "AI-2 Switched State", "AI-3 Switched State", "AI-4 Switched State", "DO-1 Switched State", "DO-2 Switched State", "DO-3 Switched State", "DO-4 Switched State"}
    ''' <summary>
    ''' Input number n sits at index n, so the code sent is the input number itself and 0 means
    ''' None.
    ''' </summary>
    Dim FreqFunctionTexts() As String = {"None", "Frequency Input #1", "Frequency Input #2", "Frequency Input #3", "Frequency Input #4"}
    Dim AnalogFunctionTexts() As String = {"None", "Analog Input #1", "Analog Input #2", "Analog Input #3", "Analog Input #4"}
    ''' <summary>
    ''' Indexes 1 to 8 are the digital inputs and 9 to 16 the switched states, in the same order as
    ''' the last eight entries of DITypeTexts.
    ''' </summary>
    Dim DigitalFunctionTexts() As String = {"None", "Digital Input #1", "Digital Input #2", "Digital Input #3", "Digital Input #4", "Digital Input #5", "Digital Input #6", "Digital Input #7", "Digital Input #8", "AI-1 Switched State", "AI-2 Switched State", "AI-3 Switched State", "AI-4 Switched State", "DO-1 Switched State", "DO-2 Switched State", "DO-3 Switched State", "DO-4 Switched State"}
    ''' <summary>
    ''' There is no None entry: index 0 is the first protocol, matching protocol = 0 in
    ''' RefreshComboBox.
    ''' </summary>
    Dim ProtocolTexts() As String = {"SMART Protocol 1.0", "SMART Protocol 2.0", "SMART Protocol 3.0", "SMART Protocol 4.0"}
    ''' <summary>
    ''' Indexes 0 to 4 match TransType 0 to 4, both as RefreshComboBox selects them and as
    ''' CBTransType_SelectedIndexChanged sends them.
    ''' </summary>
    Dim TransTypeTexts() As String = {"None", "Mitsu W4A33", "Toyota A340E", "Subaru 4EAT P1", "Custom"}

    ''' <summary>
    ''' Gives the settings combo boxes their lists again, which removeitems empties.
    ''' </summary>
    Private Sub FillComboBoxes()
        ' A box is filled only while its list is empty. Calling this again adds no duplicates, and
        ' a box that already has entries keeps them, whatever their order.
        For Each box In New ComboBox() {ComboBoxSolAConfig, ComboBoxSolBConfig, ComboBoxSolCConfig, ComboBoxSolDConfig, ComboBoxSolEConfig, ComboBoxSolFConfig, ComboBoxSolGConfig, ComboBoxSolHConfig}
            ' AddRange appends in array order, so each entry's index in Items equals its code. The
            ' handlers still look codes up by text, not by SelectedIndex.
            If box.Items.Count = 0 Then box.Items.AddRange(SolConfigTexts)
        Next
        For Each box In New ComboBox() {ComboBoxDO1, ComboBoxDO2}
            If box.Items.Count = 0 Then box.Items.AddRange(DOTypeTexts)
        Next
        ' ComboBox14 gets the same analog type list as ComboBoxAI1 because both write ai1type.
        For Each box In New ComboBox() {ComboBoxAI1, ComboBoxAI2, ComboBoxAI3, ComboBoxAI4, ComboBox14}
            If box.Items.Count = 0 Then box.Items.AddRange(AITypeTexts)
        Next
        ' Only DI1 to DI5 are filled, the same five boxes that DIType_SelectedIndexChanged
        ' handles.
        For Each box In New ComboBox() {ComboBoxDI1, ComboBoxDI2, ComboBoxDI3, ComboBoxDI4, ComboBoxDI5}
            If box.Items.Count = 0 Then box.Items.AddRange(DITypeTexts)
        Next
        For Each box In New ComboBox() {CBRPM, CBSpeed, CBInputRpm, CBOutputRPM, CBSpeed2}
            If box.Items.Count = 0 Then box.Items.AddRange(FreqFunctionTexts)
        Next
        For Each box In New ComboBox() {CbFnTPS, CbFnPRND, CbFnTemp, CbFnPres}
            If box.Items.Count = 0 Then box.Items.AddRange(AnalogFunctionTexts)
        Next
        ' All fifteen selectors get the same 17 entries, so the order of boxes in this list does
        ' not matter.
        For Each box In New ComboBox() {CbFnUpBtn, CBfnDnBtn, CBfnBrakeSw, CBfnAutoSw, CBfnMapSw, CBfnOverdriveSw, CBfnStallSw, CBfnParkSw, CBfnReverseSw, CBfnNeutralSw, CBfnDriveSw, CBfn3rdSw, CBfn2ndSw, CBfnLowSw, CBfnWinterSw}
            If box.Items.Count = 0 Then box.Items.AddRange(DigitalFunctionTexts)
        Next
        If ComboBoxProtocol.Items.Count = 0 Then ComboBoxProtocol.Items.AddRange(ProtocolTexts)
        ' CBTransType needs its list before RefreshComboBox runs, because it is set there through
        ' SelectedItem, which cannot pick an entry that is not in Items.
        If CBTransType.Items.Count = 0 Then CBTransType.Items.AddRange(TransTypeTexts)
    End Sub

    ''' <summary>
    ''' Sets the bit of the clicked box in LocalData(row, column) when it is checked, clears it
    ''' when not, and sends the cell. boxes lists the cell's boxes from bit 1 up, in the order
    ''' ParseDataArray and RefreshComboBox show them, so the box's place gives its bit. Bits that
    ''' no box shows keep their stored value. Returns the cell as sent.
    ''' </summary>
    Private Function SendChoiceBit(ByVal row As Integer, ByVal column As Integer, ByVal box As CheckBox, ByVal boxes() As CheckBox, ByVal what As String) As Integer
        ' The box's index in boxes is the shift count: index 0 gives bit 1 and index 3 gives bit
        ' 8. Each caller's Handles list and array name the same boxes, so the sender is found.
        Dim bit As Integer = 1 << Array.IndexOf(boxes, box)
        ' WinForms toggles a CheckBox before raising Click, so Checked already holds the new
        ' state. Example: a cell of 5 with the fourth box checked becomes 5 Or 8 = 13, and with
        ' the first box cleared it becomes 5 And Not 1 = 4.
        If box.Checked = True Then
            ' The new value starts from the stored cell, so the cell's other bits are sent
            ' unchanged.
            SendSetting(row, column, LocalData(row, column) Or bit)
        Else
            SendSetting(row, column, LocalData(row, column) And Not bit)
        End If
        ' changes, the status line and AutoSave follow every send, the same ending the other
        ' handlers use.
        changes = True
        RTBStatus.AppendText("Data sent to device... " + what + vbNewLine)
        AutoSave()
        ' The caller stores this in its field, so the field reflects whatever the cell holds after
        ' SendSetting.
        Return LocalData(row, column)
    End Function

    ''' <summary>
    ''' The solenoids of each gear: one cell per gear in row 105, columns 19 (1st) to 24 (6th) and
    ''' 25 (reverse), bit 1 solenoid A up to bit 128 solenoid H.
    ''' </summary>
    Private Sub FirstSol_Click(sender As Object, e As EventArgs) Handles CheckBox15.Click, CheckBox18.Click, CheckBox1stC.Click, CheckBox1stD.Click, CheckBox1stE.Click, CheckBox1stF.Click, CheckBox1stG.Click, CheckBox1stH.Click
        ' Returns at once while Filling is True. Setting Checked from code raises no Click, so
        ' this guard only matters for clicks that arrive while a fill is running. The same guard
        ' opens every handler below.
        If Filling = True Then Exit Sub
        ' Column 19 is first gear. CheckBox15 and CheckBox18 are solenoids A and B at bits 1 and
        ' 2.
        FirstSol = SendChoiceBit(105, 19, sender, {CheckBox15, CheckBox18, CheckBox1stC, CheckBox1stD, CheckBox1stE, CheckBox1stF, CheckBox1stG, CheckBox1stH}, "1st gear solenoids")
    End Sub

    Private Sub SecondSol_Click(sender As Object, e As EventArgs) Handles CheckBox16.Click, CheckBox14.Click, CheckBox2ndC.Click, CheckBox2ndD.Click, CheckBox2ndE.Click, CheckBox2ndF.Click, CheckBox2ndG.Click, CheckBox2ndH.Click
        If Filling = True Then Exit Sub
        ' Second gear, row 105 column 20.
        SecondSol = SendChoiceBit(105, 20, sender, {CheckBox16, CheckBox14, CheckBox2ndC, CheckBox2ndD, CheckBox2ndE, CheckBox2ndF, CheckBox2ndG, CheckBox2ndH}, "2nd gear solenoids")
    End Sub

    Private Sub ThirdSol_Click(sender As Object, e As EventArgs) Handles CheckBox23.Click, CheckBox22.Click, CheckBox3rdC.Click, CheckBox3rdD.Click, CheckBox3rdE.Click, CheckBox3rdF.Click, CheckBox3rdG.Click, CheckBox3rdH.Click
        If Filling = True Then Exit Sub
        ' Third gear, row 105 column 21.
        ThirdSol = SendChoiceBit(105, 21, sender, {CheckBox23, CheckBox22, CheckBox3rdC, CheckBox3rdD, CheckBox3rdE, CheckBox3rdF, CheckBox3rdG, CheckBox3rdH}, "3rd gear solenoids")
    End Sub

    Private Sub FourthSol_Click(sender As Object, e As EventArgs) Handles CheckBox27.Click, CheckBox26.Click, CheckBox4thC.Click, CheckBox4thD.Click, CheckBox4thE.Click, CheckBox4thF.Click, CheckBox4thG.Click, CheckBox4thH.Click
        If Filling = True Then Exit Sub
        ' Fourth gear, row 105 column 22.
        FourthSol = SendChoiceBit(105, 22, sender, {CheckBox27, CheckBox26, CheckBox4thC, CheckBox4thD, CheckBox4thE, CheckBox4thF, CheckBox4thG, CheckBox4thH}, "4th gear solenoids")
    End Sub

    Private Sub FifthSol_Click(sender As Object, e As EventArgs) Handles CheckBox31.Click, CheckBox30.Click, CheckBox5thC.Click, CheckBox5thD.Click, CheckBox5thE.Click, CheckBox5thF.Click, CheckBox5thG.Click, CheckBox5thH.Click
        If Filling = True Then Exit Sub
        ' Fifth gear, row 105 column 23. The boxes send whatever forwardgears is, even when their
        ' panel is hidden.
        FifthSol = SendChoiceBit(105, 23, sender, {CheckBox31, CheckBox30, CheckBox5thC, CheckBox5thD, CheckBox5thE, CheckBox5thF, CheckBox5thG, CheckBox5thH}, "5th gear solenoids")
    End Sub

    Private Sub SixthSol_Click(sender As Object, e As EventArgs) Handles CheckBox43.Click, CheckBox42.Click, CheckBox6thC.Click, CheckBox6thD.Click, CheckBox6thE.Click, CheckBox6thF.Click, CheckBox6thG.Click, CheckBox6thH.Click
        If Filling = True Then Exit Sub
        ' Sixth gear, row 105 column 24.
        SixthSol = SendChoiceBit(105, 24, sender, {CheckBox43, CheckBox42, CheckBox6thC, CheckBox6thD, CheckBox6thE, CheckBox6thF, CheckBox6thG, CheckBox6thH}, "6th gear solenoids")
    End Sub

    Private Sub ReverseSol_Click(sender As Object, e As EventArgs) Handles CheckBox61.Click, CheckBox60.Click, CheckBoxRevC.Click, CheckBoxRevD.Click, CheckBoxRevE.Click, CheckBoxRevF.Click, CheckBoxRevG.Click, CheckBoxRevH.Click
        If Filling = True Then Exit Sub
        ' Reverse, row 105 column 25, with the same eight-bit layout.
        ReverseSol = SendChoiceBit(105, 25, sender, {CheckBox61, CheckBox60, CheckBoxRevC, CheckBoxRevD, CheckBoxRevE, CheckBoxRevF, CheckBoxRevG, CheckBoxRevH}, "Reverse gear solenoids")
    End Sub

    ''' <summary>
    ''' RPM up-shifter (row 100, column 15): bit 1 the up-shifter, bits 2 to 32 the 1-2 to 5-6
    ''' shifts.
    ''' </summary>
    Private Sub UpShifter_Click(sender As Object, e As EventArgs) Handles CheckBox44.Click, CheckBox6.Click, CheckBox5.Click, CheckBox4.Click, CheckBox3.Click, CheckBox2.Click
        If Filling = True Then Exit Sub
        ' CheckBox2 is the sixth box, so it sets bit 32. The first five use the bits
        ' RefreshComboBox reads.
        upshifter = SendChoiceBit(100, 15, sender, {CheckBox44, CheckBox6, CheckBox5, CheckBox4, CheckBox3, CheckBox2}, "RPM up-shift")
    End Sub

    ''' <summary>
    ''' Lockup (row 100, column 27): bit 1 lockup on, bits 2 to 64 lockup in 1st to 6th gear.
    ''' </summary>
    Private Sub LockupByte_Click(sender As Object, e As EventArgs) Handles CheckLockup.Click, CheckLockup1.Click, CheckLockup2.Click, CheckLockup3.Click, CheckLockup4.Click, CheckLockup5.Click, CheckLockup6.Click
        If Filling = True Then Exit Sub
        ' Seven boxes cover bits 1 to 64. No box has index 7, so bit 128 of the cell keeps its
        ' stored value.
        LockupByte = SendChoiceBit(100, 27, sender, {CheckLockup, CheckLockup1, CheckLockup2, CheckLockup3, CheckLockup4, CheckLockup5, CheckLockup6}, "Lockup")
    End Sub

    ''' <summary>
    ''' Stall-up mode (row 102, column 21): enable 1, brake 2, input 4, hold 2nd 8.
    ''' </summary>
    Private Sub StallByte_Click(sender As Object, e As EventArgs) Handles CheckBoxStallEnable.Click, CheckBoxStallBrake.Click, CheckBoxStallInput.Click, CheckBoxStall2ND.Click
        If Filling = True Then Exit Sub
        ' The array order gives enable 1, brake 2, input 4 and hold-2nd 8. Higher bits keep their
        ' stored value.
        StallByte = SendChoiceBit(102, 21, sender, {CheckBoxStallEnable, CheckBoxStallBrake, CheckBoxStallInput, CheckBoxStall2ND}, "Stall up mode")
    End Sub

    ''' <summary>
    ''' Inverted outputs DO1-DO4 (row 100, column 25), pull-downs DI1-DI8 (row 101, column 16)
    ''' and inverted solenoids A-D (row 101, column 17), bit 1 for the first box.
    ''' </summary>
    Private Sub InvertOutputs_Click(sender As Object, e As EventArgs) Handles CheckBoxInvertDO1.Click, CheckBoxInvertDO2.Click, CheckBoxInvertDo3.Click, CheckBoxInvertDo4.Click
        If Filling = True Then Exit Sub
        ' Four boxes, DO1 at bit 1 up to DO4 at bit 8 of row 100 column 25.
        InvertOutputs = SendChoiceBit(100, 25, sender, {CheckBoxInvertDO1, CheckBoxInvertDO2, CheckBoxInvertDo3, CheckBoxInvertDo4}, "Invert outputs")
    End Sub

    Private Sub DIxPullDown_Click(sender As Object, e As EventArgs) Handles CbDI1PullDown.Click, CbDI2PullDown.Click, CbDI3PullDown.Click, CbDI4PullDown.Click, CbDI5PullDown.Click, CbDI6PullDown.Click, CbDI7PullDown.Click, CbDI8PullDown.Click
        If Filling = True Then Exit Sub
        ' Eight boxes, DI1 at bit 1 up to DI8 at bit 128, all in row 101 column 16.
        DIxPullDown = SendChoiceBit(101, 16, sender, {CbDI1PullDown, CbDI2PullDown, CbDI3PullDown, CbDI4PullDown, CbDI5PullDown, CbDI6PullDown, CbDI7PullDown, CbDI8PullDown}, "Digital input pull downs")
    End Sub

    Private Sub InvertSolOutputs_Click(sender As Object, e As EventArgs) Handles CheckBoxInvertSolA.Click, CheckBoxInvertSolB.Click, CheckBoxInvertSolC.Click, CheckBoxInvertSolD.Click
        If Filling = True Then Exit Sub
        ' Solenoids A to D take bits 1, 2, 4 and 8 of row 101 column 17.
        InvertSolOutputs = SendChoiceBit(101, 17, sender, {CheckBoxInvertSolA, CheckBoxInvertSolB, CheckBoxInvertSolC, CheckBoxInvertSolD}, "Invert solenoid outputs")
    End Sub

    ''' <summary>
    ''' Windows 1 and 2 (row 102, columns 6 and 14): bit 1 enables the window, bits 2 to 64 its
    ''' gears 1 to 6.
    ''' </summary>
    Private Sub Win1Enable_Click(sender As Object, e As EventArgs) Handles CheckBoxWin1Enable.Click, CheckBoxWin1first.Click, CheckBoxWin1second.Click, CheckBoxWin1third.Click, CheckBoxWin1fourth.Click, CheckBoxWin1fifth.Click, CheckBoxWin1Sixth.Click
        If Filling = True Then Exit Sub
        ' CheckBoxWin1Enable is index 0, so it changes only bit 1 and leaves the gear bits as they
        ' were.
        Win1Enable = SendChoiceBit(102, 6, sender, {CheckBoxWin1Enable, CheckBoxWin1first, CheckBoxWin1second, CheckBoxWin1third, CheckBoxWin1fourth, CheckBoxWin1fifth, CheckBoxWin1Sixth}, "Window 1")
    End Sub

    Private Sub Win2Enable_Click(sender As Object, e As EventArgs) Handles CheckBoxWin2Enable.Click, CheckBoxWin2first.Click, CheckBoxWin2second.Click, CheckBoxWin2third.Click, CheckBoxWin2Fourth.Click, CheckBoxWin2fifth.Click, CheckBoxWin2sixth.Click
        If Filling = True Then Exit Sub
        ' Window 2 uses the same layout in row 102 column 14.
        Win2Enable = SendChoiceBit(102, 14, sender, {CheckBoxWin2Enable, CheckBoxWin2first, CheckBoxWin2second, CheckBoxWin2third, CheckBoxWin2Fourth, CheckBoxWin2fifth, CheckBoxWin2sixth}, "Window 2")
    End Sub

    ''' <summary>
    ''' Cells that keep the options the live frames report back (the K frame's status and mode
    ''' bits, the R frame's test bit) and the hold button functions (the U and M frames), which
    ''' the settings rows have no cells of their own for: columns of row 100 that
    ''' ParseDataArray did not read, and row 104 column 29.
    ''' </summary>
    Private Const TcuShifterColumn As Integer = 0
    Private Const PrndDisplayColumn As Integer = 8
    Private Const IgnoreLimpColumn As Integer = 18
    Private Const EcoLedColumn As Integer = 19
    Private Const AdaptiveColumn As Integer = 20
    Private Const ManualTestColumn As Integer = 21
    Private Const HoldUpColumn As Integer = 26
    ''' <summary>
    ''' The hold-down button is stored in row 104, unlike the hold-up button, so it has its own row
    ''' constant.
    ''' </summary>
    Private Const HoldDnRow As Integer = 104
    Private Const HoldDnColumn As Integer = 29

    ''' <summary>
    ''' Boxes that show a whole cell (nonzero is checked) send 1 when checked and 0 when not.
    ''' </summary>
    Private Sub OnOffChoice_Click(sender As Object, e As EventArgs) Handles CheckBoxAudio.Click, CheckBoxOdShifter.Click, CheckBoxEnableDnShiftPro.Click, CheckLockupBrake.Click,
            CheckBox36.Click, CheckBox48.Click, CheckBoxPRND.Click, CheckBoxLimp.Click, CheckBoxEco.Click, CheckBoxAdaptive.Click, CheckBoxTestOutData1.Click
        ' sender is typed Object, so Checked and Text here are looked up at run time.
        If Filling = True Then Exit Sub
        ' value is the 0 or 1 written to the cell. A cleared box sends 0 rather than leaving the
        ' cell as it was.
        Dim value As Integer = 0
        If sender.Checked = True Then value = 1
        ' Select Case True runs the first Case whose expression is True, so each box matches
        ' exactly one branch, compared by reference.
        Select Case True
            ' audio keeps the Boolean Checked value, while the other fields below take the integer
            ' 0 or 1.
            Case sender Is CheckBoxAudio : audio = sender.Checked : SendSetting(100, 7, value)
            Case sender Is CheckBoxOdShifter : OdShifter = value : SendSetting(100, 11, value)
            Case sender Is CheckBoxEnableDnShiftPro : DnShiftEnable = value : SendSetting(100, 14, value)
            Case sender Is CheckLockupBrake : LockupBrake = value : SendSetting(102, 4, value)
            Case sender Is CheckBox36, sender Is CheckBox48
                ' Both boxes show the same option, bit 0 of the K frame's status field.
                CheckBox36.Checked = sender.Checked
                ' Assigning Checked from code raises CheckedChanged but not Click, so updating the
                ' twin box does not call this handler again.
                CheckBox48.Checked = sender.Checked
                SendSetting(100, TcuShifterColumn, value)
            ' These four options and the manual test option have no field of their own here. Only
            ' the cell is sent.
            Case sender Is CheckBoxPRND : SendSetting(100, PrndDisplayColumn, value)
            Case sender Is CheckBoxLimp : SendSetting(100, IgnoreLimpColumn, value)
            Case sender Is CheckBoxEco : SendSetting(100, EcoLedColumn, value)
            Case sender Is CheckBoxAdaptive : SendSetting(100, AdaptiveColumn, value)
            Case sender Is CheckBoxTestOutData1 : SendSetting(100, ManualTestColumn, value)
        End Select
        ' These three steps run for every box, as they do after SendChoiceBit.
        changes = True
        ' The log line names the option by the box's own Text.
        RTBStatus.AppendText("Data sent to device... " + sender.Text + vbNewLine)
        AutoSave()
    End Sub

    ''' <summary>
    ''' Pressure control options (row 100, column 29), as bits 0-5 of the K frame's pressure
    ''' control field show them: soft shift on, auto downshifts, auto upshifts, PRND changes,
    ''' manual downshifts, manual upshifts.
    ''' </summary>
    Private Sub PcsOptions_Click(sender As Object, e As EventArgs) Handles CheckBoxSoft.Click, CheckBoxSoftDownShift.Click, CheckBox32.Click, CheckBoxPCSprnd.Click, CheckBoxSoftManDnShift.Click, CheckBox45.Click
        If Filling = True Then Exit Sub
        ' CheckBoxSoft is index 0 and holds bit 1, soft shift on. CheckBox45 is index 5 and holds
        ' bit 32, manual upshifts. The box's own Text serves as the log description.
        PCS = SendChoiceBit(100, 29, sender, {CheckBoxSoft, CheckBoxSoftDownShift, CheckBox32, CheckBoxPCSprnd, CheckBoxSoftManDnShift, CheckBox45}, sender.Text)
    End Sub

    ''' <summary>
    ''' Hold up and hold down button functions: 0 Overdrive Off, 1 Auto/Manual Mode. A choice that
    ''' its ...Old value already holds (set by the program from the device) sends nothing.
    ''' </summary>
    Private Sub HoldButton_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton85.CheckedChanged, RadioButton86.CheckedChanged, RadioButton87.CheckedChanged, RadioButton88.CheckedChanged
        ' CheckedChanged fires both for the button being cleared and for the one being set.
        ' Returning on Checked = False makes each choice send once, from the newly set button.
        ' Unlike Click, this event also fires when code sets Checked, so Filling keeps loaded
        ' values from being sent.
        If Filling = True OrElse sender.Checked = False Then Exit Sub
        Dim code As Integer = 0
        ' RadioButton86 and RadioButton87 mean Auto/Manual (1). RadioButton85 and RadioButton88
        ' keep the default 0, Overdrive Off.
        If sender Is RadioButton86 OrElse sender Is RadioButton87 Then code = 1
        ' RadioButton85 and RadioButton86 belong to the up button, RadioButton87 and RadioButton88
        ' to the down button. Example: setting RadioButton87 gives code 1 for the down button, and
        ' nothing is sent if DnBtnFnOld is already 1.
        If sender Is RadioButton85 OrElse sender Is RadioButton86 Then
            If code = UpBtnFnOld Then Exit Sub
            ' The Old value is updated before sending, so a repeated event with the same code is
            ' dropped by the test above.
            UpBtnFnOld = code
            SendSetting(100, HoldUpColumn, code)
        Else
            If code = DnBtnFnOld Then Exit Sub
            DnBtnFnOld = code
            SendSetting(HoldDnRow, HoldDnColumn, code)
        End If
        changes = True
        ' sender.Parent.Text names the container the button sits in, so the log line tells the up
        ' and down groups apart.
        RTBStatus.AppendText("Data sent to device... " + sender.Parent.Text + " " + sender.Text + vbNewLine)
        AutoSave()
    End Sub

    ''' <summary>
    ''' Solenoid A-H role, the code whose text RefreshComboBox shows: A-D in row 105 columns 26-29,
    ''' E-H in row 106 columns 15-18. A text with no code sends nothing.
    ''' </summary>
    Private Sub SolConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolAConfig.SelectedIndexChanged, ComboBoxSolBConfig.SelectedIndexChanged, ComboBoxSolCConfig.SelectedIndexChanged, ComboBoxSolDConfig.SelectedIndexChanged, ComboBoxSolEConfig.SelectedIndexChanged, ComboBoxSolFConfig.SelectedIndexChanged, ComboBoxSolGConfig.SelectedIndexChanged, ComboBoxSolHConfig.SelectedIndexChanged
        If Filling = True Then Exit Sub
        ' The code is the text's index in SolConfigTexts, so it does not depend on the order of
        ' the box's own Items. CStr gives Array.IndexOf a String to compare. Example: "PCS
        ' Solenoid" gives 3.
        Dim code As Integer = Array.IndexOf(SolConfigTexts, CStr(sender.Text))
        ' A text not in the array, such as one typed or spelled differently, gives -1, and then
        ' nothing is stored or sent.
        If code < 0 Then Exit Sub
        Select Case True
            ' Each branch first updates the field RefreshComboBox reads, then sends the same code
            ' to that solenoid's cell.
            Case sender Is ComboBoxSolAConfig : SolAConfig = code : SendSetting(105, 26, code)
            Case sender Is ComboBoxSolBConfig : SolBConfig = code : SendSetting(105, 27, code)
            Case sender Is ComboBoxSolCConfig : SolCConfig = code : SendSetting(105, 28, code)
            Case sender Is ComboBoxSolDConfig : SolDConfig = code : SendSetting(105, 29, code)
            Case sender Is ComboBoxSolEConfig : SolEConfig = code : SendSetting(106, 15, code)
            Case sender Is ComboBoxSolFConfig : SolFConfig = code : SendSetting(106, 16, code)
            Case sender Is ComboBoxSolGConfig : SolGConfig = code : SendSetting(106, 17, code)
            Case sender Is ComboBoxSolHConfig : SolHConfig = code : SendSetting(106, 18, code)
        End Select
        ' As in RefreshComboBox: solenoid C as lockup enables CheckLockup, D as PCS CheckBoxSoft.
        If SolCConfig = 2 Then CheckLockup.Enabled = True
        If SolDConfig = 3 Then CheckBoxSoft.Enabled = True
        changes = True
        RTBStatus.AppendText("Data sent to device... Solenoid config " + sender.Text + vbNewLine)
        AutoSave()
    End Sub

    ''' <summary>
    ''' Output DO1/DO2 function (row 106, columns 2-3), analog input AI1-AI4 type (columns 11-14)
    ''' and digital input DI1-DI5 type (columns 6-10).
    ''' </summary>
    Private Sub DOType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxDO1.SelectedIndexChanged, ComboBoxDO2.SelectedIndexChanged
        If Filling = True Then Exit Sub
        ' DOTypeTexts puts None at 0, so "Stallup Mode" gives 7, the value RefreshComboBox shows
        ' as that text.
        Dim code As Integer = Array.IndexOf(DOTypeTexts, CStr(sender.Text))
        If code < 0 Then Exit Sub
        Select Case True
            Case sender Is ComboBoxDO1 : do1type = code : SendSetting(106, 2, code)
            Case sender Is ComboBoxDO2 : do2type = code : SendSetting(106, 3, code)
        End Select
        changes = True
        RTBStatus.AppendText("Data sent to device... Output function " + sender.Text + vbNewLine)
        AutoSave()
    End Sub

    Private Sub AIType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAI1.SelectedIndexChanged, ComboBoxAI2.SelectedIndexChanged, ComboBoxAI3.SelectedIndexChanged, ComboBoxAI4.SelectedIndexChanged, ComboBox14.SelectedIndexChanged
        If Filling = True Then Exit Sub
        Dim code As Integer = Array.IndexOf(AITypeTexts, CStr(sender.Text))
        If code < 0 Then Exit Sub
        Select Case True
            ' ComboBox14 and ComboBoxAI1 both write ai1type and row 106 column 11. This handler
            ' does not change the other box's text.
            Case sender Is ComboBoxAI1, sender Is ComboBox14 : ai1type = code : SendSetting(106, 11, code)
            Case sender Is ComboBoxAI2 : ai2type = code : SendSetting(106, 12, code)
            Case sender Is ComboBoxAI3 : ai3type = code : SendSetting(106, 13, code)
            Case sender Is ComboBoxAI4 : ai4type = code : SendSetting(106, 14, code)
        End Select
        changes = True
        RTBStatus.AppendText("Data sent to device... Analog input type " + sender.Text + vbNewLine)
        AutoSave()
    End Sub

    Private Sub DIType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxDI1.SelectedIndexChanged, ComboBoxDI2.SelectedIndexChanged, ComboBoxDI3.SelectedIndexChanged, ComboBoxDI4.SelectedIndexChanged, ComboBoxDI5.SelectedIndexChanged
        If Filling = True Then Exit Sub
        ' Example: "Reverse Switch" is index 8 in DITypeTexts, so choosing it on ComboBoxDI3 sets
        ' di3type to 8 and sends 8 to row 106 column 8.
        Dim code As Integer = Array.IndexOf(DITypeTexts, CStr(sender.Text))
        If code < 0 Then Exit Sub
        Select Case True
            Case sender Is ComboBoxDI1 : di1type = code : SendSetting(106, 6, code)
            Case sender Is ComboBoxDI2 : di2type = code : SendSetting(106, 7, code)
            Case sender Is ComboBoxDI3 : di3type = code : SendSetting(106, 8, code)
            Case sender Is ComboBoxDI4 : di4type = code : SendSetting(106, 9, code)
            Case sender Is ComboBoxDI5 : di5type = code : SendSetting(106, 10, code)
        End Select
        changes = True
        RTBStatus.AppendText("Data sent to device... Digital input type " + sender.Text + vbNewLine)
        AutoSave()
    End Sub

    ''' <summary>
    ''' Input functions in row 104: frequency inputs for rpm, speed, input rpm, output rpm and
    ''' speed 2 (columns 0-4), analog inputs for TPS, PRND, temperature and pressure (columns 5-8),
    ''' digital inputs for the buttons and switches (columns 12-26).
    ''' </summary>
    Private Sub FreqFunction_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBRPM.SelectedIndexChanged, CBSpeed.SelectedIndexChanged, CBInputRpm.SelectedIndexChanged, CBOutputRPM.SelectedIndexChanged, CBSpeed2.SelectedIndexChanged
        If Filling = True Then Exit Sub
        ' Example: "Frequency Input #2" has index 2, so choosing it on CBSpeed sends 2 to row 104
        ' column 1.
        Dim code As Integer = Array.IndexOf(FreqFunctionTexts, CStr(sender.Text))
        If code < 0 Then Exit Sub
        Select Case True
            Case sender Is CBRPM : FnRpm = code : SendSetting(104, 0, code)
            Case sender Is CBSpeed : FnMph = code : SendSetting(104, 1, code)
            Case sender Is CBInputRpm : FnInputRpm = code : SendSetting(104, 2, code)
            Case sender Is CBOutputRPM : FnOutputRpm = code : SendSetting(104, 3, code)
            Case sender Is CBSpeed2 : FnMph2 = code : SendSetting(104, 4, code)
        End Select
        changes = True
        RTBStatus.AppendText("Data sent to device... Frequency input function " + sender.Text + vbNewLine)
        AutoSave()
    End Sub

    Private Sub AnalogFunction_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CbFnTPS.SelectedIndexChanged, CbFnPRND.SelectedIndexChanged, CbFnTemp.SelectedIndexChanged, CbFnPres.SelectedIndexChanged
        If Filling = True Then Exit Sub
        ' Same scheme with AnalogFunctionTexts: the code is the analog input number, or 0 for
        ' None.
        Dim code As Integer = Array.IndexOf(AnalogFunctionTexts, CStr(sender.Text))
        If code < 0 Then Exit Sub
        Select Case True
            Case sender Is CbFnTPS : FnTps = code : SendSetting(104, 5, code)
            Case sender Is CbFnPRND : FnPrnd = code : SendSetting(104, 6, code)
            Case sender Is CbFnTemp : FnTemp = code : SendSetting(104, 7, code)
            Case sender Is CbFnPres : FnPres = code : SendSetting(104, 8, code)
        End Select
        changes = True
        RTBStatus.AppendText("Data sent to device... Analog input function " + sender.Text + vbNewLine)
        AutoSave()
    End Sub

    Private Sub DigitalFunction_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CbFnUpBtn.SelectedIndexChanged, CBfnDnBtn.SelectedIndexChanged, CBfnBrakeSw.SelectedIndexChanged, CBfnAutoSw.SelectedIndexChanged, CBfnMapSw.SelectedIndexChanged, CBfnOverdriveSw.SelectedIndexChanged, CBfnStallSw.SelectedIndexChanged, CBfnParkSw.SelectedIndexChanged, CBfnReverseSw.SelectedIndexChanged, CBfnNeutralSw.SelectedIndexChanged, CBfnDriveSw.SelectedIndexChanged, CBfn3rdSw.SelectedIndexChanged, CBfn2ndSw.SelectedIndexChanged, CBfnLowSw.SelectedIndexChanged, CBfnWinterSw.SelectedIndexChanged
        If Filling = True Then Exit Sub
        ' Example: "DO-1 Switched State" has index 13 in DigitalFunctionTexts, so that is the code
        ' sent.
        Dim code As Integer = Array.IndexOf(DigitalFunctionTexts, CStr(sender.Text))
        If code < 0 Then Exit Sub
        Select Case True
            ' Columns 12 to 26 follow the order of this Select. So the auto switch (15) comes
            ' before the stall switch (18), although RefreshComboBox shows them the other way
            ' round.
            Case sender Is CbFnUpBtn : FnUpBtn = code : SendSetting(104, 12, code)
            Case sender Is CBfnDnBtn : FnDnBtn = code : SendSetting(104, 13, code)
            Case sender Is CBfnBrakeSw : FnBrakeSw = code : SendSetting(104, 14, code)
            Case sender Is CBfnAutoSw : FnAutoSw = code : SendSetting(104, 15, code)
            Case sender Is CBfnMapSw : FnMapSw = code : SendSetting(104, 16, code)
            Case sender Is CBfnOverdriveSw : FnOverdriveSw = code : SendSetting(104, 17, code)
            Case sender Is CBfnStallSw : FnStallSw = code : SendSetting(104, 18, code)
            Case sender Is CBfnParkSw : FnParkSw = code : SendSetting(104, 19, code)
            Case sender Is CBfnReverseSw : FnReverseSw = code : SendSetting(104, 20, code)
            Case sender Is CBfnNeutralSw : FnNeutralSw = code : SendSetting(104, 21, code)
            Case sender Is CBfnDriveSw : FnDriveSw = code : SendSetting(104, 22, code)
            Case sender Is CBfn3rdSw : Fn3rdSw = code : SendSetting(104, 23, code)
            Case sender Is CBfn2ndSw : Fn2ndSw = code : SendSetting(104, 24, code)
            Case sender Is CBfnLowSw : FnLowSw = code : SendSetting(104, 25, code)
            Case sender Is CBfnWinterSw : FnWinterSw = code : SendSetting(104, 26, code)
        End Select
        changes = True
        RTBStatus.AppendText("Data sent to device... Digital input function " + sender.Text + vbNewLine)
        AutoSave()
    End Sub

    ''' <summary>
    ''' Display protocol (row 100, column 6) and transmission type (column 1).
    ''' </summary>
    Private Sub ComboBoxProtocol_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxProtocol.SelectedIndexChanged
        If Filling = True Then Exit Sub
        ' Reads ComboBoxProtocol.Text directly rather than through sender. With no None entry, the
        ' first protocol gives 0.
        Dim code As Integer = Array.IndexOf(ProtocolTexts, ComboBoxProtocol.Text)
        If code < 0 Then Exit Sub
        ' protocol is set before sending, so a later RefreshComboBox shows this choice.
        protocol = code
        SendSetting(100, 6, code)
        changes = True
        RTBStatus.AppendText("Data sent to device... Display protocol " + ComboBoxProtocol.Text + vbNewLine)
        AutoSave()
    End Sub

    Private Sub CBTransType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBTransType.SelectedIndexChanged
        If Filling = True Then Exit Sub
        ' Example: the fifth entry of TransTypeTexts, "Custom", is index 4 and is sent to row 100
        ' column 1.
        Dim code As Integer = Array.IndexOf(TransTypeTexts, CBTransType.Text)
        If code < 0 Then Exit Sub
        TransType = code
        SendSetting(100, 1, code)
        changes = True
        RTBStatus.AppendText("Data sent to device... Transmission type " + CBTransType.Text + vbNewLine)
        AutoSave()
    End Sub

    ''' <summary>
    ''' Standard shows the shift maps in mph, Metric in km/h. Nothing is sent; the maps are
    ''' refilled and redrawn in the chosen unit.
    ''' </summary>
    Private Sub ComboBoxUnits_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxUnits.SelectedIndexChanged
        If Filling = True Then Exit Sub
        ' The comparison is exact, so any other text, including an empty one, selects the metric
        ' unit.
        If ComboBoxUnits.Text = "Standard" Then
            StandardMeasure = True
        Else
            StandardMeasure = False
        End If
        ' The map cells are on the form only while the device pages are (tabload2); otherwise the
        ' next ShowSettings shows them in the new unit.
        If TabsLoaded = True Then
            ' Filling is raised around the refresh so that handlers which check it, as every
            ' handler here does, ignore the control changes RefreshShiftMaps makes.
            Filling = True
            RefreshShiftMaps()
            Filling = False
        End If
    End Sub


End Class
