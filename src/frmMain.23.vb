' Keyboard and text-change handlers for a grid of shift-map text boxes, each tied to one cell of a
' two-index data table that is sent to a device over SerialPort1. Arrow keys move focus between
' neighbouring boxes, and PageUp/PageDown step the shown value by one without sending it. Enter
' checks, clamps and converts the value, transmits it, records it in LocalData and in the
' ShiftMapED or ShiftMapS array, then calls AutoSave and the matching map update. Each TextChanged
' handler bolds its box while the text differs from the stored array entry, and recolours it from
' the value through the shared colors field and TextBoxColor.
Imports System.IO.Ports
Imports System.Timers
Imports Microsoft.VisualBasic.CallType
Imports System.Text

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "TCU Shift Map Economy 6-1"
    ''' <summary>
    ''' Handles cell 18 of the economy table, which the device addresses as the index pair (93, 18).
    ''' The boxes form a grid four columns wide: Left and Right go to 17 and 19, Up goes to 14 (18
    ''' minus 4), and no Down target is handled.
    ''' </summary>
    Private Sub TextBox6to5c_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapED18.KeyDown

        If e.KeyCode = Keys.Left Then
            TBShiftMapED17.Select()
        End If

        If e.KeyCode = Keys.Right Then
            TBShiftMapED19.Select()
        End If

        If e.KeyCode = Keys.Up Then
            TBShiftMapED14.Select()
        End If

        ' PageUp first rounds the text with Math.Round, which sends halves to the even integer, so
        ' 12.5 becomes 12 and then 13. The step stops at 250. Writing Text raises TextChanged,
        ' which bolds the box because it no longer matches the stored value.
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapED18.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapED18.Text))
                If Temp < 250 Then
                    Temp = Temp + 1
                End If
                TBShiftMapED18.Text = Temp
            End If
        End If

        ' PageDown stops at 0, one below the floor of 1 that Enter enforces, so a value stepped
        ' down to 0 is raised to 1 when committed.
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapED18.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapED18.Text))
                If Temp > 0 Then
                    Temp = Temp - 1
                End If
                TBShiftMapED18.Text = Temp
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press keeps the Enter keystroke itself from reaching the text
            ' box; only the commit logic below runs.
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapED18.Text) Then
                ' With text on one side and an integer on the other, Visual Basic converts the
                ' text to a number, so this is a numeric comparison: "0" becomes "1" and "300"
                ' becomes "250". Each of these assignments raises TextChanged again.
                If TBShiftMapED18.Text < 1 Then
                    TBShiftMapED18.Text = 1
                End If
                If TBShiftMapED18.Text > 250 Then
                    TBShiftMapED18.Text = 250
                End If
            Else
                ' Empty text is left as it is, so it fails TryParse below and Enter does nothing
                ' more. Any other non-numeric text is replaced by this box's fallback value, 12.
                If Not TBShiftMapED18.Text = "" Then
                    'Automatically correct incorrect input
                    TBShiftMapED18.Text = 12
                End If
            End If

            ' IsNumeric accepts decimals such as 12.7, which pass the clamp above but fail
            ' Integer.TryParse here. Such a value is neither sent nor stored until it is typed as
            ' a whole number or stepped with PageUp/PageDown, which rounds it.
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED18.Text, parsed) Then
                'Read values from textbox
                Dim Value As Integer = TBShiftMapED18.Text
                'Convert to local data value
                If Not StandardMeasure Then
                    ' Dividing by 1.609 gives a Double, which is converted back to Integer on
                    ' assignment, rounding to nearest with halves to even. Example: 100 becomes
                    ' 62.15 and is kept as 62, and 250 becomes 155. The box still shows the
                    ' unconverted number.
                    Value /= 1.609
                End If
                ' LocalData gets the converted value, while ShiftMapED below gets the displayed
                ' text, so the two differ whenever StandardMeasure is off.
                LocalData(93, 18) = Value
                'Prepair data values for serial transmission
                Dim txBytes1() As Byte = BitConverter.GetBytes(CInt(Value))
                ' The frame is "<", these two index bytes, the four bytes of the Int32 from
                ' BitConverter in the machine's byte order (little-endian on typical Windows
                ' hardware), and ">", eight bytes in all. For 62 the value bytes are 3E 00 00 00.
                Dim txBytes2() As Byte = {93, 18}
                'Send data to OBD device
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                ' Each write checks IsOpen on its own. When the port is closed nothing is sent,
                ' but the value is still stored, saved and passed on to the map update below.
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes2, 0, txBytes2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes1, 0, txBytes1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                'Set value and color from default
                colors = TBShiftMapED18.Text / 2
                ' colors is set just above to half the displayed value (250 gives 125) before
                ' TextBoxColor runs, and color1, color2 and color3 are read right after it. Every
                ' handler here relies on this order of set, call and read on shared fields.
                TextBoxColor()
                ' Regular weight marks the box as committed. It matches the state TextChanged
                ' shows once the text equals ShiftMapED(18), which is assigned two lines later.
                TBShiftMapED18.BackColor = Color.FromArgb(color1, color2, color3)
                'Set value as default
                TBShiftMapED18.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                'Update memory
                ShiftMapED(18) = TBShiftMapED18.Text
                'Load new values
                changes = True
                ' AutoSave and UpdateShiftMap run last, after LocalData, ShiftMapED and changes
                ' already hold the new value.
                RTBStatus.AppendText("Data sent to device... TCU economy 6-5" & vbNewLine)
                AutoSave()
                UpdateShiftMap()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Bolds the box on every edit. When the text is numeric it recolours the box from half the
    ''' value, and returns it to regular weight if the text equals ShiftMapED(18). Non-numeric text
    ''' stays bold and keeps its previous colour. The font is always rebuilt from TBShiftMapE0's
    ''' font, so every box shares that box's family and size.
    ''' </summary>
    Private Sub TB6to5c_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapED18.TextChanged
        TBShiftMapED18.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED18.Text) Then
            colors = TBShiftMapED18.Text / 2
            TextBoxColor()
            TBShiftMapED18.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED18.Text = ShiftMapED(18) Then
                TBShiftMapED18.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as cell 18, for the pair (93, 19) with a fallback of 140 for non-numeric input. As
    ''' the grid's last cell, only Left (to 18) and Up (to 15) move focus.
    ''' </summary>
    Private Sub TextBox6to5d_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapED19.KeyDown

        If e.KeyCode = Keys.Left Then
            TBShiftMapED18.Select()
        End If

        If e.KeyCode = Keys.Up Then
            TBShiftMapED15.Select()
        End If

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapED19.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapED19.Text))
                If Temp < 250 Then
                    Temp = Temp + 1
                End If
                TBShiftMapED19.Text = Temp
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapED19.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapED19.Text))
                If Temp > 0 Then
                    Temp = Temp - 1
                End If
                TBShiftMapED19.Text = Temp
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapED19.Text) Then
                ' The text is compared as a number, so "0.5" is raised to "1", which is a whole
                ' number that the parse below accepts.
                If TBShiftMapED19.Text < 1 Then
                    TBShiftMapED19.Text = 1
                End If
                If TBShiftMapED19.Text > 250 Then
                    TBShiftMapED19.Text = 250
                End If
            Else
                If Not TBShiftMapED19.Text = "" Then
                    'Automatically correct incorrect input
                    TBShiftMapED19.Text = 140
                End If
            End If

            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED19.Text, parsed) Then
                'Read values from textbox
                Dim Value As Integer = TBShiftMapED19.Text
                'Convert to local data value
                If Not StandardMeasure Then
                    ' Worked example with the fallback: 140 divided by 1.609 is about 87.01, so 87
                    ' goes to LocalData and the device, while the box and ShiftMapED(19) keep 140.
                    Value /= 1.609
                End If
                LocalData(93, 19) = Value
                'Prepair data values for serial transmission
                Dim txBytes1() As Byte = BitConverter.GetBytes(CInt(Value))
                ' The two leading bytes, 93 and 19, tell the device which table cell the next four
                ' value bytes belong to.
                Dim txBytes2() As Byte = {93, 19}
                'Send data to OBD device
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes2, 0, txBytes2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes1, 0, txBytes1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                'Set value and color from default
                colors = TBShiftMapED19.Text / 2
                TextBoxColor()
                TBShiftMapED19.BackColor = Color.FromArgb(color1, color2, color3)
                'Set value as default
                TBShiftMapED19.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                'Update memory
                ShiftMapED(19) = TBShiftMapED19.Text
                'Load new values
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 6-5" & vbNewLine)
                AutoSave()
                UpdateShiftMap()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Mirrors the cell 18 handler for this box. Its bold or regular state is judged against
    ''' ShiftMapED(19).
    ''' </summary>
    Private Sub TB6to5d_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapED19.TextChanged
        TBShiftMapED19.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED19.Text) Then
            colors = TBShiftMapED19.Text / 2
            TextBoxColor()
            TBShiftMapED19.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED19.Text = ShiftMapED(19) Then
                TBShiftMapED19.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
#End Region

#Region "TCU Shift Map Sport A 1-2"
    ''' <summary>
    ''' First cell of the sport table, device pair (94, 0), with a fallback of 5. As the top-left
    ''' cell it has no Left or Up target: Right goes to S1, and Down goes to S4, one row of four
    ''' below.
    ''' </summary>
    Private Sub TextBox1to2aS_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapS0.KeyDown
        If e.KeyCode = Keys.Right Then
            TBShiftMapS1.Select()
        End If

        If e.KeyCode = Keys.Down Then
            TBShiftMapS4.Select()
        End If

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS0.Text) Then
                ' Rounding before stepping means a typed 4.6 becomes 5 and then 6 on PageUp, and
                ' the box then holds a whole number that Enter can parse.
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapS0.Text))
                If Temp < 250 Then
                    Temp = Temp + 1
                End If
                TBShiftMapS0.Text = Temp
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS0.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapS0.Text))
                If Temp > 0 Then
                    Temp = Temp - 1
                End If
                TBShiftMapS0.Text = Temp
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            ' Enter is the only key in these handlers that sends data. PageUp and PageDown leave
            ' the value unsent and bold until this branch runs.
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS0.Text) Then
                If TBShiftMapS0.Text < 1 Then
                    TBShiftMapS0.Text = 1
                End If
                If TBShiftMapS0.Text > 250 Then
                    TBShiftMapS0.Text = 250
                End If
            Else
                ' Non-numeric, non-empty input such as "abc" becomes 5 and is then sent like a
                ' typed 5.
                If Not TBShiftMapS0.Text = "" Then
                    'Automatically correct incorrect input
                    TBShiftMapS0.Text = 5
                End If
            End If

            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapS0.Text, parsed) Then
                'Read values from textbox
                Dim Value As Integer = TBShiftMapS0.Text
                'Convert to local data value
                If Not StandardMeasure Then
                    ' Example: the fallback 5 divided by 1.609 is about 3.11, so 3 is stored in
                    ' LocalData(94, 0) and sent.
                    Value /= 1.609
                End If
                LocalData(94, 0) = Value
                'Prepair data values for serial transmission
                Dim txBytes1() As Byte = BitConverter.GetBytes(CInt(Value))
                ' First index 94 selects the sport table, and the second is this cell's position,
                ' 0.
                Dim txBytes2() As Byte = {94, 0}
                'Send data to OBD device
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes2, 0, txBytes2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes1, 0, txBytes1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                'Set value and color from default
                colors = TBShiftMapS0.Text / 2
                TextBoxColor()
                TBShiftMapS0.BackColor = Color.FromArgb(color1, color2, color3)
                'Set value as default
                TBShiftMapS0.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                'Update memory
                ShiftMapS(0) = TBShiftMapS0.Text
                'Load new values
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 1-2" & vbNewLine)
                AutoSave()
                ' Sport cells follow the same path as the economy ones, but store into ShiftMapS
                ' and call UpdateShiftMapS instead of UpdateShiftMap.
                UpdateShiftMapS()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same bold and recolour logic as the economy handlers, judged against ShiftMapS(0). Writing
    ''' Text from the KeyDown handler also lands here.
    ''' </summary>
    Private Sub TB1to2as_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapS0.TextChanged
        TBShiftMapS0.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS0.Text) Then
            colors = TBShiftMapS0.Text / 2
            TextBoxColor()
            TBShiftMapS0.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS0.Text = ShiftMapS(0) Then
                TBShiftMapS0.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Second cell of the sport row: Left to S0, Right to S2, Down to S5, and no Up target. It is
    ''' otherwise the same as S0, using pair (94, 1) and ShiftMapS(1).
    ''' </summary>
    Private Sub TextBox1to2bs_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapS1.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapS0.Select()
        End If

        If e.KeyCode = Keys.Right Then
            TBShiftMapS2.Select()
        End If

        If e.KeyCode = Keys.Down Then
            TBShiftMapS5.Select()
        End If

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS1.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapS1.Text))
                If Temp < 250 Then
                    Temp = Temp + 1
                End If
                TBShiftMapS1.Text = Temp
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS1.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapS1.Text))
                If Temp > 0 Then
                    Temp = Temp - 1
                End If
                TBShiftMapS1.Text = Temp
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS1.Text) Then
                ' A clamped assignment raises TextChanged, which recolours from the new value
                ' before the commit below resets the weight.
                If TBShiftMapS1.Text < 1 Then
                    TBShiftMapS1.Text = 1
                End If
                If TBShiftMapS1.Text > 250 Then
                    TBShiftMapS1.Text = 250
                End If
            Else
                If Not TBShiftMapS1.Text = "" Then
                    'Automatically correct incorrect input
                    TBShiftMapS1.Text = 5
                End If
            End If

            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapS1.Text, parsed) Then
                'Read values from textbox
                Dim Value As Integer = TBShiftMapS1.Text
                'Convert to local data value
                If Not StandardMeasure Then
                    Value /= 1.609
                End If
                ' Under StandardMeasure the typed integer is stored and sent unchanged, so 1
                ' travels as 01 00 00 00.
                LocalData(94, 1) = Value
                'Prepair data values for serial transmission
                Dim txBytes1() As Byte = BitConverter.GetBytes(CInt(Value))
                Dim txBytes2() As Byte = {94, 1}
                'Send data to OBD device
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes2, 0, txBytes2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes1, 0, txBytes1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                'Set value and color from default
                colors = TBShiftMapS1.Text / 2
                TextBoxColor()
                TBShiftMapS1.BackColor = Color.FromArgb(color1, color2, color3)
                'Set value as default
                TBShiftMapS1.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                'Update memory
                ShiftMapS(1) = TBShiftMapS1.Text
                'Load new values
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 1-2" & vbNewLine)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Tracks ShiftMapS(1), so the box turns regular again only when its text matches the committed
    ''' sport value.
    ''' </summary>
    Private Sub TB1to2bs_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapS1.TextChanged
        TBShiftMapS1.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS1.Text) Then
            colors = TBShiftMapS1.Text / 2
            TextBoxColor()
            TBShiftMapS1.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS1.Text = ShiftMapS(1) Then
                TBShiftMapS1.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Third cell of the sport row: Left to S1, Right to S3, Down to S6. It sends as pair (94, 2)
    ''' and stores into ShiftMapS(2).
    ''' </summary>
    Private Sub TextBox1to2cs_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapS2.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapS1.Select()
        End If

        If e.KeyCode = Keys.Right Then
            TBShiftMapS3.Select()
        End If

        If e.KeyCode = Keys.Down Then
            TBShiftMapS6.Select()
        End If

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS2.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapS2.Text))
                If Temp < 250 Then
                    Temp = Temp + 1
                End If
                TBShiftMapS2.Text = Temp
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS2.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapS2.Text))
                If Temp > 0 Then
                    Temp = Temp - 1
                End If
                TBShiftMapS2.Text = Temp
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS2.Text) Then
                If TBShiftMapS2.Text < 1 Then
                    TBShiftMapS2.Text = 1
                End If
                If TBShiftMapS2.Text > 250 Then
                    TBShiftMapS2.Text = 250
                End If
            Else
                If Not TBShiftMapS2.Text = "" Then
                    'Automatically correct incorrect input
                    TBShiftMapS2.Text = 5
                End If
            End If

            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapS2.Text, parsed) Then
                'Read values from textbox
                Dim Value As Integer = TBShiftMapS2.Text
                'Convert to local data value
                If Not StandardMeasure Then
                    Value /= 1.609
                End If
                ' The stored value here has already been divided when StandardMeasure is off,
                ' while ShiftMapS(2) below keeps the displayed number.
                LocalData(94, 2) = Value
                'Prepair data values for serial transmission
                Dim txBytes1() As Byte = BitConverter.GetBytes(CInt(Value))
                Dim txBytes2() As Byte = {94, 2}
                'Send data to OBD device
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes2, 0, txBytes2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes1, 0, txBytes1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                'Set value and color from default
                colors = TBShiftMapS2.Text / 2
                TextBoxColor()
                TBShiftMapS2.BackColor = Color.FromArgb(color1, color2, color3)
                'Set value as default
                TBShiftMapS2.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                'Update memory
                ShiftMapS(2) = TBShiftMapS2.Text
                'Load new values
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 1-2" & vbNewLine)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same logic as the other TextChanged handlers. Half the value feeds colors, so the full range
    ''' from 1 to 250 maps to 0.5 through 125.
    ''' </summary>
    Private Sub TB1to2cs_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapS2.TextChanged
        TBShiftMapS2.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS2.Text) Then
            colors = TBShiftMapS2.Text / 2
            TextBoxColor()
            TBShiftMapS2.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS2.Text = ShiftMapS(2) Then
                TBShiftMapS2.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Last column of the sport row, so no Right target is handled: Left goes to S2 and Down to S7.
    ''' It sends as pair (94, 3).
    ''' </summary>
    Private Sub TextBox1to2ds_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapS3.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapS2.Select()
        End If

        If e.KeyCode = Keys.Down Then
            TBShiftMapS7.Select()
        End If

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS3.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapS3.Text))
                If Temp < 250 Then
                    Temp = Temp + 1
                End If
                TBShiftMapS3.Text = Temp
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS3.Text) Then
                Dim Temp As Double = Math.Round(CDbl(TBShiftMapS3.Text))
                If Temp > 0 Then
                    Temp = Temp - 1
                End If
                TBShiftMapS3.Text = Temp
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS3.Text) Then
                If TBShiftMapS3.Text < 1 Then
                    TBShiftMapS3.Text = 1
                End If
                If TBShiftMapS3.Text > 250 Then
                    TBShiftMapS3.Text = 250
                End If
            Else
                If Not TBShiftMapS3.Text = "" Then
                    'Automatically correct incorrect input
                    TBShiftMapS3.Text = 5
                End If
            End If

            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapS3.Text, parsed) Then
                'Read values from textbox
                Dim Value As Integer = TBShiftMapS3.Text
                'Convert to local data value
                If Not StandardMeasure Then
                    ' With StandardMeasure on, 250 is sent as FA 00 00 00; with it off, 250
                    ' becomes 155, sent as 9B 00 00 00.
                    Value /= 1.609
                End If
                LocalData(94, 3) = Value
                'Prepair data values for serial transmission
                Dim txBytes1() As Byte = BitConverter.GetBytes(CInt(Value))
                Dim txBytes2() As Byte = {94, 3}
                'Send data to OBD device
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes2, 0, txBytes2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(txBytes1, 0, txBytes1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                'Set value and color from default
                colors = TBShiftMapS3.Text / 2
                TextBoxColor()
                TBShiftMapS3.BackColor = Color.FromArgb(color1, color2, color3)
                'Set value as default
                TBShiftMapS3.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                'Update memory
                ShiftMapS(3) = TBShiftMapS3.Text
                'Load new values
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 1-2" & vbNewLine)
                AutoSave()
                ' The whole region shares one status message and one map update, so any of these
                ' four cells triggers the same UpdateShiftMapS refresh.
                UpdateShiftMapS()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Compares against ShiftMapS(3). Text that looks numeric but differs from the stored string,
    ''' such as "05" against "5", depends on how that comparison converts its operands.
    ''' </summary>
    Private Sub TB1to2ds_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapS3.TextChanged
        TBShiftMapS3.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS3.Text) Then
            colors = TBShiftMapS3.Text / 2
            TextBoxColor()
            TBShiftMapS3.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS3.Text = ShiftMapS(3) Then
                TBShiftMapS3.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
#End Region

End Class
