' Handles keyboard editing of six numeric boxes in a shift-map grid: four in the ShiftMapS row
' (indices 16–19) and two in the ShiftMapSD row (indices 0–1). In each box's KeyDown handler,
' arrow keys move focus to neighbouring boxes, PageUp and PageDown step the value, and Enter
' clamps the value to 1–250. Enter then divides the value by 1.609 when StandardMeasure is False
' and writes an eight-byte frame to SerialPort1: "<", two index bytes, four value bytes, ">". Each
' box's TextChanged handler recolours the box from half its value and keeps it bold until its text
' matches the committed entry in ShiftMapS or ShiftMapSD. A committed edit updates LocalData and
' the matching array, sets changes, logs to RTBStatus, and calls AutoSave and then
' UpdateShiftMapS.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Right goes to S17 and Up to S12, four indices back, so the S12–S15 boxes sit above this row.
    ''' Left and Down are not handled for this box.
    ''' </summary>
    Private Sub TextBox5to6as_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapS16.KeyDown

        If e.KeyCode = Keys.Right Then TBShiftMapS17.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS12.Select()

        ' PageUp rounds first, so "12.5" becomes 12 under Math.Round's round-half-to-even rule and
        ' then 13. A value of 250 or more is written back rounded but not raised. Writing Text
        ' fires TB5to6as_TextChanged, which bolds and recolours the box.
        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS16.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapS16.Text))
                If temp < 250 Then temp += 1
                TBShiftMapS16.Text = temp
            End If
        End If

        ' PageDown stops at 0, one below the floor that Enter applies, so a stepped-down 0 is
        ' raised to 1 only when Enter is pressed.
        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS16.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapS16.Text))
                If temp > 0 Then temp -= 1
                TBShiftMapS16.Text = temp
            End If
        End If

        ' Enter is the only key that commits. It normalises the text, then sends, stores and saves
        ' only if the result parses as a whole number. Empty text stays empty, fails TryParse, and
        ' leaves everything unchanged.
        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True ' this gets rid of the pesky beep on enter key press

            ' VB converts the text to a number for these comparisons, so "0" becomes 1 and "300"
            ' becomes 250. Each assignment fires TextChanged before anything is committed.
            If IsNumeric(TBShiftMapS16.Text) = True Then
                If TBShiftMapS16.Text < 1 Then TBShiftMapS16.Text = 1
                If TBShiftMapS16.Text > 250 Then TBShiftMapS16.Text = 250
            Else
                If TBShiftMapS16.Text = "" = False Then TBShiftMapS16.Text = 15 ' Places 15 in box if non-numeric value is entered
            End If

            ' TryParse writes into a local, so ShiftMapS(16) keeps its committed value when it fails. Text
            ' such as "12.5" passes IsNumeric and the clamp but fails here, so it is not sent.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS16.Text, parsed) = True Then

                ' TryParse has already accepted this text, so the implicit conversion gives the
                ' same whole number as parsed.
                Dim int As Integer = TBShiftMapS16.Text

                ' Dividing an Integer by 1.609 gives a Double that is rounded back to Integer on
                ' assignment: 100 becomes 62 (62.15), and the 250 ceiling becomes 155 (155.37).
                ' Only this converted figure goes to LocalData and the device.
                If StandardMeasure = False Then int = int / 1.609

                LocalData(94, 16) = int

                ' GetBytes on an Integer yields four bytes in the platform's byte order, so the
                ' frame below is eight bytes in total.
                Dim intbytes() As Byte = BitConverter.GetBytes(int)
                ' &H5E and &H10 equal 94 and 16, the same indices used for LocalData just above,
                ' so the two must be changed together.
                Dim element() As Byte = {&H5E, &H10}
                ' Each write checks IsOpen again. When the port is closed, nothing is written, but
                ' LocalData, ShiftMapS, the status line and AutoSave below still run.
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write("<")
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(element, 0, element.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(intbytes, 0, intbytes.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(">")

                ' colors is shared form state. It must be set before TextBoxColor() runs, and
                ' color1–color3 are read straight after it. The displayed, unconverted figure is
                ' used, so 150 gives 75.
                colors = TBShiftMapS16.Text / 2

                TextBoxColor()
                TBShiftMapS16.BackColor = Color.FromArgb(color1, color2, color3)

                ' A regular font marks the value as committed. The clamp assignments above fired
                ' TextChanged while ShiftMapS(16) still held the old value and left the box bold,
                ' so the font is reset here.
                TBShiftMapS16.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapS keeps the text as shown in the box, while LocalData(94, 16) holds the
                ' figure after the optional 1.609 division.
                ShiftMapS(16) = TBShiftMapS16.Text

                ' These steps run only after both LocalData and ShiftMapS hold the new value, so
                ' AutoSave and UpdateShiftMapS see the committed entry.
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 5-6" & vbNewLine)
                Call AutoSave()

                UpdateShiftMapS()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Every text change bolds the box, including changes made by code. Non-numeric text stays bold
    ''' and keeps its old colour. Numeric text is recoloured and returns to regular only when it
    ''' equals ShiftMapS(16).
    ''' </summary>
    Private Sub TB5to6as_TextChanged(sender As System.Object, e As System.EventArgs) Handles TBShiftMapS16.TextChanged
        TBShiftMapS16.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS16.Text) = True Then
            colors = TBShiftMapS16.Text / 2
            TextBoxColor()
            TBShiftMapS16.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS16.Text = ShiftMapS(16) Then TBShiftMapS16.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub

    ''' <summary>
    ''' Left, Right and Up lead to S16, S18 and S13. Down is not handled.
    ''' </summary>
    Private Sub TextBox5to6bs_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapS17.KeyDown

        If e.KeyCode = Keys.Left Then TBShiftMapS16.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapS18.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS13.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS17.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapS17.Text))
                If temp < 250 Then temp += 1
                TBShiftMapS17.Text = temp
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS17.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapS17.Text))
                If temp > 0 Then temp -= 1
                TBShiftMapS17.Text = temp
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True ' this gets rid of the pesky beep on enter key press

            ' These are the same clamp rules as for S16: 1–250, with 15 as the fallback for
            ' non-numeric, non-empty text.
            If IsNumeric(TBShiftMapS17.Text) = True Then
                If TBShiftMapS17.Text < 1 Then TBShiftMapS17.Text = 1
                If TBShiftMapS17.Text > 250 Then TBShiftMapS17.Text = 250
            Else
                If TBShiftMapS17.Text = "" = False Then TBShiftMapS17.Text = 15 ' Places 15 in box if non-numeric value is entered
            End If

            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS17.Text, parsed) = True Then

                Dim int As Integer = TBShiftMapS17.Text

                ' With StandardMeasure False, an entry of 1 becomes 0.62 and rounds to 0, so the
                ' device receives 0 while the box shows 1.
                If StandardMeasure = False Then int = int / 1.609

                LocalData(94, 17) = int

                Dim intbytes() As Byte = BitConverter.GetBytes(int)
                ' &H11 is 17, matching LocalData(94, 17) and ShiftMapS(17).
                Dim element() As Byte = {&H5E, &H11}
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write("<")
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(element, 0, element.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(intbytes, 0, intbytes.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(">")

                colors = TBShiftMapS17.Text / 2

                TextBoxColor()
                TBShiftMapS17.BackColor = Color.FromArgb(color1, color2, color3)

                TBShiftMapS17.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapS(17) = TBShiftMapS17.Text

                changes = True
                ' The same "sport 5-6" text is logged for S16 through S19, so the log line alone
                ' does not show which box was sent.
                RTBStatus.AppendText("Data sent to device... TCU sport 5-6" & vbNewLine)
                Call AutoSave()

                UpdateShiftMapS()

            End If

        End If

    End Sub

    ''' <summary>
    ''' The bold font set here is the only visual sign that S17 holds text not yet committed with
    ''' Enter.
    ''' </summary>
    Private Sub TB5to6bs_TextChanged(sender As System.Object, e As System.EventArgs) Handles TBShiftMapS17.TextChanged
        TBShiftMapS17.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS17.Text) = True Then
            colors = TBShiftMapS17.Text / 2
            TextBoxColor()
            TBShiftMapS17.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS17.Text = ShiftMapS(17) Then TBShiftMapS17.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub

    ''' <summary>
    ''' Left goes to S17, Right to S19 and Up to S14, which is again four indices back.
    ''' </summary>
    Private Sub TextBox5to6cs_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapS18.KeyDown

        If e.KeyCode = Keys.Left Then TBShiftMapS17.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapS19.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS14.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS18.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapS18.Text))
                If temp < 250 Then temp += 1
                TBShiftMapS18.Text = temp
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS18.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapS18.Text))
                If temp > 0 Then temp -= 1
                TBShiftMapS18.Text = temp
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True ' this gets rid of the pesky beep on enter key press

            If IsNumeric(TBShiftMapS18.Text) = True Then
                If TBShiftMapS18.Text < 1 Then TBShiftMapS18.Text = 1
                If TBShiftMapS18.Text > 250 Then TBShiftMapS18.Text = 250
            Else
                If TBShiftMapS18.Text = "" = False Then TBShiftMapS18.Text = 15 ' Places 15 in box if non-numeric value is entered
            End If

            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS18.Text, parsed) = True Then

                Dim int As Integer = TBShiftMapS18.Text

                ' The converted figure is what LocalData(94, 18) and the device receive.
                ' ShiftMapS(18) below stores the typed figure.
                If StandardMeasure = False Then int = int / 1.609

                LocalData(94, 18) = int

                Dim intbytes() As Byte = BitConverter.GetBytes(int)
                ' &H12 is 18, so a change to the LocalData column must be mirrored in this byte.
                Dim element() As Byte = {&H5E, &H12}
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write("<")
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(element, 0, element.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(intbytes, 0, intbytes.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(">")

                colors = TBShiftMapS18.Text / 2

                TextBoxColor()
                TBShiftMapS18.BackColor = Color.FromArgb(color1, color2, color3)

                TBShiftMapS18.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapS(18) = TBShiftMapS18.Text

                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 5-6" & vbNewLine)
                Call AutoSave()

                UpdateShiftMapS()

            End If

        End If

    End Sub

    ''' <summary>
    ''' The comparison is with ShiftMapS(18), which changes only on a successful Enter.
    ''' </summary>
    Private Sub TB5to6cs_TextChanged(sender As System.Object, e As System.EventArgs) Handles TBShiftMapS18.TextChanged
        TBShiftMapS18.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS18.Text) = True Then
            colors = TBShiftMapS18.Text / 2
            TextBoxColor()
            TBShiftMapS18.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS18.Text = ShiftMapS(18) Then TBShiftMapS18.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub

    ''' <summary>
    ''' S19 ends the row, so Right is not handled. Up goes to S15.
    ''' </summary>
    Private Sub TextBox5to6ds_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapS19.KeyDown

        If e.KeyCode = Keys.Left Then TBShiftMapS18.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS15.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS19.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapS19.Text))
                If temp < 250 Then temp += 1
                TBShiftMapS19.Text = temp
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS19.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapS19.Text))
                If temp > 0 Then temp -= 1
                TBShiftMapS19.Text = temp
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True ' this gets rid of the pesky beep on enter key press

            If IsNumeric(TBShiftMapS19.Text) = True Then
                If TBShiftMapS19.Text < 1 Then TBShiftMapS19.Text = 1
                If TBShiftMapS19.Text > 250 Then TBShiftMapS19.Text = 250
            Else
                ' The fallback here is 150, unlike the 15 used for S16–S18. It lies within 1–250,
                ' so it passes TryParse and is sent.
                If TBShiftMapS19.Text = "" = False Then TBShiftMapS19.Text = 150 ' Places 150 in box if non-numeric value is entered
            End If

            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS19.Text, parsed) = True Then

                Dim int As Integer = TBShiftMapS19.Text

                If StandardMeasure = False Then int = int / 1.609

                LocalData(94, 19) = int

                Dim intbytes() As Byte = BitConverter.GetBytes(int)
                ' &H13 is 19, pairing with LocalData(94, 19) and ShiftMapS(19).
                Dim element() As Byte = {&H5E, &H13}
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write("<")
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(element, 0, element.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(intbytes, 0, intbytes.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(">")

                colors = TBShiftMapS19.Text / 2

                TextBoxColor()
                TBShiftMapS19.BackColor = Color.FromArgb(color1, color2, color3)

                TBShiftMapS19.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapS(19) = TBShiftMapS19.Text

                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 5-6" & vbNewLine)
                Call AutoSave()

                UpdateShiftMapS()

            End If

        End If

    End Sub

    ''' <summary>
    ''' The TextChanged rules are the same as for the other boxes, checked against ShiftMapS(19).
    ''' </summary>
    Private Sub TB5to6ds_TextChanged(sender As System.Object, e As System.EventArgs) Handles TBShiftMapS19.TextChanged
        TBShiftMapS19.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS19.Text) = True Then
            colors = TBShiftMapS19.Text / 2
            TextBoxColor()
            TBShiftMapS19.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS19.Text = ShiftMapS(19) Then TBShiftMapS19.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub

    ''' <summary>
    ''' SD0 starts a second row. Right goes to SD1 and Down to SD4, four indices on, mirroring the
    ''' Up links of the S row.
    ''' </summary>
    Private Sub TextBox2to1as_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD0.KeyDown

        If e.KeyCode = Keys.Right Then TBShiftMapSD1.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapSD4.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD0.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapSD0.Text))
                If temp < 250 Then temp += 1
                TBShiftMapSD0.Text = temp
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD0.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapSD0.Text))
                If temp > 0 Then temp -= 1
                TBShiftMapSD0.Text = temp
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True ' this gets rid of the pesky beep on enter key press

            If IsNumeric(TBShiftMapSD0.Text) = True Then
                If TBShiftMapSD0.Text < 1 Then TBShiftMapSD0.Text = 1
                If TBShiftMapSD0.Text > 250 Then TBShiftMapSD0.Text = 250
            Else
                ' The fallback for the SD boxes is 3, which is in range and is sent on this same
                ' Enter.
                If TBShiftMapSD0.Text = "" = False Then TBShiftMapSD0.Text = 3 ' Places 3 in box if non-numeric value is entered
            End If

            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD0.Text, parsed) = True Then

                Dim int As Integer = TBShiftMapSD0.Text

                If StandardMeasure = False Then int = int / 1.609

                ' This box writes to row 95 of LocalData instead of 94. The element bytes below
                ' change to &H5F (95) and &H0 to match.
                LocalData(95, 0) = int

                Dim intbytes() As Byte = BitConverter.GetBytes(int)
                Dim element() As Byte = {&H5F, &H0}
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write("<")
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(element, 0, element.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(intbytes, 0, intbytes.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(">")

                colors = TBShiftMapSD0.Text / 2

                TextBoxColor()
                TBShiftMapSD0.BackColor = Color.FromArgb(color1, color2, color3)

                TBShiftMapSD0.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' The committed text goes into ShiftMapSD, not ShiftMapS, but the same
                ' UpdateShiftMapS is called below.
                ShiftMapSD(0) = TBShiftMapSD0.Text

                changes = True
                ' The "sport 2-1" text is shared by both SD boxes.
                RTBStatus.AppendText("Data sent to device... TCU sport 2-1" & vbNewLine)
                Call AutoSave()

                UpdateShiftMapS()

            End If

        End If

    End Sub

    ''' <summary>
    ''' The font state is checked against ShiftMapSD(0), which is set only by a successful Enter in
    ''' TextBox2to1as_KeyDown.
    ''' </summary>
    Private Sub TB2to1as_TextChanged(sender As System.Object, e As System.EventArgs) Handles TBShiftMapSD0.TextChanged
        TBShiftMapSD0.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD0.Text) = True Then
            colors = TBShiftMapSD0.Text / 2
            TextBoxColor()
            TBShiftMapSD0.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapSD0.Text = ShiftMapSD(0) Then TBShiftMapSD0.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub

    ''' <summary>
    ''' Left goes to SD0, Right to SD2 and Down to SD5. Up is not handled.
    ''' </summary>
    Private Sub TextBox2to1bs_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD1.KeyDown

        If e.KeyCode = Keys.Left Then TBShiftMapSD0.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapSD2.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapSD5.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapSD1.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapSD1.Text))
                If temp < 250 Then temp += 1
                TBShiftMapSD1.Text = temp
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapSD1.Text) = True Then
                Dim temp As Double = Math.Round(CDbl(TBShiftMapSD1.Text))
                If temp > 0 Then temp -= 1
                TBShiftMapSD1.Text = temp
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True ' this gets rid of the pesky beep on enter key press

            If IsNumeric(TBShiftMapSD1.Text) = True Then
                If TBShiftMapSD1.Text < 1 Then TBShiftMapSD1.Text = 1
                If TBShiftMapSD1.Text > 250 Then TBShiftMapSD1.Text = 250
            Else
                If TBShiftMapSD1.Text = "" = False Then TBShiftMapSD1.Text = 3 ' Places 3 in box if non-numeric value is entered
            End If

            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapSD1.Text, parsed) = True Then

                Dim int As Integer = TBShiftMapSD1.Text

                ' As with the S boxes, this division applies only to the LocalData copy and the
                ' bytes sent.
                If StandardMeasure = False Then int = int / 1.609

                LocalData(95, 1) = int

                Dim intbytes() As Byte = BitConverter.GetBytes(int)
                ' &H5F and &H1 equal 95 and 1, the LocalData indices used just above.
                Dim element() As Byte = {&H5F, &H1}
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write("<")
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(element, 0, element.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(intbytes, 0, intbytes.Length)
                If (SerialPort1.IsOpen = True) Then SerialPort1.Write(">")

                colors = TBShiftMapSD1.Text / 2

                TextBoxColor()
                TBShiftMapSD1.BackColor = Color.FromArgb(color1, color2, color3)

                TBShiftMapSD1.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapSD(1) stores the typed figure. TB2to1bs_TextChanged compares the box
                ' text with this value to decide between bold and regular.
                ShiftMapSD(1) = TBShiftMapSD1.Text

                changes = True
                RTBStatus.AppendText("Data sent to device... TCU sport 2-1" & vbNewLine)
                Call AutoSave()

                UpdateShiftMapS()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Non-numeric text leaves the box bold with its previous colour until Enter replaces it with 3
    ''' or it is cleared.
    ''' </summary>
    Private Sub TB2to1bs_TextChanged(sender As System.Object, e As System.EventArgs) Handles TBShiftMapSD1.TextChanged
        TBShiftMapSD1.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD1.Text) = True Then
            colors = TBShiftMapSD1.Text / 2
            TextBoxColor()
            TBShiftMapSD1.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapSD1.Text = ShiftMapSD(1) Then TBShiftMapSD1.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If
    End Sub

End Class
