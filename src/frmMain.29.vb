' Handles editing of six shift-map cells, indices 14 to 19 of ShiftMapSD, plus the five boxes TB1
' to TB5. For each cell, a KeyDown handler moves focus with the arrow keys and steps the number
' with PageUp and PageDown. On Enter it clamps the text, converts it when StandardMeasure is
' False, records it in LocalData(95, n) and writes a framed packet to SerialPort1. It then stores
' the typed value in ShiftMapSD(n) before calling AutoSave and UpdateShiftMapS. The matching
' TextChanged handler recolors the box through the shared colors field and TextBoxColor, and keeps
' the text bold until it equals ShiftMapSD(n) again. TB1 to TB5 share one color handler and one
' stepping handler through sender, and these write nothing to SerialPort1 themselves.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Arrow keys move focus across a grid where Left and Right change the index by one and Up and
    ''' Down by four, so from cell 14 Up goes to 10 and Down goes to 18.
    ''' </summary>
    Private Sub TextBox5to4cs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD14.KeyDown 'nav
        If e.KeyCode = System.Windows.Forms.Keys.Left Then TBShiftMapSD13.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Right Then TBShiftMapSD15.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Up Then TBShiftMapSD10.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Down Then TBShiftMapSD18.Select()

        If e.KeyCode = System.Windows.Forms.Keys.PageUp Then
            If IsNumeric(TBShiftMapSD14.Text) Then
                Dim current As Double
                ' Math.Round rounds halves to even, so 12.5 becomes 12 and steps to 13, while 13.5
                ' becomes 14 and steps to 15.
                current = Math.Round(CDbl(TBShiftMapSD14.Text))
                ' Stepping only changes the text and stays within 0 to 250. Nothing is sent until
                ' Enter, which raises 0 to 1. Decimal text is rounded first, so 12.6 steps to 14.
                If current < 250 Then
                    current = current + 1
                End If
                TBShiftMapSD14.Text = CStr(current)
            End If
        End If
        ' PageDown stops at 0, so 0 or 0.3 is rewritten as 0 and stays there. Both step keys
        ' rewrite the text even at a limit, which raises TextChanged and turns the font bold
        ' unless the result equals ShiftMapSD(14).
        If e.KeyCode = System.Windows.Forms.Keys.PageDown Then
            If IsNumeric(TBShiftMapSD14.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD14.Text))
                If current > 0 Then
                    current = current - 1
                End If
                TBShiftMapSD14.Text = CStr(current)
            End If
        End If

        ' Enter commits the cell. The text is first brought into the range 1 to 250, and it is
        ' then sent, stored and saved only if it is a plain integer.
        If e.KeyCode = Keys.Enter Then
            ' SuppressKeyPress keeps the Enter key from being processed further by the text box
            ' once the commit starts.
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD14.Text) Then
                ' Assigning the Integer 1 or 250 to Text turns it into the string "1" or "250",
                ' and each assignment raises TextChanged before the next line runs. So 300 ends as
                ' "250" and 0.4 ends as "1".
                If (CDbl(Me.TBShiftMapSD14.Text) < 1) Then Me.TBShiftMapSD14.Text = 1
                If (CDbl(Me.TBShiftMapSD14.Text) > 250) Then Me.TBShiftMapSD14.Text = 250
            Else
                ' Text that is not numeric but not empty, such as "abc", is replaced with 12 and
                ' then sent. Empty text is left as it is.
                If TBShiftMapSD14.Text <> "" Then Me.TBShiftMapSD14.Text = 12
            End If
            ' TryParse writes into a local, so ShiftMapSD(14) keeps its last sent value if parsing
            ' fails, and nothing is sent. This happens for empty text and for decimal text such as
            ' 12.5, which passes IsNumeric.
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapSD14.Text, parsed) Then
                Dim ActualInteger As Integer
                ActualInteger = CInt(TBShiftMapSD14.Text)
                ' When StandardMeasure is False, the typed value is divided by 1.609 before it is
                ' stored and sent, and CInt rounds to the nearest integer: 100 becomes 62 and 250
                ' becomes 155.
                If Not StandardMeasure Then
                    ActualInteger = CInt(ActualInteger / 1.609)
                End If
                ' LocalData gets the converted value, while ShiftMapSD(14), set further down, gets
                ' the typed one. With StandardMeasure False the two differ, for example 62 here
                ' against 100 there.
                LocalData(95, 14) = ActualInteger
                ' The frame is eight bytes: "<", the pair 95 and 14, the four bytes of the Int32
                ' in the machine's byte order from BitConverter, and then ">". On a little-endian
                ' machine, 12 goes out as 12, 0, 0, 0.
                Dim data As Byte() = BitConverter.GetBytes(ActualInteger)
                Dim data2 As Byte() = {95, 14}
                ' Each write checks IsOpen on its own. With the port closed nothing is written,
                ' yet the color, ShiftMapSD, status line and save below still run.
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(data2, 0, data2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                ' The color comes from half the typed value, so 250 gives colors 125. colors is
                ' set before TextBoxColor is called, and color1 to color3 are read after it.
                colors = CDbl(TBShiftMapSD14.Text) / 2
                Call TextBoxColor()
                TBShiftMapSD14.BackColor = Color.FromArgb(color1, color2, color3)
                ' Regular font marks the cell as matching what was last committed, after
                ' TextChanged made it bold during editing. The font is built from TBShiftMapE0's
                ' font, so the cell takes that box's face and size.
                TBShiftMapSD14.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' This is the same value TryParse parsed, since the text is a plain integer at
                ' this point.
                ShiftMapSD(14) = CInt(TBShiftMapSD14.Text)
                ' ShiftMapSD already holds the new value and changes is set before AutoSave and
                ' UpdateShiftMapS run, so both see the committed number.
                changes = True
                RTBStatus.AppendText("Data sent to device... " + "TCU sport 5-4" + vbNewLine)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every text change, including those made by PageUp, PageDown and the Enter clamp. The
    ''' font turns bold first and returns to Regular only when the number equals ShiftMapSD(14).
    ''' Non-numeric text stays bold and keeps its previous back color.
    ''' </summary>
    Private Sub TB5to4cs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD14.TextChanged 'colors
        TBShiftMapSD14.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD14.Text) Then
            colors = CDbl(TBShiftMapSD14.Text) / 2
            Call TextBoxColor()
            TBShiftMapSD14.BackColor = Color.FromArgb(color1, color2, color3)
            ' The comparison is numeric, so "12.0" against a stored 12 counts as matching and the
            ' font goes back to Regular.
            If CDbl(TBShiftMapSD14.Text) = ShiftMapSD(14) Then
                TBShiftMapSD14.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 15 handles no Right key. Left goes to 14, Up to 11 and Down to 19.
    ''' </summary>
    Private Sub TextBox5to4ds_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD15.KeyDown 'nav
        If e.KeyCode = System.Windows.Forms.Keys.Left Then TBShiftMapSD14.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Up Then TBShiftMapSD11.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Down Then TBShiftMapSD19.Select()

        If e.KeyCode = System.Windows.Forms.Keys.PageUp Then
            If IsNumeric(TBShiftMapSD15.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD15.Text))
                If current < 250 Then
                    current = current + 1
                End If
                TBShiftMapSD15.Text = CStr(current)
            End If
        End If
        If e.KeyCode = System.Windows.Forms.Keys.PageDown Then
            If IsNumeric(TBShiftMapSD15.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD15.Text))
                If current > 0 Then
                    current = current - 1
                End If
                TBShiftMapSD15.Text = CStr(current)
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD15.Text) Then
                If (CDbl(Me.TBShiftMapSD15.Text) < 1) Then Me.TBShiftMapSD15.Text = 1
                If (CDbl(Me.TBShiftMapSD15.Text) > 250) Then Me.TBShiftMapSD15.Text = 250
            Else
                ' Unlike cells 14, 16, 17 and 18, non-numeric text in cell 15 is replaced with 140
                ' rather than 12.
                If TBShiftMapSD15.Text <> "" Then Me.TBShiftMapSD15.Text = 140
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapSD15.Text, parsed) Then
                Dim ActualInteger As Integer
                ActualInteger = CInt(TBShiftMapSD15.Text)
                If Not StandardMeasure Then
                    ActualInteger = CInt(ActualInteger / 1.609)
                End If
                ' Stored under index 15 and framed below with the header pair 95, 15. The steps
                ' otherwise match cell 14.
                LocalData(95, 15) = ActualInteger
                Dim data As Byte() = BitConverter.GetBytes(ActualInteger)
                Dim data2 As Byte() = {95, 15}
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(data2, 0, data2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                colors = CDbl(TBShiftMapSD15.Text) / 2
                Call TextBoxColor()
                TBShiftMapSD15.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapSD15.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(15) = CInt(TBShiftMapSD15.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... " + "TCU sport 5-4" + vbNewLine)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    Private Sub TB5to4ds_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD15.TextChanged 'colors
        TBShiftMapSD15.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD15.Text) Then
            colors = CDbl(TBShiftMapSD15.Text) / 2
            Call TextBoxColor()
            TBShiftMapSD15.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD15.Text) = ShiftMapSD(15) Then
                TBShiftMapSD15.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 16 handles only Right, to 17, and Up, to 12. Left and Down have no target here.
    ''' </summary>
    Private Sub TextBox6to5as_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD16.KeyDown 'nav
        If e.KeyCode = System.Windows.Forms.Keys.Right Then TBShiftMapSD17.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Up Then TBShiftMapSD12.Select()

        If e.KeyCode = System.Windows.Forms.Keys.PageUp Then
            If IsNumeric(TBShiftMapSD16.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD16.Text))
                If current < 250 Then
                    current = current + 1
                End If
                TBShiftMapSD16.Text = CStr(current)
            End If
        End If
        If e.KeyCode = System.Windows.Forms.Keys.PageDown Then
            If IsNumeric(TBShiftMapSD16.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD16.Text))
                If current > 0 Then
                    current = current - 1
                End If
                TBShiftMapSD16.Text = CStr(current)
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD16.Text) Then
                If (CDbl(Me.TBShiftMapSD16.Text) < 1) Then Me.TBShiftMapSD16.Text = 1
                If (CDbl(Me.TBShiftMapSD16.Text) > 250) Then Me.TBShiftMapSD16.Text = 250
            Else
                If TBShiftMapSD16.Text <> "" Then Me.TBShiftMapSD16.Text = 12
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapSD16.Text, parsed) Then
                Dim ActualInteger As Integer
                ActualInteger = CInt(TBShiftMapSD16.Text)
                If Not StandardMeasure Then
                    ActualInteger = CInt(ActualInteger / 1.609)
                End If
                ' Index 16 is used both for LocalData(95, 16) and for the second header byte of
                ' the frame.
                LocalData(95, 16) = ActualInteger
                Dim data As Byte() = BitConverter.GetBytes(ActualInteger)
                Dim data2 As Byte() = {95, 16}
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(data2, 0, data2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                colors = CDbl(TBShiftMapSD16.Text) / 2
                Call TextBoxColor()
                TBShiftMapSD16.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapSD16.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(16) = CInt(TBShiftMapSD16.Text)
                changes = True
                ' The status label for cells 16 to 19 reads 6-5, against 5-4 for cells 14 and 15.
                RTBStatus.AppendText("Data sent to device... " + "TCU sport 6-5" + vbNewLine)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    Private Sub TB6to5as_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD16.TextChanged 'colors
        TBShiftMapSD16.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD16.Text) Then
            colors = CDbl(TBShiftMapSD16.Text) / 2
            Call TextBoxColor()
            TBShiftMapSD16.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD16.Text) = ShiftMapSD(16) Then
                TBShiftMapSD16.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 17 moves Left to 16, Right to 18 and Up to 13, with no Down target.
    ''' </summary>
    Private Sub TextBox6to5bs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD17.KeyDown 'nav
        If e.KeyCode = System.Windows.Forms.Keys.Left Then TBShiftMapSD16.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Right Then TBShiftMapSD18.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Up Then TBShiftMapSD13.Select()

        If e.KeyCode = System.Windows.Forms.Keys.PageUp Then
            If IsNumeric(TBShiftMapSD17.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD17.Text))
                If current < 250 Then
                    current = current + 1
                End If
                TBShiftMapSD17.Text = CStr(current)
            End If
        End If
        If e.KeyCode = System.Windows.Forms.Keys.PageDown Then
            If IsNumeric(TBShiftMapSD17.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD17.Text))
                If current > 0 Then
                    current = current - 1
                End If
                TBShiftMapSD17.Text = CStr(current)
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD17.Text) Then
                If (CDbl(Me.TBShiftMapSD17.Text) < 1) Then Me.TBShiftMapSD17.Text = 1
                If (CDbl(Me.TBShiftMapSD17.Text) > 250) Then Me.TBShiftMapSD17.Text = 250
            Else
                If TBShiftMapSD17.Text <> "" Then Me.TBShiftMapSD17.Text = 12
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapSD17.Text, parsed) Then
                Dim ActualInteger As Integer
                ActualInteger = CInt(TBShiftMapSD17.Text)
                If Not StandardMeasure Then
                    ActualInteger = CInt(ActualInteger / 1.609)
                End If
                LocalData(95, 17) = ActualInteger
                Dim data As Byte() = BitConverter.GetBytes(ActualInteger)
                Dim data2 As Byte() = {95, 17}
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(data2, 0, data2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                colors = CDbl(TBShiftMapSD17.Text) / 2
                Call TextBoxColor()
                TBShiftMapSD17.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapSD17.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(17) = CInt(TBShiftMapSD17.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... " + "TCU sport 6-5" + vbNewLine)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    Private Sub TB6to5bs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD17.TextChanged 'colors
        TBShiftMapSD17.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD17.Text) Then
            colors = CDbl(TBShiftMapSD17.Text) / 2
            Call TextBoxColor()
            TBShiftMapSD17.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD17.Text) = ShiftMapSD(17) Then
                TBShiftMapSD17.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 18 is where Down from 14 lands. Its own Up returns to 14, Left goes to 17 and Right to
    ''' 19, with no Down.
    ''' </summary>
    Private Sub TextBox6to5cs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD18.KeyDown 'nav
        If e.KeyCode = System.Windows.Forms.Keys.Left Then TBShiftMapSD17.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Right Then TBShiftMapSD19.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Up Then TBShiftMapSD14.Select()

        If e.KeyCode = System.Windows.Forms.Keys.PageUp Then
            If IsNumeric(TBShiftMapSD18.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD18.Text))
                If current < 250 Then
                    current = current + 1
                End If
                TBShiftMapSD18.Text = CStr(current)
            End If
        End If
        If e.KeyCode = System.Windows.Forms.Keys.PageDown Then
            If IsNumeric(TBShiftMapSD18.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD18.Text))
                If current > 0 Then
                    current = current - 1
                End If
                TBShiftMapSD18.Text = CStr(current)
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD18.Text) Then
                If (CDbl(Me.TBShiftMapSD18.Text) < 1) Then Me.TBShiftMapSD18.Text = 1
                If (CDbl(Me.TBShiftMapSD18.Text) > 250) Then Me.TBShiftMapSD18.Text = 250
            Else
                If TBShiftMapSD18.Text <> "" Then Me.TBShiftMapSD18.Text = 12
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapSD18.Text, parsed) Then
                Dim ActualInteger As Integer
                ActualInteger = CInt(TBShiftMapSD18.Text)
                If Not StandardMeasure Then
                    ActualInteger = CInt(ActualInteger / 1.609)
                End If
                ' LocalData(95, 18) receives the converted value, so with StandardMeasure False a
                ' typed 50 is stored and sent as 31.
                LocalData(95, 18) = ActualInteger
                Dim data As Byte() = BitConverter.GetBytes(ActualInteger)
                Dim data2 As Byte() = {95, 18}
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(data2, 0, data2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                colors = CDbl(TBShiftMapSD18.Text) / 2
                Call TextBoxColor()
                TBShiftMapSD18.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapSD18.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapSD(18) = CInt(TBShiftMapSD18.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... " + "TCU sport 6-5" + vbNewLine)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    Private Sub TB6to5cs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD18.TextChanged 'colors
        TBShiftMapSD18.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD18.Text) Then
            colors = CDbl(TBShiftMapSD18.Text) / 2
            Call TextBoxColor()
            TBShiftMapSD18.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD18.Text) = ShiftMapSD(18) Then
                TBShiftMapSD18.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 19 has neither Right nor Down, so only Left, to 18, and Up, to 15, move focus.
    ''' </summary>
    Private Sub TextBox6to5ds_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapSD19.KeyDown 'nav
        If e.KeyCode = System.Windows.Forms.Keys.Left Then TBShiftMapSD18.Select()
        If e.KeyCode = System.Windows.Forms.Keys.Up Then TBShiftMapSD15.Select()

        If e.KeyCode = System.Windows.Forms.Keys.PageUp Then
            If IsNumeric(TBShiftMapSD19.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD19.Text))
                If current < 250 Then
                    current = current + 1
                End If
                TBShiftMapSD19.Text = CStr(current)
            End If
        End If
        If e.KeyCode = System.Windows.Forms.Keys.PageDown Then
            If IsNumeric(TBShiftMapSD19.Text) Then
                Dim current As Double
                current = Math.Round(CDbl(TBShiftMapSD19.Text))
                If current > 0 Then
                    current = current - 1
                End If
                TBShiftMapSD19.Text = CStr(current)
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapSD19.Text) Then
                If (CDbl(Me.TBShiftMapSD19.Text) < 1) Then Me.TBShiftMapSD19.Text = 1
                If (CDbl(Me.TBShiftMapSD19.Text) > 250) Then Me.TBShiftMapSD19.Text = 250
            Else
                ' Non-numeric text in cell 19 becomes 140, matching cell 15 rather than the 12
                ' used by cells 14, 16, 17 and 18.
                If TBShiftMapSD19.Text <> "" Then Me.TBShiftMapSD19.Text = 140
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapSD19.Text, parsed) Then
                Dim ActualInteger As Integer
                ActualInteger = CInt(TBShiftMapSD19.Text)
                If Not StandardMeasure Then
                    ActualInteger = CInt(ActualInteger / 1.609)
                End If
                LocalData(95, 19) = ActualInteger
                Dim data As Byte() = BitConverter.GetBytes(ActualInteger)
                Dim data2 As Byte() = {95, 19}
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(data2, 0, data2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                colors = CDbl(TBShiftMapSD19.Text) / 2
                Call TextBoxColor()
                TBShiftMapSD19.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapSD19.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapSD(19) keeps the typed value, not the converted one written to
                ' LocalData(95, 19).
                ShiftMapSD(19) = CInt(TBShiftMapSD19.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... " + "TCU sport 6-5" + vbNewLine)
                AutoSave()
                UpdateShiftMapS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Compared against ShiftMapSD(19), so text that differs only by a fraction, such as 140.4
    ''' against a stored 140, stays bold.
    ''' </summary>
    Private Sub TB6to5ds_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapSD19.TextChanged 'colors
        TBShiftMapSD19.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapSD19.Text) Then
            colors = CDbl(TBShiftMapSD19.Text) / 2
            Call TextBoxColor()
            TBShiftMapSD19.BackColor = Color.FromArgb(color1, color2, color3)
            If CDbl(TBShiftMapSD19.Text) = ShiftMapSD(19) Then
                TBShiftMapSD19.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The color of TB1-TB5 comes from the raw value, not half of it as in the shift map cells, and
    ''' non-numeric text shows light gray. CInt rounds half to even, so 2.5 becomes 2.
    ''' </summary>
    Private Sub TB1Color_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB1.TextChanged, TB2.TextChanged, TB3.TextChanged, TB4.TextChanged, TB5.TextChanged
        ' sender is used late-bound, so one handler serves all five boxes and reads and colors
        ' whichever box raised the event.
        If IsNumeric(sender.Text) Then
            ' No clamp is applied here, so a typed 300 is passed to TextBoxColor as 300.
            colors = CInt(sender.Text)
            Call TextBoxColor()
            sender.BackColor = Color.FromArgb(color1, color2, color3)
        Else
            sender.BackColor = Color.FromArgb(220, 220, 220)
        End If
    End Sub

    ''' <summary>
    ''' PageUp and PageDown step the number of TB1-TB5 by one within 0 to 250, as in the shift map
    ''' cells, and TextChanged shows its new color.
    ''' </summary>
    Private Sub TB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB1.KeyDown, TB2.KeyDown, TB3.KeyDown, TB4.KeyDown, TB5.KeyDown
        ' Non-numeric text, including empty text, ends the handler before any key is checked.
        If Not IsNumeric(sender.Text) Then Exit Sub
        ' The rounded value is used for the limit test, and the text is rewritten only when a step
        ' is taken. So 250.3 rounds to 250, PageUp does nothing and the box keeps "250.3", while
        ' the shift map cells always write the rounded value back.
        Dim current As Double = Math.Round(CDbl(sender.Text))
        ' Only PageUp and PageDown change the text, and arrows and Enter pass through untouched.
        ' The new text then raises TB1Color_TextChanged, which recolors the box.
        If e.KeyCode = Keys.PageUp And current < 250 Then sender.Text = CStr(current + 1)
        If e.KeyCode = Keys.PageDown And current > 0 Then sender.Text = CStr(current - 1)
    End Sub
End Class
