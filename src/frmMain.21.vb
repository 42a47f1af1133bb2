' Handles keyboard editing of six cells of the shift-map grid, ED6 to ED11, and sends each
' committed value to the device over SerialPort1. Each cell has a KeyDown handler and a
' TextChanged handler. Arrow keys move focus to a neighbouring cell, PageUp and PageDown step the
' number by one, and Enter clamps, parses, converts and transmits it. A committed value is stored
' converted in LocalData(93, n) and as typed in ShiftMapED(n); then changes is set and AutoSave
' and UpdateShiftMap run. TextChanged recolours the cell through the shared colors, TextBoxColor
' and color1 to color3 sequence, and keeps the font bold until the text matches ShiftMapED(n).
Imports System.IO.Ports
Imports System.Text
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Data saving

#Region "shiftmap colors"

    'Shiftmap colors
#End Region


#Region "Economy Shift Mapping"
    '3 - 2
    Private Sub TextBox3to2c_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED6.KeyDown
        ' Arrow keys only move focus, and Up and Down jump by four (ED2 above, ED10 below), so the
        ' cells sit in rows of four. Leaving a cell this way commits nothing, so an unsent edit
        ' keeps its bold font.
        If e.KeyCode = Keys.Left Then
            TBShiftMapED5.Select()
        End If
        If e.KeyCode = Keys.Right Then
            TBShiftMapED7.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapED2.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapED10.Select()
        End If
        ' PageUp rounds the number and adds one only while it is below 250. A value already above
        ' 250, such as 300, is written back unchanged. Writing Text raises TB3to2c_TextChanged,
        ' which recolours the cell and makes it bold, and nothing is sent until Enter.
        If e.KeyCode = Keys.PageUp Then
            ' The IsNumeric guard leaves empty or non-numeric text untouched.
            If IsNumeric(TBShiftMapED6.Text) Then
                ' Rounding is half to even, so "12.5" becomes 12 and PageUp then shows 13.
                Dim p As Double = Math.Round(CDbl(TBShiftMapED6.Text))
                If p < 250 Then
                    p = p + 1
                End If
                TBShiftMapED6.Text = CStr(p)
            End If
        End If
        ' PageDown mirrors PageUp with a floor of 0, so it can show 0 even though Enter raises
        ' anything below 1. For example, 1 steps down to 0, and pressing Enter then commits 1.
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapED6.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED6.Text))
                If p > 0 Then
                    p = p - 1
                End If
                TBShiftMapED6.Text = CStr(p)
            End If
        End If
        ' Enter is the only key that commits. SuppressKeyPress keeps the key press from being
        ' passed on to the TextBox after this handler.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapED6.Text) Then
                ' These comparisons are late-bound between a String and a number, so the text is
                ' converted to a number first: "0" or "-3" becomes "1" and "300" becomes "250".
                ' Each assignment stores the Integer's string form and raises TextChanged.
                If TBShiftMapED6.Text < 1 Then
                    TBShiftMapED6.Text = 1
                End If
                If TBShiftMapED6.Text > 250 Then
                    TBShiftMapED6.Text = 250
                End If
            ElseIf TBShiftMapED6.Text <> "" Then
                ' Non-empty text that is not numeric, such as "abc", is replaced by 8 and then
                ' committed as 8. Empty text is left empty, fails TryParse below and sends
                ' nothing.
                TBShiftMapED6.Text = 8
            End If
            ' Text such as "12.5" passes IsNumeric and the clamp but fails here. In that case
            ' ShiftMapED(6) keeps its value and the rest of the Enter flow is skipped.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapED6.Text, parsed) Then
                'If int succesfully parsed'
                Dim p As Integer = CInt(TBShiftMapED6.Text)
                ' When StandardMeasure is False the value is divided by 1.609 and CInt rounds half
                ' to even. So 8 becomes 5 (4.97), 1 stays 1 (0.62) and 250 becomes 155 (155.38),
                ' while the box and ShiftMapED(6) keep the unconverted number.
                If Not StandardMeasure Then
                    p = CInt(p / 1.609)
                End If
                ' LocalData is indexed by the same two numbers that go out as the frame's id
                ' bytes, so LocalData(93, 6) holds exactly the figure transmitted for this cell.
                LocalData(93, 6) = CInt(p)
                ' GetBytes on an Integer gives four bytes in the machine's byte order, least
                ' significant first on little-endian hardware, so 5 goes out as 5, 0, 0, 0.
                Dim value As Byte() = BitConverter.GetBytes(CInt(p))
                Dim pids() As Byte = {93, 6}
                ' The frame is '<', the id bytes 93 and 6, four value bytes and '>', eight bytes
                ' in all; for 5 it reads '<' 93 6 5 0 0 0 '>'. Each write checks IsOpen on its
                ' own. The steps after the frame run whether the port is open or not.
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(pids, 0, pids.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(">")
                End If
                'colors for shiftmap
                colors = TBShiftMapED6.Text / 2
                ' The order here must be kept: colors is set from the text first, TextBoxColor is
                ' called next, and only then are color1, color2 and color3 read. colors is half
                ' the shown value, so 250 gives 125.
                TextBoxColor()
                TBShiftMapED6.BackColor = Color.FromArgb(color1, color2, color3)
                ' Regular weight marks the cell as committed. This has to follow every Text
                ' assignment above, because each of them raised TextChanged, and ShiftMapED(6)
                ' still held the old value at that point, so the font was left bold.
                TBShiftMapED6.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapED keeps the number as typed, not the converted figure in LocalData, and
                ' TextChanged compares the box's text with it to choose bold or regular.
                ShiftMapED(6) = CInt(TBShiftMapED6.Text)
                ' changes and ShiftMapED(6) are both updated before AutoSave and UpdateShiftMap
                ' are called, so both calls see the new value.
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 3-2" & vbNewLine)
                Call AutoSave()
                Call UpdateShiftMap()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs on every text change, whether typed or written by the KeyDown handler's PageUp,
    ''' PageDown, clamp or fallback code. It sets bold first and goes back to regular only when the
    ''' text is numeric and equals ShiftMapED(6). Empty or non-numeric text therefore stays bold and
    ''' keeps its previous background.
    ''' </summary>
    Private Sub TB3to2c_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapED6.TextChanged
        TBShiftMapED6.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED6.Text) Then
            ' The background follows the live value before Enter, through the same colors,
            ' TextBoxColor and color1 to color3 order as the commit path.
            colors = TBShiftMapED6.Text / 2
            TextBoxColor()
            TBShiftMapED6.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED6.Text = ShiftMapED(6) Then
                TBShiftMapED6.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Behaves like the ED6 handler. There is no Right branch, so ED7 ends its row: Left goes to
    ''' ED6, Up to ED3 and Down to ED11.
    ''' </summary>
    Private Sub TextBox3to2d_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED7.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapED6.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapED3.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapED11.Select()
        End If
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapED7.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED7.Text))
                If p < 250 Then
                    p = p + 1
                End If
                TBShiftMapED7.Text = CStr(p)
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapED7.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED7.Text))
                If p > 0 Then
                    p = p - 1
                End If
                TBShiftMapED7.Text = CStr(p)
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapED7.Text) Then
                If TBShiftMapED7.Text < 1 Then
                    TBShiftMapED7.Text = 1
                End If
                If TBShiftMapED7.Text > 250 Then
                    TBShiftMapED7.Text = 250
                End If
            ElseIf TBShiftMapED7.Text <> "" Then
                ' The fallback for non-numeric text here is 80, not the 8 used by ED6. With
                ' StandardMeasure False it is sent as 50 (80 / 1.609 = 49.72).
                TBShiftMapED7.Text = 80
            End If
            ' As with ED6, text that fails TryParse leaves ShiftMapED(7) as it was and skips sending.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapED7.Text, parsed) Then
                'If int succesfully parsed'
                Dim p As Integer = CInt(TBShiftMapED7.Text)
                If Not StandardMeasure Then
                    p = CInt(p / 1.609)
                End If
                LocalData(93, 7) = CInt(p)
                Dim value As Byte() = BitConverter.GetBytes(CInt(p))
                ' Only the second id byte differs between cells. Here it is 7, giving '<' 93 7,
                ' then the four value bytes and '>'.
                Dim pids() As Byte = {93, 7}
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(pids, 0, pids.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(">")
                End If
                'colors for shiftmap
                colors = TBShiftMapED7.Text / 2
                TextBoxColor()
                TBShiftMapED7.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED7.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapED(7) = CInt(TBShiftMapED7.Text)
                changes = True
                ' The status text is the same as ED6's, so the log does not say which of the two
                ' 3-2 cells was sent.
                RTBStatus.AppendText("Data sent to device... TCU economy 3-2" & vbNewLine)
                Call AutoSave()
                Call UpdateShiftMap()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same bold-until-committed and recolouring logic as the ED6 handler, compared against
    ''' ShiftMapED(7).
    ''' </summary>
    Private Sub TB3to2d_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapED7.TextChanged
        TBShiftMapED7.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED7.Text) Then
            colors = TBShiftMapED7.Text / 2
            TextBoxColor()
            TBShiftMapED7.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED7.Text = ShiftMapED(7) Then
                TBShiftMapED7.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    '4 - 3
    Private Sub TextBox4to3a_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED8.KeyDown
        ' There is no Left branch, so ED8 starts its row. Right goes to ED9, Up to ED4 and Down to
        ' ED12.
        If e.KeyCode = Keys.Right Then
            TBShiftMapED9.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapED4.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapED12.Select()
        End If
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapED8.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED8.Text))
                If p < 250 Then
                    p = p + 1
                End If
                TBShiftMapED8.Text = CStr(p)
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapED8.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED8.Text))
                If p > 0 Then
                    p = p - 1
                End If
                TBShiftMapED8.Text = CStr(p)
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapED8.Text) Then
                If TBShiftMapED8.Text < 1 Then
                    TBShiftMapED8.Text = 1
                End If
                If TBShiftMapED8.Text > 250 Then
                    TBShiftMapED8.Text = 250
                End If
            ElseIf TBShiftMapED8.Text <> "" Then
                ' The fallback is 12. With StandardMeasure False, 12 / 1.609 = 7.46, so 7 is sent
                ' and stored in LocalData(93, 8) while the box and ShiftMapED(8) show 12.
                TBShiftMapED8.Text = 12
            End If
            ' As with ED6, text that fails TryParse leaves ShiftMapED(8) as it was and skips sending.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapED8.Text, parsed) Then
                'If int succesfully parsed'
                Dim p As Integer = CInt(TBShiftMapED8.Text)
                If Not StandardMeasure Then
                    p = CInt(p / 1.609)
                End If
                LocalData(93, 8) = CInt(p)
                Dim value As Byte() = BitConverter.GetBytes(CInt(p))
                ' The id bytes 93 and 8 match the LocalData index just written.
                Dim pids() As Byte = {93, 8}
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(pids, 0, pids.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(">")
                End If
                'colors for shiftmap
                colors = TBShiftMapED8.Text / 2
                TextBoxColor()
                TBShiftMapED8.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED8.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapED(8) = CInt(TBShiftMapED8.Text)
                changes = True
                ' All four cells ED8 to ED11 log the same 4-3 message.
                RTBStatus.AppendText("Data sent to device... TCU economy 4-3" & vbNewLine)
                Call AutoSave()
                Call UpdateShiftMap()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same logic as the other TextChanged handlers, compared against ShiftMapED(8).
    ''' </summary>
    Private Sub TB4to3a_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapED8.TextChanged
        TBShiftMapED8.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED8.Text) Then
            colors = TBShiftMapED8.Text / 2
            TextBoxColor()
            TBShiftMapED8.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED8.Text = ShiftMapED(8) Then
                TBShiftMapED8.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
    ''' <summary>
    ''' A middle cell with all four arrows: Left goes to ED8, Right to ED10, Up to ED5 and Down to
    ''' ED13.
    ''' </summary>
    Private Sub TextBox4to3b_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED9.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapED8.Select()
        End If
        If e.KeyCode = Keys.Right Then
            TBShiftMapED10.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapED5.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapED13.Select()
        End If
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapED9.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED9.Text))
                If p < 250 Then
                    p = p + 1
                End If
                TBShiftMapED9.Text = CStr(p)
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapED9.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED9.Text))
                If p > 0 Then
                    p = p - 1
                End If
                TBShiftMapED9.Text = CStr(p)
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapED9.Text) Then
                If TBShiftMapED9.Text < 1 Then
                    TBShiftMapED9.Text = 1
                End If
                If TBShiftMapED9.Text > 250 Then
                    TBShiftMapED9.Text = 250
                End If
            ElseIf TBShiftMapED9.Text <> "" Then
                ' Non-numeric text falls back to 12, the same as ED8 and ED10.
                TBShiftMapED9.Text = 12
            End If
            ' As with ED6, text that fails TryParse leaves ShiftMapED(9) as it was and skips sending.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapED9.Text, parsed) Then
                'If int succesfully parsed'
                Dim p As Integer = CInt(TBShiftMapED9.Text)
                If Not StandardMeasure Then
                    p = CInt(p / 1.609)
                End If
                LocalData(93, 9) = CInt(p)
                Dim value As Byte() = BitConverter.GetBytes(CInt(p))
                ' The id bytes are 93 and 9; the rest of the frame layout is unchanged.
                Dim pids() As Byte = {93, 9}
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(pids, 0, pids.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(">")
                End If
                'colors for shiftmap
                colors = TBShiftMapED9.Text / 2
                TextBoxColor()
                TBShiftMapED9.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED9.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapED(9) = CInt(TBShiftMapED9.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 4-3" & vbNewLine)
                Call AutoSave()
                Call UpdateShiftMap()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Bold until the text matches ShiftMapED(9), which is updated only on a successful Enter.
    ''' </summary>
    Private Sub TB4to3b_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapED9.TextChanged
        TBShiftMapED9.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED9.Text) Then
            colors = TBShiftMapED9.Text / 2
            TextBoxColor()
            TBShiftMapED9.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED9.Text = ShiftMapED(9) Then
                TBShiftMapED9.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Up goes to ED6 and Down to ED14, four cells away in each direction, while Left and Right
    ''' reach ED9 and ED11.
    ''' </summary>
    Private Sub TextBox4to3c_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED10.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapED9.Select()
        End If
        If e.KeyCode = Keys.Right Then
            TBShiftMapED11.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapED6.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapED14.Select()
        End If
        ' PageUp on text such as "abc" does nothing, because IsNumeric fails and the text stays
        ' until Enter replaces it with 12.
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapED10.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED10.Text))
                If p < 250 Then
                    p = p + 1
                End If
                TBShiftMapED10.Text = CStr(p)
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapED10.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED10.Text))
                If p > 0 Then
                    p = p - 1
                End If
                TBShiftMapED10.Text = CStr(p)
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapED10.Text) Then
                If TBShiftMapED10.Text < 1 Then
                    TBShiftMapED10.Text = 1
                End If
                If TBShiftMapED10.Text > 250 Then
                    TBShiftMapED10.Text = 250
                End If
            ElseIf TBShiftMapED10.Text <> "" Then
                ' The fallback is 12, which commits as 7 in LocalData(93, 10) when StandardMeasure
                ' is False.
                TBShiftMapED10.Text = 12
            End If
            ' As with ED6, text that fails TryParse leaves ShiftMapED(10) as it was and skips sending.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapED10.Text, parsed) Then
                'If int succesfully parsed'
                Dim p As Integer = CInt(TBShiftMapED10.Text)
                If Not StandardMeasure Then
                    p = CInt(p / 1.609)
                End If
                LocalData(93, 10) = CInt(p)
                Dim value As Byte() = BitConverter.GetBytes(CInt(p))
                ' The id bytes are 93 and 10.
                Dim pids() As Byte = {93, 10}
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(pids, 0, pids.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(">")
                End If
                'colors for shiftmap
                colors = TBShiftMapED10.Text / 2
                TextBoxColor()
                TBShiftMapED10.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED10.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapED(10) = CInt(TBShiftMapED10.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 4-3" & vbNewLine)
                Call AutoSave()
                Call UpdateShiftMap()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same logic as the other TextChanged handlers, compared against ShiftMapED(10).
    ''' </summary>
    Private Sub TB4to3c_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapED10.TextChanged
        TBShiftMapED10.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED10.Text) Then
            colors = TBShiftMapED10.Text / 2
            TextBoxColor()
            TBShiftMapED10.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED10.Text = ShiftMapED(10) Then
                TBShiftMapED10.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
    ''' <summary>
    ''' There is no Right branch, so ED11 ends its row. Left goes to ED10, Up to ED7 and Down to
    ''' ED15.
    ''' </summary>
    Private Sub TextBox4to3d_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED11.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapED10.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapED7.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapED15.Select()
        End If
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapED11.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED11.Text))
                If p < 250 Then
                    p = p + 1
                End If
                TBShiftMapED11.Text = CStr(p)
            End If
        End If
        ' PageDown leaves a negative value such as "-2" as it is, since p > 0 is False. Enter
        ' later lifts it to 1.
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapED11.Text) Then
                Dim p As Double = Math.Round(CDbl(TBShiftMapED11.Text))
                If p > 0 Then
                    p = p - 1
                End If
                TBShiftMapED11.Text = CStr(p)
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapED11.Text) Then
                If TBShiftMapED11.Text < 1 Then
                    TBShiftMapED11.Text = 1
                End If
                If TBShiftMapED11.Text > 250 Then
                    TBShiftMapED11.Text = 250
                End If
            ElseIf TBShiftMapED11.Text <> "" Then
                ' The fallback is 140. With StandardMeasure False it is sent as 87 (140 / 1.609 =
                ' 87.01).
                TBShiftMapED11.Text = 140
            End If
            ' As with ED6, text that fails TryParse leaves ShiftMapED(11) as it was and skips sending.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapED11.Text, parsed) Then
                'If int succesfully parsed'
                Dim p As Integer = CInt(TBShiftMapED11.Text)
                If Not StandardMeasure Then
                    p = CInt(p / 1.609)
                End If
                LocalData(93, 11) = CInt(p)
                Dim value As Byte() = BitConverter.GetBytes(CInt(p))
                ' The id bytes are 93 and 11, the last cell handled here.
                Dim pids() As Byte = {93, 11}
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write("<")
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(pids, 0, pids.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(value, 0, value.Length)
                End If
                If SerialPort1.IsOpen() Then
                    SerialPort1.Write(">")
                End If
                'colors for shiftmap
                colors = TBShiftMapED11.Text / 2
                TextBoxColor()
                TBShiftMapED11.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED11.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapED(11) is set only after the frame is written and the cell is
                ' recoloured. If TryParse fails, it keeps its earlier value.
                ShiftMapED(11) = CInt(TBShiftMapED11.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 4-3" & vbNewLine)
                Call AutoSave()
                Call UpdateShiftMap()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same logic as the other TextChanged handlers, compared against ShiftMapED(11).
    ''' </summary>
    Private Sub TB4to3d_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapED11.TextChanged
        TBShiftMapED11.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED11.Text) Then
            colors = TBShiftMapED11.Text / 2
            TextBoxColor()
            TBShiftMapED11.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED11.Text = ShiftMapED(11) Then
                TBShiftMapED11.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub
#End Region

End Class
