' Runs the main form's serial device session, its tab pages and its map files. Commands leave as
' framed bytes ("<", payload, ">") through SendCommand and SendSetting, and usbDisConn sends a
' stop frame, closes the port and returns the form to its offline state. A map flows from disk
' through OpenMap into FileData, and BtnUploadMap_Click sends it cell by cell through SendSetting,
' which also records each value in LocalData. SaveMap writes LocalData and copies it into
' LocalData2, which CompareLocalMap checks on disconnect to decide whether to offer a save.
' tabload hides the configuration pages when neither a device nor a file is open, and tabload2
' restores them.
Imports System.Math
Imports System.IO
Imports System.ComponentModel
Imports System.Threading

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on TabControlOutputs_DrawItem can attach to it.
    ''' </summary>
    Friend WithEvents TabControlOutputs As System.Windows.Forms.TabControl

    ''' <summary>
    ''' Filled by GetPortNames in BTN_refresh_ports_Click; its length from the last scan sets how
    ''' often the clearing loop there runs.
    ''' </summary>
    Dim myPort As Array  'Comm Ports 
    Dim validbaud As Boolean
    Dim autobaud As Boolean
    Dim USBConnected As Boolean
    Dim file As System.IO.StreamWriter
    ''' <summary>
    ''' True from a successful OpenMap until CloseFile; usbDisConn keeps the device pages while it
    ''' is True, and CloseFile keeps them while USBConnected is True.
    ''' </summary>
    Dim LoadedFile As Boolean
    ''' <summary>
    ''' Only CompareLocalMap sets it, and usbDisConn clears it before comparing and again after
    ''' asking.
    ''' </summary>
    Dim LocalChanges As Boolean
    ''' <summary>
    ''' Written into the first line of a saved map; usbDisConn puts it back to 0.
    ''' </summary>
    Public connectedtype As Integer
    Dim changed As Boolean
    Dim ConfigLoaded As Boolean
    Dim dataload As Integer
    Dim x As Integer
    Dim TabsLoaded As Boolean
    Sub usbDisConn() 'disconnect event handler
        ' CompareLocalMap only ever sets the flag, so it must start False here or an old True
        ' would trigger the prompt.
        LocalChanges = False
        If USBConnected = True Then
            CompareLocalMap()
        End If


        If LocalChanges = True Then
            Dim message, title, defaultValue As String
            Dim style As MsgBoxStyle
            Dim response As MsgBoxResult
            message = "Current map changed, save map to file?" ' Set prompt.
            style = MsgBoxStyle.YesNo  ' Set buttons.
            title = "Close file" ' Set title.
            response = MsgBox(message, style, title)
            ' Yes clicks the save button, which opens a save dialog; cancelling that dialog saves
            ' nothing, and LocalChanges is still cleared below.
            If response = MsgBoxResult.Yes Then
                BtnSaveMAP.PerformClick()

            End If
            LocalChanges = False
        End If

        RTBStatus.AppendText("File closed " & vbNewLine)
        ' Zeroes the same block a map covers, rows 90 to 111 and columns 0 to 29, counting rows
        ' with the form-level x.
        For x = 90 To 111
            For i = 0 To 29
                McuData(x, i) = 0
            Next
        Next


        ' Stop frame, the same eight bytes SendCommand would send for code &H2F: "<", 2F, five
        ' zero bytes, ">".
        Dim a(5) As Byte
        a(0) = &H2F 'STop
        a(1) = &H0
        a(2) = &H0
        a(3) = &H0
        a(4) = &H0
        a(5) = &H0

        If SerialPort1.IsOpen = True Then
            SerialPort1.Write("<")
        End If

        If SerialPort1.IsOpen = True Then
            SerialPort1.Write(a, 0, 6)
        End If

        If SerialPort1.IsOpen = True Then
            SerialPort1.Write(">")
        End If

        RTBStatus.AppendText("Data stopped" & vbNewLine)
        ' The port is closed only after the stop frame has been written.
        If SerialPort1.IsOpen = True Then
            SerialPort1.Close()
        End If

        USBConnected = False
        dataload = 0
        ConfigLoaded = False

        If cmbPort.Items.Count > 0 Then
            btnConnect.Enabled = True
        End If
        BtnUploadMap.Enabled = False
        ComboBoxBaud.Enabled = True
        cmbPort.Enabled = True
        btnDisconnect.Enabled = False
        BTN_refresh_ports.Enabled = True
        GreenStatusOff.Visible = True
        GreenStatusOn.Visible = False
        YellowStatusOn.Visible = False
        PictureBoxConnecting.Visible = False
        CheckBoxChanges.Enabled = False
        status.Text = "USB Device Offline"
        Timer1.Enabled = False
        Timer4.Enabled = False
        connectedtype = 0
        ConnType.Text = "SMART Device Type = N/A"
        ConnVer.Text = "SMART Device Firmware Version =  N/A"
        LabelSerialNumber.Text = "N/A"
        RTBStatus.AppendText("Disconnect" & vbNewLine)

        ' When the baud rate was being detected and none was found valid, the selection goes back
        ' to AUTO for the next connect.
        If (autobaud = True And validbaud = False) Then
            ComboBoxBaud.SelectedItem = "AUTO"
        End If

        ' With no map file open either, nothing is left to configure, so the device pages are
        ' hidden.
        If LoadedFile = False Then
            tabload()
            dataload = 0
            removeitems()

        End If

        AuxDev1.Text = "Device Type = Not Connected"
        AuxDev1FRM.Text = "Device Firmware Version = N/A"
        AuxDevType.Text = "Device Connection Type = N/A"


    End Sub

    Private Sub BTN_refresh_ports_Click(ByVal sender As System.Object, e As System.EventArgs) Handles BTN_refresh_ports.Click

        ' Clears the list before the new scan; the clearing is repeated once per port of the
        ' previous scan.
        For i = 0 To UBound(myPort)
            cmbPort.Items.Clear()
            cmbPort.Text = ""
        Next

        btnConnect.Enabled = False

        Dim x As Integer

        RTBStatus.AppendText("Refresh Ports..." & vbNewLine)
        'obtain all com ports and add them to a list
        myPort = IO.Ports.SerialPort.GetPortNames()

        'load all port names in combo box


        For x = 0 To UBound(myPort)
            cmbPort.Items.Add(myPort(x))

        Next

        'auto select first item in the comboBox
        If cmbPort.Items.Count > 0 Then
            ' Preselects the first port, and Connect is enabled only when at least one port was
            ' found.
            cmbPort.Text = CStr(cmbPort.Items.Item(0))
            btnConnect.Enabled = True
        End If


    End Sub

    Private Sub CheckBoxToolTips_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxToolTips.CheckedChanged

        If CheckBoxToolTips.Checked = False Then
            ToolTip1.Active = False
        Else
            ToolTip1.Active = True
        End If

    End Sub

    ''' <summary>
    ''' Owner-draws each tab: the selected one gets a DarkSeaGreen fill with its page's text colour,
    ''' the others a transparent fill with black text.
    ''' </summary>
    Private Sub TabControl1_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem

        Dim g As Graphics = e.Graphics
        Dim t As TabPage = TabControl1.TabPages(e.Index)
        Dim br As Brush
        Dim sf As New StringFormat
        ' The text box starts 6 pixels below the tab's top and is 6 pixels taller, so the centred
        ' caption sits lower than the default.
        Dim r As New RectangleF(e.Bounds.X, e.Bounds.Y + 6, e.Bounds.Width, e.Bounds.Height + 6)
        sf.Alignment = StringAlignment.Center
        Dim s As String = t.Text
        If TabControl1.SelectedIndex = e.Index Then
            br = New SolidBrush(Color.DarkSeaGreen)
            g.FillRectangle(br, e.Bounds)
            br.Dispose()
            br = New SolidBrush(t.ForeColor)
            g.DrawString(s, TabControl1.Font, br, r, sf)

        Else
            ' Each brush is disposed right after the fill, and the text brush after the If, so
            ' every brush created here is released.
            br = New SolidBrush(Color.Transparent)
            g.FillRectangle(br, e.Bounds)
            br.Dispose()
            br = New SolidBrush(Color.Black)
            g.DrawString(s, TabControl1.Font, br, r, sf)
        End If
        br.Dispose()
        sf.Dispose()

    End Sub

    ''' <summary>
    ''' Same drawing as TabControl1_DrawItem, applied to the outputs tab control.
    ''' </summary>
    Private Sub TabControlOutputs_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles TabControlOutputs.DrawItem

        Dim g As Graphics = e.Graphics
        Dim t As TabPage = TabControlOutputs.TabPages(e.Index)
        Dim br As Brush
        Dim sf As New StringFormat
        Dim r As New RectangleF(e.Bounds.X, e.Bounds.Y + 6, e.Bounds.Width, e.Bounds.Height + 6)
        sf.Alignment = StringAlignment.Center
        Dim s As String = t.Text
        If TabControlOutputs.SelectedIndex = e.Index Then
            br = New SolidBrush(Color.DarkSeaGreen)
            g.FillRectangle(br, e.Bounds)
            br.Dispose()
            br = New SolidBrush(t.ForeColor)
            g.DrawString(s, TabControlOutputs.Font, br, r, sf)

        Else
            br = New SolidBrush(Color.Transparent)
            g.FillRectangle(br, e.Bounds)
            br.Dispose()
            br = New SolidBrush(Color.Black)
            g.DrawString(s, TabControlOutputs.Font, br, r, sf)
        End If
        br.Dispose()
        sf.Dispose()
    End Sub

    ''' <summary>
    ''' Hides every device page from TabControl1 and TabPage9 from TabControl3; the pages are kept
    ''' as objects, so tabload2 can add them back.
    ''' </summary>
    Private Sub tabload()

        TabControl1.TabPages.Remove(TabPageInput)
        TabControl1.TabPages.Remove(TabPageShiftE)
        TabControl1.TabPages.Remove(TabPageOutput)
        TabControl1.TabPages.Remove(TabPageDiag)
        TabControl1.TabPages.Remove(TabPageSoft)
        TabControl1.TabPages.Remove(TabPageLock)
        TabControl1.TabPages.Remove(TabPageAdv)
        TabControl1.TabPages.Remove(TabPageUpShift)
        TabControl1.TabPages.Remove(TabPageDnShift)
        TabControl1.TabPages.Remove(TabPageInterface)
        TabControl1.TabPages.Remove(TabPageWin)
        TabControl1.TabPages.Remove(TabPageShiftS)
        TabControl1.TabPages.Remove(TabPageIOs)
        TabControl1.TabPages.Remove(TabPageUpShift)
        TabControl1.TabPages.Remove(TabPageLog)
        TabControl1.TabPages.Remove(TabPage7)
        TabControl3.TabPages.Remove(TabPage9)
    End Sub

    ''' <summary>
    ''' Puts back the device pages that tabload removed, in their designer order. TabPageMISC,
    ''' which Load removes, stays out.
    ''' </summary>
    Private Sub tabload2()
        ' Removing first means a second call, such as opening another map while pages show, does
        ' not add pages twice and keeps the listed order.
        tabload()
        TabControl1.TabPages.AddRange(New TabPage() {TabPageInterface, TabPageDiag, TabPageDnShift, TabPageUpShift, TabPageAdv, TabPageLock, TabPageSoft, TabPageWin, TabPageInput, TabPageOutput, TabPageShiftE, TabPageShiftS, TabPageLog, TabPageIOs, TabPage7})
        TabControl3.TabPages.Add(TabPage9)
        TabsLoaded = True
    End Sub

    ' Command codes of the six-byte command frame, beside the stop code &H2F in usbDisConn.
    Private Const RequestDataCode As Byte = &H52
    Private Const MakePermanentCode As Byte = &H53
    ' The byte after the code says which output, point or axis.
    Private Const OutputTestCode As Byte = &H54
    Private Const TpsCalibrateCode As Byte = &H50
    Private Const AccelCalibrateCode As Byte = &H41
    Private Const ClearCodesCode As Byte = &H43
    Private Const RestoreDefaultsCode As Byte = &H44
    Private Const UpdateModeCode As Byte = &H4D

    ''' <summary>
    ''' Sends a command frame: "<", the code and five zero bytes, then ">".
    ''' An argument, when given, takes the place of the first zero byte.
    ''' </summary>
    Private Sub SendCommand(ByVal code As Byte, Optional ByVal argument As Byte = 0)
        ' Elements 2 to 5 stay zero from array creation, so the frame is always 8 bytes;
        ' SendCommand(OutputTestCode, 3) sends 3C 54 03 00 00 00 00 3E.
        Dim a(5) As Byte
        a(0) = code
        a(1) = argument
        ' With the port closed nothing is sent and no error is raised.
        If SerialPort1.IsOpen = True Then
            SerialPort1.Write("<")
            SerialPort1.Write(a, 0, 6)
            SerialPort1.Write(">")
        End If
    End Sub

    ''' <summary>
    ''' Sends a settings write: "<", the row and column, the value's four bytes, then ">", and keeps
    ''' the value in LocalData.
    ''' </summary>
    Private Sub SendSetting(ByVal row As Integer, ByVal column As Integer, ByVal value As Integer)
        ' LocalData is updated even when the port is closed, so the local map holds the value
        ' whether or not it reached the device.
        LocalData(row, column) = value
        ' Row and column are narrowed to bytes, so they must lie in 0 to 255; map rows 90 to 111
        ' fit.
        Dim address As Byte() = {row, column}
        ' Four bytes in the machine's byte order; on little-endian hardware, row 95, column 3,
        ' value 300 goes out as 3C 5F 03 2C 01 00 00 3E.
        Dim data As Byte() = BitConverter.GetBytes(value)
        If SerialPort1.IsOpen Then SerialPort1.Write("<")
        If SerialPort1.IsOpen Then SerialPort1.Write(address, 0, address.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(">")
    End Sub

    ''' <summary>
    ''' Asks the device for its next frames.
    ''' </summary>
    Sub usbConn()
        ' Sends the request frame with all five argument bytes zero.
        SendCommand(RequestDataCode)
    End Sub

    ''' <summary>
    ''' After a value is sent, makes the device keep it when "Make changes permanent" is checked.
    ''' </summary>
    Private Sub AutoSave()
        ' Sends the make-permanent frame only when the box is checked; otherwise the device only
        ' receives the values just written.
        If CheckBoxChanges.Checked = True Then
            SendCommand(MakePermanentCode)
        End If
    End Sub

    ''' <summary>
    ''' Sets LocalChanges when a map cell differs from the copy taken when the map was loaded.
    ''' </summary>
    Private Sub CompareLocalMap()
        ' Never sets LocalChanges back to False, so the caller must clear it first.
        For row = 90 To 111
            For i = 0 To 29
                If LocalData(row, i) <> LocalData2(row, i) Then LocalChanges = True
            Next
        Next
    End Sub

    Private Sub CloseFile()
        LoadedFile = False
        ' Zeroes every FileData cell, not just rows 90 to 111.
        Array.Clear(FileData, 0, FileData.Length)
        Timer6.Stop()
        LabelFileName.Text = "File Name = N/A"
        LabelFileVersion.Text = "File Version = N/A"
        LabelFileDevice.Text = "File Device Type = N/A"
        LabelFileFirmwareVersion.Text = "File Firmware Version = N/A"
        RTBStatus.AppendText("Map file closed" & vbNewLine)

        ' Pages stay while a device is connected, because its settings can still be edited.
        If USBConnected = False Then
            tabload()
            dataload = 0
            removeitems()
        End If
    End Sub

