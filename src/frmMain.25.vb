' Handles keyboard editing for six shift-map cells, TBShiftMapS10 through TBShiftMapS15, each with
' a KeyDown handler and a TextChanged handler. Arrow keys move focus across a grid four boxes
' wide, and Page Up and Page Down step the text by one. Enter clamps the text, stores it in
' LocalData(94, n) and ShiftMapS(n), sends an eight-byte frame over SerialPort1, then calls
' AutoSave and UpdateShiftMapS. The TextChanged handlers share the colors, color1, color2 and
' color3 fields with TextBoxColor. They keep a box bold until its number matches ShiftMapS(n), and
' the KeyDown handlers share that state too.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "TCU - 3-4"

    ''' <summary>
    ''' Cells sit in rows of four, so Up and Down move by four boxes and Left and Right move by one.
    ''' Enter clamps, converts, sends and saves the cell.
    ''' </summary>
    Private Sub TextBox3to4cs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapS10.KeyDown
        ' Arrow keys only move focus and never commit, so a bold uncommitted edit stays
        ' uncommitted and unsent when the user leaves the box.
        If e.KeyCode = Keys.Left Then TBShiftMapS9.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapS11.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS6.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS14.Select()
        ' Stepping keeps the text within 0 to 250, and a decimal entry is rounded to a whole
        ' number first, so "12.5" becomes 13 after one Page Up. Changing Text raises TextChanged,
        ' which turns the box bold until Enter commits it.
        If e.KeyCode = Keys.PageUp Then
            ' Non-numeric or empty text makes Page Up do nothing. The step starts from the rounded
            ' value, so 249.6 rounds to 250 and stays 250, while 249.4 rounds to 249 and becomes
            ' 250.
            If IsNumeric(TBShiftMapS10.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapS10.Text))
                If value < 250 Then value += 1
                TBShiftMapS10.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            ' Page Down stops at 0, not at 1, so 0.4 rounds to 0 and stays there.
            If IsNumeric(TBShiftMapS10.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapS10.Text))
                If value > 0 Then value -= 1
                TBShiftMapS10.Text = value
            End If
        End If
        ' SuppressKeyPress keeps Enter from reaching the box as a keystroke.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Out-of-range numbers are pulled to 1 or 250, so a 0 reached with Page Down is sent
            ' as 1. Non-numeric text becomes 15, and an empty box stays empty.
            If IsNumeric(TBShiftMapS10.Text) Then
                ' Each comparison reads Text again, so once the first line sets "1" the second
                ' sees 1 and leaves it alone. 0.6 becomes 1 and 250.2 becomes 250, which are both
                ' whole numbers the parse below accepts. An in-range decimal such as 3.7 is left
                ' untouched.
                If CDbl(TBShiftMapS10.Text) < 1 Then TBShiftMapS10.Text = 1
                If CDbl(TBShiftMapS10.Text) > 250 Then TBShiftMapS10.Text = 250
            Else
                ' The replacement raises TextChanged, which recolors the box for 15 and compares
                ' 15 with ShiftMapS(10).
                If TBShiftMapS10.Text <> "" Then TBShiftMapS10.Text = 15
            End If
            ' The text must parse as a whole number. An empty box or a decimal such as "12.5"
            ' fails here, and nothing is stored or sent.
            Dim parsed As Integer
            ' Integer parsing allows surrounding spaces and a leading sign, so " 40 " passes here
            ' and CInt below reads the same 40.
            If Int32.TryParse(TBShiftMapS10.Text, parsed) Then
                Dim Rdata As Integer = CInt(TBShiftMapS10.Text)
                ' Assigning the Double quotient to an Integer rounds it. For example, 100 / 1.609
                ' = 62.15 gives 62, and 250 / 1.609 = 155.4 gives 155.
                If StandardMeasure = False Then Rdata = (Rdata / 1.609)
                ' LocalData holds the converted figure that goes to the device, while
                ' ShiftMapS(10) further down holds the figure as displayed. In metric mode the two
                ' differ, for example 62 here against 100 there.
                LocalData(94, 10) = Rdata
                ' GetBytes gives four bytes in the machine's byte order, so on a little-endian
                ' machine 62 goes out as 3E 00 00 00.
                Dim byteData As Byte() = BitConverter.GetBytes(Rdata)
                ' The first byte is 94 for every cell in this file, and the second is the cell
                ' number, the same pair of indices used for LocalData above.
                Dim s20 As Byte() = {94, 10}
                ' The frame is "<", row 94 and the cell number, the four data bytes, then ">",
                ' which is eight bytes in all. Each write checks the port separately. When the
                ' port is closed nothing goes out, but LocalData, ShiftMapS, the status line and
                ' the autosave are still updated.
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(s20, 0, s20.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(byteData, 0, byteData.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                ' The color follows half the displayed value, taken before unit conversion. 250
                ' gives 125, and 15 gives 8 because 7.5 rounds to even.
                colors = CDbl(TBShiftMapS10.Text) / 2
                ' TextBoxColor runs only after colors is set, and color1, color2 and color3 are
                ' read right after it, so these three lines have to stay in this order.
                TextBoxColor()
                TBShiftMapS10.BackColor = Color.FromArgb(color1, color2, color3)
                ' Regular font marks the cell as committed. This has to run after the clamping
                ' above, because those Text changes raised TextChanged and turned the box bold
                ' again.
                TBShiftMapS10.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' Storing the number here lets TB3to4cs_TextChanged show a later edit of the same
                ' number, such as "250.0" against 250, in regular font.
                ShiftMapS(10) = CInt(TBShiftMapS10.Text)
                ' changes is set only by a committed Enter, never by typing or by Page Up and Page
                ' Down alone.
                changes = True
                ' The label says 3-4 for both TBShiftMapS10 and TBShiftMapS11, while the four
                ' boxes in the next region print 4-5.
                RTBStatus.AppendText("Data sent to device... TCU sport 3-4" + vbCrLf)
                ' AutoSave runs before UpdateShiftMapS, once LocalData and ShiftMapS both hold the
                ' new value.
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the box in bold while its text differs from the committed ShiftMapS(10) value, and
    ''' recolors it as the user types. Non-numeric text keeps the bold font and the last color.
    ''' </summary>
    Private Sub TB3to4cs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapS10.TextChanged
        ' The font is rebuilt from TBShiftMapE0's font, so every box gets that box's family and
        ' size rather than keeping its own.
        TBShiftMapS10.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS10.Text) Then
            ' The IsNumeric check above allows the string to be divided directly, and the quotient
            ' is rounded into colors.
            colors = TBShiftMapS10.Text / 2
            TextBoxColor()
            TBShiftMapS10.BackColor = Color.FromArgb(color1, color2, color3)
            ' The comparison is numeric, so "050" matches a stored 50 and the box returns to
            ' regular.
            If CDbl(TBShiftMapS10.Text) = ShiftMapS(10) Then
                TBShiftMapS10.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' There is no Right key here because this box ends its row.
    ''' </summary>
    Private Sub TextBox3to4ds_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapS11.KeyDown
        ' Left, Up and Down lead to TBShiftMapS10, TBShiftMapS7 and TBShiftMapS15: one cell back,
        ' and four cells up or down.
        If e.KeyCode = Keys.Left Then TBShiftMapS10.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS7.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS15.Select()
        If e.KeyCode = Keys.PageUp Then
            ' Stepping works as in TBShiftMapS10's handler, so 250 stays 250 on Page Up and 0
            ' stays 0 on Page Down.
            If IsNumeric(TBShiftMapS11.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapS11.Text))
                If value < 250 Then value += 1
                TBShiftMapS11.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS11.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapS11.Text))
                If value > 0 Then value -= 1
                TBShiftMapS11.Text = value
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Clamping matches TBShiftMapS10, so 0 becomes 1 and 300 becomes 250 before parsing.
            If IsNumeric(TBShiftMapS11.Text) Then
                If CDbl(TBShiftMapS11.Text) < 1 Then TBShiftMapS11.Text = 1
                If CDbl(TBShiftMapS11.Text) > 250 Then TBShiftMapS11.Text = 250
            Else
                ' Non-numeric text in this cell becomes 150 rather than 15.
                If TBShiftMapS11.Text <> "" Then TBShiftMapS11.Text = 150
            End If
            Dim parsed As Integer
            ' Only whole numbers commit. "7.5" stays bold, and nothing is sent, stored or saved.
            If Int32.TryParse(TBShiftMapS11.Text, parsed) Then
                Dim Rdata As Integer = CInt(TBShiftMapS11.Text)
                ' In metric mode 150 becomes 150 / 1.609 = 93.2, which is stored and sent as 93.
                If StandardMeasure = False Then Rdata = (Rdata / 1.609)
                LocalData(94, 11) = Rdata
                Dim byteData As Byte() = BitConverter.GetBytes(Rdata)
                ' The frame for that value is "<", then 94 and 11, then the four bytes of 93, then
                ' ">".
                Dim s20 As Byte() = {94, 11}
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(s20, 0, s20.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(byteData, 0, byteData.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                ' A substituted 150 gives colors a value of 75.
                colors = CDbl(TBShiftMapS11.Text) / 2
                TextBoxColor()
                TBShiftMapS11.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapS11.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapS(11) keeps the displayed 150, not the converted 93.
                ShiftMapS(11) = CInt(TBShiftMapS11.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 3-4" + vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' When Enter substitutes 150, this handler runs before ShiftMapS(11) is updated. The box
    ''' therefore stays bold until the Enter branch sets the regular font itself.
    ''' </summary>
    Private Sub TB3to4ds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapS11.TextChanged
        TBShiftMapS11.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS11.Text) Then
            colors = TBShiftMapS11.Text / 2
            TextBoxColor()
            TBShiftMapS11.BackColor = Color.FromArgb(color1, color2, color3)
            ' Editing back to the committed number, even written as "150.0", clears the bold
            ' without pressing Enter.
            If CDbl(TBShiftMapS11.Text) = ShiftMapS(11) Then
                TBShiftMapS11.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

#End Region

#Region "TCU - 4-5"

    ''' <summary>
    ''' There is no Left key here because this box starts its row.
    ''' </summary>
    Private Sub TextBox4to5as_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapS12.KeyDown
        ' Right goes to TBShiftMapS13, Up to TBShiftMapS8 in the row above and Down to
        ' TBShiftMapS16 in the row below.
        If e.KeyCode = Keys.Right Then TBShiftMapS13.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS8.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS16.Select()
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS12.Text) Then
                ' Math.Round sends a half to the even neighbour, so 12.5 rounds to 12: Page Up
                ' shows 13 and Page Down shows 11.
                Dim value As Double = Math.Round(CDbl(TBShiftMapS12.Text))
                If value < 250 Then value += 1
                TBShiftMapS12.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS12.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapS12.Text))
                If value > 0 Then value -= 1
                TBShiftMapS12.Text = value
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Clamping and the fallback of 15 match TBShiftMapS10, so "x" is committed as 15.
            If IsNumeric(TBShiftMapS12.Text) Then
                If CDbl(TBShiftMapS12.Text) < 1 Then TBShiftMapS12.Text = 1
                If CDbl(TBShiftMapS12.Text) > 250 Then TBShiftMapS12.Text = 250
            Else
                If TBShiftMapS12.Text <> "" Then TBShiftMapS12.Text = 15
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS12.Text, parsed) Then
                Dim Rdata As Integer = CInt(TBShiftMapS12.Text)
                ' For example, 40 in metric mode gives 40 / 1.609 = 24.86, which is stored and
                ' sent as 25.
                If StandardMeasure = False Then Rdata = (Rdata / 1.609)
                LocalData(94, 12) = Rdata
                Dim byteData As Byte() = BitConverter.GetBytes(Rdata)
                ' LocalData and the frame both carry cell 12 as the second index.
                Dim s20 As Byte() = {94, 12}
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(s20, 0, s20.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(byteData, 0, byteData.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                colors = CDbl(TBShiftMapS12.Text) / 2
                TextBoxColor()
                TBShiftMapS12.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapS12.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapS(12) keeps the displayed 40 while LocalData(94, 12) keeps 25.
                ShiftMapS(12) = CInt(TBShiftMapS12.Text)
                changes = True
                ' From this cell onward the status line names 4-5.
                RTBStatus.AppendText("Data sent to device... TCU sport 4-5" + vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Typing 4 then 0 raises this handler twice. "4" recolors with 2 and "40" with 20, and each
    ''' stays bold unless it equals ShiftMapS(12).
    ''' </summary>
    Private Sub TB4to5as_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapS12.TextChanged
        TBShiftMapS12.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS12.Text) Then
            colors = TBShiftMapS12.Text / 2
            TextBoxColor()
            TBShiftMapS12.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapS12.Text) = ShiftMapS(12) Then
                TBShiftMapS12.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    Private Sub TextBox4to5bs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapS13.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapS12.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapS14.Select()
        ' Up leads to TBShiftMapS9 and Down to TBShiftMapS17, four cells each way.
        If e.KeyCode = Keys.Up Then TBShiftMapS9.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS17.Select()
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS13.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapS13.Text))
                ' At 250 the step adds nothing, but Text is still written back from the rounded
                ' value, so "250.3" becomes "250".
                If value < 250 Then value += 1
                TBShiftMapS13.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS13.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapS13.Text))
                ' In the same way, "0.3" rounds to 0 and is written back as "0".
                If value > 0 Then value -= 1
                TBShiftMapS13.Text = value
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS13.Text) Then
                If CDbl(TBShiftMapS13.Text) < 1 Then TBShiftMapS13.Text = 1
                ' After both clamps, a committed ShiftMapS(13) lies between 1 and 250.
                If CDbl(TBShiftMapS13.Text) > 250 Then TBShiftMapS13.Text = 250
            Else
                If TBShiftMapS13.Text <> "" Then TBShiftMapS13.Text = 15
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS13.Text, parsed) Then
                Dim Rdata As Integer = CInt(TBShiftMapS13.Text)
                ' The minimum of 1 still sends 1 in metric mode, because 1 / 1.609 = 0.62 rounds
                ' to 1.
                If StandardMeasure = False Then Rdata = (Rdata / 1.609)
                LocalData(94, 13) = Rdata
                Dim byteData As Byte() = BitConverter.GetBytes(Rdata)
                ' The frame for this cell starts with "<", 94 and 13.
                Dim s20 As Byte() = {94, 13}
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(s20, 0, s20.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(byteData, 0, byteData.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                colors = CDbl(TBShiftMapS13.Text) / 2
                TextBoxColor()
                TBShiftMapS13.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapS13.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' The stored value uses the same units as the text, which is what the TextChanged
                ' comparison below expects.
                ShiftMapS(13) = CInt(TBShiftMapS13.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 4-5" + vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    Private Sub TB4to5bs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapS13.TextChanged
        TBShiftMapS13.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS13.Text) Then
            colors = TBShiftMapS13.Text / 2
            TextBoxColor()
            TBShiftMapS13.BackColor = Color.FromArgb(color1, color2, color3)
            ' The comparison uses the unconverted ShiftMapS(13), so the bold state follows
            ' displayed units in either measurement mode.
            If CDbl(TBShiftMapS13.Text) = ShiftMapS(13) Then
                TBShiftMapS13.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' TBShiftMapS14 sits inside its row, so all four arrows move focus: Left to 13, Right to 15,
    ''' Up to 10 and Down to 18.
    ''' </summary>
    Private Sub TextBox4to5cs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapS14.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapS13.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapS15.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS10.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS18.Select()
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS14.Text) Then
                ' As in the other cells, non-numeric text ignores Page Up, and a decimal is
                ' rounded before stepping.
                Dim value As Double = Math.Round(CDbl(TBShiftMapS14.Text))
                If value < 250 Then value += 1
                TBShiftMapS14.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS14.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapS14.Text))
                If value > 0 Then value -= 1
                TBShiftMapS14.Text = value
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS14.Text) Then
                If CDbl(TBShiftMapS14.Text) < 1 Then TBShiftMapS14.Text = 1
                If CDbl(TBShiftMapS14.Text) > 250 Then TBShiftMapS14.Text = 250
            Else
                ' Non-numeric text in this cell falls back to 15, like TBShiftMapS10,
                ' TBShiftMapS12 and TBShiftMapS13.
                If TBShiftMapS14.Text <> "" Then TBShiftMapS14.Text = 15
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS14.Text, parsed) Then
                Dim Rdata As Integer = CInt(TBShiftMapS14.Text)
                ' For example, 120 in metric mode gives 120 / 1.609 = 74.58, which is stored and
                ' sent as 75.
                If StandardMeasure = False Then Rdata = (Rdata / 1.609)
                LocalData(94, 14) = Rdata
                Dim byteData As Byte() = BitConverter.GetBytes(Rdata)
                Dim s20 As Byte() = {94, 14}
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(s20, 0, s20.Length)
                ' Four data bytes follow even when the value fits in one, so on a little-endian
                ' machine 75 goes out as 4B 00 00 00.
                If SerialPort1.IsOpen = True Then SerialPort1.Write(byteData, 0, byteData.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                colors = CDbl(TBShiftMapS14.Text) / 2
                TextBoxColor()
                TBShiftMapS14.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapS14.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapS(14) keeps 120 while LocalData(94, 14) keeps 75.
                ShiftMapS(14) = CInt(TBShiftMapS14.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 4-5" + vbCrLf)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    Private Sub TB4to5cs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapS14.TextChanged
        TBShiftMapS14.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS14.Text) Then
            colors = TBShiftMapS14.Text / 2
            TextBoxColor()
            TBShiftMapS14.BackColor = Color.FromArgb(color1, color2, color3)
            ' A value that only differs in form, such as "0120", still counts as equal and shows
            ' regular.
            If CDbl(TBShiftMapS14.Text) = ShiftMapS(14) Then
                TBShiftMapS14.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' There is no Right key here because this box ends its row.
    ''' </summary>
    Private Sub TextBox4to5ds_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapS15.KeyDown
        ' Left leads to TBShiftMapS14, Up to TBShiftMapS11 and Down to TBShiftMapS19.
        If e.KeyCode = Keys.Left Then TBShiftMapS14.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS11.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS19.Select()
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS15.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapS15.Text))
                If value < 250 Then value += 1
                TBShiftMapS15.Text = value
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS15.Text) Then
                Dim value As Double = Math.Round(CDbl(TBShiftMapS15.Text))
                If value > 0 Then value -= 1
                TBShiftMapS15.Text = value
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS15.Text) Then
                ' Clamping works as in the other cells: 0.2 becomes 1 and 999 becomes 250.
                If CDbl(TBShiftMapS15.Text) < 1 Then TBShiftMapS15.Text = 1
                If CDbl(TBShiftMapS15.Text) > 250 Then TBShiftMapS15.Text = 250
            Else
                ' Non-numeric text becomes 150 here, as it does for TBShiftMapS11.
                If TBShiftMapS15.Text <> "" Then TBShiftMapS15.Text = 150
            End If
            Dim parsed As Integer
            ' A fallback of 150 parses and commits just like a typed 150.
            If Int32.TryParse(TBShiftMapS15.Text, parsed) Then
                Dim Rdata As Integer = CInt(TBShiftMapS15.Text)
                ' In metric mode 150 sends 93, as it does for TBShiftMapS11.
                If StandardMeasure = False Then Rdata = (Rdata / 1.609)
                LocalData(94, 15) = Rdata
                Dim byteData As Byte() = BitConverter.GetBytes(Rdata)
                Dim s20 As Byte() = {94, 15}
                If SerialPort1.IsOpen = True Then SerialPort1.Write("<")
                If SerialPort1.IsOpen = True Then SerialPort1.Write(s20, 0, s20.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(byteData, 0, byteData.Length)
                If SerialPort1.IsOpen = True Then SerialPort1.Write(">")
                ' colors gets 75 for a text of 150.
                colors = CDbl(TBShiftMapS15.Text) / 2
                TextBoxColor()
                TBShiftMapS15.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapS15.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapS(15) is set only here, so TB4to5ds_TextChanged compares edits against
                ' the last committed value.
                ShiftMapS(15) = CInt(TBShiftMapS15.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 4-5" + vbCrLf)
                AutoSave()
                ' UpdateShiftMapS is the last call of every commit in this file.
                UpdateShiftMapS()
            End If
        End If
    End Sub

    Private Sub TB4to5ds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapS15.TextChanged
        TBShiftMapS15.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS15.Text) Then
            colors = TBShiftMapS15.Text / 2
            TextBoxColor()
            TBShiftMapS15.BackColor = Color.FromArgb(color1, color2, color3)
            ' Bold stays on while the text differs from ShiftMapS(15), and it also stays on for
            ' non-numeric text, which skips this check.
            If CDbl(TBShiftMapS15.Text) = ShiftMapS(15) Then
                TBShiftMapS15.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

#End Region

End Class
