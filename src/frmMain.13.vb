Imports System.IO.Ports  'imports serial port into form
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    Private ConnectedTimer As Integer
    Private connectingcount As Integer
    Private connecting As Boolean 'serial port open
    Private logger As Boolean 'data logging
    Private pause As Boolean 'stop receiving data when shifting

    Private TPSpointer As Integer  ' For shifter position


    Private checkboxlimpupdate As Integer
    Private checkboxupshiftupdate As Integer

    Private MPH As Double
    Dim tps As Integer

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick 'FRMDATA receivedData
        ' Polling stops while this tick runs so a slow read or parse cannot be overlapped by
        ' another tick.
        Timer1.Enabled = False 'disable timer
        receivedData = ReceiveSerialData()
        ' Both letters only have to appear somewhere in this read. Otherwise parseData is skipped
        ' and the read is lost, because the next tick overwrites receivedData.
        If Not receivedData.StartsWith("Error:") And receivedData.Contains("S") And receivedData.Contains("E") Then 'check for a full data packet
            validbaud = True
            parseData()        'updates screen with current data
        End If


        'newdisplay data
        If mapload Then 'Map in ino munges a bit. Amend the last bit for FWD
            ' The flag is cleared before redrawing so each map load is applied once.
            mapload = False
            UpdateShiftMap()
            UpdateShiftMapS()

        End If

        ' Polling resumes only while the port is open, so a closed port ends the loop until
        ' something enables the timer again.
        If SerialPort1.IsOpen Then
            Timer1.Enabled = True 'reenable timer
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick 'Update position on "3D" table
        If CheckBoxPointer.Checked = True Then
            ' The pointer is hidden only when the box is unchecked; while checked but the page is
            ' not shown, it keeps its last position and visibility.
            If TabPageShiftE.Visible = True Then 'Only show when on page 1
                Dim myRPM As Integer
                Dim myMPH As Integer

                ' Visible is a property read: it is True only while the tab page is the one shown.
                myRPM = (269 - (TPSpointer * 2.5))

                ' Speed maps to the X pixel. For example, MPH = 20 gives 66 + 20 * 3.75 = 141.
                myMPH = (66 + (MPH * 3.75))

                Panel4.Location = New Point(myMPH, myRPM)
                Panel4.Visible = True
            End If
        Else : Panel4.Visible = False
        End If

        If CheckBoxPointer2.Checked = True Then
            If TabPageShiftS.Visible = True Then 'Only show when on page 2
                Dim myRPM As Integer
                Dim myMPH As Integer

                myRPM = (269 - (TPSpointer * 2.5))

                myMPH = (66 + (MPH * 3.75))

                Panel4S.Location = New Point(myMPH, myRPM)
                Panel4S.Visible = True
            End If
        Else : Panel4S.Visible = False
        End If

        checkboxlimpupdate = checkboxlimpupdate + 1
        checkboxupshiftupdate = checkboxupshiftupdate + 1

    End Sub

    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick

        If connecting = True Then
            RTBStatus.AppendText(".")
            ' Each tick while connecting prints a progress dot and retries the connection.
            usbConn()
        End If

    End Sub

    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick 'FRMDATA (update (Serial port read times out) & fuel table position
        ' One-shot: it stops itself, then sets pause.
        Timer5.Stop()
        pause = True
    End Sub

    Private Sub Timer6_Tick(sender As Object, e As EventArgs) Handles Timer6.Tick 'FRMDATA (load .map)
        ' Same map redraw as the serial timer, but this loop keeps running while a file is loaded
        ' rather than while the port is open.
        Timer6.Enabled = False 'disable timer
        If mapload Then 'Map in ino munges a bit. Amend the last bit for FWD
            mapload = False
            UpdateShiftMap()
            UpdateShiftMapS()
        End If

        If LoadedFile Then
            Timer6.Enabled = True 'reenable timer
        End If
    End Sub

    Private Sub Timer7_Tick(sender As Object, e As EventArgs) Handles Timer7.Tick 'main form (timeout, grey out funtions, creat popups)

        If USBConnected = True Then
            ' This counts ticks while connected; if it passes 10, the data is treated as stopped.
            ConnectedTimer = ConnectedTimer + 1

            SolaTest.Enabled = True
            SolbTest.Enabled = True
            SolcTest.Enabled = True
            SolDTest.Enabled = True
            SolETest.Enabled = True
            SolFTest.Enabled = True
            SolGTest.Enabled = True
            EcoBtn.Enabled = True
            OdBtnTest.Enabled = True
            DO1test.Enabled = True
            DO2test.Enabled = True
            DO3Test.Enabled = True
            DO4Test.Enabled = True
            UpBtnTest2.Enabled = True
            DnBtnTest2.Enabled = True
            TPScal0Button.Enabled = True
            TPScal100Button.Enabled = True
            ButtonClearCodes.Enabled = True
            ButtonRestore.Enabled = True
            BtnCalibrateAccelerometer.Enabled = True
            CheckBoxRESET.Enabled = True
            CheckBoxPointer.Enabled = True
            CheckBoxPointer2.Enabled = True
            btnSave.Enabled = True

            ' logger is compared with 0, which is False, so logging can start only when it is not
            ' already running.
            If logger = 0 Then
                BtnStartLogging.Enabled = True
            End If
        Else 'nusb connected
            SolaTest.Enabled = False
            SolbTest.Enabled = False
            SolcTest.Enabled = False
            SolDTest.Enabled = False
            SolETest.Enabled = False
            SolFTest.Enabled = False
            SolGTest.Enabled = False
            EcoBtn.Enabled = False
            OdBtnTest.Enabled = False
            DO1test.Enabled = False
            DO2test.Enabled = False
            DO3Test.Enabled = False
            DO4Test.Enabled = False
            UpBtnTest2.Enabled = False
            DnBtnTest2.Enabled = False
            TPScal0Button.Enabled = False
            TPScal100Button.Enabled = False
            ButtonClearCodes.Enabled = False
            ButtonRestore.Enabled = False
            BtnCalibrateAccelerometer.Enabled = False
            CheckBoxRESET.Enabled = False
            CheckBoxPointer.Enabled = False
            CheckBoxPointer2.Enabled = False
            btnSave.Enabled = False
            ' CheckBoxChanges is switched off here but never switched on in the connected branch.
            CheckBoxChanges.Enabled = False
            BtnStartLogging.Enabled = False


        End If

        ' Upload is switched on only when a connection and a loaded file are both present.
        If USBConnected = True And LoadedFile = True Then
            BtnUploadMap.Enabled = True
        Else
            BtnUploadMap.Enabled = False
        End If

        If LoadedFile = True Then
            BtnCloseMapFile.Enabled = True
            FileLedOn.Visible = True
        Else
            BtnUploadMap.Enabled = False
            BtnCloseMapFile.Enabled = False
            FileLedOn.Visible = False
        End If

        ' Saving a map needs either a live connection or a loaded file.
        If USBConnected = True Or LoadedFile = True Then
            BtnSaveMAP.Enabled = True
        End If

        If USBConnected = False And LoadedFile = False Then
            BtnSaveMAP.Enabled = False
            BtnUploadMap.Enabled = False
        End If


        If ConnectedTimer > 10 Then
            RTBStatus.AppendText("Data from device stopped... Settings not saved may have been lost..." + vbNewLine)
            ConnectedTimer = 0
            usbConn()
        End If

        If connecting = True Then
            connectingcount = connectingcount + 1
            ' While connecting, another attempt is made every 65 ticks.
            If connectingcount > 64 Then
                RTBStatus.AppendText(".")
                connectingcount = 0
                usbConn()
            End If
        End If

        Label322.Text = dataload
    End Sub