#Region "Map files"
    ' A .map file is text: a first line with the program's version, the device type and its
    ' firmware version it was saved from, then 22 lines for rows 90 to 111, each the 30 values of
    ' columns 0 to 29, all separated by commas.

    Private Sub BtnSaveMAP_Click(sender As Object, e As EventArgs) Handles BtnSaveMAP.Click
        ' Saving happens only on OK; a cancelled dialog leaves files and LocalData2 untouched.
        Dim dialog As New SaveFileDialog
        dialog.Filter = "Map files (*.map)|*.map"
        If dialog.ShowDialog() = DialogResult.OK Then
            SaveMap(dialog.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Writes the current map to a file; afterwards the map counts as unchanged.
    ''' </summary>
    Sub SaveMap(ByVal path As String)
        ' Upper bound 22 gives 23 lines: the header, then one line per row.
        Dim lines(22) As String
        ' Str puts a leading space before non-negative numbers, and Trim removes it so the header
        ' reads like "1.5,2,3.1".
        lines(0) = String.Join(",", Str(version).Trim(), connectedtype, Str(connversion).Trim())
        For row = 90 To 111
            Dim values(29) As String
            For i = 0 To 29
                values(i) = LocalData(row, i)
                ' Copying into LocalData2 makes a later CompareLocalMap find no change until
                ' LocalData is edited again.
                LocalData2(row, i) = LocalData(row, i)
            Next
            ' Row 90 goes to line index 1 and row 111 to index 22, right after the header.
            lines(row - 89) = String.Join(",", values)
        Next
        ' Overwrites an existing file of that name.
        System.IO.File.WriteAllLines(path, lines)
        RTBStatus.AppendText("Map saved to " & path & vbNewLine)
    End Sub

    Private Sub BtnOpenMap_Click(sender As Object, e As EventArgs) Handles BtnOpenMap.Click
        Dim dialog As New OpenFileDialog
        dialog.Filter = "Map files (*.map)|*.map"
        If dialog.ShowDialog() = DialogResult.OK Then
            ' Because OpenMap validates before changing anything, a failed load leaves any earlier
            ' map and its labels as they were.
            Try
                OpenMap(dialog.FileName)
            Catch ex As Exception
                MsgBox("Map file not loaded: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads a map file into FileData and shows it in the configuration pages. A missing, empty or
    ''' malformed file throws before anything is changed.
    ''' </summary>
    Sub OpenMap(ByVal path As String)
        Dim lines() As String = System.IO.File.ReadAllLines(path)
        Dim data(21, 29) As Integer
        ' Rejects files with any other line count, such as an empty file, before parsing.
        If lines.Length <> 23 Then Throw New System.IO.InvalidDataException("a map file has 23 lines, this one has " & lines.Length)
        Dim saved() As String = lines(0).Split(","c)
        ' The header must split into exactly three numeric fields.
        If saved.Length <> 3 OrElse Not IsNumeric(saved(0)) OrElse Not IsNumeric(saved(1)) OrElse Not IsNumeric(saved(2)) Then Throw New System.IO.InvalidDataException("line 1 does not hold the version, device type and firmware version")
        For row = 0 To 21
            Dim values() As String = lines(row + 1).Split(","c)
            If values.Length <> 30 Then Throw New System.IO.InvalidDataException("line " & (row + 2) & " does not hold 30 values")
            For i = 0 To 29
                If Not Integer.TryParse(values(i), data(row, i)) Then Throw New System.IO.InvalidDataException("line " & (row + 2) & " holds """ & values(i) & """")
            Next
        Next

        For row = 0 To 21
            For i = 0 To 29
                ' The file's second line lands in row 90 and its last line in row 111.
                FileData(row + 90, i) = data(row, i)
            Next
        Next
        LoadedFile = True
        LabelFileName.Text = "File Name = " & System.IO.Path.GetFileName(path)
        ' The "n" format shows two decimals with group separators, for example 1.5 becomes "1.50".
        LabelFileVersion.Text = "File Version = " & Val(saved(0)).ToString("n")
        LabelFileDevice.Text = "File Device Type = " & DeviceTypeName(Val(saved(1)))
        LabelFileFirmwareVersion.Text = "File Firmware Version = " & Val(saved(2)).ToString("n")
        RTBStatus.AppendText("Map file loaded " & path & vbNewLine)
        ' Restores the pages before ShowSettings and before starting Timer6.
        tabload2()
        ShowSettings()
        Timer6.Start()
    End Sub

    Private Sub BtnCloseMapFile_Click(sender As Object, e As EventArgs) Handles BtnCloseMapFile.Click
        CloseFile()
    End Sub

    ''' <summary>
    ''' Sends every cell of the loaded map to the device as settings writes.
    ''' </summary>
    Private Sub BtnUploadMap_Click(sender As Object, e As EventArgs) Handles BtnUploadMap.Click
        For row = 90 To 111
            For i = 0 To 29
                ' Sends 22 × 30 = 660 frames of 8 bytes, 5280 bytes in all, and writes each value
                ' into LocalData.
                SendSetting(row, i, FileData(row, i))
            Next
        Next
        changes = True
        RTBStatus.AppendText("Data sent to device... Map file uploaded" & vbNewLine)
        ' A single make-permanent frame follows all the writes; LocalData2 is not updated, so
        ' values that differ from the last save trigger the save prompt on disconnect.
        AutoSave()
    End Sub
#End Region

End Class
