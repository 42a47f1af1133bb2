' The splash screen and main window are shown with no device. The main window must then offer only
' the connection page, list as many ports as the system has serial ports, read offline and have
' its tables built by Load's last step. A second test connects, opens the lockup page and presses
' F1, which must open the help window at its lockup text.
Imports System.IO.Ports

<Collection("forms")>
Public Class StartTests

    <Fact>
    Public Sub StartupFormAndMainWindowLoadOffline()
        Dim splash As New TelroNia.Splash()
        splash.Show()
        Dim form = Forms.Main()
        form.Show()
        Pump(200)

        Assert.StartsWith("SMART PC Software Version", splash.LabelSplashVersion.Text)
        Assert.Equal(1, form.TabControl1.TabPages.Count)
        Assert.Same(form.TabPageConn, form.TabControl1.TabPages(0))
        Assert.Equal(SerialPort.GetPortNames().Length, form.cmbPort.Items.Count)
        Assert.Equal("USB Device Offline", form.status.Text)
        ' LoadTables is the last step of Load, so its tables show that Load ran to its end.
        Assert.Equal(30, CType(Field(form, "tblUpShiftDur"), Collection).Count)
        splash.Close()
    End Sub

    <Fact>
    Public Sub F1OpensTheHelpOfThePageShown()
        Dim form = Connect()
        form.TabControl1.SelectedTab = form.TabPageLock
        ' ProcessCmdKey is called with an empty message and F1, as the form's key handling
        ' receives it.
        form.GetType().GetMethod("ProcessCmdKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, New Object() {New Message(), Keys.F1})
        Dim help = TelroNia.My.MyProject.Forms.help
        Assert.True(help.Visible)
        Assert.StartsWith(" Lockup help here:", help.RichTextBox1.Text)
        help.Close()
        Disconnect(form)
    End Sub

End Class
