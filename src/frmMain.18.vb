' Handles keyboard editing of cells 8 to 13 of the ShiftMapE table. Each cell is a text box with a
' KeyDown handler and a TextChanged handler. Arrow keys move focus across a grid four cells wide,
' Page Up and Page Down nudge the value by one, and Enter clamps, converts and commits it. A
' commit stores the value in LocalData row 92, sends it over SerialPort1 as a framed packet,
' records it in ShiftMapE, then calls AutoSave and UpdateShiftMap. TextChanged recolors the box by
' value and shows bold text while it differs from the committed ShiftMapE entry.
Imports System.IO.Ports
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows
Imports System.Text

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

	'Function for shift table 3
	'----------------------------------------------------------------------------------------------------


	Private Sub TextBox3to4a_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE8.KeyDown

		' Inizio della Funzione per TB conosce la posizione delle TB toccando i tasti direzionali
		'---------------------------------------------------------------------------------------------------

		If e.KeyCode = Keys.Right Then
			' There is no Left branch, so Left only moves the caret inside cell 8, the first cell
			' of its row.
			TBShiftMapE9.Select()
		End If
		If e.KeyCode = Keys.Up Then
			' Up and Down move four indices, to the same column in the row above or below.
			TBShiftMapE4.Select()
		End If
		If e.KeyCode = Keys.Down Then
			TBShiftMapE12.Select()
		End If
		If e.KeyCode = Keys.PageUp Then
			' Page Up stops at 250 and Page Down at 0. Decimal text is rounded first, so "12.6"
			' becomes 14 after one step up.
			If IsNumeric(TBShiftMapE8.Text) Then
				' Math.Round rounds halves to even, so 12.5 becomes 12 before the step.
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE8.Text))
				If tbvalue < 250 Then
					tbvalue = tbvalue + 1
				End If
				' Setting Text fires TB3to4a_TextChanged, which recolors the box and makes it
				' bold. Nothing is stored or sent until Enter.
				TBShiftMapE8.Text = CStr(tbvalue)
			End If
		End If
		If e.KeyCode = Keys.PageDown Then
			If IsNumeric(TBShiftMapE8.Text) Then
				' Page Down can reach 0, which the Enter branch later raises to 1.
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE8.Text))
				If tbvalue > 0 Then
					tbvalue = tbvalue - 1
				End If
				TBShiftMapE8.Text = CStr(tbvalue)
			End If
		End If

		If e.KeyCode = Keys.Enter Then
			' Suppressing the key press stops the Enter character from reaching the text box
			' itself.
			e.SuppressKeyPress = True
			If IsNumeric(TBShiftMapE8.Text) Then
				' Clamping rewrites the text, so 300 becomes "250" before parsing. Each rewrite
				' fires TextChanged again.
				If CDbl(TBShiftMapE8.Text) < 1 Then
					TBShiftMapE8.Text = CStr(1)
				End If
				If CDbl(TBShiftMapE8.Text) > 250 Then
					TBShiftMapE8.Text = CStr(250)
				End If
			Else
				' Non-numeric, non-empty text is replaced with 15. Empty text is left alone and
				' then fails TryParse below.
				If TBShiftMapE8.Text <> "" Then
					TBShiftMapE8.Text = CStr(15)
				End If
			End If

			' TryParse writes into a local value, so ShiftMapE(8) is only set below. When it fails,
			' as with empty text or a decimal such as "12.5" that passed IsNumeric, the element
			' keeps its value and nothing is sent, stored or saved.
			Dim parsed As Integer
			If Integer.TryParse(TBShiftMapE8.Text, parsed) Then

				' This reads the same text again, giving the value TryParse already placed in
				' parsed.
				Dim tempint As Integer = CInt(TBShiftMapE8.Text)

				' When StandardMeasure is False, the value is divided by 1.609 and CInt rounds it
				' to even. For example, 100 gives 62.15, which is stored and sent as 62.
				If Not StandardMeasure Then
					tempint = CInt(tempint / 1.609)
				End If

				LocalData(92, 8) = CInt(tempint)
				' GetBytes returns four bytes in the machine's byte order, which is low byte first
				' on little-endian hardware.
				Dim bytedata As Byte() = BitConverter.GetBytes(tempint)
				Dim address As Byte() = {92, 8}

				If SerialPort1.IsOpen Then
					' The frame is "<", the address bytes 92 and the cell index, the four value
					' bytes, then ">", eight bytes in all. Each part is written only if the port
					' is open at that moment.
					SerialPort1.Write("<")
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(address, 0, address.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(bytedata, 0, bytedata.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(">")
				End If

				' colors is half the displayed value: 31 / 2 = 15.5 rounds to 16. TextBoxColor is
				' called next, and its result is read back through color1, color2 and color3, so
				' colors must be set first.
				colors = CInt(CDbl(TBShiftMapE8.Text) / 2)
				TextBoxColor()
				TBShiftMapE8.BackColor = Color.FromArgb(color1, color2, color3)
				' The regular font marks the cell as committed after clamping has made it bold
				' through TextChanged.
				TBShiftMapE8.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
				' ShiftMapE keeps the displayed value, not the converted tempint, so the
				' TextChanged comparison matches what the box shows.
				ShiftMapE(8) = CInt(TBShiftMapE8.Text)
				changes = True
				RTBStatus.AppendText("Data sent to device... TCU economy 3-4" & vbNewLine)
				' AutoSave and UpdateShiftMap run only after a successful parse, once ShiftMapE(8)
				' already holds the new value.
				AutoSave()
				UpdateShiftMap()
			End If
		End If
	End Sub

	''' <summary>
	''' Each edit first sets bold, including edits made by the KeyDown handler. The font returns to
	''' regular only when the text equals ShiftMapE(8). Non-numeric text stays bold and keeps its
	''' previous background.
	''' </summary>
	Private Sub TB3to4a_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapE8.TextChanged
		TBShiftMapE8.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

		If IsNumeric(TBShiftMapE8.Text) Then
			colors = CInt(CDbl(TBShiftMapE8.Text) / 2)
			TextBoxColor()
			TBShiftMapE8.BackColor = Color.FromArgb(color1, color2, color3)
			' The comparison uses the Double value, so "20.0" matches a stored 20 and is shown in
			' the regular font.
			If CDbl(TBShiftMapE8.Text) = ShiftMapE(8) Then
				TBShiftMapE8.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
			End If
		End If
	End Sub

	''' <summary>
	''' Cell 9 follows the same steps as cell 8. Only the neighbours, the address byte and the
	''' ShiftMapE index differ.
	''' </summary>
	Private Sub TextBox3to4b_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE9.KeyDown
		If e.KeyCode = Keys.Left Then
			' Left goes back to cell 8, and Right goes on to cell 10.
			TBShiftMapE8.Select()
		End If
		If e.KeyCode = Keys.Right Then
			TBShiftMapE10.Select()
		End If
		If e.KeyCode = Keys.Up Then
			TBShiftMapE5.Select()
		End If
		If e.KeyCode = Keys.Down Then
			TBShiftMapE13.Select()
		End If
		If e.KeyCode = Keys.PageUp Then
			If IsNumeric(TBShiftMapE9.Text) Then
				' The value is rounded before stepping, so decimal text is replaced with a whole
				' number here.
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE9.Text))
				If tbvalue < 250 Then
					tbvalue = tbvalue + 1
				End If
				TBShiftMapE9.Text = CStr(tbvalue)
			End If
		End If
		If e.KeyCode = Keys.PageDown Then
			If IsNumeric(TBShiftMapE9.Text) Then
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE9.Text))
				If tbvalue > 0 Then
					tbvalue = tbvalue - 1
				End If
				TBShiftMapE9.Text = CStr(tbvalue)
			End If
		End If

		If e.KeyCode = Keys.Enter Then
			e.SuppressKeyPress = True
			' The range check runs on the text before parsing, so "0" is committed as 1.
			If IsNumeric(TBShiftMapE9.Text) Then
				If CDbl(TBShiftMapE9.Text) < 1 Then
					TBShiftMapE9.Text = CStr(1)
				End If
				If CDbl(TBShiftMapE9.Text) > 250 Then
					TBShiftMapE9.Text = CStr(250)
				End If
			Else
				If TBShiftMapE9.Text <> "" Then
					TBShiftMapE9.Text = CStr(15)
				End If
			End If

			Dim parsed As Integer
			' A decimal such as "20.5" passes IsNumeric but fails here, so cell 9 keeps its old
			' ShiftMapE value and nothing is sent.
			If Integer.TryParse(TBShiftMapE9.Text, parsed) Then

				Dim tempint As Integer = CInt(TBShiftMapE9.Text)

				If Not StandardMeasure Then
					tempint = CInt(tempint / 1.609)
				End If

				' Index 9 is both the LocalData column and the second address byte of the frame.
				LocalData(92, 9) = CInt(tempint)
				Dim bytedata As Byte() = BitConverter.GetBytes(tempint)
				Dim address As Byte() = {92, 9}

				If SerialPort1.IsOpen Then
					SerialPort1.Write("<")
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(address, 0, address.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(bytedata, 0, bytedata.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(">")
				End If

				colors = CInt(CDbl(TBShiftMapE9.Text) / 2)
				TextBoxColor()
				TBShiftMapE9.BackColor = Color.FromArgb(color1, color2, color3)
				TBShiftMapE9.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
				ShiftMapE(9) = CInt(TBShiftMapE9.Text)
				changes = True
				' Cells 8 to 11 report 3-4 in the status text, and cells 12 and 13 report 4-5.
				RTBStatus.AppendText("Data sent to device... TCU economy 3-4" & vbNewLine)
				AutoSave()
				UpdateShiftMap()
			End If
		End If
	End Sub

	Private Sub TB3to4b_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapE9.TextChanged
		TBShiftMapE9.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

		' Only numeric text changes the background. Half the value feeds TextBoxColor, as in the
		' commit path.
		If IsNumeric(TBShiftMapE9.Text) Then
			colors = CInt(CDbl(TBShiftMapE9.Text) / 2)
			TextBoxColor()
			TBShiftMapE9.BackColor = Color.FromArgb(color1, color2, color3)
			If CDbl(TBShiftMapE9.Text) = ShiftMapE(9) Then
				TBShiftMapE9.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
			End If
		End If
	End Sub

	''' <summary>
	''' Cell 10 has neighbours 9 and 11 in its row and cells 6 and 14 above and below.
	''' </summary>
	Private Sub TextBox3to4c_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE10.KeyDown
		If e.KeyCode = Keys.Left Then
			TBShiftMapE9.Select()
		End If
		If e.KeyCode = Keys.Right Then
			TBShiftMapE11.Select()
		End If
		If e.KeyCode = Keys.Up Then
			TBShiftMapE6.Select()
		End If
		If e.KeyCode = Keys.Down Then
			' Down moves to cell 14, whose handler is not part of the cells 8 to 13 handled here.
			TBShiftMapE14.Select()
		End If
		If e.KeyCode = Keys.PageUp Then
			If IsNumeric(TBShiftMapE10.Text) Then
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE10.Text))
				If tbvalue < 250 Then
					tbvalue = tbvalue + 1
				End If
				TBShiftMapE10.Text = CStr(tbvalue)
			End If
		End If
		If e.KeyCode = Keys.PageDown Then
			If IsNumeric(TBShiftMapE10.Text) Then
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE10.Text))
				If tbvalue > 0 Then
					tbvalue = tbvalue - 1
				End If
				TBShiftMapE10.Text = CStr(tbvalue)
			End If
		End If

		If e.KeyCode = Keys.Enter Then
			e.SuppressKeyPress = True
			If IsNumeric(TBShiftMapE10.Text) Then
				' Values below 1, including negatives, become 1 before the conversion step.
				If CDbl(TBShiftMapE10.Text) < 1 Then
					TBShiftMapE10.Text = CStr(1)
				End If
				If CDbl(TBShiftMapE10.Text) > 250 Then
					TBShiftMapE10.Text = CStr(250)
				End If
			Else
				If TBShiftMapE10.Text <> "" Then
					TBShiftMapE10.Text = CStr(15)
				End If
			End If

			Dim parsed As Integer
			If Integer.TryParse(TBShiftMapE10.Text, parsed) Then

				Dim tempint As Integer = CInt(TBShiftMapE10.Text)

				If Not StandardMeasure Then
					' For example, 250 divided by 1.609 gives 155.38, which is sent as 155 while
					' the box still shows 250.
					tempint = CInt(tempint / 1.609)
				End If

				LocalData(92, 10) = CInt(tempint)
				Dim bytedata As Byte() = BitConverter.GetBytes(tempint)
				Dim address As Byte() = {92, 10}

				If SerialPort1.IsOpen Then
					SerialPort1.Write("<")
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(address, 0, address.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(bytedata, 0, bytedata.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(">")
				End If

				' The color is computed from the displayed text, not from the converted value sent
				' to the device.
				colors = CInt(CDbl(TBShiftMapE10.Text) / 2)
				TextBoxColor()
				TBShiftMapE10.BackColor = Color.FromArgb(color1, color2, color3)
				TBShiftMapE10.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
				ShiftMapE(10) = CInt(TBShiftMapE10.Text)
				changes = True
				RTBStatus.AppendText("Data sent to device... TCU economy 3-4" & vbNewLine)
				AutoSave()
				UpdateShiftMap()
			End If
		End If
	End Sub

	Private Sub TB3to4c_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapE10.TextChanged
		TBShiftMapE10.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

		' When the text equals ShiftMapE(10), the regular font shows it matches the last committed
		' value.
		If IsNumeric(TBShiftMapE10.Text) Then
			colors = CInt(CDbl(TBShiftMapE10.Text) / 2)
			TextBoxColor()
			TBShiftMapE10.BackColor = Color.FromArgb(color1, color2, color3)
			If CDbl(TBShiftMapE10.Text) = ShiftMapE(10) Then
				TBShiftMapE10.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
			End If
		End If
	End Sub

	''' <summary>
	''' Cell 11 ends its row, so there is no Right branch and Right only moves the caret.
	''' </summary>
	Private Sub TextBox3to4d_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE11.KeyDown
		If e.KeyCode = Keys.Left Then
			TBShiftMapE10.Select()
		End If
		If e.KeyCode = Keys.Up Then
			TBShiftMapE7.Select()
		End If
		If e.KeyCode = Keys.Down Then
			TBShiftMapE15.Select()
		End If
		If e.KeyCode = Keys.PageUp Then
			If IsNumeric(TBShiftMapE11.Text) Then
				' Page Up stops at 250, so repeated presses leave 250 unchanged.
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE11.Text))
				If tbvalue < 250 Then
					tbvalue = tbvalue + 1
				End If
				TBShiftMapE11.Text = CStr(tbvalue)
			End If
		End If
		If e.KeyCode = Keys.PageDown Then
			If IsNumeric(TBShiftMapE11.Text) Then
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE11.Text))
				If tbvalue > 0 Then
					tbvalue = tbvalue - 1
				End If
				TBShiftMapE11.Text = CStr(tbvalue)
			End If
		End If

		If e.KeyCode = Keys.Enter Then
			e.SuppressKeyPress = True
			' Clamping to 1..250 also applies here. The non-numeric fallback below is not range
			' checked.
			If IsNumeric(TBShiftMapE11.Text) Then
				If CDbl(TBShiftMapE11.Text) < 1 Then
					TBShiftMapE11.Text = CStr(1)
				End If
				If CDbl(TBShiftMapE11.Text) > 250 Then
					TBShiftMapE11.Text = CStr(250)
				End If
			Else
				If TBShiftMapE11.Text <> "" Then
					' Cell 11 falls back to 150 for non-numeric text, where cells 8 to 13
					' otherwise use 15. Both values lie inside 1..250.
					TBShiftMapE11.Text = CStr(150)
				End If
			End If

			Dim parsed As Integer
			If Integer.TryParse(TBShiftMapE11.Text, parsed) Then

				Dim tempint As Integer = CInt(TBShiftMapE11.Text)

				If Not StandardMeasure Then
					' With the 150 fallback, the conversion gives 150 / 1.609 = 93.22, which is
					' sent as 93.
					tempint = CInt(tempint / 1.609)
				End If

				' Row 92 is the same for every cell in this table, and only the column changes.
				LocalData(92, 11) = CInt(tempint)
				Dim bytedata As Byte() = BitConverter.GetBytes(tempint)
				Dim address As Byte() = {92, 11}

				If SerialPort1.IsOpen Then
					SerialPort1.Write("<")
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(address, 0, address.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(bytedata, 0, bytedata.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(">")
				End If

				colors = CInt(CDbl(TBShiftMapE11.Text) / 2)
				TextBoxColor()
				TBShiftMapE11.BackColor = Color.FromArgb(color1, color2, color3)
				TBShiftMapE11.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
				' ShiftMapE(11) is updated only after the frame is written, so TextChanged events
				' raised before this point compare against the old value.
				ShiftMapE(11) = CInt(TBShiftMapE11.Text)
				changes = True
				RTBStatus.AppendText("Data sent to device... TCU economy 3-4" & vbNewLine)
				AutoSave()
				UpdateShiftMap()
			End If
		End If
	End Sub

	''' <summary>
	''' This handler runs for every text change, including the clamp and fallback rewrites made by
	''' the KeyDown handler.
	''' </summary>
	Private Sub TB3to4d_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapE11.TextChanged
		TBShiftMapE11.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

		If IsNumeric(TBShiftMapE11.Text) Then
			colors = CInt(CDbl(TBShiftMapE11.Text) / 2)
			TextBoxColor()
			TBShiftMapE11.BackColor = Color.FromArgb(color1, color2, color3)
			If CDbl(TBShiftMapE11.Text) = ShiftMapE(11) Then
				TBShiftMapE11.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
			End If
		End If
	End Sub

	''' <summary>
	''' Starts a row like cell 8, so Left does nothing.
	''' </summary>
	Private Sub TextBox4to5a_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE12.KeyDown
	   If e.KeyCode = Keys.Right Then
			TBShiftMapE13.Select()
		End If
		' Up returns to cell 8, the first cell of the row above.
		If e.KeyCode = Keys.Up Then
			TBShiftMapE8.Select()
		End If
		If e.KeyCode = Keys.Down Then
			' Down moves to cell 16, in the row below cells 12 to 15.
			TBShiftMapE16.Select()
		End If
		If e.KeyCode = Keys.PageUp Then
			If IsNumeric(TBShiftMapE12.Text) Then
				' Decimal text is rounded before the step, so 20.5 becomes 20 and then 21.
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE12.Text))
				If tbvalue < 250 Then
					tbvalue = tbvalue + 1
				End If
				TBShiftMapE12.Text = CStr(tbvalue)
			End If
		End If
		If e.KeyCode = Keys.PageDown Then
			If IsNumeric(TBShiftMapE12.Text) Then
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE12.Text))
				If tbvalue > 0 Then
					tbvalue = tbvalue - 1
				End If
				TBShiftMapE12.Text = CStr(tbvalue)
			End If
		End If


		If e.KeyCode = Keys.Enter Then
			e.SuppressKeyPress = True
			If IsNumeric(TBShiftMapE12.Text) Then
				' Enter clamps this cell to 1..250, the same range Page Up and Page Down step in.
				If CDbl(TBShiftMapE12.Text) < 1 Then
					TBShiftMapE12.Text = CStr(1)
				End If
				' New Trans on Codes
				If CDbl(TBShiftMapE12.Text) > 250 Then
					TBShiftMapE12.Text = CStr(250)
				End If
				' End of New Trans on Codes

			Else
				If TBShiftMapE12.Text <> "" Then
					' Non-numeric, non-empty text becomes 15, which then passes the parse and is
					' committed.
					TBShiftMapE12.Text = CStr(15)
				End If
			End If

			Dim parsed As Integer
			' Empty text fails this parse, so pressing Enter on a blank cell changes nothing.
			If Integer.TryParse(TBShiftMapE12.Text, parsed) Then

				Dim tempint As Integer = CInt(TBShiftMapE12.Text)

				If Not StandardMeasure Then
					' CInt rounds halves to even here too. 161 / 1.609 = 100.06 gives 100.
					tempint = CInt(tempint / 1.609)
				End If

				LocalData(92, 12) = CInt(tempint)
				Dim bytedata As Byte() = BitConverter.GetBytes(tempint)
				' The address bytes are 92 and 12, matching LocalData(92, 12).
				Dim address As Byte() = {92, 12}

				If SerialPort1.IsOpen Then
					SerialPort1.Write("<")
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(address, 0, address.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(bytedata, 0, bytedata.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(">")
				End If

				colors = CInt(CDbl(TBShiftMapE12.Text) / 2)
				TextBoxColor()
				TBShiftMapE12.BackColor = Color.FromArgb(color1, color2, color3)
				TBShiftMapE12.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
				ShiftMapE(12) = CInt(TBShiftMapE12.Text)
				changes = True
				' The status text for this row reads 4-5, unlike the 3-4 used for cells 8 to 11.
				RTBStatus.AppendText("Data sent to device... TCU economy 4-5" & vbNewLine)
				AutoSave()
				UpdateShiftMap()
			End If
		End If
	End Sub

	Private Sub TB4to5a_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapE12.TextChanged
		TBShiftMapE12.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

		' Numeric text recolors the box immediately, before any commit.
		If IsNumeric(TBShiftMapE12.Text) Then
			colors = CInt(CDbl(TBShiftMapE12.Text) / 2)
			TextBoxColor()
			TBShiftMapE12.BackColor = Color.FromArgb(color1, color2, color3)
			If CDbl(TBShiftMapE12.Text) = ShiftMapE(12) Then
				TBShiftMapE12.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
			End If
		End If
	End Sub

	''' <summary>
	''' Cell 13 moves Left to 12, Right to 14, Up to 9 and Down to 17.
	''' </summary>
	Private Sub TextBox4to5b_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE13.KeyDown
		If e.KeyCode = Keys.Left Then
			TBShiftMapE12.Select()
		End If
		If e.KeyCode = Keys.Right Then
			TBShiftMapE14.Select()
		End If
		If e.KeyCode = Keys.Up Then
			TBShiftMapE9.Select()
		End If
		If e.KeyCode = Keys.Down Then
			TBShiftMapE17.Select()
		End If
		If e.KeyCode = Keys.PageUp Then
			If IsNumeric(TBShiftMapE13.Text) Then
				' Rounding happens before the step, so "13.4" becomes 14 after one Page Up.
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE13.Text))
				If tbvalue < 250 Then
					tbvalue = tbvalue + 1
				End If
				TBShiftMapE13.Text = CStr(tbvalue)
			End If
		End If
		If e.KeyCode = Keys.PageDown Then
			If IsNumeric(TBShiftMapE13.Text) Then
				Dim tbvalue As Double = Math.Round(CDbl(TBShiftMapE13.Text))
				If tbvalue > 0 Then
					tbvalue = tbvalue - 1
				End If
				TBShiftMapE13.Text = CStr(tbvalue)
			End If
		End If

		If e.KeyCode = Keys.Enter Then
			e.SuppressKeyPress = True
			' Clamping rewrites the text, so TextChanged runs before the value is parsed.
			If IsNumeric(TBShiftMapE13.Text) Then
				If CDbl(TBShiftMapE13.Text) < 1 Then
					TBShiftMapE13.Text = CStr(1)
				End If
				If CDbl(TBShiftMapE13.Text) > 250 Then
					TBShiftMapE13.Text = CStr(250)
				End If
			Else
				If TBShiftMapE13.Text <> "" Then
					' Non-numeric, non-empty text is replaced with 15, the same fallback as cells
					' 8, 9, 10 and 12.
					TBShiftMapE13.Text = CStr(15)
				End If
			End If

			Dim parsed As Integer
			If Integer.TryParse(TBShiftMapE13.Text, parsed) Then

				Dim tempint As Integer = CInt(TBShiftMapE13.Text)

				If Not StandardMeasure Then
					' The converted tempint goes only to LocalData and the frame, while
					' ShiftMapE(13) below takes the text.
					tempint = CInt(tempint / 1.609)
				End If

				LocalData(92, 13) = CInt(tempint)
				Dim bytedata As Byte() = BitConverter.GetBytes(tempint)
				Dim address As Byte() = {92, 13}

				If SerialPort1.IsOpen Then
					SerialPort1.Write("<")
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(address, 0, address.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(bytedata, 0, bytedata.Length)
				End If

				If SerialPort1.IsOpen Then
					SerialPort1.Write(">")
				End If

				colors = CInt(CDbl(TBShiftMapE13.Text) / 2)
				TextBoxColor()
				TBShiftMapE13.BackColor = Color.FromArgb(color1, color2, color3)
				TBShiftMapE13.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
				' Storing the text value lets TB4to5b_TextChanged show the regular font while the
				' box is unchanged.
				ShiftMapE(13) = CInt(TBShiftMapE13.Text)
				changes = True
				RTBStatus.AppendText("Data sent to device... TCU economy 4-5" & vbNewLine)
				AutoSave()
				UpdateShiftMap()
			End If
		End If
	End Sub

	''' <summary>
	''' Bold marks an uncommitted edit until the text equals ShiftMapE(13) again.
	''' </summary>
	Private Sub TB4to5b_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBShiftMapE13.TextChanged
		TBShiftMapE13.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)

		If IsNumeric(TBShiftMapE13.Text) Then
			colors = CInt(CDbl(TBShiftMapE13.Text) / 2)
			TextBoxColor()
			TBShiftMapE13.BackColor = Color.FromArgb(color1, color2, color3)
			' Text that fails IsNumeric skips this check and stays bold.
			If CDbl(TBShiftMapE13.Text) = ShiftMapE(13) Then
				TBShiftMapE13.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
			End If
		End If
	End Sub

End Class
