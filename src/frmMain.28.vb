' Handles keyboard editing of six cells of the ShiftMapSD grid, indices 8 through 13, laid out in
' rows four cells apart. Arrow keys move focus to neighbouring cells. Page Up and Page Down step
' the text. Enter validates the text and commits it: the value is written to LocalData(95, n)
' (divided by 1.609 when StandardMeasure is False) and to ShiftMapSD(n), sent as a framed packet
' over SerialPort1, and then AutoSave and UpdateShiftMapS are called. The KeyDown and TextChanged
' handlers share the colors, color1, color2 and color3 fields through TextBoxColor, and
' TextChanged uses a bold font to flag text that differs from the stored ShiftMapSD value.
Imports System.IO.Ports
Imports System.Text

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "ShiftMapS Controls - Row 4 to Row 3 - 123"
    ''' <summary>
    ''' Cell 8 starts its row, so it has no Left target and Left keeps the text box's own caret
    ''' movement. Up goes to cell 4 and Down to cell 12, since rows are four cells apart.
    ''' </summary>
    Private Sub TextBox4to3as_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapSD8.KeyDown
        If e.KeyCode = Keys.Right Then
            TBShiftMapSD9.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapSD4.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapSD12.Select()
        End If
        ' Page Up and Page Down only edit the text; nothing is sent or saved until Enter.
        ' Assigning the Double to Text turns it into a string and fires TB4to3as_TextChanged,
        ' which recolours the cell and makes it bold.
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD8.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD8.Text))
                ' This cap matches the Enter clamp of 250. The text is rounded first, so "12.6"
                ' steps to 14.
                If value < 250 Then value += 1
                TBShiftMapSD8.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD8.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD8.Text))
                ' Stepping down stops at 0, one below the Enter clamp of 1, so a 0 reached this
                ' way becomes 1 on Enter. For example, "0.4" rounds to 0 and stays 0.
                If value > 0 Then value -= 1
                TBShiftMapSD8.Text = value
            End If
        End If
        If (e.KeyCode = Keys.Enter) Then
            ' Suppressing the key press keeps the Enter character from reaching the text box, so
            ' it neither beeps nor alters the text.
            e.SuppressKeyPress = True
            ' Numeric text is clamped into 1..250 by rewriting the box: "300" becomes "250" and
            ' "-5" becomes "1". Each rewrite fires TextChanged before the commit below runs.
            If IsNumeric(TBShiftMapSD8.Text) Then
                If CDbl(TBShiftMapSD8.Text) < 1 Then
                    TBShiftMapSD8.Text = CStr(1)
                End If
                If CDbl(TBShiftMapSD8.Text) > 250 Then
                    TBShiftMapSD8.Text = CStr(250)
                End If
            Else
                ' Non-numeric, non-empty text such as "abc" is replaced with 12, which then parses
                ' and is committed as a normal value; empty text is left as it is.
                If TBShiftMapSD8.Text <> "" Then
                    TBShiftMapSD8.Text = 12
                End If
            End If
            ' Text that IsNumeric accepts but that is not a whole number, such as "12.5", fails
            ' here. In that case nothing is sent or saved, and ShiftMapSD(8) keeps its value. An
            ' empty box ends up here too.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD8.Text, parsed) Then
                ' EU is the value that is sent and stored in LocalData. When StandardMeasure is
                ' False, the displayed number is divided by 1.609 and rounded by CInt, which
                ' rounds halves to even: 100 becomes 62 and 250 becomes 155.
                Dim EU As Integer = CInt(TBShiftMapSD8.Text)
                If Not StandardMeasure Then
                    EU = CInt(EU / 1.609)
                End If
                ' LocalData(95, 8) holds the converted value, while ShiftMapSD(8) below holds the
                ' number as displayed. TextChanged compares the text against ShiftMapSD, not
                ' LocalData.
                LocalData(95, 8) = EU
                ' The packet is "<", the two address bytes 95 and 8, the four bytes of EU from
                ' BitConverter in the machine's byte order, and then ">". For example, EU 62 on a
                ' little-endian machine gives the bytes 62, 0, 0, 0.
                Dim value() As Byte = BitConverter.GetBytes(EU)
                Dim TCData() As Byte = {95, 8}
                ' Each piece checks IsOpen on its own. When the port is closed nothing goes out,
                ' but the local copies, the status line and AutoSave below still run.
                If SerialPort1.IsOpen Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(TCData, 0, TCData.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(">")
                End If

                ' The cell colour comes from half the displayed value, not from EU: 100 gives
                ' colors 50. TextBoxColor then leaves the RGB components in color1, color2 and
                ' color3. CInt rounds 25 / 2 down to the even 12.
                colors = CInt(CDbl(TBShiftMapSD8.Text) / 2)
                TextBoxColor()
                TBShiftMapSD8.BackColor = Color.FromArgb(color1, color2, color3)

                ' A regular font marks the cell as committed. No text change follows this line, so
                ' TextChanged does not make the cell bold again.
                TBShiftMapSD8.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(8) = CInt(TBShiftMapSD8.Text)
                ' changes is set on every commit, whether or not the port was open.
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 4-3" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every text change, including the rewrites made by Page Up, Page Down and the Enter
    ''' clamp. The cell goes bold first and returns to regular only when the numeric text equals
    ''' ShiftMapSD(8). Non-numeric text stays bold and keeps its previous background.
    ''' </summary>
    Private Sub TB4to3as_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapSD8.TextChanged
        TBShiftMapSD8.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

        If IsNumeric(TBShiftMapSD8.Text) Then
            colors = CInt(CDbl(TBShiftMapSD8.Text) / 2)
            TextBoxColor()
            TBShiftMapSD8.BackColor = Color.FromArgb(color1, color2, color3)
            ' The comparison uses the unconverted display value, so a committed 100 matches even
            ' when LocalData holds 62.
            If CDbl(TBShiftMapSD8.Text) = ShiftMapSD(8) Then
                TBShiftMapSD8.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 9 sits inside the row, so all four arrows move focus: Left to 8, Right to 10, Up to 5
    ''' and Down to 13. Everything else mirrors the cell 8 handler.
    ''' </summary>
    Private Sub TextBox4to3bs_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapSD9.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapSD8.Select()
        End If
        If e.KeyCode = Keys.Right Then
            TBShiftMapSD10.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapSD5.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapSD13.Select()
        End If
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD9.Text) Then
                ' Rounding happens before the cap test: "249.6" rounds to 250, fails the
                ' less-than-250 test and stays 250.
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD9.Text))
                If value < 250 Then value += 1
                TBShiftMapSD9.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD9.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD9.Text))
                If value > 0 Then value -= 1
                TBShiftMapSD9.Text = value
            End If
        End If
        If (e.KeyCode = Keys.Enter) Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD9.Text) Then
                If CDbl(TBShiftMapSD9.Text) < 1 Then
                    TBShiftMapSD9.Text = CStr(1)
                End If
                If CDbl(TBShiftMapSD9.Text) > 250 Then
                    TBShiftMapSD9.Text = CStr(250)
                End If
            Else
                If TBShiftMapSD9.Text <> "" Then
                    TBShiftMapSD9.Text = 12
                End If
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD9.Text, parsed) Then
                Dim EU As Integer = CInt(TBShiftMapSD9.Text)
                If Not StandardMeasure Then
                    EU = CInt(EU / 1.609)
                End If
                ' The second LocalData index and the second packet byte both equal the cell
                ' number, 9 here.
                LocalData(95, 9) = EU
                Dim value() As Byte = BitConverter.GetBytes(EU)
                Dim TCData() As Byte = {95, 9}
                If SerialPort1.IsOpen Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(TCData, 0, TCData.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(">")
                End If

                ' Example: a committed 250 gives colors 125 before TextBoxColor runs.
                colors = CInt(CDbl(TBShiftMapSD9.Text) / 2)
                TextBoxColor()
                TBShiftMapSD9.BackColor = Color.FromArgb(color1, color2, color3)

                TBShiftMapSD9.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(9) = CInt(TBShiftMapSD9.Text)
                changes = True
                ' The status line names the row pair, not the cell, so cells 8 through 11 all
                ' report "4-3".
                RTBStatus.AppendText("Data sent to device... TCU sport 4-3" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bold and recolour logic as cell 8, checked against ShiftMapSD(9).
    ''' </summary>
    Private Sub TB4to3bs_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapSD9.TextChanged
        TBShiftMapSD9.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

        If IsNumeric(TBShiftMapSD9.Text) Then
            colors = CInt(CDbl(TBShiftMapSD9.Text) / 2)
            TextBoxColor()
            TBShiftMapSD9.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD9.Text) = ShiftMapSD(9) Then
                TBShiftMapSD9.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 10: Left goes to 9, Right to 11, Up to 6 and Down to 14.
    ''' </summary>
    Private Sub TextBox4to3cs_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapSD10.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapSD9.Select()
        End If
        If e.KeyCode = Keys.Right Then
            TBShiftMapSD11.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapSD6.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapSD14.Select()
        End If
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD10.Text) Then
                ' Math.Round rounds halves to even, so "12.5" becomes 12 and steps up to 13, while
                ' "13.5" becomes 14 and steps up to 15.
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD10.Text))
                If value < 250 Then value += 1
                TBShiftMapSD10.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD10.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD10.Text))
                If value > 0 Then value -= 1
                TBShiftMapSD10.Text = value
            End If
        End If
        If (e.KeyCode = Keys.Enter) Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD10.Text) Then
                If CDbl(TBShiftMapSD10.Text) < 1 Then
                    TBShiftMapSD10.Text = CStr(1)
                End If
                If CDbl(TBShiftMapSD10.Text) > 250 Then
                    TBShiftMapSD10.Text = CStr(250)
                End If
            Else
                If TBShiftMapSD10.Text <> "" Then
                    TBShiftMapSD10.Text = 12
                End If
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD10.Text, parsed) Then
                Dim EU As Integer = CInt(TBShiftMapSD10.Text)
                If Not StandardMeasure Then
                    ' Small values collapse after conversion: 1 / 1.609 = 0.62 rounds to 1, and 2
                    ' / 1.609 = 1.24 also rounds to 1, so displays of 1 and 2 send the same EU.
                    EU = CInt(EU / 1.609)
                End If
                LocalData(95, 10) = EU
                Dim value() As Byte = BitConverter.GetBytes(EU)
                Dim TCData() As Byte = {95, 10}
                If SerialPort1.IsOpen Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(TCData, 0, TCData.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(">")
                End If

                colors = CInt(CDbl(TBShiftMapSD10.Text) / 2)
                TextBoxColor()
                TBShiftMapSD10.BackColor = Color.FromArgb(color1, color2, color3)

                TBShiftMapSD10.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(10) = CInt(TBShiftMapSD10.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 4-3" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bold and recolour logic as cell 8, checked against ShiftMapSD(10).
    ''' </summary>
    Private Sub TB4to3cs_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapSD10.TextChanged
        TBShiftMapSD10.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

        If IsNumeric(TBShiftMapSD10.Text) Then
            colors = CInt(CDbl(TBShiftMapSD10.Text) / 2)
            TextBoxColor()
            TBShiftMapSD10.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD10.Text) = ShiftMapSD(10) Then
                TBShiftMapSD10.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 11 ends its row, so it has no Right target and Right keeps the caret movement. Up goes
    ''' to 7 and Down to 15.
    ''' </summary>
    Private Sub TextBox4to3ds_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapSD11.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapSD10.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapSD7.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapSD15.Select()
        End If
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD11.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD11.Text))
                If value < 250 Then value += 1
                TBShiftMapSD11.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD11.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD11.Text))
                If value > 0 Then value -= 1
                TBShiftMapSD11.Text = value
            End If
        End If
        If (e.KeyCode = Keys.Enter) Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD11.Text) Then
                If CDbl(TBShiftMapSD11.Text) < 1 Then
                    TBShiftMapSD11.Text = CStr(1)
                End If
                If CDbl(TBShiftMapSD11.Text) > 250 Then
                    TBShiftMapSD11.Text = CStr(250)
                End If
            Else
                If TBShiftMapSD11.Text <> "" Then
                    ' Unlike the other five cells here, unreadable text in cell 11 falls back to
                    ' 140 rather than 12.
                    TBShiftMapSD11.Text = 140
                End If
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD11.Text, parsed) Then
                Dim EU As Integer = CInt(TBShiftMapSD11.Text)
                If Not StandardMeasure Then
                    ' Example: 140 / 1.609 = 87.01, which rounds to 87.
                    EU = CInt(EU / 1.609)
                End If
                LocalData(95, 11) = EU
                Dim value() As Byte = BitConverter.GetBytes(EU)
                Dim TCData() As Byte = {95, 11}
                If SerialPort1.IsOpen Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(TCData, 0, TCData.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(">")
                End If

                colors = CInt(CDbl(TBShiftMapSD11.Text) / 2)
                TextBoxColor()
                TBShiftMapSD11.BackColor = Color.FromArgb(color1, color2, color3)

                TBShiftMapSD11.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(11) = CInt(TBShiftMapSD11.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 4-3" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bold and recolour logic as cell 8, checked against ShiftMapSD(11).
    ''' </summary>
    Private Sub TB4to3ds_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapSD11.TextChanged
        TBShiftMapSD11.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

        If IsNumeric(TBShiftMapSD11.Text) Then
            colors = CInt(CDbl(TBShiftMapSD11.Text) / 2)
            TextBoxColor()
            TBShiftMapSD11.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD11.Text) = ShiftMapSD(11) Then
                TBShiftMapSD11.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

#End Region

#Region "ShiftMapS Controls - Row 5 to Row 4 - 123"
    ''' <summary>
    ''' Cell 12 starts the next row: it has no Left target, Up goes to 8 and Down to 16. Its status
    ''' line reads "5-4".
    ''' </summary>
    Private Sub TextBox5to4as_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapSD12.KeyDown
        If e.KeyCode = Keys.Right Then
            TBShiftMapSD13.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapSD8.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapSD16.Select()
        End If
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD12.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD12.Text))
                If value < 250 Then value += 1
                TBShiftMapSD12.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD12.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD12.Text))
                If value > 0 Then value -= 1
                TBShiftMapSD12.Text = value
            End If
        End If
        If (e.KeyCode = Keys.Enter) Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD12.Text) Then
                If CDbl(TBShiftMapSD12.Text) < 1 Then
                    TBShiftMapSD12.Text = CStr(1)
                End If
                If CDbl(TBShiftMapSD12.Text) > 250 Then
                    TBShiftMapSD12.Text = CStr(250)
                End If
            Else
                If TBShiftMapSD12.Text <> "" Then
                    TBShiftMapSD12.Text = 12
                End If
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD12.Text, parsed) Then
                Dim EU As Integer = CInt(TBShiftMapSD12.Text)
                If Not StandardMeasure Then
                    EU = CInt(EU / 1.609)
                End If
                ' Stored under LocalData(95, 12) and sent with the address bytes 95, 12.
                LocalData(95, 12) = EU
                Dim value() As Byte = BitConverter.GetBytes(EU)
                Dim TCData() As Byte = {95, 12}
                If SerialPort1.IsOpen Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(TCData, 0, TCData.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(">")
                End If

                colors = CInt(CDbl(TBShiftMapSD12.Text) / 2)
                TextBoxColor()
                TBShiftMapSD12.BackColor = Color.FromArgb(color1, color2, color3)

                TBShiftMapSD12.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(12) = CInt(TBShiftMapSD12.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 5-4" & vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bold and recolour logic as cell 8, checked against ShiftMapSD(12).
    ''' </summary>
    Private Sub TB5to4as_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapSD12.TextChanged
        TBShiftMapSD12.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

        If IsNumeric(TBShiftMapSD12.Text) Then
            colors = CInt(CDbl(TBShiftMapSD12.Text) / 2)
            TextBoxColor()
            TBShiftMapSD12.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD12.Text) = ShiftMapSD(12) Then
                TBShiftMapSD12.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 13: Left goes to 12, Right to 14, Up to 9 and Down to 17.
    ''' </summary>
    Private Sub TextBox5to4bs_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapSD13.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapSD12.Select()
        End If
        If e.KeyCode = Keys.Right Then
            TBShiftMapSD14.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapSD9.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapSD17.Select()
        End If
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD13.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD13.Text))
                If value < 250 Then value += 1
                TBShiftMapSD13.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD13.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapSD13.Text))
                If value > 0 Then value -= 1
                TBShiftMapSD13.Text = value
            End If
        End If
        If (e.KeyCode = Keys.Enter) Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD13.Text) Then
                If CDbl(TBShiftMapSD13.Text) < 1 Then
                    TBShiftMapSD13.Text = CStr(1)
                End If
                If CDbl(TBShiftMapSD13.Text) > 250 Then
                    TBShiftMapSD13.Text = CStr(250)
                End If
            Else
                If TBShiftMapSD13.Text <> "" Then
                    TBShiftMapSD13.Text = 12
                End If
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD13.Text, parsed) Then
                Dim EU As Integer = CInt(TBShiftMapSD13.Text)
                If Not StandardMeasure Then
                    ' Example: 3 / 1.609 = 1.86, which rounds to 2.
                    EU = CInt(EU / 1.609)
                End If
                LocalData(95, 13) = EU
                Dim value() As Byte = BitConverter.GetBytes(EU)
                Dim TCData() As Byte = {95, 13}
                If SerialPort1.IsOpen Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(TCData, 0, TCData.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen Then
                    SerialPort1.Write(">")
                End If

                colors = CInt(CDbl(TBShiftMapSD13.Text) / 2)
                TextBoxColor()
                TBShiftMapSD13.BackColor = Color.FromArgb(color1, color2, color3)

                TBShiftMapSD13.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(13) = CInt(TBShiftMapSD13.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 5-4" & vbCrLf)
                AutoSave()
                ' UpdateShiftMapS is called last, after ShiftMapSD(13) has been assigned and
                ' AutoSave has run.
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bold and recolour logic as cell 8, checked against ShiftMapSD(13).
    ''' </summary>
    Private Sub TB5to4bs_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapSD13.TextChanged
        TBShiftMapSD13.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

        If IsNumeric(TBShiftMapSD13.Text) Then
            colors = CInt(CDbl(TBShiftMapSD13.Text) / 2)
            TextBoxColor()
            TBShiftMapSD13.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD13.Text) = ShiftMapSD(13) Then
                TBShiftMapSD13.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

#End Region

End Class
