''' <summary>
''' The jobs that talk to the device, run against the device stand-in through the main window.
''' </summary>
<Collection("forms")>
Public Class DeviceTests

    <Fact>
    Public Sub ConnectShowsTheDevicePagesAndSettings()
        Dim form = Connect()
        Assert.Equal("USB Device Online", form.status.Text)
        ' Connecting adds the device pages: 16 tabs against the single connection tab shown
        ' offline.
        Assert.Equal(16, form.TabControl1.TabPages.Count)
        Assert.Equal("SMART Device Type = SMART 150 TCM", form.ConnType.Text)
        Assert.Equal("551234C", form.LabelSerialNumber.Text)
        Dim mcu = CType(Field(form, "McuData"), Integer(,))
        ' The boxes are filled from the settings read at connect: the shift map cell from
        ' McuData(92, 5) and the forward gears from McuData(100, 2).
        Assert.Equal(CStr(mcu(92, 5)), form.TBShiftMapE5.Text)
        Assert.Equal(CStr(mcu(100, 2)), form.TextBoxForwardGears.Text)
        form.TabControl1.SelectedTab = form.TabPageDiag
        Assert.True(form.GroupBoxDI.Visible)
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub LiveDataMovesAndTheWatchdogAsksAgainWhenItStops()
        Dim form = Connect()
        Dim speeds As New HashSet(Of String)
        ' TBRPM is sampled twenty times, 150 ms apart. More than three distinct readings show live
        ' frames keep arriving and updating it.
        For i = 1 To 20
            Pump(150)
            speeds.Add(form.TBRPM.Text)
        Next
        Assert.True(speeds.Count > 3)

        form.CheckBoxPointer.Checked = True
        form.TabControl1.SelectedTab = form.TabPageShiftE
        form.TBShiftMapE5.Focus()
        Pump(600)
        Assert.True(form.Panel4.Visible)
        Assert.True(form.TBShiftMapE5.Focused)
        ' The pointer panel's left edge follows 66 + MPH * 3.75, within 20 pixels. For example, 40
        ' mph puts it near 216. Focus must stay in the cell while the panel moves.
        Assert.InRange(form.Panel4.Left, CInt(66 + Field(form, "MPH") * 3.75) - 20, CInt(66 + Field(form, "MPH") * 3.75) + 20)
        form.CheckBoxPointer.Checked = False

        ' STOP freezes the device process, so frames stop and the watchdog reports it within 8 s.
        ' CONT is sent in Finally so a failed assert cannot leave the device frozen for later
        ' tests.
        Signal("STOP")
        Try
            Assert.True(WaitFor(Function() form.RTBStatus.Text.Contains("Data from device stopped"), 8000))
        Finally
            Signal("CONT")
        End Try
        ' Once frames flow again, ConnectedTimer falls back below 3.
        Assert.True(WaitFor(Function() Field(form, "ConnectedTimer") < 3, 3000))
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub AShiftMapCellSendsItsValueOnEnter()
        Dim form = Connect()
        Dim since = Mark()
        ' Typing marks the cell unsent. Enter writes row 92 column 5, stores the value in
        ' ShiftMapE(5) and sets the font back to regular.
        form.TBShiftMapE5.Text = "33"
        Key(form.TBShiftMapE5, Keys.Enter)
        Assert.True(Logged("settings write: row 92, column 5, value 33 (", since))
        Assert.Equal(33, CType(Field(form, "ShiftMapE"), Integer())(5))
        Assert.Equal(FontStyle.Regular, form.TBShiftMapE5.Font.Style)
        ' The background color at 33 is kept to show below that the color changes with the value.
        Dim low = form.TBShiftMapE5.BackColor

        ' PageUp steps the text and marks it unsent; km/h go out as mph.
        Key(form.TBShiftMapE5, Keys.PageUp)
        Assert.Equal("34", form.TBShiftMapE5.Text)
        Assert.Equal(FontStyle.Bold, form.TBShiftMapE5.Font.Style)
        ' With StandardMeasure False, the 200 typed in km/h goes out as mph: 200 / 1.609 = 124.3,
        ' sent as 124. The flag is set back to True at once so later steps see standard units.
        SetField(form, "StandardMeasure", False)
        form.TBShiftMapE5.Text = "200"
        Key(form.TBShiftMapE5, Keys.Enter)
        SetField(form, "StandardMeasure", True)
        Assert.True(Logged("settings write: row 92, column 5, value 124 (", since))
        Assert.NotEqual(low, form.TBShiftMapE5.BackColor)

        ' An empty cell sends nothing and keeps its value; arrows move between cells.
        Dim kept = CType(Field(form, "ShiftMapE"), Integer())(6)
        ' The 300 ms pump gives any write time to reach the log before its absence is checked.
        form.TBShiftMapE6.Text = ""
        Key(form.TBShiftMapE6, Keys.Enter)
        Pump(300)
        Assert.DoesNotContain("row 92, column 6,", ReadLog().Substring(since))
        Assert.Equal(kept, CType(Field(form, "ShiftMapE"), Integer())(6))

        ' The device keeps the value: it comes back on the next connect.
        Disconnect(form)
        form = Connect()
        ' The test leaves 124 on the device.
        Assert.Equal("124", form.TBShiftMapE5.Text)
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub InputInversionSendsItsBitField()
        Dim form = Connect()
        Dim since = Mark()
        form.TabControl1.SelectedTab = form.TabPageInput
        ' Brake High sets bit 4 of column 22. Park High sets bit 1 of column 23, and Park Low
        ' clears it back to 0. The write from Brake Low is not checked.
        form.RBfnBrakeHigh.PerformClick()
        Assert.True(Logged("settings write: row 100, column 22, value 4 (", since))
        form.RBfnParkHigh.PerformClick()
        Assert.True(Logged("settings write: row 100, column 23, value 1 (", since))
        form.RBfnBrakeLow.PerformClick()
        form.RBfnParkLow.PerformClick()
        Assert.True(Logged("settings write: row 100, column 23, value 0 (", since))
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub ResetAndDisconnect()
        Dim form = Connect()
        Dim since = Mark()
        ' The button's handler is called by name with its sender, so the reset goes out as from a
        ' click.
        Invoke(form, "Button10_Click", form.Button10, EventArgs.Empty)
        Assert.True(Logged("reset received", since))

        ' Disconnecting sends stop, closes the port, shows offline and leaves only the connection
        ' tab.
        Disconnect(form)
        Assert.True(Logged("stop received", since))
        Assert.False(form.SerialPort1.IsOpen)
        Assert.Equal("USB Device Offline", form.status.Text)
        Assert.Equal(1, form.TabControl1.TabPages.Count)
    End Sub

    <Fact>
    Public Sub TheOutputsTabHeadersAreDrawnByTheForm()
        Dim form = Forms.Main()
        form.Show()
        ' tabload2 is called so that the outputs page can be selected with no device. tabload is
        ' called at the end.
        Invoke(form, "tabload2")
        form.TabControl1.SelectedTab = form.TabPageOutput
        Pump(300)
        Dim header = form.TabControlOutputs.GetTabRect(0)
        Using picture As New Bitmap(form.TabControlOutputs.Width, form.TabControlOutputs.Height)
            form.TabControlOutputs.DrawToBitmap(picture, New Rectangle(0, 0, picture.Width, picture.Height))
            ' The pixel 4,4 inside the first header must be DarkSeaGreen, which only the form's
            ' own drawing of the header gives.
            Assert.Equal(Color.DarkSeaGreen.ToArgb(), picture.GetPixel(header.X + 4, header.Y + 4).ToArgb())
        End Using
        Invoke(form, "tabload")
    End Sub

    <Fact>
    Public Sub ParseDataKeepsAPartialFrameDropsAStrayEndAndIgnoresAnUnknownLength()
        Dim form = Forms.Main()
        Dim mcu = CType(Field(form, "McuData"), Integer(,))
        ' Without an E, the frame is incomplete and stays in the buffer unchanged to wait for the
        ' rest.
        SetField(form, "receivedData", "SF012")
        Invoke(form, "parseData")
        Assert.Equal("SF012", Field(form, "receivedData"))

        Dim table = "F"
        For i = 0 To 19
            table &= (i + 100).ToString("000")
        Next
        ' The leading "12E" ends no frame and is dropped. The following F frame carries 100 to 119
        ' as twenty three-digit values, so row 92 column 19 gets 119 and the buffer empties.
        SetField(form, "receivedData", "12ES" & table & "00000E")
        Invoke(form, "parseData")
        Assert.Equal("", Field(form, "receivedData"))
        Assert.Equal(119, mcu(92, 19))

        Dim dataload = Field(form, "dataload")
        ' An F frame of a length it does not know is consumed but changes nothing: row 92 column 0
        ' keeps the 100 from the frame above, and dataload stays as it was.
        SetField(form, "receivedData", "SF123E")
        Invoke(form, "parseData")
        Assert.Equal("", Field(form, "receivedData"))
        Assert.Equal(100, mcu(92, 0))
        Assert.Equal(dataload, Field(form, "dataload"))

        ' A cut short diagnostics frame is skipped.
        SetField(form, "receivedData", "ST123E")
        Invoke(form, "parseData")
        Assert.Equal("", Field(form, "receivedData"))
    End Sub

End Class
