' Handles the main form's startup, the serial connection, F1 help and shutdown. Load restores the
' window and saved settings, builds blank bitmaps sized to their picture boxes, puts the
' connection controls in the offline state, lists the serial ports, checks the update feed and
' hides many controls. It finishes by filling the table collections and wiring their text boxes.
' Both connect routines open SerialPort1 at 125000 baud and reset the form-wide flags (connecting,
' ConRefresh, UpdateDisplay, dataload, FirstTime, DataStarted, ConfigLoaded) before calling
' usbConn. Every disconnect route ends in usbDisConn, and closing saves the window geometry and
' settings.
Imports System.Text
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Xml.XPath
Imports System.Threading
Imports System.Windows
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Net.WebClient
Imports System.Media
Imports System.Drawing.Drawing2D

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Help section number chosen by the HelpRequested handler: 1 to 10 for a known page, 0 when
    ''' the page has no section. Load resets it to 0.
    ''' </summary>
    Public HelpInt As Integer
    ''' <summary>
    ''' Set by Val from the second line of the update feed. If the feed is unreachable or has fewer
    ''' than two lines, it keeps its previous value.
    ''' </summary>
    Public supportedconnversion As Double
    ''' <summary>
    ''' Each connect routine sets this to False, together with FirstTime = True and DataStarted =
    ''' False, so every connection starts from the same state.
    ''' </summary>
    Dim UpdateDisplay As Boolean
    Dim FirstTime As Boolean
    Dim DataStarted As Boolean

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error from here on jumps to is_error, which skips every later step, LoadTables
        ' included, so the table boxes would stay unwired for the session.
        On Error GoTo is_error
        'restore form position
        Me.Location = My.Settings.frmMain_Location
        Me.Size = My.Settings.frmMain_Size
        Me.WindowState = My.Settings.frmMain_WindowState


        ' Must be read before the units combo is set further down, because that choice depends on
        ' it.
        StandardMeasure = My.Settings.StandardMeasure
        CheckBoxChanges.Checked = My.Settings.SaveSettings

        'ToolTips
        ToolTip1.Active = True
        CheckBoxToolTips.Checked = My.Settings.ToolTip

        tabload()
        removeitems()

        ' The panel fills the form with a 5-pixel margin, and both tab controls fill their
        ' containers so they follow resizing.
        PanelMainFrm.Dock = DockStyle.Fill
        PanelMainFrm.DockPadding.All = 5

        TabControl1.Anchor = AnchorStyles.None
        TabControl1.Dock = DockStyle.Fill

        TabControl2.Anchor = AnchorStyles.None
        TabControl2.Dock = DockStyle.Fill

        'allow coloration of tab headings
        TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        ' The outputs tab control is owner-drawn as well, so its headings can be coloured too.
        TabControlOutputs.DrawMode = TabDrawMode.OwnerDrawFixed


        ' With HideSelection off, selected text stays highlighted after focus moves to another
        ' control.
        RTBCodes.HideSelection = False
        RTBStatus.HideSelection = False

        ' Each bitmap takes its picture box's size at load time. A box resized later keeps its
        ' old-sized bitmap.
        MapImage = New Bitmap(ShiftMap2.Width, ShiftMap2.Height)
        E21 = New Bitmap(PB21.Width, PB21.Height)
        E32 = New Bitmap(PB32.Width, PB32.Height)
        E43 = New Bitmap(PB43.Width, PB43.Height)
        E54 = New Bitmap(PB54.Width, PB54.Height)
        E65 = New Bitmap(PB65.Width, PB65.Height)
        E12 = New Bitmap(PB12.Width, PB12.Height)
        E23 = New Bitmap(PB23.Width, PB23.Height)
        E34 = New Bitmap(PB34.Width, PB34.Height)
        E45 = New Bitmap(PB45.Width, PB45.Height)
        E56 = New Bitmap(PB56.Width, PB56.Height)

        ' Second set of bitmaps, matching the PBS picture boxes, parallel to the set above.
        MapImageS = New Bitmap(ShiftMap2S.Width, ShiftMap2S.Height)
        S21 = New Bitmap(PBS21.Width, PBS21.Height)
        S32 = New Bitmap(PBS32.Width, PBS32.Height)
        S43 = New Bitmap(PBS43.Width, PBS43.Height)
        S54 = New Bitmap(PBS54.Width, PBS54.Height)
        S65 = New Bitmap(PBS65.Width, PBS65.Height)
        S12 = New Bitmap(PBS12.Width, PBS12.Height)
        S23 = New Bitmap(PBS23.Width, PBS23.Height)
        S34 = New Bitmap(PBS34.Width, PBS34.Height)
        S45 = New Bitmap(PBS45.Width, PBS45.Height)
        S56 = New Bitmap(PBS56.Width, PBS56.Height)


        ' Starts offline: both connection buttons are disabled, and Connect is enabled below only
        ' if a port exists.
        btnDisconnect.Enabled = False
        btnConnect.Enabled = False
        GreenStatusOff.Visible = True
        GreenStatusOn.Visible = False
        YellowStatusOn.Visible = False
        BtnStartLogging.Enabled = False
        BtnStopLogging.Enabled = False
        status.Text = "USB Device Offline"
        PictureBoxConnecting.Visible = False
        ProgressBarFileStatus.Visible = False
        ' Timer7 runs from load onward, whether or not a device is connected.
        Timer7.Enabled = True
        Timer7.Start()

        ' The "n" format adds group separators and two decimals, so a version of 1.5 shows as
        ' 1.50.
        Label50.Text = "SMART PC Software Version = " + version.ToString("n")
        Label53.Text = "SMART PC Software Build = " + build

        'Initialize serial ports in combobox and select first one

        myPort = IO.Ports.SerialPort.GetPortNames()

        ' UBound of an empty port list is -1, so the loop adds nothing when there are no ports.
        For i = 0 To UBound(myPort)
            cmbPort.Items.Add(myPort(i))
        Next i
        ' Preselects the first listed port, so Connect can be pressed without choosing one.
        If cmbPort.Items.Count > 0 Then
            cmbPort.Text = cmbPort.Items.Item(0)
            btnConnect.Enabled = True
        End If

        ' Shows AUTO, but the combo is hidden further down and both connect routines always use
        ' 125000 baud.
        ComboBoxBaud.Text = "AUTO"
        If StandardMeasure = True Then
            ComboBoxUnits.Text = "Standard"
        Else
            ComboBoxUnits.Text = "Metric"
        End If
        HelpInt = 0

        ' Runs at every start. A failed check only writes a line to the status box.
        CheckForUpdates()

        ' The MISC page is taken out of the tab control, so it is neither reachable nor part of
        ' the help page lookup.
        TabControl1.TabPages.Remove(TabPageMISC)

        TextBoxEnterSN.Visible = False
        ReceivedRTB.Visible = False
        Label27.Visible = False
        TextBox11.Visible = False
        GBtemp.Visible = False
        GBSmart2Expansion.Visible = False
        ButtonWorkOffline.Visible = False
        GroupBoxPG.Visible = False
        GroupBox8.Visible = False
        Button12.Visible = False
        CheckBox33.Visible = False
        BTN_RESET.Visible = False
        ButtonFRM.Visible = False
        ButtonCONN.Visible = False
        ButtonPLAY.Visible = False
        ButtonREQ.Visible = False
        RichTextBox2.Visible = False
        RichTextBox3.Visible = False
        CheckBoxResumeAuto.Visible = False
        Label215.Visible = False
        GroupBoxOutCurrent.Visible = False
        GroupBoxColoredBoxes.Visible = False
        GroupBoxDIx.Visible = False
        GroupBoxInvertDI.Visible = False
        GroupBoxAI1.Visible = False
        GroupBoxAI2.Visible = False
        GroupBoxAI3.Visible = False
        GroupBoxAI4.Visible = False
        GroupBoxDIxConfig3.Visible = False
        GroupBoxRatchetCal.Visible = False
        Label182.Visible = False
        LabelIO7.Visible = False
        LabelIO8.Visible = False
        LabelIOx.Visible = False
        GroupBox5.Visible = False
        GroupBox6.Visible = False
        GroupBox28.Visible = False
        BTN_RESET.Visible = False
        Button8.Visible = False
        GroupBoxPeriod.Visible = False
        GroupBoxPeriod2.Visible = False
        GroupBoxPeriod3.Visible = False
        GroupBoxPeriod4.Visible = False
        GroupBox9.Visible = False
        GroupBox7.Visible = False
        TB1.Visible = False
        TB2.Visible = False
        TB3.Visible = False
        TB4.Visible = False
        TB5.Visible = False
        Label236.Visible = False
        ComboBoxBaud.Visible = False

        ' Runs last, after the whole form setup, so it depends on nothing above failing.
        LoadTables()

        Exit Sub

