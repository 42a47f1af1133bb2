' Keyboard and text-change handlers for six cells of the sport shift map grid, TBShiftMapS4 to
' TBShiftMapS9. They let the user move between cells with the arrow keys, step a value with PageUp
' and PageDown, and commit it with Enter. A commit clamps the text to 1 to 250, divides it by
' 1.609 when StandardMeasure is False, stores it in LocalData at row 94, and writes a framed
' packet to SerialPort1. It then recolors the cell through the shared colors, TextBoxColor and
' color1 to color3 members, records the text in ShiftMapS, sets changes, and calls AutoSave and
' UpdateShiftMapS. The TextChanged handlers keep a cell bold while its text differs from
' ShiftMapS.
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Text

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Variables"
    'Tabular Data, in real form, not offest form. Easier to deal with.

    'Standard or Metric conversion boolean

#End Region


#Region "Textbox Deal"
    'Deals with a ShiftMapS TCU Tuning textboxes
    '2to3 A-S
    Private Sub TextBox2to3as_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TBShiftMapS4.KeyDown
        ' Arrow keys move focus in a grid four cells wide. Up subtracts four from the cell index
        ' and Down adds four, so S4 goes up to S0 and down to S8. S4 starts its row, so Left is
        ' not handled.
        If e.KeyCode = Keys.Right Then TBShiftMapS5.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS0.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS8.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS4.Text) Then
                ' The text is rounded before stepping, so "12.7" becomes 14 after PageUp.
                ' Math.Round rounds halves to even by default, so "12.5" rounds to 12 and then
                ' becomes 13.
                Dim i As Double = Math.Round(CDbl(TBShiftMapS4.Text))
                If i < 250 Then i += 1
                ' Assigning Text raises TextChanged, which bolds and recolors the cell. Nothing is
                ' stored or sent until Enter is pressed.
                TBShiftMapS4.Text = i
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS4.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS4.Text))
                ' PageDown can reach 0, which is below the 1 that Enter enforces, so a value
                ' stepped down to 0 is committed as 1.
                If i > 0 Then i -= 1
                TBShiftMapS4.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press stops Enter from reaching the control as a KeyPress, so no
            ' character is inserted.
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS4.Text) Then
                ' These comparisons convert the text to a number implicitly, and only numeric text
                ' reaches them. For example, "0" becomes 1 and "300" becomes 250.
                If TBShiftMapS4.Text < 1 Then TBShiftMapS4.Text = 1
                If TBShiftMapS4.Text > 250 Then TBShiftMapS4.Text = 250
            ElseIf TBShiftMapS4.Text <> "" Then
                ' Non-empty text that is not numeric is replaced by this cell's default of 10.
                ' Empty text is left alone and then fails TryParse below, so Enter on an empty
                ' cell does nothing more.
                TBShiftMapS4.Text = 10
            End If
            ' Decimal text such as "12.5" passes IsNumeric but fails here, so nothing is sent or
            ' stored.
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS4.Text, parsed) Then
                Dim i As Integer = TBShiftMapS4.Text

                'TEST for metric/2.9
                If StandardMeasure = False Then i = Math.Round(i / 1.609)
                ' When StandardMeasure is False, the value has just been divided by 1.609 and
                ' rounded. LocalData and the device get 62 for a typed 100 (62.15 rounded), while
                ' ShiftMapS below keeps the typed 100.
                LocalData(94, 4) = i
                'Send off data
                Dim TCU() As Byte = BitConverter.GetBytes(i)
                ' The packet is "<", two address bytes (row 94, column 4), the four bytes
                ' BitConverter gives for the Integer in the machine's byte order, and then ">",
                ' seven bytes in all. The column byte must match the LocalData column and the
                ' ShiftMapS index used in this handler.
                Dim tuning() As Byte = {94, 4}
                'begin packet
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                'send offest
                If SerialPort1.IsOpen Then SerialPort1.Write(tuning, 0, tuning.Length)
                'send data
                If SerialPort1.IsOpen Then SerialPort1.Write(TCU, 0, TCU.Length)
                'end packet
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                ' colors is set to half the shown value before TextBoxColor is called; for
                ' example, 180 gives 90. The background is then built from color1, color2 and
                ' color3, and FromArgb throws if any of them is outside 0 to 255.
                colors = TBShiftMapS4.Text / 2
                Call TextBoxColor()
                TBShiftMapS4.BackColor = Color.FromArgb(color1, color2, color3)
                ' The regular font marks the cell as committed. The font family and size are
                ' copied from TBShiftMapE0.
                TBShiftMapS4.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' Stores the typed value, which is the same value TryParse parsed.
                ShiftMapS(4) = TBShiftMapS4.Text
                changes = True

                RTBStatus.AppendText("Data sent to device... TCU sport 2-3" & vbCrLf)

                ' The save runs after ShiftMapS, LocalData and changes are updated, and before
                ' UpdateShiftMapS refreshes the map from them.
                AutoSave()

                UpdateShiftMapS()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Runs on every text change, including those made by PageUp, PageDown and the Enter clamping.
    ''' The cell turns bold first and returns to regular only when its text equals the committed
    ''' ShiftMapS(4), so bold marks an uncommitted edit. Non-numeric text keeps its previous
    ''' background because the color steps are skipped.
    ''' </summary>
    Private Sub TB2to3as_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapS4.TextChanged

        TBShiftMapS4.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS4.Text) Then

            colors = TBShiftMapS4.Text / 2
            Call TextBoxColor()
            TBShiftMapS4.BackColor = Color.FromArgb(color1, color2, color3)

            If TBShiftMapS4.Text = ShiftMapS(4) Then TBShiftMapS4.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If

    End Sub

    ''' <summary>
    ''' Same handling as the S4 cell, but for column 5. This middle cell handles all four arrow
    ''' directions: Left goes to S4, Right to S6, Up to S1 and Down to S9.
    ''' </summary>
    Private Sub TextBox2to3bs_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TBShiftMapS5.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapS4.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapS6.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS1.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS9.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS5.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS5.Text))
                If i < 250 Then i += 1
                TBShiftMapS5.Text = i
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS5.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS5.Text))
                If i > 0 Then i -= 1
                TBShiftMapS5.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS5.Text) Then
                If TBShiftMapS5.Text < 1 Then TBShiftMapS5.Text = 1
                If TBShiftMapS5.Text > 250 Then TBShiftMapS5.Text = 250
            ElseIf TBShiftMapS5.Text <> "" Then
                ' The default for non-numeric text is 10 here as well.
                TBShiftMapS5.Text = 10
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS5.Text, parsed) Then
                Dim i As Integer = TBShiftMapS5.Text

                'TEST for metric/2.9
                If StandardMeasure = False Then i = Math.Round(i / 1.609)
                LocalData(94, 5) = i
                'Send off data
                Dim TCU() As Byte = BitConverter.GetBytes(i)
                ' The address is row 94, column 5, matching LocalData(94, 5) and ShiftMapS(5).
                Dim tuning() As Byte = {94, 5}
                'begin packet
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                'send offest
                If SerialPort1.IsOpen Then SerialPort1.Write(tuning, 0, tuning.Length)
                'send data
                If SerialPort1.IsOpen Then SerialPort1.Write(TCU, 0, TCU.Length)
                'end packet
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = TBShiftMapS5.Text / 2
                Call TextBoxColor()
                TBShiftMapS5.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapS5.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapS(5) = TBShiftMapS5.Text
                changes = True

                RTBStatus.AppendText("Data sent to device... TCU sport 2-3" & vbCrLf)

                AutoSave()

                UpdateShiftMapS()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same bold and recolor logic as the S4 cell, compared against ShiftMapS(5).
    ''' </summary>
    Private Sub TB2to3bs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapS5.TextChanged

        TBShiftMapS5.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS5.Text) Then

            colors = TBShiftMapS5.Text / 2
            Call TextBoxColor()
            TBShiftMapS5.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS5.Text = ShiftMapS(5) Then TBShiftMapS5.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)

        End If

    End Sub

    ''' <summary>
    ''' Same handling for column 6. Up goes to S2 and Down to S10.
    ''' </summary>
    Private Sub TextBox2to3cs_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TBShiftMapS6.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapS5.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapS7.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS2.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS10.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS6.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS6.Text))
                If i < 250 Then i += 1
                TBShiftMapS6.Text = i
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS6.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS6.Text))
                If i > 0 Then i -= 1
                TBShiftMapS6.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS6.Text) Then
                If TBShiftMapS6.Text < 1 Then TBShiftMapS6.Text = 1
                If TBShiftMapS6.Text > 250 Then TBShiftMapS6.Text = 250
            ElseIf TBShiftMapS6.Text <> "" Then
                ' The default for non-numeric text is 10 for this cell.
                TBShiftMapS6.Text = 10
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS6.Text, parsed) Then
                Dim i As Integer = TBShiftMapS6.Text

                'TEST for metric/2.9
                If StandardMeasure = False Then i = Math.Round(i / 1.609)
                LocalData(94, 6) = i
                'Send off data
                Dim TCU() As Byte = BitConverter.GetBytes(i)
                ' The address is row 94, column 6; the other four bytes are the possibly converted
                ' Integer.
                Dim tuning() As Byte = {94, 6}
                'begin packet
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                'send offest
                If SerialPort1.IsOpen Then SerialPort1.Write(tuning, 0, tuning.Length)
                'send data
                If SerialPort1.IsOpen Then SerialPort1.Write(TCU, 0, TCU.Length)
                'end packet
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = TBShiftMapS6.Text / 2
                Call TextBoxColor()
                TBShiftMapS6.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapS6.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapS(6) = TBShiftMapS6.Text
                changes = True

                RTBStatus.AppendText("Data sent to device... TCU sport 2-3" & vbCrLf)

                AutoSave()

                UpdateShiftMapS()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same bold and recolor logic, compared against ShiftMapS(6).
    ''' </summary>
    Private Sub TB2to3cs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapS6.TextChanged

        TBShiftMapS6.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS6.Text) Then

            colors = TBShiftMapS6.Text / 2
            Call TextBoxColor()
            TBShiftMapS6.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS6.Text = ShiftMapS(6) Then TBShiftMapS6.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If

    End Sub

    ''' <summary>
    ''' S7 ends the first row, so only Left, Up and Down move focus, and Right is ignored.
    ''' </summary>
    Private Sub TextBox2to3ds_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TBShiftMapS7.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapS6.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS3.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS11.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS7.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS7.Text))
                If i < 250 Then i += 1
                TBShiftMapS7.Text = i
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS7.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS7.Text))
                If i > 0 Then i -= 1
                TBShiftMapS7.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS7.Text) Then
                If TBShiftMapS7.Text < 1 Then TBShiftMapS7.Text = 1
                If TBShiftMapS7.Text > 250 Then TBShiftMapS7.Text = 250
            ElseIf TBShiftMapS7.Text <> "" Then
                ' Non-numeric text in this cell becomes 90, not the 10 used by S4 to S6.
                TBShiftMapS7.Text = 90
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS7.Text, parsed) Then
                Dim i As Integer = TBShiftMapS7.Text

                'TEST for metric/2.9
                If StandardMeasure = False Then i = Math.Round(i / 1.609)
                LocalData(94, 7) = i
                'Send off data
                Dim TCU() As Byte = BitConverter.GetBytes(i)
                ' The address is row 94, column 7, matching LocalData(94, 7) and ShiftMapS(7).
                Dim tuning() As Byte = {94, 7}
                'begin packet
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                'send offest
                If SerialPort1.IsOpen Then SerialPort1.Write(tuning, 0, tuning.Length)
                'send data
                If SerialPort1.IsOpen Then SerialPort1.Write(TCU, 0, TCU.Length)
                'end packet
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = TBShiftMapS7.Text / 2
                Call TextBoxColor()
                TBShiftMapS7.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapS7.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapS(7) = TBShiftMapS7.Text
                changes = True

                ' The status text says 2-3 for every cell from S4 to S7; only the second row
                ' reports 3-4.
                RTBStatus.AppendText("Data sent to device... TCU sport 2-3" & vbCrLf)

                AutoSave()

                UpdateShiftMapS()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same bold and recolor logic, compared against ShiftMapS(7).
    ''' </summary>
    Private Sub TB2to3ds_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapS7.TextChanged

        TBShiftMapS7.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS7.Text) Then

            colors = TBShiftMapS7.Text / 2
            Call TextBoxColor()
            TBShiftMapS7.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapS7.Text = ShiftMapS(7) Then TBShiftMapS7.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)

        End If

    End Sub

    ''' <summary>
    ''' S8 starts the second row, so Left is not handled. Up returns to S4 and Down goes to S12.
    ''' </summary>
    Private Sub TextBox3to4as_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TBShiftMapS8.KeyDown
        If e.KeyCode = Keys.Right Then TBShiftMapS9.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS4.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS12.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS8.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS8.Text))
                If i < 250 Then i += 1
                TBShiftMapS8.Text = i
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS8.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS8.Text))
                If i > 0 Then i -= 1
                TBShiftMapS8.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS8.Text) Then
                If TBShiftMapS8.Text < 1 Then TBShiftMapS8.Text = 1
                If TBShiftMapS8.Text > 250 Then TBShiftMapS8.Text = 250
            ElseIf TBShiftMapS8.Text <> "" Then
                ' Non-numeric text in this row becomes 15.
                TBShiftMapS8.Text = 15
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS8.Text, parsed) Then
                Dim i As Integer = TBShiftMapS8.Text

                'TEST for metric/2.9
                If StandardMeasure = False Then i = Math.Round(i / 1.609)
                LocalData(94, 8) = i
                'Send off data
                Dim TCU() As Byte = BitConverter.GetBytes(i)
                ' The address is row 94, column 8. The packet layout is the same seven bytes as
                ' for the first row.
                Dim tuning() As Byte = {94, 8}
                'begin packet
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                'send offest
                If SerialPort1.IsOpen Then SerialPort1.Write(tuning, 0, tuning.Length)
                'send data
                If SerialPort1.IsOpen Then SerialPort1.Write(TCU, 0, TCU.Length)
                'end packet
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = TBShiftMapS8.Text / 2
                Call TextBoxColor()
                TBShiftMapS8.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapS8.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapS(8) = TBShiftMapS8.Text
                changes = True

                ' From here on, the status message names 3-4 instead of 2-3.
                RTBStatus.AppendText("Data sent to device... TCU sport 3-4" & vbCrLf)

                AutoSave()

                UpdateShiftMapS()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same bold and recolor logic, compared against ShiftMapS(8).
    ''' </summary>
    Private Sub TB3to4as_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapS8.TextChanged

        TBShiftMapS8.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS8.Text) Then

            colors = TBShiftMapS8.Text / 2
            Call TextBoxColor()
            TBShiftMapS8.BackColor = Color.FromArgb(color1, color2, color3)

            If TBShiftMapS8.Text = ShiftMapS(8) Then TBShiftMapS8.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        End If

    End Sub

    ''' <summary>
    ''' Same handling for column 9. Left goes to S8, Right to S10, Up to S5 and Down to S13.
    ''' </summary>
    Private Sub TextBox3to4bs_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TBShiftMapS9.KeyDown
        If e.KeyCode = Keys.Left Then TBShiftMapS8.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapS10.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapS5.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapS13.Select()

        If e.KeyCode = Keys.PageUp Then
            If IsNumeric(TBShiftMapS9.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS9.Text))
                If i < 250 Then i += 1
                TBShiftMapS9.Text = i
            End If
        End If

        If e.KeyCode = Keys.PageDown Then
            If IsNumeric(TBShiftMapS9.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapS9.Text))
                If i > 0 Then i -= 1
                TBShiftMapS9.Text = i
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapS9.Text) Then
                If TBShiftMapS9.Text < 1 Then TBShiftMapS9.Text = 1
                If TBShiftMapS9.Text > 250 Then TBShiftMapS9.Text = 250
            ElseIf TBShiftMapS9.Text <> "" Then
                ' The default for non-numeric text is 15, as in S8.
                TBShiftMapS9.Text = 15
            End If
            Dim parsed As Integer
            If Int32.TryParse(TBShiftMapS9.Text, parsed) Then
                Dim i As Integer = TBShiftMapS9.Text

                'TEST for metric/2.9
                If StandardMeasure = False Then i = Math.Round(i / 1.609)
                LocalData(94, 9) = i
                'Send off data
                Dim TCU() As Byte = BitConverter.GetBytes(i)
                ' The address is row 94, column 9, matching LocalData(94, 9) and ShiftMapS(9).
                Dim tuning() As Byte = {94, 9}
                'begin packet
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                'send offest
                If SerialPort1.IsOpen Then SerialPort1.Write(tuning, 0, tuning.Length)
                'send data
                If SerialPort1.IsOpen Then SerialPort1.Write(TCU, 0, TCU.Length)
                'end packet
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = TBShiftMapS9.Text / 2
                Call TextBoxColor()
                TBShiftMapS9.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapS9.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapS(9) = TBShiftMapS9.Text
                changes = True

                RTBStatus.AppendText("Data sent to device... TCU sport 3-4" & vbCrLf)

                AutoSave()

                UpdateShiftMapS()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same bold and recolor logic, compared against ShiftMapS(9). Text changes made by this cell's
    ''' PageUp or PageDown also land here.
    ''' </summary>
    Private Sub TB3to4bs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapS9.TextChanged

        TBShiftMapS9.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapS9.Text) Then

            colors = TBShiftMapS9.Text / 2
            Call TextBoxColor()
            TBShiftMapS9.BackColor = Color.FromArgb(color1, color2, color3)

            If TBShiftMapS9.Text = ShiftMapS(9) Then TBShiftMapS9.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)

        End If

    End Sub


#End Region

End Class
