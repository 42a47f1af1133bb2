' Button handlers that drive the device over SerialPort1, mostly by calling SendCommand with a
' command code and an optional argument, and then logging the action in RTBStatus. The calibration
' handlers and the restore handler call AutoSave after their command. The restore handler also
' clears dataload and ConfigLoaded. The remaining handlers write raw byte frames straight to the
' port and switch its break and RTS lines between fixed Thread.Sleep pauses, so the form stops
' responding while they run.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim bytSend(5) As Byte
        bytSend(0) = &H49
        bytSend(1) = &H0
        bytSend(2) = &H0
        bytSend(3) = &H0
        bytSend(4) = &H0
        bytSend(5) = &H0
        ' The six-byte payload goes out between a "<" and a ">" in three separate Write calls. The
        ' text and the bytes share the port's output stream in that order.
        SerialPort1.Write("<")
        SerialPort1.Write(bytSend, 0, bytSend.Length)
        SerialPort1.Write(">")

        ' The line is held in break for about 2.5 s between two 50 ms pauses. With the later
        ' pauses, the handler blocks the UI thread for about 2700 ms in all (50 + 2500 + 50 + 50 +
        ' 50).
        Thread.Sleep(50)
        SerialPort1.BreakState = True

        Thread.Sleep(2500)
        SerialPort1.BreakState = False
        Thread.Sleep(50)

        Dim bytSend2(3) As Byte
        bytSend2(0) = &HF
        bytSend2(1) = &HF
        bytSend2(2) = &HF
        bytSend2(3) = &HF
        ' The same four-byte frame is written three times, 50 ms apart, after break is released.
        SerialPort1.Write(bytSend2, 0, bytSend2.Length)
        Thread.Sleep(50)
        SerialPort1.Write(bytSend2, 0, bytSend2.Length)
        Thread.Sleep(50)
        SerialPort1.Write(bytSend2, 0, bytSend2.Length)
    End Sub

    ''' <summary>
    ''' Output and button tests: the device turns the output on for a few seconds. The argument is
    ''' the button's place in the list: 1-7 solenoids A-G, 8-11 DO1-DO4, 12-15 the economy,
    ''' overdrive, up and down buttons.
    ''' </summary>
    Private Sub OutputTest_Click(sender As Object, e As EventArgs) Handles SolaTest.Click, SolbTest.Click, SolcTest.Click, SolDTest.Click, SolETest.Click, SolFTest.Click, SolGTest.Click,
            DO1test.Click, DO2test.Click, DO3Test.Click, DO4Test.Click, EcoBtn.Click, OdBtnTest.Click, UpBtnTest2.Click, DnBtnTest2.Click
        Dim tests() As Object = {SolaTest, SolbTest, SolcTest, SolDTest, SolETest, SolFTest, SolGTest, DO1test, DO2test, DO3Test, DO4Test, EcoBtn, OdBtnTest, UpBtnTest2, DnBtnTest2}
        Dim names() As String = {"Solenoid A", "Solenoid B", "Solenoid C", "Solenoid D", "Solenoid E", "Solenoid F", "Solenoid G", "DO1", "DO2", "DO3", "DO4", "Economy button", "Overdrive button", "Up button", "Down button"}
        ' Array.IndexOf compares references. The index gives both the argument and the log text,
        ' so the two arrays must keep the same order. For example, DO1test is at index 7, which
        ' sends argument 8 and logs "DO1".
        Dim n As Integer = Array.IndexOf(tests, sender)
        SendCommand(OutputTestCode, n + 1)
        RTBStatus.AppendText("Output test " & names(n) & vbNewLine)
    End Sub

    ''' <summary>
    ''' Takes the throttle reading now as the 0 % (argument 0) or the 100 % point (argument 1).
    ''' </summary>
    Private Sub TPScal_Click(sender As Object, e As EventArgs) Handles TPScal0Button.Click, TPScal100Button.Click
        ' Any sender other than TPScal0Button takes the 100 % branch.
        If sender Is TPScal0Button Then
            SendCommand(TpsCalibrateCode, 0)
            RTBStatus.AppendText("TPS 0% point set" & vbNewLine)
        Else
            SendCommand(TpsCalibrateCode, 1)
            RTBStatus.AppendText("TPS 100% point set" & vbNewLine)
        End If
        ' AutoSave runs only after the command has been written, here and in the other calibration
        ' handlers.
        AutoSave()
    End Sub

    ''' <summary>
    ''' Takes the accelerometer readings now as level (argument 0).
    ''' </summary>
    Private Sub BtnCalibrateAccelerometer_Click(sender As Object, e As EventArgs) Handles BtnCalibrateAccelerometer.Click
        SendCommand(AccelCalibrateCode, 0)
        RTBStatus.AppendText("Accelerometer calibrated" & vbNewLine)
        AutoSave()
    End Sub

    ''' <summary>
    ''' Nudges one axis offset down or up: argument 1 X-, 2 X+, 3 Y-, 4 Y+, 5 Z-, 6 Z+.
    ''' </summary>
    Private Sub AccelerometerNudge_Click(sender As Object, e As EventArgs) Handles LabelXminus.Click, LabelXplus.Click, LabelYminus.Click, LabelYplus.Click, LabelZminus.Click, LabelZplus.Click
        Dim labels() As Object = {LabelXminus, LabelXplus, LabelYminus, LabelYplus, LabelZminus, LabelZplus}
        Dim names() As String = {"X-", "X+", "Y-", "Y+", "Z-", "Z+"}
        ' Nudge arguments start at 1 because argument 0 with the same code means "calibrate
        ' level". For example, LabelYplus is at index 3, so it sends argument 4 and logs "Y+".
        Dim n As Integer = Array.IndexOf(labels, sender)
        SendCommand(AccelCalibrateCode, n + 1)
        RTBStatus.AppendText("Accelerometer offset " & names(n) & vbNewLine)
        AutoSave()
    End Sub

    Private Sub ButtonClearCodes_Click(sender As Object, e As EventArgs) Handles ButtonClearCodes.Click
        ' This overload passes no argument, unlike the test and calibration commands.
        SendCommand(ClearCodesCode)
        RTBStatus.AppendText("Clear codes" & vbNewLine)
    End Sub

    ''' <summary>
    ''' The device puts its tables back to its defaults and sends them again; they are loaded
    ''' again as on Connect. As the button's tooltip says, "Confirm Restore Defaults" must be
    ''' checked first.
    ''' </summary>
    Private Sub ButtonRestore_Click(sender As Object, e As EventArgs) Handles ButtonRestore.Click
        ' Nothing is sent while the box is unchecked. The box is not cleared afterwards, so a
        ' second click restores again.
        If CheckBoxConfirm.Checked = False Then
            RTBStatus.AppendText("Check Confirm Restore Defaults first" & vbNewLine)
            Exit Sub
        End If
        SendCommand(RestoreDefaultsCode)
        AutoSave()
        ' These two fields are cleared only after AutoSave has run, so AutoSave still sees
        ' ConfigLoaded as True.
        dataload = 0
        ConfigLoaded = False
        RTBStatus.AppendText("Restore defaults... loading the device's settings" & vbNewLine)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' No AutoSave follows here.
        SendCommand(MakePermanentCode)
        RTBStatus.AppendText("Changes made permanent" & vbNewLine)
    End Sub

    ''' <summary>
    ''' Sets (argument 1) or clears (argument 0) the device's update mode flag, which its version
    ''' frame reports back into the box.
    ''' </summary>
    Private Sub CheckBoxRESET_Click(sender As Object, e As EventArgs) Handles CheckBoxRESET.Click
        ' A CheckBox's Checked value has already changed by the time Click is raised, so the new
        ' state picks the argument.
        If CheckBoxRESET.Checked Then
            SendCommand(UpdateModeCode, 1)
            RTBStatus.AppendText("Update mode on" & vbNewLine)
        Else
            SendCommand(UpdateModeCode, 0)
            RTBStatus.AppendText("Update mode off" & vbNewLine)
        End If
    End Sub

    ''' <summary>
    ''' Five different controls open the same updater form.
    ''' </summary>
    Private Sub Updater_Click(sender As Object, e As EventArgs) Handles Button12.Click, UpdateIcon.Click, ConnType.Click, ConnVer.Click, LabelSerialNumber.Click
        updater.Show()
    End Sub

    Private Sub Label51_Click(sender As Object, e As EventArgs) Handles Label51.Click
        ' Any failure to start the browser is swallowed by the empty Catch, and nothing is logged.
        Try
            System.Diagnostics.Process.Start("http://www.dorvato.com")
        Catch
        End Try
    End Sub
    Private Sub Button2_Click_1(sender As Object, e As EventArgs)
        Thread.Sleep(500)
        SerialPort1.RtsEnable = True
        Thread.Sleep(50)
        SerialPort1.BreakState = True
        SerialPort1.RtsEnable = False
        SerialPort1.BreakState = True
        Thread.Sleep(500)
        SerialPort1.BreakState = False
        Thread.Sleep(500)

        Dim bytSend(3) As Byte
        bytSend(0) = &HF
        bytSend(1) = &HF
        bytSend(2) = &HF
        bytSend(3) = &HF
        SerialPort1.Write(bytSend, 0, bytSend.Length)

    End Sub
    ''' <summary>
    ''' Blocks the calling thread for 500 ms.
    ''' </summary>
    Private Sub Delay()
        Thread.Sleep(500)
    End Sub
    ''' <summary>
    ''' Opens the same updater form as Updater_Click.
    ''' </summary>
    Private Sub ButtonFRM_Click_1(sender As Object, e As EventArgs) Handles ButtonFRM.Click
        updater.Show()
    End Sub
    Private Sub ButtonREQ_Click(sender As Object, e As EventArgs)
        Dim bytSend(4) As Byte
        bytSend(0) = &HF
        bytSend(1) = &H0
        bytSend(2) = &H0
        bytSend(3) = &H0
        bytSend(4) = &H4

        SerialPort1.Write(bytSend, 0, bytSend.Length)
    End Sub
    Private Sub ButtonPLAY_Click(sender As Object, e As EventArgs)
        Dim bytSend(4) As Byte
        bytSend(0) = &HF
        bytSend(1) = &H8
        bytSend(2) = &H8
        bytSend(3) = &H81
        bytSend(4) = &H4

        SerialPort1.Write(bytSend, 0, bytSend.Length)
        ' After the frame, RTS is raised for 50 ms and then dropped, followed by a further 50 ms
        ' pause.
        SerialPort1.RtsEnable = True
        Thread.Sleep(50)
        SerialPort1.RtsEnable = False
        Thread.Sleep(50)
    End Sub
    Private Sub ButtonFRM_Click(sender As Object, e As EventArgs)
        Dim bytSend(4) As Byte
        bytSend(0) = &HF
        bytSend(1) = &H0
        bytSend(2) = &H0
        bytSend(3) = &H0
        bytSend(4) = &H4
        SerialPort1.Write(bytSend, 0, bytSend.Length)
    End Sub

    ''' <summary>
    ''' A method with this one-string signature can be passed to Control.Invoke, which runs it on
    ''' the form's thread.
    ''' </summary>
    Public Delegate Sub SetTextCallback(ByVal [text] As String) 'Access SERIALPort1 Cross Treading

End Class
