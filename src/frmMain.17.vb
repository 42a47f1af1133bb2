' Lets the user edit six cells of an economy shift map grid, E2 to E7. Arrow keys move focus
' between neighbouring cells, four to a row. PageUp and PageDown step a cell's value, and Enter
' checks it, clamps it and commits it. A commit converts the value when StandardMeasure is False,
' stores it in LocalData row 92, sends it over SerialPort1 as a framed packet, records the text in
' ShiftMapE, and then calls AutoSave and UpdateShiftMap. Each TextChanged handler recolours its
' box through the shared colors field, TextBoxColor and color1 to color3, and shows bold text
' while the value differs from ShiftMapE.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Up has no case here. Left, Right and Down move focus to E1, E3 and E6, which are the cells
    ''' beside and below this one.
    ''' </summary>
    Private Sub TextBox1to2c_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE2.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapE1.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapE3.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapE6.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapE2.Text) Then
                ' Math.Round rounds halves to even, so "12.5" steps from 12 to 13 and "13.5" steps
                ' from 14 to 15.
                Dim i As Double = Math.Round(CDbl(TBShiftMapE2.Text))
                ' Stepping up stops at 250. Text such as "12.5" is rounded before the step.
                If i < 250 Then i += 1
                ' Assigning the number to Text raises TextChanged, which recolours the box and
                ' makes it bold. Nothing is stored or sent until Enter is pressed.
                TBShiftMapE2.Text = i
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapE2.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE2.Text))
                ' Stepping down stops at 0, which is one below the minimum that Enter enforces, so
                ' a stepped-down 0 is raised to 1 only when it is committed.
                If i > 0 Then i -= 1
                TBShiftMapE2.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press keeps Enter from being passed on to the TextBox as input.
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapE2.Text) Then
                ' Clamps numeric text to the range 1 to 250. For example, "0" becomes "1" and
                ' "300" becomes "250", and each of these assignments raises TextChanged before the
                ' commit below.
                If CDbl(TBShiftMapE2.Text) < 1 Then
                    TBShiftMapE2.Text = 1
                End If
                If CDbl(TBShiftMapE2.Text) > 250 Then
                    TBShiftMapE2.Text = 250
                End If
            ElseIf TBShiftMapE2.Text = "" Then
            Else
                ' Text that is not numeric, such as "abc", is replaced with 5, this cell's
                ' default. Empty text is left as it is, so it is not committed.
                TBShiftMapE2.Text = 5
            End If
            ' TryParse fails for empty text, or for a fraction such as "12.5", which passes
            ' IsNumeric and the clamp but is not an integer. In either case nothing is stored or sent.
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapE2.Text, parsed) Then
                ' TryParse has already succeeded, so this CInt cannot throw.
                Dim tmpvalue As Integer = CInt(TBShiftMapE2.Text)
                ' When StandardMeasure is False, the value is divided by 1.609 and the Double
                ' result is rounded to even when stored in the Integer. For example, 100 gives
                ' 62.15, stored as 62, and 1 gives 0.62, stored as 1.
                If StandardMeasure = False Then tmpvalue = tmpvalue / 1.609
                ' LocalData keeps the converted value, while ShiftMapE below keeps the text as
                ' typed, so the two differ whenever the division applies.
                LocalData(92, 2) = tmpvalue
                ' GetBytes on an Integer always yields four bytes, in the machine's byte order as
                ' reported by BitConverter.IsLittleEndian.
                Dim tmpval() As Byte = BitConverter.GetBytes(tmpvalue)
                ' The two header bytes are the same indices used for LocalData just above.
                Dim tmpByte As Byte() = New Byte() {92, 2}

                ' The packet is "<", the two index bytes, the four value bytes and ">". Each write
                ' checks IsOpen again, so if the port closes partway the remaining parts are
                ' skipped. When the port is closed, the value is still stored locally and saved.
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpByte, 0, tmpByte.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpval, 0, tmpval.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                ' Dividing the text relies on implicit string-to-number conversion; for example,
                ' "120" gives colors = 60. colors must be set before TextBoxColor is called, and
                ' color1 to color3 must be read after it.
                colors = TBShiftMapE2.Text / 2

                TextBoxColor()

                ' Repeating the recolour and setting the regular font covers the case where Enter
                ' leaves the text unchanged, since then TextChanged is not raised and the box
                ' could otherwise stay bold.
                TBShiftMapE2.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapE2.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' Recording the committed text here is what lets TextChanged show the regular font
                ' again when the box later matches this value.
                ShiftMapE(2) = TBShiftMapE2.Text
                ' changes is set only on a successful commit, never by PageUp, PageDown or typing
                ' alone.
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 1-2" & vbCrLf)
                ' AutoSave and UpdateShiftMap run last, after LocalData and ShiftMapE already hold
                ' the new value.
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change of the text, including those made by PageUp, PageDown and the Enter
    ''' clamp.
    ''' </summary>
    Private Sub TB1to2c_TextChanged(sender As Object, e As System.EventArgs) Handles TBShiftMapE2.TextChanged
        ' Bold marks an edit that has not been committed. It is set first and cleared below only
        ' when the text is numeric and equals ShiftMapE(2); empty or non-numeric text stays bold
        ' and keeps its last colour.
        TBShiftMapE2.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapE2.Text) Then
            colors = CDbl(TBShiftMapE2.Text) / 2
            TextBoxColor()
            TBShiftMapE2.BackColor = Color.FromArgb(color1, color2, color3)
            ' The comparison is numeric, so "12.0" matches a stored 12 and is shown in the regular
            ' font.
            If CDbl(TBShiftMapE2.Text) = ShiftMapE(2) Then
                TBShiftMapE2.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rules as the E2 cell, with index 3 and a default of 5. There is no Right
    ''' case, and Down moves to E7.
    ''' </summary>
    Private Sub TextBox1to2d_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE3.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapE2.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapE7.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapE3.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE3.Text))
                If i < 250 Then i += 1
                TBShiftMapE3.Text = i
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapE3.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE3.Text))
                If i > 0 Then i -= 1
                TBShiftMapE3.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapE3.Text) Then
                If CDbl(TBShiftMapE3.Text) < 1 Then
                    TBShiftMapE3.Text = 1
                End If
                If CDbl(TBShiftMapE3.Text) > 250 Then
                    TBShiftMapE3.Text = 250
                End If
            ElseIf TBShiftMapE3.Text = "" Then
            Else
                ' Non-numeric text falls back to 5, the same default as the E2 cell.
                TBShiftMapE3.Text = 5
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapE3.Text, parsed) Then
                Dim tmpvalue As Integer = CInt(TBShiftMapE3.Text)
                ' With StandardMeasure False, the top value 250 gives 155.38, which is stored as
                ' 155.
                If StandardMeasure = False Then tmpvalue = tmpvalue / 1.609
                LocalData(92, 3) = tmpvalue
                Dim tmpval() As Byte = BitConverter.GetBytes(tmpvalue)
                ' The header is 92, 3, so the device receives "<", 92, 3, the four value bytes and
                ' ">".
                Dim tmpByte As Byte() = New Byte() {92, 3}

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpByte, 0, tmpByte.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpval, 0, tmpval.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = TBShiftMapE3.Text / 2

                TextBoxColor()

                TBShiftMapE3.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapE3.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' The stored text must match what TB1to2d_TextChanged compares against, so the box
                ' returns to the regular font after this commit.
                ShiftMapE(3) = TBShiftMapE3.Text
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 1-2" & vbCrLf)
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like the E2 handler but compares against ShiftMapE(3); the font is always taken from
    ''' TBShiftMapE0 with only the style changed.
    ''' </summary>
    Private Sub TB1to2d_TextChanged(sender As Object, e As System.EventArgs) Handles TBShiftMapE3.TextChanged
        TBShiftMapE3.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapE3.Text) Then
            colors = CDbl(TBShiftMapE3.Text) / 2
            TextBoxColor()
            TBShiftMapE3.BackColor = Color.FromArgb(color1, color2, color3)
            ' Only a numeric match with the committed value clears the bold set above.
            If CDbl(TBShiftMapE3.Text) = ShiftMapE(3) Then
                TBShiftMapE3.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the first cell of its row, so there is no Left case. Up returns to E0, Right goes to
    ''' E5 and Down goes to E8.
    ''' </summary>
    Private Sub TextBox2to3a_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE4.KeyDown
        If e.KeyCode = Keys.Right Then TBShiftMapE5.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapE0.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapE8.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapE4.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE4.Text))
                If i < 250 Then i += 1
                TBShiftMapE4.Text = i
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapE4.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE4.Text))
                If i > 0 Then i -= 1
                TBShiftMapE4.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapE4.Text) Then
                If CDbl(TBShiftMapE4.Text) < 1 Then
                    TBShiftMapE4.Text = 1
                End If
                If CDbl(TBShiftMapE4.Text) > 250 Then
                    TBShiftMapE4.Text = 250
                End If
            ElseIf TBShiftMapE4.Text = "" Then
            Else
                ' Non-numeric text falls back to 10 in this row, not to the 5 used for E2 and E3.
                TBShiftMapE4.Text = 10
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapE4.Text, parsed) Then
                Dim tmpvalue As Integer = CInt(TBShiftMapE4.Text)
                ' For example, the default 10 becomes 6.21 when StandardMeasure is False and is
                ' stored and sent as 6.
                If StandardMeasure = False Then tmpvalue = tmpvalue / 1.609
                LocalData(92, 4) = tmpvalue
                Dim tmpval() As Byte = BitConverter.GetBytes(tmpvalue)
                ' Index 4 is used both for LocalData(92, 4) and in the packet header.
                Dim tmpByte As Byte() = New Byte() {92, 4}

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpByte, 0, tmpByte.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpval, 0, tmpval.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                ' An odd value gives a fractional colors value; for example, 45 gives 22.5.
                colors = TBShiftMapE4.Text / 2

                TextBoxColor()

                TBShiftMapE4.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapE4.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapE(4) = TBShiftMapE4.Text
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 2-3" & vbCrLf)
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the E4 box bold until its numeric text equals ShiftMapE(4), and recolours it whenever
    ''' the text is numeric.
    ''' </summary>
    Private Sub TB2to3a_TextChanged(sender As Object, e As System.EventArgs) Handles TBShiftMapE4.TextChanged
        TBShiftMapE4.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapE4.Text) Then
            colors = CDbl(TBShiftMapE4.Text) / 2
            TextBoxColor()
            TBShiftMapE4.BackColor = Color.FromArgb(color1, color2, color3)

            If CDbl(TBShiftMapE4.Text) = ShiftMapE(4) Then
                TBShiftMapE4.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If

        End If
    End Sub

    ''' <summary>
    ''' This cell has all four arrow cases: Left goes to E4, Right to E6, Up to E1 and Down to E9.
    ''' </summary>
    Private Sub TextBox2to3b_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE5.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapE4.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapE6.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapE1.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapE9.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapE5.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE5.Text))
                If i < 250 Then i += 1
                TBShiftMapE5.Text = i
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapE5.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE5.Text))
                If i > 0 Then i -= 1
                TBShiftMapE5.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapE5.Text) Then
                If CDbl(TBShiftMapE5.Text) < 1 Then
                    TBShiftMapE5.Text = 1
                End If
                If CDbl(TBShiftMapE5.Text) > 250 Then
                    TBShiftMapE5.Text = 250
                End If
            ElseIf TBShiftMapE5.Text = "" Then
            Else
                ' Non-numeric text becomes 10. The clamp above has already put numeric text in the
                ' range 1 to 250, so only whole numbers in that range, or the default, reach
                ' TryParse.
                TBShiftMapE5.Text = 10
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapE5.Text, parsed) Then
                Dim tmpvalue As Integer = CInt(TBShiftMapE5.Text)
                If StandardMeasure = False Then tmpvalue = tmpvalue / 1.609
                LocalData(92, 5) = tmpvalue
                Dim tmpval() As Byte = BitConverter.GetBytes(tmpvalue)
                ' The header is 92, 5, matching LocalData(92, 5) above.
                Dim tmpByte As Byte() = New Byte() {92, 5}

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpByte, 0, tmpByte.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpval, 0, tmpval.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = TBShiftMapE5.Text / 2

                TextBoxColor()

                TBShiftMapE5.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapE5.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapE(5) = TBShiftMapE5.Text
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 2-3" & vbCrLf)
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles E5 in the same way, with ShiftMapE(5) as the committed value that restores the
    ''' regular font.
    ''' </summary>
    Private Sub TB2to3b_TextChanged(sender As Object, e As System.EventArgs) Handles TBShiftMapE5.TextChanged
        TBShiftMapE5.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapE5.Text) Then
            colors = CDbl(TBShiftMapE5.Text) / 2
            TextBoxColor()
            TBShiftMapE5.BackColor = Color.FromArgb(color1, color2, color3)

            If CDbl(TBShiftMapE5.Text) = ShiftMapE(5) Then
                TBShiftMapE5.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Left goes to E5, Right to E7, Up to E2 and Down to E10, so focus can move around the grid in
    ''' both directions.
    ''' </summary>
    Private Sub TextBox2to3c_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE6.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapE5.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapE7.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapE2.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapE10.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapE6.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE6.Text))
                If i < 250 Then i += 1
                TBShiftMapE6.Text = i
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapE6.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE6.Text))
                If i > 0 Then i -= 1
                TBShiftMapE6.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapE6.Text) Then
                If CDbl(TBShiftMapE6.Text) < 1 Then
                    TBShiftMapE6.Text = 1
                End If
                If CDbl(TBShiftMapE6.Text) > 250 Then
                    TBShiftMapE6.Text = 250
                End If
            ElseIf TBShiftMapE6.Text = "" Then
            Else
                ' Non-numeric text becomes 10, the default shared by E4 to E6.
                TBShiftMapE6.Text = 10
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapE6.Text, parsed) Then
                Dim tmpvalue As Integer = CInt(TBShiftMapE6.Text)
                If StandardMeasure = False Then tmpvalue = tmpvalue / 1.609
                LocalData(92, 6) = tmpvalue
                Dim tmpval() As Byte = BitConverter.GetBytes(tmpvalue)
                ' The header is 92, 6. A change to the column index must be made both here and in
                ' LocalData so the device and the local copy stay aligned.
                Dim tmpByte As Byte() = New Byte() {92, 6}

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpByte, 0, tmpByte.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpval, 0, tmpval.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = TBShiftMapE6.Text / 2

                TextBoxColor()

                TBShiftMapE6.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapE6.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapE(6) = TBShiftMapE6.Text
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 2-3" & vbCrLf)
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles E6 in the same way, comparing against ShiftMapE(6).
    ''' </summary>
    Private Sub TB2to3c_TextChanged(sender As Object, e As System.EventArgs) Handles TBShiftMapE6.TextChanged
        TBShiftMapE6.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapE6.Text) Then
            colors = CDbl(TBShiftMapE6.Text) / 2
            TextBoxColor()
            TBShiftMapE6.BackColor = Color.FromArgb(color1, color2, color3)

            If CDbl(TBShiftMapE6.Text) = ShiftMapE(6) Then
                TBShiftMapE6.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the last cell of its row, so there is no Right case. Left goes to E6, Up to E3 and
    ''' Down to E11.
    ''' </summary>
    Private Sub TextBox2to3d_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE7.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapE6.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapE3.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapE11.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapE7.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE7.Text))
                If i < 250 Then i += 1
                TBShiftMapE7.Text = i
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapE7.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE7.Text))
                If i > 0 Then i -= 1
                TBShiftMapE7.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapE7.Text) Then
                If CDbl(TBShiftMapE7.Text) < 1 Then
                    TBShiftMapE7.Text = 1
                End If
                If CDbl(TBShiftMapE7.Text) > 250 Then
                    TBShiftMapE7.Text = 250
                End If
            ElseIf TBShiftMapE7.Text = "" Then
            Else
                ' Non-numeric text becomes 90 here, unlike the 5 or 10 used by the other cells.
                ' With StandardMeasure False, 90 is sent as 56, since 90 / 1.609 = 55.94.
                TBShiftMapE7.Text = 90
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapE7.Text, parsed) Then
                Dim tmpvalue As Integer = CInt(TBShiftMapE7.Text)
                If StandardMeasure = False Then tmpvalue = tmpvalue / 1.609
                LocalData(92, 7) = tmpvalue
                Dim tmpval() As Byte = BitConverter.GetBytes(tmpvalue)
                ' The header is 92, 7, which is the highest column index handled among these
                ' cells.
                Dim tmpByte As Byte() = New Byte() {92, 7}

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpByte, 0, tmpByte.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(tmpval, 0, tmpval.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = TBShiftMapE7.Text / 2

                TextBoxColor()

                TBShiftMapE7.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapE7.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapE(7) = TBShiftMapE7.Text
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 2-3" & vbCrLf)
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles E7 in the same way: the box is bold while its text differs from ShiftMapE(7) and is
    ''' recoloured for any numeric text.
    ''' </summary>
    Private Sub TB2to3d_TextChanged(sender As Object, e As System.EventArgs) Handles TBShiftMapE7.TextChanged
        TBShiftMapE7.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapE7.Text) Then
            colors = CDbl(TBShiftMapE7.Text) / 2
            TextBoxColor()
            TBShiftMapE7.BackColor = Color.FromArgb(color1, color2, color3)

            ' Text such as "90.0" matches a stored 90 here, so it shows the regular font even
            ' though Enter would not commit it, because TryParse rejects the decimal point.
            If CDbl(TBShiftMapE7.Text) = ShiftMapE(7) Then
                TBShiftMapE7.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

End Class
