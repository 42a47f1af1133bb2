' Handles keyboard editing of six shift-map text boxes, TBShiftMapED12 to TBShiftMapED17, which
' sit in a grid with TBShiftMapED8–11 above and TBShiftMapED16–19 below the 12–15 row. Each box
' has a KeyDown handler: arrow keys move focus, PgUp and PgDn step the value, and Enter clamps the
' value, sends it over SerialPort1, stores it in LocalData and ShiftMapED, and then calls AutoSave
' and UpdateShiftMap. Each box also has a TextChanged handler that recolours the box from its
' value and shows it in bold until the text matches its ShiftMapED entry. Any text the KeyDown
' handler writes passes through TextChanged first, so bold marks a value that has not been sent.
' The handlers share the colors, color1–3, changes and StandardMeasure fields.
Option Explicit On
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Text
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'General variables

    Private Sub TextBox5to4a_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED12.KeyDown
        'Textbox event flow
        If e.KeyCode = Keys.Right Then TBShiftMapED13.Select()
        ' Navigation targets are fixed per box. From TBShiftMapED12 there is no Left target, so
        ' Left falls through to the text box's own caret movement.
        If e.KeyCode = Keys.Up Then TBShiftMapED8.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapED16.Select()
        ' PgUp and PgDn only change the text. Nothing is sent until Enter is pressed.
        If e.KeyCode = Keys.PageUp Then
            'Increments value by 1 every PgUp press
            If IsNumeric(TBShiftMapED12.Text) Then
                ' Math.Round uses banker's rounding, so "2.5" becomes 2 and then 3 after the step,
                ' while "3.5" becomes 4 and then 5.
                Dim Increment As Double = Math.Round(CDbl(TBShiftMapED12.Text))
                ' 250 is the ceiling for stepping. A value already above it, such as 300, is only
                ' rounded and not raised.
                If Increment < 250 Then Increment += 1
                ' Setting Text fires TB5to4a_TextChanged, which recolours the box and turns it
                ' bold unless the new text equals ShiftMapED(12).
                TBShiftMapED12.Text = Increment
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            'Decrements value by 1 every PgDn press
            If IsNumeric(TBShiftMapED12.Text) Then
                Dim Decrement As Double = Math.Round(CDbl(TBShiftMapED12.Text))
                ' Stepping stops at 0, one below the lowest value that Enter accepts. Enter later
                ' turns 0 into 1.
                If Decrement > 0 Then Decrement -= 1
                TBShiftMapED12.Text = Decrement
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Marks the Enter key as handled, so the keystroke is not passed on to the text box
            ' after this handler runs.
            e.SuppressKeyPress = True
            ' IsNumeric accepts decimals, so "0.4" and "250.5" both enter the clamping branch.
            If IsNumeric(TBShiftMapED12.Text) Then
                'Limit number between 1 and 250 
                If TBShiftMapED12.Text < 1 Then TBShiftMapED12.Text = 1
                ' The string is compared numerically here, so "300" becomes "250" and "0.4"
                ' becomes "1". A value such as "12.5" passes both checks unchanged.
                If TBShiftMapED12.Text > 250 Then TBShiftMapED12.Text = 250
            Else
                ' Empty text stays empty. It then fails TryParse, so nothing is sent, stored or
                ' saved.
                If TBShiftMapED12.Text = "" Then
                    ' Do nothing, it's empty
                Else
                    ' Any other non-numeric text, such as "abc", is replaced with 12, and that 12
                    ' is then sent like typed input.
                    TBShiftMapED12.Text = 12
                End If
            End If
            ' Only whole-number text gets past here, so 12.5 stops without sending. TryParse
            ' writes into a local, so ShiftMapED(12) is left alone when it fails.
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED12.Text, parsed) Then
                ' TryParse has already succeeded, so CInt cannot fail here and yields the same
                ' whole number.
                Dim DisplayData As Integer = CInt(TBShiftMapED12.Text)
                ' Integer divided by Double gives a Double, and storing it back in an Integer
                ' rounds it. For example, 100 becomes 62.15 and then 62, and 250 becomes 155.4 and
                ' then 155. Only LocalData and the sent bytes carry the converted value.
                If Not StandardMeasure Then DisplayData = DisplayData / 1.609
                ' Row 93 and column 12 are the same pair that output2 carries as the header bytes.
                LocalData(93, 12) = DisplayData
                ' GetBytes on an Integer always returns four bytes in the machine's byte order. On
                ' a little-endian machine 62 gives 62, 0, 0, 0.
                Dim output1 As Byte() = BitConverter.GetBytes(DisplayData)
                ' These two header bytes identify the cell. They are sent before the value bytes.
                Dim output2 As Byte() = New Byte() {93, 12}

                ' The frame is "<", then 93 and 12, then the four value bytes, then ">", which is
                ' eight bytes in all. Each write checks IsOpen on its own. With a closed port
                ' nothing is written, but the storing and saving below still run.
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(output2, 0, output2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(output1, 0, output1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                ' The colour comes from the displayed value halved, for example 250 gives 125. It
                ' does not use the converted DisplayData.
                colors = CDbl(TBShiftMapED12.Text) / 2
                TextBoxColor()
                ' Color.FromArgb throws if color1, color2 or color3, as left by TextBoxColor,
                ' falls outside 0 to 255.
                TBShiftMapED12.BackColor = Color.FromArgb(color1, color2, color3)

                'Change font style to regular
                TBShiftMapED12.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' This assignment stores the value and keeps the entry in step
                ' with the text shown.
                ShiftMapED(12) = CInt(TBShiftMapED12.Text)
                ' Only a successful Enter sets changes. Stepping with PgUp or PgDn never does.
                changes = True
                ' Boxes 12 to 15 report "5-4" and boxes 16 and 17 report "6-5".
                RTBStatus.AppendText("Data sent to device... TCU economy 5-4" & vbNewLine)
                ' AutoSave and UpdateShiftMap run after LocalData and ShiftMapED hold the new
                ' value, so both see it.
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every text change, whether it comes from typing or from the KeyDown handler. Each
    ''' call builds a fresh Font from TBShiftMapE0's font, so the style switches between bold and
    ''' regular without adding up.
    ''' </summary>
    Private Sub TB5to4a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapED12.TextChanged
        'Change font style to bold
        TBShiftMapED12.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        ' Non-numeric or empty text stays bold and keeps its previous background colour.
        If IsNumeric(TBShiftMapED12.Text) Then
            colors = CDbl(TBShiftMapED12.Text) / 2
            TextBoxColor()
            TBShiftMapED12.BackColor = Color.FromArgb(color1, color2, color3)
            ' Compares the text with the stored entry. When they match, the font goes back to
            ' regular, so bold marks a value that differs from the last one sent.
            If TBShiftMapED12.Text = ShiftMapED(12) Then
                'Compares Ram with EEPROM data
                TBShiftMapED12.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same key handling as TBShiftMapED12 but for ShiftMapED(13), with a Left target because this
    ''' box is not at the row's left edge.
    ''' </summary>
    Private Sub TextBox5to4b_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED13.KeyDown
        'Textbox event flow
        If e.KeyCode = Keys.Left Then TBShiftMapED12.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapED14.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapED9.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapED17.Select()
        If e.KeyCode = Keys.PageUp Then
            'Increments value by 1 every PgUp press
            If IsNumeric(TBShiftMapED13.Text) Then
                ' Rounds before stepping, so stray decimals from typing disappear on the first
                ' PgUp.
                Dim Increment As Double = Math.Round(CDbl(TBShiftMapED13.Text))
                If Increment < 250 Then Increment += 1
                TBShiftMapED13.Text = Increment
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            'Decrements value by 1 every PgDn press
            If IsNumeric(TBShiftMapED13.Text) Then
                ' Same floor of 0 as the other boxes.
                Dim Decrement As Double = Math.Round(CDbl(TBShiftMapED13.Text))
                If Decrement > 0 Then Decrement -= 1
                TBShiftMapED13.Text = Decrement
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Same clamping to 1–250 as TBShiftMapED12, with 12 as the fallback for non-numeric
            ' text.
            If IsNumeric(TBShiftMapED13.Text) Then
                'Limit number between 1 and 250 
                If TBShiftMapED13.Text < 1 Then TBShiftMapED13.Text = 1
                If TBShiftMapED13.Text > 250 Then TBShiftMapED13.Text = 250
            Else
                If TBShiftMapED13.Text = "" Then
                    ' Do nothing, it's empty
                Else
                    TBShiftMapED13.Text = 12
                End If
            End If
            Dim parsed As Integer
            ' Whole-number text only, so "12.5" stops here without a send.
            If Integer.TryParse(TBShiftMapED13.Text, parsed) Then
                Dim DisplayData As Integer = CInt(TBShiftMapED13.Text)
                ' Same unit conversion. With StandardMeasure false, a typed 161 is sent as 100.
                If Not StandardMeasure Then DisplayData = DisplayData / 1.609
                LocalData(93, 13) = DisplayData
                Dim output1 As Byte() = BitConverter.GetBytes(DisplayData)
                ' Header bytes 93 and 13 select this cell. They match the LocalData indices on the
                ' line above.
                Dim output2 As Byte() = New Byte() {93, 13}

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(output2, 0, output2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(output1, 0, output1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                ' Colour comes from the displayed value, not the converted one.
                colors = CDbl(TBShiftMapED13.Text) / 2
                TextBoxColor()
                TBShiftMapED13.BackColor = Color.FromArgb(color1, color2, color3)

                'Change font style to regular
                TBShiftMapED13.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' ShiftMapED keeps the unconverted, displayed value that TB5to4b_TextChanged
                ' compares against.
                ShiftMapED(13) = CInt(TBShiftMapED13.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 5-4" & vbNewLine)
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bold and colour handling for TBShiftMapED13, matched against ShiftMapED(13).
    ''' </summary>
    Private Sub TB5to4b_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapED13.TextChanged
        'Change font style to bold
        TBShiftMapED13.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED13.Text) Then
            colors = CDbl(TBShiftMapED13.Text) / 2
            TextBoxColor()
            TBShiftMapED13.BackColor = Color.FromArgb(color1, color2, color3)
            ' Equal text means the box shows the stored value, so the font returns to regular.
            If TBShiftMapED13.Text = ShiftMapED(13) Then
                'Compares Ram with EEPROM data
                TBShiftMapED13.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' TBShiftMapED14 follows the same pattern as the two boxes before it, with ED13 and ED15
    ''' beside it, ED10 above and ED18 below.
    ''' </summary>
    Private Sub TextBox5to4c_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED14.KeyDown
        'Textbox event flow
        If e.KeyCode = Keys.Left Then TBShiftMapED13.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapED15.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapED10.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapED18.Select()
        If e.KeyCode = Keys.PageUp Then
            'Increments value by 1 every PgUp press
            If IsNumeric(TBShiftMapED14.Text) Then
                ' Banker's rounding applies here too, so "14.5" rounds to 14 and PgUp then makes
                ' it 15.
                Dim Increment As Double = Math.Round(CDbl(TBShiftMapED14.Text))
                If Increment < 250 Then Increment += 1
                TBShiftMapED14.Text = Increment
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            'Decrements value by 1 every PgDn press
            If IsNumeric(TBShiftMapED14.Text) Then
                Dim Decrement As Double = Math.Round(CDbl(TBShiftMapED14.Text))
                If Decrement > 0 Then Decrement -= 1
                TBShiftMapED14.Text = Decrement
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Same clamping range of 1 to 250.
            If IsNumeric(TBShiftMapED14.Text) Then
                'Limit number between 1 and 250 
                If TBShiftMapED14.Text < 1 Then TBShiftMapED14.Text = 1
                If TBShiftMapED14.Text > 250 Then TBShiftMapED14.Text = 250
            Else
                If TBShiftMapED14.Text = "" Then
                    ' Do nothing, it's empty
                Else
                    ' Fallback for non-numeric, non-empty text is 12.
                    TBShiftMapED14.Text = 12
                End If
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED14.Text, parsed) Then
                Dim DisplayData As Integer = CInt(TBShiftMapED14.Text)
                ' Same division by 1.609 when StandardMeasure is false.
                If Not StandardMeasure Then DisplayData = DisplayData / 1.609
                LocalData(93, 14) = DisplayData
                Dim output1 As Byte() = BitConverter.GetBytes(DisplayData)
                ' Header bytes 93 and 14 for this cell.
                Dim output2 As Byte() = New Byte() {93, 14}

                ' Same eight-byte frame, and each write is skipped if the port is closed.
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(output2, 0, output2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(output1, 0, output1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = CDbl(TBShiftMapED14.Text) / 2
                TextBoxColor()
                TBShiftMapED14.BackColor = Color.FromArgb(color1, color2, color3)

                'Change font style to regular
                TBShiftMapED14.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' Stored last, after the font reset, so TB5to4c_TextChanged only sees this entry
                ' on later edits.
                ShiftMapED(14) = CInt(TBShiftMapED14.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 5-4" & vbNewLine)
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bold and colour handling for TBShiftMapED14 against ShiftMapED(14).
    ''' </summary>
    Private Sub TB5to4c_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapED14.TextChanged
        'Change font style to bold
        TBShiftMapED14.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED14.Text) Then
            colors = CDbl(TBShiftMapED14.Text) / 2
            TextBoxColor()
            TBShiftMapED14.BackColor = Color.FromArgb(color1, color2, color3)
            ' Regular font means the text equals the stored entry.
            If TBShiftMapED14.Text = ShiftMapED(14) Then
                'Compares Ram with EEPROM data
                TBShiftMapED14.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' TBShiftMapED15 ends its row, so it has no Right target, and Right falls through to the text
    ''' box's caret movement.
    ''' </summary>
    Private Sub TextBox5to4d_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED15.KeyDown
        'Textbox event flow
        If e.KeyCode = Keys.Left Then TBShiftMapED14.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapED11.Select()
        If e.KeyCode = Keys.Down Then TBShiftMapED19.Select()
        If e.KeyCode = Keys.PageUp Then
            'Increments value by 1 every PgUp press
            If IsNumeric(TBShiftMapED15.Text) Then
                ' Rounds, then steps up by 1 while below 250.
                Dim Increment As Double = Math.Round(CDbl(TBShiftMapED15.Text))
                If Increment < 250 Then Increment += 1
                TBShiftMapED15.Text = Increment
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            'Decrements value by 1 every PgDn press
            If IsNumeric(TBShiftMapED15.Text) Then
                ' Steps down to no lower than 0.
                Dim Decrement As Double = Math.Round(CDbl(TBShiftMapED15.Text))
                If Decrement > 0 Then Decrement -= 1
                TBShiftMapED15.Text = Decrement
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Same clamping to 1–250 as the other boxes.
            If IsNumeric(TBShiftMapED15.Text) Then
                'Limit number between 1 and 250 
                If TBShiftMapED15.Text < 1 Then TBShiftMapED15.Text = 1
                If TBShiftMapED15.Text > 250 Then TBShiftMapED15.Text = 250
            Else
                If TBShiftMapED15.Text = "" Then
                    ' Do nothing, it's empty
                Else
                    ' Unlike the other boxes, non-numeric text here falls back to 140 rather than
                    ' 12. For example, "x" becomes "140" and is sent as 140, or as 87 when
                    ' StandardMeasure is false.
                    TBShiftMapED15.Text = 140
                End If
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED15.Text, parsed) Then
                Dim DisplayData As Integer = CInt(TBShiftMapED15.Text)
                ' 140 divided by 1.609 is 87.01, which rounds to 87.
                If Not StandardMeasure Then DisplayData = DisplayData / 1.609
                LocalData(93, 15) = DisplayData
                Dim output1 As Byte() = BitConverter.GetBytes(DisplayData)
                ' Header bytes 93 and 15 for this cell.
                Dim output2 As Byte() = New Byte() {93, 15}

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(output2, 0, output2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(output1, 0, output1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                ' Colour comes from half the displayed value, so 140 gives 70.
                colors = CDbl(TBShiftMapED15.Text) / 2
                TextBoxColor()
                TBShiftMapED15.BackColor = Color.FromArgb(color1, color2, color3)

                'Change font style to regular
                TBShiftMapED15.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' Keeps ShiftMapED(15) equal to the displayed text.
                ShiftMapED(15) = CInt(TBShiftMapED15.Text)
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 5-4" & vbNewLine)
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bold and colour handling for TBShiftMapED15 against ShiftMapED(15).
    ''' </summary>
    Private Sub TB5to4d_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapED15.TextChanged
        'Change font style to bold
        TBShiftMapED15.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED15.Text) Then
            colors = CDbl(TBShiftMapED15.Text) / 2
            TextBoxColor()
            TBShiftMapED15.BackColor = Color.FromArgb(color1, color2, color3)
            ' Matches the text against the stored entry to decide between regular and bold.
            If TBShiftMapED15.Text = ShiftMapED(15) Then
                'Compares Ram with EEPROM data
                TBShiftMapED15.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' TBShiftMapED16 starts the next row. It has no Left and no Down target, so those keys fall
    ''' through to the text box's own handling.
    ''' </summary>
    Private Sub TextBox6to5a_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED16.KeyDown
        'Textbox event flow
        If e.KeyCode = Keys.Right Then TBShiftMapED17.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapED12.Select()
        If e.KeyCode = Keys.PageUp Then
            'Increments value by 1 every PgUp press
            If IsNumeric(TBShiftMapED16.Text) Then
                ' Rounds before stepping, with a ceiling of 250.
                Dim Increment As Double = Math.Round(CDbl(TBShiftMapED16.Text))
                If Increment < 250 Then Increment += 1
                TBShiftMapED16.Text = Increment
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            'Decrements value by 1 every PgDn press
            If IsNumeric(TBShiftMapED16.Text) Then
                ' Rounds before stepping, with a floor of 0.
                Dim Decrement As Double = Math.Round(CDbl(TBShiftMapED16.Text))
                If Decrement > 0 Then Decrement -= 1
                TBShiftMapED16.Text = Decrement
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Clamping and the fallback of 12 are the same as for TBShiftMapED12.
            If IsNumeric(TBShiftMapED16.Text) Then
                'Limit number between 1 and 250 
                If TBShiftMapED16.Text < 1 Then TBShiftMapED16.Text = 1
                If TBShiftMapED16.Text > 250 Then TBShiftMapED16.Text = 250
            Else
                If TBShiftMapED16.Text = "" Then
                    ' Do nothing, it's empty
                Else
                    TBShiftMapED16.Text = 12
                End If
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED16.Text, parsed) Then
                Dim DisplayData As Integer = CInt(TBShiftMapED16.Text)
                ' Same unit conversion before storing and sending.
                If Not StandardMeasure Then DisplayData = DisplayData / 1.609
                LocalData(93, 16) = DisplayData
                Dim output1 As Byte() = BitConverter.GetBytes(DisplayData)
                ' Header bytes 93 and 16 for this cell.
                Dim output2 As Byte() = New Byte() {93, 16}

                ' Same framed write, guarded by IsOpen on each part.
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(output2, 0, output2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(output1, 0, output1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = CDbl(TBShiftMapED16.Text) / 2
                TextBoxColor()
                TBShiftMapED16.BackColor = Color.FromArgb(color1, color2, color3)

                'Change font style to regular
                TBShiftMapED16.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' Stores the displayed value for TB6to5a_TextChanged to compare against.
                ShiftMapED(16) = CInt(TBShiftMapED16.Text)
                changes = True
                ' This row reports "6-5" in the status box.
                RTBStatus.AppendText("Data sent to device... TCU economy 6-5" & vbNewLine)
                AutoSave()
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bold and colour handling for TBShiftMapED16 against ShiftMapED(16).
    ''' </summary>
    Private Sub TB6to5a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapED16.TextChanged
        'Change font style to bold
        TBShiftMapED16.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED16.Text) Then
            colors = CDbl(TBShiftMapED16.Text) / 2
            TextBoxColor()
            TBShiftMapED16.BackColor = Color.FromArgb(color1, color2, color3)
            ' Equal text returns the font to regular.
            If TBShiftMapED16.Text = ShiftMapED(16) Then
                'Compares Ram with EEPROM data
                TBShiftMapED16.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' TBShiftMapED17 has Left, Right and Up targets but no Down, so Down falls through to the text
    ''' box.
    ''' </summary>
    Private Sub TextBox6to5b_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapED17.KeyDown
        'Textbox event flow
        If e.KeyCode = Keys.Left Then TBShiftMapED16.Select()
        If e.KeyCode = Keys.Right Then TBShiftMapED18.Select()
        If e.KeyCode = Keys.Up Then TBShiftMapED13.Select()
        If e.KeyCode = Keys.PageUp Then
            'Increments value by 1 every PgUp press
            If IsNumeric(TBShiftMapED17.Text) Then
                ' Rounds and then steps up by 1 while below 250.
                Dim Increment As Double = Math.Round(CDbl(TBShiftMapED17.Text))
                If Increment < 250 Then Increment += 1
                TBShiftMapED17.Text = Increment
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            'Decrements value by 1 every PgDn press
            If IsNumeric(TBShiftMapED17.Text) Then
                ' Rounds and then steps down by 1 while above 0.
                Dim Decrement As Double = Math.Round(CDbl(TBShiftMapED17.Text))
                If Decrement > 0 Then Decrement -= 1
                TBShiftMapED17.Text = Decrement
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Same clamping range of 1 to 250 and fallback of 12.
            If IsNumeric(TBShiftMapED17.Text) Then
                'Limit number between 1 and 250 
                If TBShiftMapED17.Text < 1 Then TBShiftMapED17.Text = 1
                If TBShiftMapED17.Text > 250 Then TBShiftMapED17.Text = 250
            Else
                If TBShiftMapED17.Text = "" Then
                    ' Do nothing, it's empty
                Else
                    TBShiftMapED17.Text = 12
                End If
            End If
            Dim parsed As Integer
            ' Text such as "17.5" fails here, so nothing is sent or saved.
            If Integer.TryParse(TBShiftMapED17.Text, parsed) Then
                Dim DisplayData As Integer = CInt(TBShiftMapED17.Text)
                ' Converted only for LocalData and the serial bytes.
                If Not StandardMeasure Then DisplayData = DisplayData / 1.609
                LocalData(93, 17) = DisplayData
                Dim output1 As Byte() = BitConverter.GetBytes(DisplayData)
                ' Header bytes 93 and 17 for this cell.
                Dim output2 As Byte() = New Byte() {93, 17}

                ' Eight-byte frame, with "<" and ">" around the header and value bytes.
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(output2, 0, output2.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(output1, 0, output1.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")

                colors = CDbl(TBShiftMapED17.Text) / 2
                TextBoxColor()
                TBShiftMapED17.BackColor = Color.FromArgb(color1, color2, color3)

                'Change font style to regular
                TBShiftMapED17.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' Stores the displayed value, which differs from LocalData(93, 17) when
                ' StandardMeasure is false.
                ShiftMapED(17) = CInt(TBShiftMapED17.Text)
                changes = True
                ' Same "6-5" status label as TBShiftMapED16.
                RTBStatus.AppendText("Data sent to device... TCU economy 6-5" & vbNewLine)
                AutoSave()
                ' Called last, after saving, so UpdateShiftMap sees the new entry.
                UpdateShiftMap()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bold and colour handling for TBShiftMapED17 against ShiftMapED(17).
    ''' </summary>
    Private Sub TB6to5b_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapED17.TextChanged
        'Change font style to bold
        TBShiftMapED17.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapED17.Text) Then
            colors = CDbl(TBShiftMapED17.Text) / 2
            TextBoxColor()
            TBShiftMapED17.BackColor = Color.FromArgb(color1, color2, color3)
            ' Regular font only when the text equals the stored entry. Otherwise the box stays
            ' bold.
            If TBShiftMapED17.Text = ShiftMapED(17) Then
                'Compares Ram with EEPROM data
                TBShiftMapED17.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

End Class