#Region "Data log"
    Private LogStart As Date

    ''' <summary>
    ''' Writes one line of the live values to the open log file and adds them to the log chart.
    ''' </summary>
    Private Sub Datalog()
        file.WriteLine(Now.ToString("HH:mm:ss.fff") & "," & rpm & "," & MPH & "," & tps & "," & ai2 & "," & gear)
        Dim n As Integer = Chart1.Series("RPM").Points.Count
        Chart1.Series("RPM").Points.AddXY(n, rpm)
        Chart1.Series("MPH").Points.AddXY(n, MPH)
        Chart1.Series("TPS").Points.AddXY(n, tps)
        Chart1.Series("AI2").Points.AddXY(n, ai2)
    End Sub

    Private Sub BtnStartLogging_Click(sender As Object, e As EventArgs) Handles BtnStartLogging.Click
        Dim dialog As New SaveFileDialog
        dialog.Filter = "Data logs (*.csv)|*.csv"
        If dialog.ShowDialog() = DialogResult.OK Then
            StartLog(dialog.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Opens the log file with its header line; Datalog then adds a line per live frame.
    ''' </summary>
    Sub StartLog(ByVal path As String)
        file = New System.IO.StreamWriter(path)
        file.WriteLine("Time,RPM,MPH,TPS,AI2,Gear")
        For Each s In Chart1.Series
            s.Points.Clear()
        Next
        logger = True
        LogStart = Now
        Timer3.Start()
        DatalogLEDon.Visible = True
        DatalogTMR.Visible = True
        BtnStartLogging.Enabled = False
        BtnStopLogging.Enabled = True
        RTBStatus.AppendText("Datalog started " & path & vbNewLine)
    End Sub

    Private Sub BtnStopLogging_Click(sender As Object, e As EventArgs) Handles BtnStopLogging.Click
        logger = False
        file.Close()
        Timer3.Stop()
        DatalogLEDon.Visible = False
        BtnStopLogging.Enabled = False
        RTBStatus.AppendText("Datalog stopped" & vbNewLine)
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        DatalogTMR.Text = (Now - LogStart).ToString("mm\:ss")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim dialog As New OpenFileDialog
        dialog.Filter = "Data logs (*.csv)|*.csv"
        If dialog.ShowDialog() = DialogResult.OK Then
            OpenLog(dialog.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Plots the columns of a saved log in the chart on the log page, one point per line.
    ''' </summary>
    Sub OpenLog(ByVal path As String)
        For Each s In Chart1.Series
            s.Points.Clear()
        Next
        Dim lines() As String = System.IO.File.ReadAllLines(path)
        For n = 1 To lines.Length - 1
            Dim values() As String = lines(n).Split(","c)
            If values.Length >= 5 Then
                Chart1.Series("RPM").Points.AddXY(n - 1, Val(values(1)))
                Chart1.Series("MPH").Points.AddXY(n - 1, Val(values(2)))
                Chart1.Series("TPS").Points.AddXY(n - 1, Val(values(3)))
                Chart1.Series("AI2").Points.AddXY(n - 1, Val(values(4)))
            End If
        Next
        If Not TabControl1.TabPages.Contains(TabPageLog) Then TabControl1.TabPages.Add(TabPageLog)
        TabControl1.SelectedTab = TabPageLog
        RTBStatus.AppendText("Datalog opened " & path & vbNewLine)
    End Sub
#End Region

#Region "Serial Port Communication"
    Function ReceiveSerialData() As String 'FRMDATA
        Try
            Dim Incoming As String
            ' ReadExisting returns whatever is buffered without waiting for a full packet. Mono's
            ' waits for the read timeout when nothing is buffered, so an empty buffer reads as "".
            If SerialPort1.BytesToRead = 0 Then Return ""
            Incoming = SerialPort1.ReadExisting()
            If Incoming Is Nothing Then
                Return "nothing" & vbCrLf
            Else
                Return Incoming
            End If
        Catch ex As InvalidOperationException
            Port_Disconnect()
            Return ("Error: Serial port closed.")
        Catch ex As TimeoutException
            Return ("Error: Serial Port read timed out.")
        End Try
    End Function
#End Region

End Class
