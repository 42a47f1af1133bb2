''' <summary>
''' Shows the connected device's type and firmware versions, then hands the device over to an
''' external update program. On load it reads frmMain's connectedtype, connversion and
''' supportedconnversion to fill the labels. Both button handlers take the same path: unless
''' frmMain's reset box is checked, they send a framed command over frmMain's serial port. Then they
''' disconnect and close that port, reset frmMain's controls to the offline state, start the updater
''' from the Update folder, and close frmMain.
''' </summary>
Public Class updater


    ''' <summary>
    ''' The busy picture stays hidden until an update button is pressed. Type codes 1, 2 and 4 also
    ''' show installed and available firmware versions; 3 and 5 set only the type line, and any
    ''' other code leaves every label with its designer text.
    ''' </summary>
    Public Sub updater_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        PictureBoxUpdate.Visible = False

        If frmMain.connectedtype = 1 Then

            Label1.Text = "SMART type = SMART 75 Shift Box"
            ' The "n" format adds group separators and two decimals in the current culture, so a
            ' version of 1.5 shows as "1.50".
            Label11.Text = "SMART Firmware Version = " & frmMain.connversion.ToString("n")
            Label10.Text = "Available Firmware Version = " & frmMain.supportedconnversion.ToString("n")

        End If
        If frmMain.connectedtype = 2 Then

            Label1.Text = "SMART type = SMART 100.1 Shift Box"
            Label11.Text = "SMART Firmware Version = " & frmMain.connversion.ToString("n")
            Label10.Text = "Available Firmware Version = " & frmMain.supportedconnversion.ToString("n")

        End If

        If frmMain.connectedtype = 4 Then
            Label1.Text = "SMART type = SMART 150 TCM"
            Label11.Text = "SMART Firmware Version = " & frmMain.connversion.ToString("n")
            Label10.Text = "Available Firmware Version = " & frmMain.supportedconnversion.ToString("n")

        End If

        If frmMain.connectedtype = 3 Then

            Label1.Text = "SMART type = SMART 50.1 Shift Box"

        End If

        If frmMain.connectedtype = 5 Then

            Label1.Text = "SMART type = SMART 250 TCM"

        End If

    End Sub


    ''' <summary>
    ''' Starts the update tool on its own, without the instruction document.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        PictureBoxUpdate.Visible = True

        ' When the reset box is checked, nothing is written and the handler goes straight to the
        ' pause and disconnect.
        If Not frmMain.CheckBoxRESET.Checked Then
            ' The seven bytes go out between a "<" and a ">", written as three separate calls on
            ' the same port in that order.
            Dim OutputSixReg As Byte() = New Byte() {&H46, &H0, &H0, &H0, &H0, &H0, &H0}
            frmMain.SerialPort1.Write("<")
            frmMain.SerialPort1.Write(OutputSixReg, 0, OutputSixReg.Length)
            frmMain.SerialPort1.Write(">")
        End If
        ' The pause comes after the command is written and before usbDisConn and the port close,
        ' so the device gets half a second before the link is torn down.
        System.Threading.Thread.Sleep(500)
        frmMain.usbDisConn()
        If frmMain.SerialPort1.IsOpen Then
            frmMain.SerialPort1.Close()
        End If
        ' These steps put frmMain into its disconnected state: connect controls enabled,
        ' disconnect disabled, both timers stopped, and the status lamps and device labels reset.
        frmMain.btnConnect.Enabled = True
        frmMain.ComboBoxBaud.Enabled = True
        frmMain.cmbPort.Enabled = True
        frmMain.btnDisconnect.Enabled = False
        frmMain.BTN_refresh_ports.Enabled = True
        frmMain.GreenStatusOff.Visible = True
        frmMain.GreenStatusOn.Visible = False
        frmMain.YellowStatusOn.Visible = False
        frmMain.PictureBoxConnecting.Visible = False
        frmMain.CheckBoxChanges.Visible = False
        frmMain.status.Text = "USB Device Offline"
        frmMain.Timer1.Enabled = False
        frmMain.Timer4.Enabled = False
        frmMain.removeitems()
        frmMain.ConnType.Text = "SMART type = N/A"
        frmMain.ConnVer.Text = "SMART software version =  N/A"
        frmMain.LabelSerialNumber.Text = "N/A"
        frmMain.RTBStatus.AppendText("Disconnect" + vbCrLf)

        System.Threading.Thread.Sleep(500)

        ' The path is built from the application's own folder, so Update must sit beside the
        ' running executable; frmMain closes only after the updater process has been started.
        System.Diagnostics.Process.Start(Application.StartupPath + "\Update\AN1310ui.exe")
        System.Threading.Thread.Sleep(500)
        frmMain.Close()

    End Sub


    ''' <summary>
    ''' Repeats Button4's sequence and also opens instructions.pdf from the same Update folder, half
    ''' a second after the updater starts.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        PictureBoxUpdate.Visible = True
        If Not frmMain.CheckBoxRESET.Checked Then
            Dim OutputSixReg As Byte() = New Byte() {&H46, &H0, &H0, &H0, &H0, &H0, &H0}
            frmMain.SerialPort1.Write("<")
            frmMain.SerialPort1.Write(OutputSixReg, 0, OutputSixReg.Length)
            frmMain.SerialPort1.Write(">")
        End If
        System.Threading.Thread.Sleep(500)
        frmMain.usbDisConn()
        If frmMain.SerialPort1.IsOpen Then
            frmMain.SerialPort1.Close()
        End If
        frmMain.btnConnect.Enabled = True
        frmMain.ComboBoxBaud.Enabled = True
        frmMain.cmbPort.Enabled = True
        frmMain.btnDisconnect.Enabled = False
        frmMain.BTN_refresh_ports.Enabled = True
        frmMain.GreenStatusOff.Visible = True
        frmMain.GreenStatusOn.Visible = False
        frmMain.YellowStatusOn.Visible = False
        frmMain.PictureBoxConnecting.Visible = False
        frmMain.CheckBoxChanges.Visible = False
        frmMain.status.Text = "USB Device Offline"
        frmMain.Timer1.Enabled = False
        frmMain.Timer4.Enabled = False
        frmMain.removeitems()
        frmMain.ConnType.Text = "SMART type = N/A"
        frmMain.ConnVer.Text = "SMART software version =  N/A"
        frmMain.LabelSerialNumber.Text = "N/A"
        frmMain.RTBStatus.AppendText("Disconnect" + vbCrLf)
        System.Threading.Thread.Sleep(500)
        Dim curDir As String

        curDir = Application.StartupPath

        System.Diagnostics.Process.Start(curDir + "\Update\AN1310ui.exe")

        System.Threading.Thread.Sleep(500)
        ' The document opens through the shell with whatever program is associated with .pdf
        ' files.
        System.Diagnostics.Process.Start(curDir + "\Update\instructions.pdf")
        System.Threading.Thread.Sleep(500)

        frmMain.Close()
    End Sub
End Class
