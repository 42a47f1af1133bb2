''' <summary>
''' The settings check boxes and combo boxes send each choice to the device stand-in.
''' </summary>
<Collection("forms")>
Public Class ChoiceTests

    <Fact>
    Public Sub FillingTheControlsFromTheDeviceSendsNothing()
        ' The mark is taken before connecting, so any settings write made while the controls are
        ' filled from the device's data lands after it. The 500 ms pump lets queued change events
        ' and timers run before the log is checked.
        Dim since = Mark()
        Dim form = Connect()
        Pump(500)
        Assert.DoesNotContain("settings write", ReadLog().Substring(since))
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub ACheckBoxSetsItsBitOfTheSharedCell()
        Dim form = Connect()
        Dim since = Mark()
        ' The cell is read before the click because the check box flips only its own bit. For
        ' example, a cell holding 3 must go out as 11 (3 Xor 8) and then as 3 again. The trailing
        ' " (" ends the number in the match, so "value 1" cannot match "value 12".
        Dim lockup = CType(Field(form, "LocalData"), Integer(,))(100, 27)
        Click(form.CheckLockup3)
        Assert.True(Logged("settings write: row 100, column 27, value " & (lockup Xor 8) & " (", since))
        Click(form.CheckLockup3)
        Assert.True(Logged("settings write: row 100, column 27, value " & lockup & " (", since))

        ' The input inversion buttons show the device's bits again after a reconnect.
        form.TabControl1.SelectedTab = form.TabPageInput
        ' Brake inversion is bit 4 of row 100 column 22. The reconnect below shows the buttons are
        ' set from the cell the device reports back, not from what was clicked.
        Click(form.RBfnBrakeHigh)
        Assert.True(Logged("settings write: row 100, column 22, value 4 (", since))
        Disconnect(form)
        form = Connect()
        Assert.True(form.RBfnBrakeHigh.Checked)
        ' The up-button bit of the same cell was never set, so its Low button is the checked one.
        Assert.True(form.RBfnUpBtnLow.Checked)
        form.TabControl1.SelectedTab = form.TabPageInput
        ' Clearing the bit brings the cell back to 0, the value it held apart from the brake bit.
        Click(form.RBfnBrakeLow)
        Assert.True(Logged("settings write: row 100, column 22, value 0 (", since))
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub AComboBoxSendsTheCodeOfItsText()
        Dim form = Connect()
        Dim since = Mark()
        ' Setting SelectedItem fires the change handler without a click. The text is turned into a
        ' code: "Torque Reduction" is 5 and "Lockup Solenoid" is 2.
        form.ComboBoxSolCConfig.SelectedItem = "Torque Reduction"
        Assert.True(Logged("settings write: row 105, column 28, value 5 (", since))
        form.ComboBoxSolCConfig.SelectedItem = "Lockup Solenoid"
        Assert.True(Logged("settings write: row 105, column 28, value 2 (", since))
        Disconnect(form)
        form = Connect()
        ' After reconnecting, the code 2 read back from the device is shown again as its text.
        Assert.Equal("Lockup Solenoid", form.ComboBoxSolCConfig.Text)
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub AnOptionTheLiveFramesReportStaysAsClicked()
        Dim form = Connect()
        Dim since = Mark()
        ' The live frames also report this option. The 600 ms pumps give them time to arrive, and
        ' the box must keep the state that was clicked rather than be set back by a frame.
        Click(form.CheckBoxLimp)
        Assert.True(Logged("settings write: row 100, column 18, value 1 (", since))
        Pump(600)
        Assert.True(form.CheckBoxLimp.Checked)
        Click(form.CheckBoxLimp)
        Assert.True(Logged("settings write: row 100, column 18, value 0 (", since))
        Pump(600)
        Assert.False(form.CheckBoxLimp.Checked)
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub AHoldButtonChoiceIsSentAndShownAfterReconnecting()
        Dim form = Connect()
        Dim since = Mark()
        ' Setting Checked in code, with no click, still sends the choice: RadioButton87 sends 1
        ' and RadioButton88 sends 0 in row 104 column 29.
        form.RadioButton87.Checked = True
        Assert.True(Logged("settings write: row 104, column 29, value 1 (", since))
        Disconnect(form)
        form = Connect()
        Assert.True(form.RadioButton87.Checked)
        form.RadioButton88.Checked = True
        Assert.True(Logged("settings write: row 104, column 29, value 0 (", since))
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub TheUnitsSwitchShowsTheMapsInKmh()
        Dim form = Connect()
        ' The Metric display is CInt(mph * 1.609). For example, 50 mph shows as 80, since 80.45
        ' rounds to 80.
        Dim mph = CType(Field(form, "McuData"), Integer(,))(92, 3)
        form.ComboBoxUnits.SelectedItem = "Metric"
        Assert.Equal(CStr(CInt(mph * 1.609)), form.TBShiftMapE3.Text)
        form.ComboBoxUnits.SelectedItem = "Standard"
        Assert.Equal(CStr(mph), form.TBShiftMapE3.Text)

        ' After a cell is sent, the switch shows the value sent.
        form.TBShiftMapE3.Text = "100"
        ' Enter sends 100 mph. Metric then shows 161 (100 * 1.609 = 160.9), so the switch converts
        ' the value sent, not the value first read from McuData.
        Key(form.TBShiftMapE3, Keys.Enter)
        form.ComboBoxUnits.SelectedItem = "Metric"
        Assert.Equal("161", form.TBShiftMapE3.Text)
        form.ComboBoxUnits.SelectedItem = "Standard"
        Assert.Equal("100", form.TBShiftMapE3.Text)
        ' The cell is sent back at its first value, so the device holds it again for later tests.
        form.TBShiftMapE3.Text = CStr(mph)
        Key(form.TBShiftMapE3, Keys.Enter)
        Disconnect(form)
    End Sub

End Class
