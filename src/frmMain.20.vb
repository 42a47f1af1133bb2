' Handles keyboard entry for six numeric cells of an editable grid. The cells form a top row of
' four boxes, TBShiftMapED0 to TBShiftMapED3, and a second row of two, TBShiftMapED4 and
' TBShiftMapED5, which sit under the first two. Each cell has a KeyDown handler that moves focus
' with the arrow keys, steps the value with Page Up and Page Down, and on Enter clamps, sends and
' stores it. Each cell also has a TextChanged handler that recolors the box and shows it bold
' until its text matches the stored value. On Enter the value goes to LocalData(93, index) and out
' over SerialPort1 as a framed packet. After that, ShiftMapED(index), the changes flag, AutoSave
' and UpdateShiftMap follow in that order, so bold text means a value that was typed or stepped
' but not yet committed with Enter.
Imports System.Math
Imports System.Text
Imports System.Drawing.Drawing2D

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cell 0, top-left: Right goes to cell 1 and Down to cell 4, and there is no Left or Up
    ''' target. The Page keys only rewrite the text, which fires TB2to1a_TextChanged but sends
    ''' nothing; only Enter commits a value.
    ''' </summary>
    Private Sub TextBox2to1a_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapED0.KeyDown 'Sends data on enter and plus/minus values on page up/down.
        If e.KeyCode = Keys.Right Then
            TBShiftMapED1.Select()
        End If

        If e.KeyCode = Keys.Down Then
            TBShiftMapED4.Select()
        End If

        ' The value is rounded first with Math.Round's default round-half-to-even, so 12.5 becomes
        ' 12 and then 13. At 250 it stays 250.
        If e.KeyCode = Keys.PageUp Then ' operates above in the loop
            If IsNumeric(TBShiftMapED0.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED0.Text))
                If oldnum < 250 Then oldnum += 1
                TBShiftMapED0.Text = oldnum
            End If
        End If
        ' Page Down stops at 0, which is below the 1 that Enter enforces, so stepping to 0 and
        ' then pressing Enter turns the box into 1.
        If e.KeyCode = Keys.PageDown Then ' operates below in the loop
            If IsNumeric(TBShiftMapED0.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED0.Text))
                If oldnum > 0 Then oldnum -= 1
                TBShiftMapED0.Text = oldnum
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'ticking sound stop
            If IsNumeric(TBShiftMapED0.Text) Then 'this resets old values to set the highest and lowest values allowed
                ' Both comparisons convert the text to a number, so 0 becomes 1 and 300 becomes
                ' 250. Writing Text here fires TextChanged again before anything is sent.
                If TBShiftMapED0.Text < 1 Then TBShiftMapED0.Text = 1
                If TBShiftMapED0.Text > 250 Then TBShiftMapED0.Text = 250
            Else
                ' Empty text is left empty, so the TryParse below fails and nothing is sent. Any
                ' other non-numeric text, such as "abc", is replaced by 3, and that 3 is then
                ' sent.
                If TBShiftMapED0.Text = "" Then
                Else
                    TBShiftMapED0.Text = 3
                End If
            End If

            ' Checks for a valid entry if invalid it will put 3 if invalid letter was entered
            Dim parsed As Integer
            ' A decimal such as "7.5" passes IsNumeric and both clamps unchanged but fails this
            ' parse, so the box stays bold and the device keeps its old value.
            If Integer.TryParse(TBShiftMapED0.Text, parsed) Then

                Dim SerialRaw As Integer = TBShiftMapED0.Text
                ' When StandardMeasure is False the value is divided by 1.609 and assigned back to
                ' an Integer, which rounds to nearest. For example, 100 gives 62.15, stored as 62,
                ' and 1 gives 0.62, stored as 1. Only LocalData and the device get the converted
                ' number; ShiftMapED keeps the text as shown.
                If StandardMeasure = False Then SerialRaw = SerialRaw / 1.609
                LocalData(93, 0) = SerialRaw
                ' GetBytes on an Integer yields four bytes in the machine's byte order. The whole
                ' packet is eight bytes: "<", the table code 93, the cell index 0, the four value
                ' bytes, then ">".
                Dim data() As Byte = BitConverter.GetBytes(SerialRaw)
                Dim datasend(1) As Byte
                datasend(0) = 93
                datasend(1) = 0

                ' Each write checks IsOpen on its own, so a port that closes partway through cuts
                ' the frame short. The steps after the writes run whether or not the port was
                ' open, and that includes the status line.
                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(datasend, 0, datasend.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                ' The color comes from half the committed value, so 250 gives 125. color1 to
                ' color3 are read right after TextBoxColor(), so colors must be set before that
                ' call.
                colors = (TBShiftMapED0.Text / 2)
                TextBoxColor()
                TBShiftMapED0.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED0.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' TB2to1a_TextChanged compares the text against ShiftMapED(0) to drop the bold
                ' font, so this slot must hold exactly the text now in the box.
                ShiftMapED(0) = TBShiftMapED0.Text
                changes = True
                ' Cells 0 to 3 share this status text, while cells 4 and 5 report 3-2.
                RTBStatus.AppendText("Data sent to device... TCU economy 2-1" & Chr(13) + Chr(10))
                ' AutoSave and UpdateShiftMap run only after the stored value and the changes flag
                ' are set.
                Call AutoSave()
                UpdateShiftMap()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on every text change, including those made by the Page keys and by the Enter clamping.
    ''' Bold is set first and undone only when the text equals ShiftMapED(0). Non-numeric text stays
    ''' bold and keeps its previous background.
    ''' </summary>
    Private Sub TB2to1a_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapED0.TextChanged
        TBShiftMapED0.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold) 'Indicates when a box is ready to be entered
        If IsNumeric(TBShiftMapED0.Text) = True Then
            colors = (TBShiftMapED0.Text / 2)
            TextBoxColor()
            TBShiftMapED0.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED0.Text = ShiftMapED(0) Then
                TBShiftMapED0.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 1, second in the top row: Left goes to cell 0, Right to cell 2 and Down to cell 5, with
    ''' no Up target. It follows the same step, clamp and send sequence as cell 0, with index 1 in
    ''' the packet, in LocalData and in ShiftMapED.
    ''' </summary>
    Private Sub TextBox2to1b_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapED1.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapED0.Select()
        End If

        If e.KeyCode = Keys.Right Then
            TBShiftMapED2.Select()
        End If

        If e.KeyCode = Keys.Down Then
            TBShiftMapED5.Select()
        End If

        ' The stepping is the same as in cell 0: the value is rounded, then moved by one within 0
        ' to 250.
        If e.KeyCode = Keys.PageUp Then ' operates above in the loop
            If IsNumeric(TBShiftMapED1.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED1.Text))
                If oldnum < 250 Then oldnum += 1
                TBShiftMapED1.Text = oldnum
            End If
        End If
        If e.KeyCode = Keys.PageDown Then ' operates below in the loop
            If IsNumeric(TBShiftMapED1.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED1.Text))
                If oldnum > 0 Then oldnum -= 1
                TBShiftMapED1.Text = oldnum
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'ticking sound stop
            If IsNumeric(TBShiftMapED1.Text) Then 'this resets old values to set the highest and lowest values allowed
                If TBShiftMapED1.Text < 1 Then TBShiftMapED1.Text = 1
                If TBShiftMapED1.Text > 250 Then TBShiftMapED1.Text = 250
            Else
                If TBShiftMapED1.Text = "" Then
                Else
                    ' Non-numeric text becomes 3 here, as it does in cells 0 and 2.
                    TBShiftMapED1.Text = 3
                End If
            End If

            ' TryParse writes into a local. When it fails, as for empty text or
            ' "12.5", ShiftMapED(1) keeps its value and nothing is sent.
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED1.Text, parsed) Then

                ' This conversion succeeds because the text has just passed Integer.TryParse.
                Dim SerialRaw As Integer = TBShiftMapED1.Text
                If StandardMeasure = False Then SerialRaw = SerialRaw / 1.609
                LocalData(93, 1) = SerialRaw
                Dim data() As Byte = BitConverter.GetBytes(SerialRaw)
                Dim datasend(1) As Byte
                datasend(0) = 93
                ' The second header byte, 1, must match the LocalData column and ShiftMapED slot
                ' used for this cell.
                datasend(1) = 1

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(datasend, 0, datasend.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                colors = (TBShiftMapED1.Text / 2)
                TextBoxColor()
                TBShiftMapED1.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED1.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapED(1) = TBShiftMapED1.Text
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 2-1" & Chr(13) + Chr(10))
                Call AutoSave()
                UpdateShiftMap()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same bold-until-committed logic as cell 0, compared against ShiftMapED(1). Every font set in
    ''' these handlers is built from TBShiftMapE0.Font, not from the box's own font, so each cell
    ''' takes that box's family and size.
    ''' </summary>
    Private Sub TB2to1b_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapED1.TextChanged

        TBShiftMapED1.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold) 'Indicates when a box is ready to be entered
        If IsNumeric(TBShiftMapED1.Text) = True Then
            colors = (TBShiftMapED1.Text / 2)
            TextBoxColor()
            TBShiftMapED1.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED1.Text = ShiftMapED(1) Then
                TBShiftMapED1.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cell 2: Left goes to cell 1, Right to cell 3 and Down to cell 6, with no Up target.
    ''' </summary>
    Private Sub TextBox2to1c_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapED2.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapED1.Select()
        End If

        If e.KeyCode = Keys.Right Then
            TBShiftMapED3.Select()
        End If

        If e.KeyCode = Keys.Down Then
            TBShiftMapED6.Select()
        End If

        If e.KeyCode = Keys.PageUp Then ' operates above in the loop
            If IsNumeric(TBShiftMapED2.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED2.Text))
                If oldnum < 250 Then oldnum += 1
                TBShiftMapED2.Text = oldnum
            End If
        End If
        If e.KeyCode = Keys.PageDown Then ' operates below in the loop
            If IsNumeric(TBShiftMapED2.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED2.Text))
                If oldnum > 0 Then oldnum -= 1
                TBShiftMapED2.Text = oldnum
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'ticking sound stop
            If IsNumeric(TBShiftMapED2.Text) Then 'this resets old values to set the highest and lowest values allowed
                If TBShiftMapED2.Text < 1 Then TBShiftMapED2.Text = 1
                If TBShiftMapED2.Text > 250 Then TBShiftMapED2.Text = 250
            Else
                ' Empty text is kept and nothing is sent; other non-numeric text becomes 3.
                If TBShiftMapED2.Text = "" Then
                Else
                    TBShiftMapED2.Text = 3
                End If
            End If

            ' If correct data format was entered, then proceed
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED2.Text, parsed) Then

                Dim SerialRaw As Integer = TBShiftMapED2.Text
                ' With StandardMeasure False, 250 becomes 155.38 and is stored as 155, so the
                ' device never receives more than 155 in that mode.
                If StandardMeasure = False Then SerialRaw = SerialRaw / 1.609
                LocalData(93, 2) = SerialRaw
                Dim data() As Byte = BitConverter.GetBytes(SerialRaw)
                Dim datasend(1) As Byte
                datasend(0) = 93
                ' Index 2 here pairs with LocalData(93, 2) above and ShiftMapED(2) below.
                datasend(1) = 2

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(datasend, 0, datasend.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                colors = (TBShiftMapED2.Text / 2)
                TextBoxColor()
                TBShiftMapED2.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED2.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapED(2) = TBShiftMapED2.Text

                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 2-1" & Chr(13) + Chr(10))
                Call AutoSave()
                UpdateShiftMap()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Bold marks text that differs from ShiftMapED(2). Stepping away and back to the committed
    ''' number, for example with Page Up then Page Down, returns the font to regular.
    ''' </summary>
    Private Sub TB2to1c_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapED2.TextChanged

        TBShiftMapED2.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold) 'Indicates when a box is ready to be entered
        If IsNumeric(TBShiftMapED2.Text) = True Then
            colors = (TBShiftMapED2.Text / 2)
            TextBoxColor()
            TBShiftMapED2.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED2.Text = ShiftMapED(2) Then
                TBShiftMapED2.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cell 3, right end of the top row: Left goes to cell 2 and Down to cell 7; there is no Right
    ''' or Up target.
    ''' </summary>
    Private Sub TextBox2to1d_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapED3.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapED2.Select()
        End If

        If e.KeyCode = Keys.Down Then
            TBShiftMapED7.Select()
        End If

        If e.KeyCode = Keys.PageUp Then ' operates above in the loop
            If IsNumeric(TBShiftMapED3.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED3.Text))
                If oldnum < 250 Then oldnum += 1
                TBShiftMapED3.Text = oldnum
            End If
        End If
        If e.KeyCode = Keys.PageDown Then ' operates below in the loop
            If IsNumeric(TBShiftMapED3.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED3.Text))
                If oldnum > 0 Then oldnum -= 1
                TBShiftMapED3.Text = oldnum
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'ticking sound stop

            If IsNumeric(TBShiftMapED3.Text) Then 'this resets old values to set the highest and lowest values allowed
                If TBShiftMapED3.Text < 1 Then TBShiftMapED3.Text = 1
                If TBShiftMapED3.Text > 250 Then TBShiftMapED3.Text = 250
            Else
                If TBShiftMapED3.Text = "" Then
                Else
                    ' Unlike cells 0 to 2, non-numeric text in this cell is replaced by 50, not 3.
                    TBShiftMapED3.Text = 50
                End If
            End If


            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED3.Text, parsed) Then

                Dim SerialRaw As Integer = TBShiftMapED3.Text
                If StandardMeasure = False Then SerialRaw = SerialRaw / 1.609
                ' LocalData column 3 holds this cell's converted value, and the packet carries the
                ' same index 3.
                LocalData(93, 3) = SerialRaw
                Dim data() As Byte = BitConverter.GetBytes(SerialRaw)
                Dim datasend(1) As Byte
                datasend(0) = 93
                datasend(1) = 3

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(datasend, 0, datasend.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                colors = (TBShiftMapED3.Text / 2)
                TextBoxColor()
                TBShiftMapED3.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED3.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapED(3) = TBShiftMapED3.Text
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 2-1" & Chr(13) + Chr(10))
                Call AutoSave()
                UpdateShiftMap()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same recolor and bold logic as the other cells, compared against ShiftMapED(3).
    ''' </summary>
    Private Sub TB2to1d_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapED3.TextChanged
        TBShiftMapED3.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold) 'Indicates when a box is ready to be entered
        If IsNumeric(TBShiftMapED3.Text) = True Then
            colors = (TBShiftMapED3.Text / 2)
            TextBoxColor()
            TBShiftMapED3.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED3.Text = ShiftMapED(3) Then
                TBShiftMapED3.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cell 4, left end of the second row: Right goes to cell 5, Up to cell 0 directly above and
    ''' Down to cell 8, with no Left target.
    ''' </summary>
    Private Sub TextBox3to2a_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapED4.KeyDown
        If e.KeyCode = Keys.Right Then
            TBShiftMapED5.Select()
        End If
        If e.KeyCode = Keys.Up Then
            TBShiftMapED0.Select()
        End If
        If e.KeyCode = Keys.Down Then
            TBShiftMapED8.Select()
        End If

        If e.KeyCode = Keys.PageUp Then ' operates above in the loop
            If IsNumeric(TBShiftMapED4.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED4.Text))
                If oldnum < 250 Then oldnum += 1
                TBShiftMapED4.Text = oldnum
            End If
        End If
        If e.KeyCode = Keys.PageDown Then ' operates below in the loop
            If IsNumeric(TBShiftMapED4.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED4.Text))
                If oldnum > 0 Then oldnum -= 1
                TBShiftMapED4.Text = oldnum
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'ticking sound stop
            If IsNumeric(TBShiftMapED4.Text) Then 'this resets old values to set the highest and lowest values allowed
                If TBShiftMapED4.Text < 1 Then TBShiftMapED4.Text = 1
                If TBShiftMapED4.Text > 250 Then TBShiftMapED4.Text = 250
            Else
                If TBShiftMapED4.Text = "" Then
                Else
                    ' In this row, non-numeric text defaults to 8.
                    TBShiftMapED4.Text = 8
                End If
            End If

            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED4.Text, parsed) Then

                Dim SerialRaw As Integer = TBShiftMapED4.Text
                If StandardMeasure = False Then SerialRaw = SerialRaw / 1.609
                LocalData(93, 4) = SerialRaw
                Dim data() As Byte = BitConverter.GetBytes(SerialRaw)
                Dim datasend(1) As Byte
                datasend(0) = 93
                ' The header carries index 4, the first cell of the second row, while the table
                ' code stays 93 for all six cells.
                datasend(1) = 4

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(datasend, 0, datasend.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                colors = (TBShiftMapED4.Text / 2)
                TextBoxColor()
                TBShiftMapED4.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED4.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapED(4) = TBShiftMapED4.Text
                changes = True
                ' Cells 4 and 5 report 3-2 in the status log, where the top-row cells report 2-1.
                RTBStatus.AppendText("Data sent to device... TCU economy 3-2" & Chr(13) + Chr(10))
                Call AutoSave()
                UpdateShiftMap()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same bold-until-committed logic, compared against ShiftMapED(4).
    ''' </summary>
    Private Sub TB3to2a_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapED4.TextChanged
        TBShiftMapED4.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold) 'Indicates when a box is ready to be entered
        If IsNumeric(TBShiftMapED4.Text) = True Then
            colors = (TBShiftMapED4.Text / 2)
            TextBoxColor()
            TBShiftMapED4.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED4.Text = ShiftMapED(4) Then
                TBShiftMapED4.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cell 5: Left goes to cell 4, Right to cell 6, Up to cell 1 and Down to cell 9, so it is the
    ''' only cell here with all four arrow targets.
    ''' </summary>
    Private Sub TextBox3to2b_KeyDown(sender As Object, e As KeyEventArgs) Handles TBShiftMapED5.KeyDown
        If e.KeyCode = Keys.Left Then
            TBShiftMapED4.Select()
        End If
        If e.KeyCode = Keys.Right Then
            TBShiftMapED6.Select()
        End If

        If e.KeyCode = Keys.Up Then
            TBShiftMapED1.Select()
        End If

        If e.KeyCode = Keys.Down Then
            TBShiftMapED9.Select()
        End If


        If e.KeyCode = Keys.PageUp Then ' operates above in the loop
            If IsNumeric(TBShiftMapED5.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED5.Text))
                If oldnum < 250 Then oldnum += 1
                TBShiftMapED5.Text = oldnum
            End If
        End If
        If e.KeyCode = Keys.PageDown Then ' operates below in the loop
            If IsNumeric(TBShiftMapED5.Text) Then
                Dim oldnum As Double = Math.Round(CDbl(TBShiftMapED5.Text))
                If oldnum > 0 Then oldnum -= 1
                TBShiftMapED5.Text = oldnum
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'ticking sound stop

            If IsNumeric(TBShiftMapED5.Text) Then 'this resets old values to set the highest and lowest values allowed
                If TBShiftMapED5.Text < 1 Then TBShiftMapED5.Text = 1
                If TBShiftMapED5.Text > 250 Then TBShiftMapED5.Text = 250
            Else
                If TBShiftMapED5.Text = "" Then
                Else
                    ' Non-numeric text becomes 8, matching cell 4.
                    TBShiftMapED5.Text = 8
                End If
            End If


            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapED5.Text, parsed) Then

                Dim SerialRaw As Integer = TBShiftMapED5.Text
                ' Same conversion as the other cells; for example 8 gives 4.97, stored as 5.
                If StandardMeasure = False Then SerialRaw = SerialRaw / 1.609
                LocalData(93, 5) = SerialRaw
                Dim data() As Byte = BitConverter.GetBytes(SerialRaw)
                Dim datasend(1) As Byte
                datasend(0) = 93
                ' Index 5 matches LocalData(93, 5) and ShiftMapED(5) for this cell.
                datasend(1) = 5

                If SerialPort1.IsOpen Then SerialPort1.Write("<")
                If SerialPort1.IsOpen Then SerialPort1.Write(datasend, 0, datasend.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(data, 0, data.Length)
                If SerialPort1.IsOpen Then SerialPort1.Write(">")
                colors = (TBShiftMapED5.Text / 2)
                TextBoxColor()
                TBShiftMapED5.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapED5.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapED(5) = TBShiftMapED5.Text
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 3-2" & Chr(13) + Chr(10))
                Call AutoSave()
                UpdateShiftMap()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same recolor and bold logic, compared against ShiftMapED(5).
    ''' </summary>
    Private Sub TB3to2b_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapED5.TextChanged
        TBShiftMapED5.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold) 'Indicates when a box is ready to be entered
        If IsNumeric(TBShiftMapED5.Text) = True Then
            colors = (TBShiftMapED5.Text / 2)
            TextBoxColor()
            TBShiftMapED5.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapED5.Text = ShiftMapED(5) Then
                TBShiftMapED5.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If

    End Sub


End Class
