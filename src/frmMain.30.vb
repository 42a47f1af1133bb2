Imports System.IO.Ports
Imports System.Threading

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends a framed command, holds a line break, then repeats a four-byte sequence.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim bytSend(5) As Byte
        bytSend(0) = &H49
        bytSend(1) = &H0
        bytSend(2) = &H0
        bytSend(3) = &H0
        bytSend(4) = &H0
        bytSend(5) = &H0
        ' The angle-bracket framing goes out as strings through the port's text encoding, while
        ' the six payload bytes go out raw.
        SerialPort1.Write("<")
        SerialPort1.Write(bytSend, 0, bytSend.Length)
        SerialPort1.Write(">")

        Thread.Sleep(50)
        SerialPort1.BreakState = True

        ' Break is held for 2.5 s; the whole handler runs on the UI thread, so the form is frozen
        ' for about 2.7 s (50 + 2500 + 50 + 50 + 50 ms).
        Thread.Sleep(2500)
        SerialPort1.BreakState = False
        Thread.Sleep(50)

        Dim bytSend2(3) As Byte
        bytSend2(0) = &HF
        bytSend2(1) = &HF
        bytSend2(2) = &HF
        bytSend2(3) = &HF
        ' The same four bytes are sent three times, 50 ms apart.
        SerialPort1.Write(bytSend2, 0, bytSend2.Length)
        Thread.Sleep(50)
        SerialPort1.Write(bytSend2, 0, bytSend2.Length)
        Thread.Sleep(50)
        SerialPort1.Write(bytSend2, 0, bytSend2.Length)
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
    Private Sub Delay()
        Thread.Sleep(500)
    End Sub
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
        ' RTS is pulsed for 50 ms right after the command is written.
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

    Public Delegate Sub SetTextCallback(ByVal [text] As String) 'Access SERIALPort1 Cross Treading

End Class
