''' <summary>
''' The settings text boxes send their values to the device stand-in on Enter.
''' </summary>
<Collection("forms")>
Public Class SettingsTests

    <Fact>
    Public Sub APlainBoxSendsItsNumberOnEnterAndNotOtherText()
        Dim form = Connect()
        Dim since = Mark()
        ' Typing makes the font bold to mark the value unsent. Enter sends 1350 to row 109 column
        ' 6 and sets the font back to regular.
        form.LockMinRPM.Text = "1350"
        Assert.Equal(FontStyle.Bold, form.LockMinRPM.Font.Style)
        Key(form.LockMinRPM, Keys.Enter)
        Assert.True(Logged("settings write: row 109, column 6, value 1350 (", since))
        Assert.Equal(FontStyle.Regular, form.LockMinRPM.Font.Style)

        ' Text that is not a number sends nothing. The 300 ms pump gives a write time to appear
        ' before its absence is checked.
        form.LockMaxRPM.Text = "fast"
        Key(form.LockMaxRPM, Keys.Enter)
        Pump(300)
        Assert.DoesNotContain("row 109, column 7,", ReadLog().Substring(since))

        Disconnect(form)
        form = Connect()
        ' The device keeps 1350, so it comes back after reconnecting.
        Assert.Equal("1350", form.LockMinRPM.Text)
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub ABrakeWindowBoxSendsItsBitOfTheSharedCell()
        Dim form = Connect()
        Dim since = Mark()
        ' Bit 2 is cleared so that only the box's bit changes. For example, a cell of 7 gives
        ' others = 5: "1" sends 7 and "0" sends 5.
        Dim others = CType(Field(form, "LocalData"), Integer(,))(102, 11) And Not 2
        form.Win1MaxBrake.Text = "1"
        Key(form.Win1MaxBrake, Keys.Enter)
        Assert.True(Logged("settings write: row 102, column 11, value " & (others Or 2) & " (", since))
        form.Win1MaxBrake.Text = "0"
        Key(form.Win1MaxBrake, Keys.Enter)
        Assert.True(Logged("settings write: row 102, column 11, value " & others & " (", since))
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub ATableBoxShowsItsTableCellAndSendsToIt()
        Dim form = Connect()
        ' Box 2 shows row 96 column 1 and sends to it. The value sent is also stored at index 2 of
        ' TableUpShiftDur.
        Assert.Equal(CStr(CType(Field(form, "McuData"), Integer(,))(96, 1)), form.TBUpShiftDur2.Text)
        Dim since = Mark()
        form.TBUpShiftDur2.Text = "555"
        Key(form.TBUpShiftDur2, Keys.Enter)
        Assert.True(Logged("settings write: row 96, column 1, value 555 (", since))
        Assert.Equal(555, CType(Field(form, "TableUpShiftDur"), Integer())(2))
        Disconnect(form)
    End Sub

End Class