is_error:
        ' Shows the error description followed directly by its number, then ends the load.
        MsgBox(" " + Err.Description + CStr(Err.Number))
        Exit Sub
    End Sub

    ''' <summary>
    ''' Fills eleven Collections in box order; Collections are 1-based, so item 1 is box 1. There
    ''' are 30 boxes each for the up/down shift duration and duty tables, 6 for each PRND, base,
    ''' temperature and voltage table, and 3 for PRN. Running it twice would duplicate every entry
    ''' and attach each handler twice.
    ''' </summary>
    Private Sub LoadTables()

        tblUpShiftDur.Add(TBUpShiftDur1)
        tblUpShiftDur.Add(TBUpShiftDur2)
        tblUpShiftDur.Add(TBUpShiftDur3)
        tblUpShiftDur.Add(TBUpShiftDur4)
        tblUpShiftDur.Add(TBUpShiftDur5)
        tblUpShiftDur.Add(TBUpShiftDur6)
        tblUpShiftDur.Add(TBUpShiftDur7)
        tblUpShiftDur.Add(TBUpShiftDur8)
        tblUpShiftDur.Add(TBUpShiftDur9)
        tblUpShiftDur.Add(TBUpShiftDur10)
        tblUpShiftDur.Add(TBUpShiftDur11)
        tblUpShiftDur.Add(TBUpShiftDur12)
        tblUpShiftDur.Add(TBUpShiftDur13)
        tblUpShiftDur.Add(TBUpShiftDur14)
        tblUpShiftDur.Add(TBUpShiftDur15)
        tblUpShiftDur.Add(TBUpShiftDur16)
        tblUpShiftDur.Add(TBUpShiftDur17)
        tblUpShiftDur.Add(TBUpShiftDur18)
        tblUpShiftDur.Add(TBUpShiftDur19)
        tblUpShiftDur.Add(TBUpShiftDur20)
        tblUpShiftDur.Add(TBUpShiftDur21)
        tblUpShiftDur.Add(TBUpShiftDur22)
        tblUpShiftDur.Add(TBUpShiftDur23)
        tblUpShiftDur.Add(TBUpShiftDur24)
        tblUpShiftDur.Add(TBUpShiftDur25)
        tblUpShiftDur.Add(TBUpShiftDur26)
        tblUpShiftDur.Add(TBUpShiftDur27)
        tblUpShiftDur.Add(TBUpShiftDur28)
        tblUpShiftDur.Add(TBUpShiftDur29)
        tblUpShiftDur.Add(TBUpShiftDur30)

        tblDnShiftDur.Add(TBDnShiftDur1)
        tblDnShiftDur.Add(TBDnShiftDur2)
        tblDnShiftDur.Add(TBDnShiftDur3)
        tblDnShiftDur.Add(TBDnShiftDur4)
        tblDnShiftDur.Add(TBDnShiftDur5)
        tblDnShiftDur.Add(TBDnShiftDur6)
        tblDnShiftDur.Add(TBDnShiftDur7)
        tblDnShiftDur.Add(TBDnShiftDur8)
        tblDnShiftDur.Add(TBDnShiftDur9)
        tblDnShiftDur.Add(TBDnShiftDur10)
        tblDnShiftDur.Add(TBDnShiftDur11)
        tblDnShiftDur.Add(TBDnShiftDur12)
        tblDnShiftDur.Add(TBDnShiftDur13)
        tblDnShiftDur.Add(TBDnShiftDur14)
        tblDnShiftDur.Add(TBDnShiftDur15)
        tblDnShiftDur.Add(TBDnShiftDur16)
        tblDnShiftDur.Add(TBDnShiftDur17)
        tblDnShiftDur.Add(TBDnShiftDur18)
        tblDnShiftDur.Add(TBDnShiftDur19)
        tblDnShiftDur.Add(TBDnShiftDur20)
        tblDnShiftDur.Add(TBDnShiftDur21)
        tblDnShiftDur.Add(TBDnShiftDur22)
        tblDnShiftDur.Add(TBDnShiftDur23)
        tblDnShiftDur.Add(TBDnShiftDur24)
        tblDnShiftDur.Add(TBDnShiftDur25)
        tblDnShiftDur.Add(TBDnShiftDur26)
        tblDnShiftDur.Add(TBDnShiftDur27)
        tblDnShiftDur.Add(TBDnShiftDur28)
        tblDnShiftDur.Add(TBDnShiftDur29)
        tblDnShiftDur.Add(TBDnShiftDur30)


        tblUpShiftDuty.Add(TBUpShiftDuty1)
        tblUpShiftDuty.Add(TBUpShiftDuty2)
        tblUpShiftDuty.Add(TBUpShiftDuty3)
        tblUpShiftDuty.Add(TBUpShiftDuty4)
        tblUpShiftDuty.Add(TBUpShiftDuty5)
        tblUpShiftDuty.Add(TBUpShiftDuty6)
        tblUpShiftDuty.Add(TBUpShiftDuty7)
        tblUpShiftDuty.Add(TBUpShiftDuty8)
        tblUpShiftDuty.Add(TBUpShiftDuty9)
        tblUpShiftDuty.Add(TBUpShiftDuty10)
        tblUpShiftDuty.Add(TBUpShiftDuty11)
        tblUpShiftDuty.Add(TBUpShiftDuty12)
        tblUpShiftDuty.Add(TBUpShiftDuty13)
        tblUpShiftDuty.Add(TBUpShiftDuty14)
        tblUpShiftDuty.Add(TBUpShiftDuty15)
        tblUpShiftDuty.Add(TBUpShiftDuty16)
        tblUpShiftDuty.Add(TBUpShiftDuty17)
        tblUpShiftDuty.Add(TBUpShiftDuty18)
        tblUpShiftDuty.Add(TBUpShiftDuty19)
        tblUpShiftDuty.Add(TBUpShiftDuty20)
        tblUpShiftDuty.Add(TBUpShiftDuty21)
        tblUpShiftDuty.Add(TBUpShiftDuty22)
        tblUpShiftDuty.Add(TBUpShiftDuty23)
        tblUpShiftDuty.Add(TBUpShiftDuty24)
        tblUpShiftDuty.Add(TBUpShiftDuty25)
        tblUpShiftDuty.Add(TBUpShiftDuty26)
        tblUpShiftDuty.Add(TBUpShiftDuty27)
        tblUpShiftDuty.Add(TBUpShiftDuty28)
        tblUpShiftDuty.Add(TBUpShiftDuty29)
        tblUpShiftDuty.Add(TBUpShiftDuty30)

        tblShiftDurPRND.Add(TBShiftDurPRND1)
        tblShiftDurPRND.Add(TBShiftDurPRND2)
        tblShiftDurPRND.Add(TBShiftDurPRND3)
        tblShiftDurPRND.Add(TBShiftDurPRND4)
        tblShiftDurPRND.Add(TBShiftDurPRND5)
        tblShiftDurPRND.Add(TBShiftDurPRND6)

        tblDnShiftDuty.Add(TBDnShiftDuty1)
        tblDnShiftDuty.Add(TBDnShiftDuty2)
        tblDnShiftDuty.Add(TBDnShiftDuty3)
        tblDnShiftDuty.Add(TBDnShiftDuty4)
        tblDnShiftDuty.Add(TBDnShiftDuty5)
        tblDnShiftDuty.Add(TBDnShiftDuty6)
        tblDnShiftDuty.Add(TBDnShiftDuty7)
        tblDnShiftDuty.Add(TBDnShiftDuty8)
        tblDnShiftDuty.Add(TBDnShiftDuty9)
        tblDnShiftDuty.Add(TBDnShiftDuty10)
        tblDnShiftDuty.Add(TBDnShiftDuty11)
        tblDnShiftDuty.Add(TBDnShiftDuty12)
        tblDnShiftDuty.Add(TBDnShiftDuty13)
        tblDnShiftDuty.Add(TBDnShiftDuty14)
        tblDnShiftDuty.Add(TBDnShiftDuty15)
        tblDnShiftDuty.Add(TBDnShiftDuty16)
        tblDnShiftDuty.Add(TBDnShiftDuty17)
        tblDnShiftDuty.Add(TBDnShiftDuty18)
        tblDnShiftDuty.Add(TBDnShiftDuty19)
        tblDnShiftDuty.Add(TBDnShiftDuty20)
        tblDnShiftDuty.Add(TBDnShiftDuty21)
        tblDnShiftDuty.Add(TBDnShiftDuty22)
        tblDnShiftDuty.Add(TBDnShiftDuty23)
        tblDnShiftDuty.Add(TBDnShiftDuty24)
        tblDnShiftDuty.Add(TBDnShiftDuty25)
        tblDnShiftDuty.Add(TBDnShiftDuty26)
        tblDnShiftDuty.Add(TBDnShiftDuty27)
        tblDnShiftDuty.Add(TBDnShiftDuty28)
        tblDnShiftDuty.Add(TBDnShiftDuty29)
        tblDnShiftDuty.Add(TBDnShiftDuty30)

        tblBaseDuty.Add(TBBaseDuty1)
        tblBaseDuty.Add(TBBaseDuty2)
        tblBaseDuty.Add(TBBaseDuty3)
        tblBaseDuty.Add(TBBaseDuty4)
        tblBaseDuty.Add(TBBaseDuty5)
        tblBaseDuty.Add(TBBaseDuty6)

        tblBaseDutyPRND.Add(TBBaseDutyPRND1)
        tblBaseDutyPRND.Add(TBBaseDutyPRND2)
        tblBaseDutyPRND.Add(TBBaseDutyPRND3)
        tblBaseDutyPRND.Add(TBBaseDutyPRND4)
        tblBaseDutyPRND.Add(TBBaseDutyPRND5)
        tblBaseDutyPRND.Add(TBBaseDutyPRND6)

        tblBaseDutyTemp.Add(TBBaseDutyTemp1)
        tblBaseDutyTemp.Add(TBBaseDutyTemp2)
        tblBaseDutyTemp.Add(TBBaseDutyTemp3)
        tblBaseDutyTemp.Add(TBBaseDutyTemp4)
        tblBaseDutyTemp.Add(TBBaseDutyTemp5)
        tblBaseDutyTemp.Add(TBBaseDutyTemp6)

        tblBaseDutyVolt.Add(TBBaseDutyVolt1)
        tblBaseDutyVolt.Add(TBBaseDutyVolt2)
        tblBaseDutyVolt.Add(TBBaseDutyVolt3)
        tblBaseDutyVolt.Add(TBBaseDutyVolt4)
        tblBaseDutyVolt.Add(TBBaseDutyVolt5)
        tblBaseDutyVolt.Add(TBBaseDutyVolt6)

        tblShiftDurTemp.Add(TBShiftDurTemp1)
        tblShiftDurTemp.Add(TBShiftDurTemp2)
        tblShiftDurTemp.Add(TBShiftDurTemp3)
        tblShiftDurTemp.Add(TBShiftDurTemp4)
        tblShiftDurTemp.Add(TBShiftDurTemp5)
        tblShiftDurTemp.Add(TBShiftDurTemp6)

        tblBaseDutyPRN.Add(TBBaseDutyPRN1)
        tblBaseDutyPRN.Add(TBBaseDutyPRN2)
        tblBaseDutyPRN.Add(TBBaseDutyPRN3)

        ' Every table box sends on Enter and is bold while it differs from its table entry.
        For Each tbl As Collection In {tblUpShiftDur, tblDnShiftDur, tblUpShiftDuty, tblDnShiftDuty, tblShiftDurPRND, tblBaseDuty, tblBaseDutyPRND, tblBaseDutyTemp, tblShiftDurTemp, tblBaseDutyVolt, tblBaseDutyPRN}
            ' Every item is cast to TextBox; an item of any other type would throw
            ' InvalidCastException here.
            For Each box As TextBox In tbl
                AddHandler box.KeyDown, AddressOf TableBox_KeyDown
                AddHandler box.TextChanged, AddressOf TableBox_TextChanged
            Next
        Next
    End Sub

    ''' <summary>
    ''' Reads the update feed: its first line is the newest PC software version, its second the
    ''' newest firmware version. Any failure only writes a status line.
    ''' </summary>
    Private Sub CheckForUpdates()
        Try
            ' Splitting on both CR and LF with RemoveEmptyEntries drops the blank pieces from CRLF
            ' endings, so "2.5\r\n1.0\r\n" gives {"2.5","1.0"}.
            Dim feed() As String = New System.Net.WebClient().DownloadString(My.Settings.UpdateFeedUrl).Split(New Char() {vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            ' Val reads the leading number and returns 0 for non-numeric text, so a bad line sets
            ' 0 rather than raising an error.
            supportedconnversion = Val(feed(1))
            ' Compares as numbers: a feed value of 2.5 against a version of 2.4 shows the update
            ' notice, while 2.4 against 2.4 does not.
            If Val(feed(0)) > version Then
                UpdateIcon.Visible = True
                BtnCheckForUpdates.Visible = True
                RTBStatus.AppendText("PC software update available: version " & Val(feed(0)).ToString("n") & vbNewLine)
            End If
        Catch ex As Exception
            ' Also reached when the feed has fewer than two lines, through the index error on
            ' feed(1).
            RTBStatus.AppendText("Update check failed: " & ex.Message & vbNewLine)
        End Try
    End Sub

    Private Sub BtnCheckForUpdates_Click(sender As Object, e As EventArgs) Handles BtnCheckForUpdates.Click
        ' Each click repeats the full check, so a status line can be added again on every press.
        CheckForUpdates()
    End Sub

    Private Sub frmMain_SizeChanged(sender As Object, e As EventArgs) Handles Me.Resize
        ' Widths follow the group boxes with fixed margins: a group box 600 pixels wide gives
        ' RTBCodes 475 and RTBStatus 550.
        RTBCodes.Width = GroupBoxDTCs.Size.Width - 125
        RTBStatus.Width = GroupBoxStatus.Size.Width - 50
    End Sub

    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        SerialPort1.PortName = cmbPort.Text
        ' The port and baud combos stay locked while a connection is open or being made.
        ComboBoxBaud.Enabled = False
        cmbPort.Enabled = False

        'Baud
        SerialPort1.BaudRate = 125000

        ' Timer4 is armed with 8000 ms before Open is attempted, and connecting is already True,
        ' so it is running even if Open fails.
        connecting = True 'used to kick timer for re-connecting
        Timer4.Enabled = True
        Timer4.Interval = 8000
        Timer4.Start()

        Try
            SerialPort1.Open()
        Catch ex As Exception
            RTBStatus.AppendText("Serial Port Error " + ex.Message + vbCrLf)
            MsgBox(ex.Message)
            ' A failed Open goes through usbDisConn like a user disconnect, then leaves before any
            ' connected state is set.
            Error_Disconnect()
            Exit Sub
        End Try


        ' Encoding.Default is the system's ANSI code page, so each byte maps to one character.
        SerialPort1.Encoding = System.Text.Encoding.Default

        ' Reads wait up to 10 seconds here, against 100 seconds in Connect_Click.
        SerialPort1.ReadTimeout = 10000
        RTBStatus.AppendText("Try Baud 125000" + vbCrLf)
        usbConn()
        RTBStatus.AppendText("Connecting..." + vbCrLf)
        btnConnect.Enabled = False
        BTN_refresh_ports.Enabled = False
        btnDisconnect.Enabled = True
        GreenStatusOff.Visible = False
        YellowStatusOn.Visible = True
        GreenStatusOn.Visible = False
        FileLedOn.Visible = False
        status.Text = "CONNECTING... "
        PictureBoxConnecting.Visible = True
        CheckBoxChanges.Enabled = False
        Timer1.Enabled = True
        ConRefresh = False

        UpdateDisplay = False

        ' Clears the progress and state flags so the new connection starts fresh instead of
        ' resuming the last one.
        dataload = 0
        FirstTime = True
        DataStarted = False

        usbConn()
        ' Cleared so the configuration is loaded again for this connection.
        ConfigLoaded = False
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when called. Unlike the button, it sets 8N1 framing
    ''' explicitly, sets connectedtype to 0, and neither locks the combos nor starts Timer4. It sets
    ''' connecting only after the status controls are updated.
    ''' </summary>
    Private Sub Connect_Click()
        ' Faster connect
        SerialPort1.BaudRate = 125000
        SerialPort1.Parity = IO.Ports.Parity.None
        SerialPort1.StopBits = IO.Ports.StopBits.One
        SerialPort1.DataBits = 8
        SerialPort1.Encoding = System.Text.Encoding.Default
        ' 100000 ms, that is 100 seconds, ten times the button's read timeout.
        SerialPort1.ReadTimeout = 100000
        RTBStatus.AppendText("Try Baud 125000" + vbCrLf)

        Try
            SerialPort1.Open()
        Catch ex As Exception
            RTBStatus.AppendText("Serial Port Error " + ex.Message + vbCrLf)
            MsgBox(ex.Message)
            Error_Disconnect()
            Exit Sub
        End Try

        btnConnect.Enabled = False
        BTN_refresh_ports.Enabled = False
        btnDisconnect.Enabled = True

        GreenStatusOff.Visible = False
        YellowStatusOn.Visible = True
        GreenStatusOn.Visible = False

        status.Text = "CONNECTING... "
        RTBStatus.AppendText("Connecting...")
        PictureBoxConnecting.Visible = True
        CheckBoxChanges.Enabled = False
        Timer1.Enabled = True
        connectedtype = 0

        ConRefresh = False

        UpdateDisplay = False

        dataload = 0
        FirstTime = True
        DataStarted = False
        connecting = True 'used to kick timer for re-connecting
        usbConn()
        ConfigLoaded = False 'used to redo config load for group size change 

    End Sub


    Private Sub btnDisconnect_Click(sender As Object, e As EventArgs) Handles btnDisconnect.Click

        usbDisConn()

    End Sub

    ''' <summary>
    ''' Port_Disconnect and Error_Disconnect both do exactly what the Disconnect button does, so
    ''' every disconnect route ends in usbDisConn.
    ''' </summary>
    Private Sub Port_Disconnect()
        usbDisConn()
    End Sub

    Private Sub Error_Disconnect()
        usbDisConn()
    End Sub


    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'Disconnect port
        usbDisConn()

        'save form position
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.frmMain_Location = Me.Location
            My.Settings.frmMain_Size = Me.Size
        End If
        ' The state is always saved, so a window closed while minimized reopens minimized through
        ' Load.
        My.Settings.frmMain_WindowState = Me.WindowState
        My.Settings.StandardMeasure = StandardMeasure
        My.Settings.SaveSettings = CheckBoxChanges.Checked
        My.Settings.ToolTip = CheckBoxToolTips.Checked
        ' Saves everything assigned above in one call; nothing persists if the process ends before
        ' this line.
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' F1 opens the help window at the section of the page shown: 1 Connect, 2 Interface,
    ''' 3 Downshift, 4 Up-Shifter, 5 Advanced, 6 Lockup, 7 I/O, 8 Solenoids, 9 Shift Map,
    ''' 10 Digital Input. A page without a section opens nothing.
    ''' </summary>
    Private Sub frmMain_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' The order of this array sets the section numbers. IndexOf returns -1 for a page not
        ' listed, which gives HelpInt 0.
        Dim pages() As TabPage = {TabPageConn, TabPageInterface, TabPageDnShift, TabPageUpShift, TabPageAdv, TabPageLock, TabPageIOs, TabPageOutput, TabPageShiftE, TabPageInput}
        HelpInt = Array.IndexOf(pages, TabControl1.SelectedTab) + 1
        ' The second shift map page shares section 9 with the first.
        If TabControl1.SelectedTab Is TabPageShiftS Then HelpInt = 9
        ' Marked handled even when no help is opened, so the default help action never runs.
        hlpevent.Handled = True
        If HelpInt = 0 Then Exit Sub
        ' The default help form instance is closed and shown again, so it opens anew for the
        ' current section rather than just coming forward.
        help.Close()
        help.Show()
    End Sub

    ''' <summary>
    ''' F1 raises HelpRequested wherever the focus is on the form; Windows does that for the
    ''' focused control, but Mono sends no help message for the key.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If keyData = Keys.F1 Then
            ' Passes the mouse position as the help point. Returning True consumes the key so it
            ' is not processed a second time.
            OnHelpRequested(New HelpEventArgs(MousePosition))
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        usbDisConn()

        ' An open log file is closed only when LoadedFile is set.
        If LoadedFile = True Then
            CloseFile()
        End If
        ' Closes the splash, help and updater forms so none of them stays open after the main
        ' form.
        Splash.Close()
        help.Close()
        updater.Close()

    End Sub

End Class
