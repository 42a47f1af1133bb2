' Edits six cells of the sport shift-map grid, TBShiftMapSD2 through TBShiftMapSD7, and each cell
' has the same pair of handlers. The KeyDown handler moves focus between cells with the arrow
' keys, where Down adds four and Up subtracts four to the cell number. PageUp and PageDown step
' the value by one. On Enter it clamps the text, writes a framed record to SerialPort1, stores the
' value in LocalData and ShiftMapSD, and calls AutoSave and UpdateShiftMapS. The TextChanged
' handler recolors the cell through the shared colors, color1, color2 and color3 fields around
' TextBoxColor, and keeps it bold until its value equals ShiftMapSD. Cell n uses index n for
' ShiftMapSD, for the second LocalData index and for the second command byte, and 95 is the first
' index and first command byte.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Shift Map

    'Tranny data

    '2 to 1
    Private Sub TextBox2to1cs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD2.KeyDown
        ' Down goes from SD2 to SD6, four cells on, and Right goes to SD3; this cell handles no Up
        ' key.
        If e.KeyCode = Keys.Left Then TBShiftMapSD1.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapSD3.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapSD6.Select()
        ' PageUp first rounds the text to a whole number with Math.Round, which rounds halves to
        ' even, so "2.5" becomes 2 and then 3; a value already at 250 stays at 250.
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD2.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD2.Text))
                If x < 250 Then x += 1
                ' The Double is converted implicitly to text. Assigning it raises TextChanged,
                ' which shows the cell bold unless the new value equals ShiftMapSD(2).
                TBShiftMapSD2.Text = x
            End If
        End If
        ' PageDown stops at 0, below the minimum of 1 that Enter applies, so a 0 reached this way
        ' becomes 1 only when Enter is pressed.
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD2.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD2.Text))
                If x > 0 Then x -= 1
                TBShiftMapSD2.Text = x
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press stops Enter from reaching the text box as a character.
            e.SuppressKeyPress = True
            ' Numeric text is clamped into 1..250 before parsing, so "0" or "-5" becomes "1" and
            ' "300" becomes "250". Empty text is left as it is.
            If IsNumeric(TBShiftMapSD2.Text) = True Then
                If CDbl(TBShiftMapSD2.Text) < 1 Then TBShiftMapSD2.Text = CStr(1)
                If CDbl(TBShiftMapSD2.Text) > 250 Then TBShiftMapSD2.Text = CStr(250)
            Else
                ' Text that is not numeric and not empty is replaced by this cell's default of 3.
                If TBShiftMapSD2.Text <> "" Then TBShiftMapSD2.Text = CStr(3)
            End If
            ' On empty or decimal text such as "2.5" TryParse fails. Nothing below then runs, so
            ' no frame is sent and nothing is stored or saved.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD2.Text, parsed) Then
                ' x starts as the value as displayed, the same value that ShiftMapSD(2) keeps
                ' below.
                Dim x As Integer = CInt(TBShiftMapSD2.Text)
                ' When StandardMeasure is False the value is divided by 1.609 and rounded by CInt
                ' to the nearest whole number: 100 gives 62.15 and then 62. Only LocalData and the
                ' serial frame get this converted number.
                If StandardMeasure = False Then x = CInt(x / 1.609)
                LocalData(95, 2) = x
                ' BitConverter gives the four bytes of the Int32 in the machine's byte order, so
                ' on a little-endian PC 62 becomes 62, 0, 0, 0.
                Dim bytes As Byte() = BitConverter.GetBytes(x)
                Dim send As Byte() = New Byte() {95, 2}
                ' The frame is "<", the command bytes 95 and 2, the four data bytes and ">", eight
                ' bytes in all, for example '<' 95 2 62 0 0 0 '>'. IsOpen is checked before each
                ' write. With the port closed nothing is sent, but the value is still stored,
                ' colored and saved below.
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(send, 0, send.Length) 'command
                If SerialPort1.IsOpen = True Then SerialPort1.Write(bytes, 0, bytes.Length) 'data
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                ' colors is half the entered value, rounded by CInt with halves to even, so 250
                ' gives 125 and 3 gives 2. It is set before TextBoxColor runs, and color1, color2
                ' and color3 are read only after that call.
                colors = CInt(CDbl(TBShiftMapSD2.Text) / 2)
                TextBoxColor()
                TBShiftMapSD2.BackColor = Color.FromArgb(color1, color2, color3)
                ' The regular font marks the cell as sent; TextChanged sets bold for edits that
                ' have not been sent.
                TBShiftMapSD2.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapSD keeps the unconverted value as displayed, so the TextChanged
                ' comparison works in the units shown.
                ShiftMapSD(2) = CInt(TBShiftMapSD2.Text)
                ' The flag, ShiftMapSD(2) and LocalData are all set before AutoSave and
                ' UpdateShiftMapS run.
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 2-1" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs on every change of the text, including changes made by PageUp, PageDown and the
    ''' clamping on Enter. The cell turns bold first and returns to regular only when its numeric
    ''' value equals ShiftMapSD(2). Text that is not numeric leaves the cell bold with its previous
    ''' color.
    ''' </summary>
    Private Sub TB2to1cs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD2.TextChanged
        TBShiftMapSD2.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD2.Text) Then
            ' This uses the same color rule as Enter: the value halved and rounded by CInt goes
            ' into colors ahead of TextBoxColor.
            colors = CInt(CDbl(TBShiftMapSD2.Text) / 2)
            TextBoxColor()
            TBShiftMapSD2.BackColor = Color.FromArgb(color1, color2, color3)
            ' The comparison is by numeric value, so "020" matches a stored 20 and the cell shows
            ' in regular font.
            If CDbl(TBShiftMapSD2.Text) = ShiftMapSD(2) Then TBShiftMapSD2.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub
    Private Sub TextBox2to1ds_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD3.KeyDown
        ' SD3 ends its row, so only Left, back to SD2, and Down, to SD7, move focus.
        If e.KeyCode = Keys.Left Then TBShiftMapSD2.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapSD7.Select()
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD3.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD3.Text))
                If x < 250 Then x += 1
                TBShiftMapSD3.Text = x
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD3.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD3.Text))
                If x > 0 Then x -= 1
                TBShiftMapSD3.Text = x
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD3.Text) = True Then
                If CDbl(TBShiftMapSD3.Text) < 1 Then TBShiftMapSD3.Text = CStr(1)
                If CDbl(TBShiftMapSD3.Text) > 250 Then TBShiftMapSD3.Text = CStr(250)
            Else
                ' Text that is not numeric and not empty falls back to 50 in this cell.
                If TBShiftMapSD3.Text <> "" Then TBShiftMapSD3.Text = CStr(50)
            End If
            ' As with SD2, a failed parse stores and sends nothing.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD3.Text, parsed) Then
                Dim x As Integer = CInt(TBShiftMapSD3.Text)
                ' With StandardMeasure False, an entry of 50 goes out as CInt(31.07...), which is
                ' 31.
                If StandardMeasure = False Then x = CInt(x / 1.609)
                LocalData(95, 3) = x
                Dim bytes As Byte() = BitConverter.GetBytes(x)
                ' Command byte 3 matches the LocalData and ShiftMapSD index of this cell.
                Dim send As Byte() = New Byte() {95, 3}
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(send, 0, send.Length) 'command
                If SerialPort1.IsOpen = True Then SerialPort1.Write(bytes, 0, bytes.Length) 'data
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                colors = CInt(CDbl(TBShiftMapSD3.Text) / 2)
                TextBoxColor()
                TBShiftMapSD3.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapSD3.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(3) = CInt(TBShiftMapSD3.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 2-1" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows SD3 bold until its value equals ShiftMapSD(3), and recolors it from half its value.
    ''' </summary>
    Private Sub TB2to1ds_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD3.TextChanged
        TBShiftMapSD3.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD3.Text) Then
            colors = CInt(CDbl(TBShiftMapSD3.Text) / 2)
            TextBoxColor()
            TBShiftMapSD3.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD3.Text) = ShiftMapSD(3) Then TBShiftMapSD3.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub

    '3 to 2
    'Auto Sport
    Private Sub TextBox3to2as_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD4.KeyDown
        ' SD4 starts the second row, so it has no Left key; Up goes to SD0, Right to SD5 and Down
        ' to SD8.
        If e.KeyCode = Keys.Right Then TBShiftMapSD5.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapSD0.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapSD8.Select()
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD4.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD4.Text))
                If x < 250 Then x += 1
                TBShiftMapSD4.Text = x
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD4.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD4.Text))
                If x > 0 Then x -= 1
                TBShiftMapSD4.Text = x
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD4.Text) = True Then
                If CDbl(TBShiftMapSD4.Text) < 1 Then TBShiftMapSD4.Text = CStr(1)
                If CDbl(TBShiftMapSD4.Text) > 250 Then TBShiftMapSD4.Text = CStr(250)
            Else
                ' Text that is not numeric and not empty falls back to 8 here, and SD5 and SD6 use
                ' the same default.
                If TBShiftMapSD4.Text <> "" Then TBShiftMapSD4.Text = CStr(8)
            End If
            ' A failed parse stores and sends nothing.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD4.Text, parsed) Then
                Dim x As Integer = CInt(TBShiftMapSD4.Text)
                ' An entry of 8 with StandardMeasure False becomes CInt(4.97...), which is 5.
                If StandardMeasure = False Then x = CInt(x / 1.609)
                LocalData(95, 4) = x
                Dim bytes As Byte() = BitConverter.GetBytes(x)
                ' The frame carries command bytes 95 and 4, and the converted value also goes to
                ' LocalData(95, 4).
                Dim send As Byte() = New Byte() {95, 4}
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(send, 0, send.Length) 'command
                If SerialPort1.IsOpen = True Then SerialPort1.Write(bytes, 0, bytes.Length) 'data
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                colors = CInt(CDbl(TBShiftMapSD4.Text) / 2)
                TextBoxColor()
                TBShiftMapSD4.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapSD4.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(4) = CInt(TBShiftMapSD4.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 3-2" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same bold and color logic as the other cells, checked against ShiftMapSD(4).
    ''' </summary>
    Private Sub TB3to2as_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD4.TextChanged
        TBShiftMapSD4.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD4.Text) Then
            colors = CInt(CDbl(TBShiftMapSD4.Text) / 2)
            TextBoxColor()
            TBShiftMapSD4.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD4.Text) = ShiftMapSD(4) Then TBShiftMapSD4.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub
    'Brakin Sport
    Private Sub TextBox3to2bs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD5.KeyDown
        ' All four arrow keys move focus from SD5: Left to SD4, Right to SD6, Up to SD1 and Down
        ' to SD9.
        If e.KeyCode = Keys.Left Then TBShiftMapSD4.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapSD6.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapSD1.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapSD9.Select()
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD5.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD5.Text))
                If x < 250 Then x += 1
                TBShiftMapSD5.Text = x
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD5.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD5.Text))
                If x > 0 Then x -= 1
                TBShiftMapSD5.Text = x
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD5.Text) = True Then
                ' Clamping runs before the parse and the send, so "0" typed here goes out as 1.
                If CDbl(TBShiftMapSD5.Text) < 1 Then TBShiftMapSD5.Text = CStr(1)
                If CDbl(TBShiftMapSD5.Text) > 250 Then TBShiftMapSD5.Text = CStr(250)
            Else
                If TBShiftMapSD5.Text <> "" Then TBShiftMapSD5.Text = CStr(8)
            End If
            ' A failed parse stores and sends nothing.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD5.Text, parsed) Then
                Dim x As Integer = CInt(TBShiftMapSD5.Text)
                ' At the top of the range, 250 becomes CInt(155.37...), which is 155, when
                ' StandardMeasure is False. Either way the value fits in the first data byte, and
                ' on a little-endian PC the other three bytes are zero.
                If StandardMeasure = False Then x = CInt(x / 1.609)
                LocalData(95, 5) = x
                Dim bytes As Byte() = BitConverter.GetBytes(x)
                ' Command bytes 95 and 5 pair with LocalData(95, 5) and ShiftMapSD(5).
                Dim send As Byte() = New Byte() {95, 5}
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(send, 0, send.Length) 'command
                If SerialPort1.IsOpen = True Then SerialPort1.Write(bytes, 0, bytes.Length) 'data
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                colors = CInt(CDbl(TBShiftMapSD5.Text) / 2)
                TextBoxColor()
                TBShiftMapSD5.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapSD5.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(5) = CInt(TBShiftMapSD5.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 3-2" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows SD5 bold until it matches ShiftMapSD(5), and recolors it from half its value.
    ''' </summary>
    Private Sub TB3to2bs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD5.TextChanged
        TBShiftMapSD5.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD5.Text) Then
            colors = CInt(CDbl(TBShiftMapSD5.Text) / 2)
            TextBoxColor()
            TBShiftMapSD5.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD5.Text) = ShiftMapSD(5) Then TBShiftMapSD5.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub
    'Thermo Sport
    Private Sub TextBox3to2cs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD6.KeyDown
        ' Arrow keys move focus from SD6: Left to SD5, Right to SD7, Up to SD2 and Down to SD10.
        If e.KeyCode = Keys.Left Then TBShiftMapSD5.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapSD7.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapSD2.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapSD10.Select()
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD6.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD6.Text))
                If x < 250 Then x += 1
                TBShiftMapSD6.Text = x
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD6.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD6.Text))
                If x > 0 Then x -= 1
                TBShiftMapSD6.Text = x
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD6.Text) = True Then
                If CDbl(TBShiftMapSD6.Text) < 1 Then TBShiftMapSD6.Text = CStr(1)
                If CDbl(TBShiftMapSD6.Text) > 250 Then TBShiftMapSD6.Text = CStr(250)
            Else
                If TBShiftMapSD6.Text <> "" Then TBShiftMapSD6.Text = CStr(8)
            End If
            ' A failed parse stores and sends nothing.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD6.Text, parsed) Then
                Dim x As Integer = CInt(TBShiftMapSD6.Text)
                ' With StandardMeasure False, the default of 8 goes out as 5, while ShiftMapSD(6)
                ' keeps 8.
                If StandardMeasure = False Then x = CInt(x / 1.609)
                LocalData(95, 6) = x
                Dim bytes As Byte() = BitConverter.GetBytes(x)
                Dim send As Byte() = New Byte() {95, 6}
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(send, 0, send.Length) 'command
                If SerialPort1.IsOpen = True Then SerialPort1.Write(bytes, 0, bytes.Length) 'data
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                colors = CInt(CDbl(TBShiftMapSD6.Text) / 2)
                TextBoxColor()
                TBShiftMapSD6.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapSD6.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapSD(6) is written after the font reset, and the TextChanged handler
                ' compares the next edit against it.
                ShiftMapSD(6) = CInt(TBShiftMapSD6.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 3-2" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows SD6 bold until it matches ShiftMapSD(6), and recolors it from half its value.
    ''' </summary>
    Private Sub TB3to2cs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD6.TextChanged
        TBShiftMapSD6.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD6.Text) Then
            colors = CInt(CDbl(TBShiftMapSD6.Text) / 2)
            TextBoxColor()
            TBShiftMapSD6.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD6.Text) = ShiftMapSD(6) Then TBShiftMapSD6.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub
    'Drag Sport
    Private Sub TextBox3to2ds_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD7.KeyDown
        ' SD7 ends the second row, so only Left to SD6, Up to SD3 and Down to SD11 move focus.
        If e.KeyCode = Keys.Left Then TBShiftMapSD6.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapSD3.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapSD11.Select()
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD7.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD7.Text))
                If x < 250 Then x += 1
                TBShiftMapSD7.Text = x
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD7.Text) = True Then
                Dim x As Double = Math.Round(CDbl(TBShiftMapSD7.Text))
                If x > 0 Then x -= 1
                TBShiftMapSD7.Text = x
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD7.Text) = True Then
                If CDbl(TBShiftMapSD7.Text) < 1 Then TBShiftMapSD7.Text = CStr(1)
                If CDbl(TBShiftMapSD7.Text) > 250 Then TBShiftMapSD7.Text = CStr(250)
            Else
                ' Text that is not numeric and not empty falls back to 80 in this cell.
                If TBShiftMapSD7.Text <> "" Then TBShiftMapSD7.Text = CStr(80)
            End If
            ' A failed parse stores and sends nothing.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD7.Text, parsed) Then
                Dim x As Integer = CInt(TBShiftMapSD7.Text)
                ' An entry of 80 with StandardMeasure False goes out as CInt(49.72...), which is
                ' 50.
                If StandardMeasure = False Then x = CInt(x / 1.609)
                LocalData(95, 7) = x
                Dim bytes As Byte() = BitConverter.GetBytes(x)
                ' Command bytes 95 and 7 pair with LocalData(95, 7) and ShiftMapSD(7).
                Dim send As Byte() = New Byte() {95, 7}
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(send, 0, send.Length) 'command
                If SerialPort1.IsOpen = True Then SerialPort1.Write(bytes, 0, bytes.Length) 'data
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                ' For 80, colors is 40 before TextBoxColor sets the three color fields.
                colors = CInt(CDbl(TBShiftMapSD7.Text) / 2)
                TextBoxColor()
                TBShiftMapSD7.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapSD7.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(7) = CInt(TBShiftMapSD7.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 3-2" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows SD7 bold until it matches ShiftMapSD(7), and recolors it from half its value.
    ''' </summary>
    Private Sub TB3to2ds_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD7.TextChanged
        TBShiftMapSD7.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD7.Text) Then
            colors = CInt(CDbl(TBShiftMapSD7.Text) / 2)
            TextBoxColor()
            TBShiftMapSD7.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD7.Text) = ShiftMapSD(7) Then TBShiftMapSD7.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub

End Class
