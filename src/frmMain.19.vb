' Handles keyboard editing for six cells of the economy shift-map grid (TBShiftMapE14 to
' TBShiftMapE19), each with a KeyDown handler and a TextChanged handler that together follow the
' same pattern. KeyDown moves focus between neighbouring cells with the arrow keys and steps the
' value with PageUp and PageDown. Enter clamps the value, stores it in LocalData(92, n) and sends
' it to the device as a framed serial message. It then records the committed text in ShiftMapE(n),
' sets the changes flag, calls AutoSave and redraws the map. TextChanged recolours the cell from
' its value after every edit and uses a bold font until the text matches the committed ShiftMapE
' entry again.
Imports System.IO, System.Xml, System.Text, System.Threading, System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

  'EEPROMe tab    ----------------------------------------------------------------------------------------------------------

  Private Sub TextBox4to5c_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE14.KeyDown
    ' The arrow keys treat the cells as a grid four cells wide, so Up goes to n-4 and Down goes to
    ' n+4. From cell 14, Left goes to 13, Right to 15, Up to 10 and Down to 18.
    If e.KeyCode = Keys.Left Then
      TBShiftMapE13.Select()
    End If
    If e.KeyCode = Keys.Right Then
      TBShiftMapE15.Select()
    End If
    If e.KeyCode = Keys.Up Then
      TBShiftMapE10.Select()
    End If
    If e.KeyCode = Keys.Down Then
      TBShiftMapE18.Select()
    End If
    ' PageUp rounds the current text, adding 1 only while the result is below 250. For example,
    ' "12.6" rounds to 13 and becomes "14", while "250" stays at 250. Math.Round uses banker's
    ' rounding, so "12.5" becomes 12 and then 13.
    If e.KeyCode = Keys.PageUp Then
      If IsNumeric(TBShiftMapE14.Text) Then
        Dim i As Double = Math.Round(CDbl(TBShiftMapE14.Text))
        If i < 250 Then
          i += 1
        End If
        ' Setting Text raises TextChanged, which recolours the cell and makes it bold. Nothing is
        ' sent to the device until Enter is pressed.
        TBShiftMapE14.Text = i
      End If
    End If
    ' PageDown stops at 0, but Enter later clamps the value up to 1, so a value of 0 reached by
    ' PageDown is raised to 1 when it is committed.
    If e.KeyCode = Keys.PageDown Then
      If IsNumeric(TBShiftMapE14.Text) Then
        Dim i As Double = Math.Round(CDbl(TBShiftMapE14.Text))
        If i > 0 Then
          i -= 1
        End If
        TBShiftMapE14.Text = i
      End If
    End If
    ' Enter is the only key that commits a value: it clamps or replaces the text, sends it, stores
    ' it and saves it.
    If e.KeyCode = Keys.Enter Then
      ' Suppressing the key press stops the Enter character from reaching the TextBox itself.
      e.SuppressKeyPress = True
      If IsNumeric(TBShiftMapE14.Text) Then
        ' The Text is a string, and comparing it with a number converts it to a number implicitly.
        ' So "0" becomes "1", and "300" fails the next test and becomes "250".
        If TBShiftMapE14.Text < 1 Then
          TBShiftMapE14.Text = 1
        End If
        If TBShiftMapE14.Text > 250 Then
          TBShiftMapE14.Text = 250
        End If
      Else
        ' Text that is not numeric but not empty, such as "abc", is replaced with 15 for this
        ' cell. Empty text stays empty, fails TryParse below and sends nothing.
        If TBShiftMapE14.Text <> "" Then
          TBShiftMapE14.Text = 15
        End If
      End If
      ' Text that IsNumeric accepts but TryParse rejects, such as "12.5", skips the send, colour
      ' and save, and ShiftMapE(14) keeps its value.
      Dim parsed As Integer
      If Integer.TryParse(TBShiftMapE14.Text, parsed) Then
        ' The cell text is converted implicitly into an Integer that holds the value before any
        ' unit change.
        Dim data As Integer = TBShiftMapE14.Text
        Dim value As Byte()
        Dim Address As Byte()
        ' When StandardMeasure is False, the value is divided by 1.609 and assigned back to an
        ' Integer, which rounds it. For example, 100 becomes 62.15 and is stored as 62.
        If Not StandardMeasure Then data /= 1.609
        ' LocalData holds the converted value under the same address pair (92, 14) that is sent to
        ' the device.
        LocalData(92, 14) = data
        ' BitConverter.GetBytes on an Integer always yields four bytes in the machine's byte
        ' order, so the payload length is fixed at four.
        value = BitConverter.GetBytes(CInt(data))
        Address = New Byte() {92, 14}
        ' Each write checks IsOpen on its own, so the frame is '<', the two address bytes, the
        ' four value bytes, then '>'. For 62 at (92, 14), that gives the eight bytes '<', 92, 14,
        ' 62, 0, 0, 0, '>'. When the port is closed, nothing is written, but the local state below
        ' is still updated.
        If SerialPort1.IsOpen Then SerialPort1.Write("<")
        If SerialPort1.IsOpen Then SerialPort1.Write(Address, 0, Address.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(value, 0, value.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(">")
        'read color array code ------------------------------------------------------------------------------------------------------------------
        colors = CType(TBShiftMapE14.Text, Double) / 2
        ' The colour uses half the displayed value (250 gives 125). TextBoxColor is expected to
        ' set color1, color2 and color3, which are read on the next line.
        TextBoxColor()
        TBShiftMapE14.BackColor = Color.FromArgb(color1, color2, color3)
        ' TBShiftMapE0's font serves as the template for every cell. Going back to Regular marks
        ' this cell as committed.
        TBShiftMapE14.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        ' ShiftMapE keeps the displayed text, not the converted value in LocalData. TextChanged
        ' compares against it to decide between bold and regular.
        ShiftMapE(14) = TBShiftMapE14.Text
        changes = True
        RTBStatus.AppendText("Data sent to device... TCU economy 4-5" + Chr(13) + Chr(10))
        ' AutoSave runs before UpdateShiftMap, so the saved state already includes this cell when
        ' the map is redrawn.
        AutoSave()
        UpdateShiftMap()
      End If
    End If
  End Sub

  ''' <summary>
  ''' Any edit first turns the font bold. It switches back to Regular only if the numeric text
  ''' equals the committed ShiftMapE(14). Text that is not numeric stays bold and keeps its previous
  ''' colour.
  ''' </summary>
  Private Sub TB4to5c_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapE14.TextChanged
    TBShiftMapE14.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
    If IsNumeric(TBShiftMapE14.Text) Then
      'color array code   -------------------------------------------------------------------------------------------------
      colors = CType(TBShiftMapE14.Text, Double) / 2
      TextBoxColor()
      TBShiftMapE14.BackColor = Color.FromArgb(color1, color2, color3)
      'standard cell format code End ---------------------------------------------------------------------------------------
      If TBShiftMapE14.Text = ShiftMapE(14) Then
        ' For example, typing "1" then "20" over a committed "120" ends with text equal to
        ' ShiftMapE(14), so the cell drops back to the regular font without Enter being pressed.
        TBShiftMapE14.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
      End If
    End If
  End Sub

  ''' <summary>
  ''' Cell 15 is on the right edge of the grid, so Right is not handled. Left goes to 14, Up to 11
  ''' and Down to 19.
  ''' </summary>
  Private Sub TextBox4to5d_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE15.KeyDown
    If e.KeyCode = Keys.Left Then
      TBShiftMapE14.Select()
    End If
    If e.KeyCode = Keys.Up Then
      TBShiftMapE11.Select()
    End If
    If e.KeyCode = Keys.Down Then
      TBShiftMapE19.Select()
    End If
    If e.KeyCode = Keys.PageUp Then
      If IsNumeric(TBShiftMapE15.Text) Then
        ' The step is the same as in cell 14: round, then move by 1 within the range 0 to 250.
        Dim i As Double = Math.Round(CDbl(TBShiftMapE15.Text))
        If i < 250 Then
          i += 1
        End If
        TBShiftMapE15.Text = i
      End If
    End If
    If e.KeyCode = Keys.PageDown Then
      If IsNumeric(TBShiftMapE15.Text) Then
        Dim i As Double = Math.Round(CDbl(TBShiftMapE15.Text))
        If i > 0 Then
          i -= 1
        End If
        TBShiftMapE15.Text = i
      End If
    End If
    If e.KeyCode = Keys.Enter Then
      e.SuppressKeyPress = True
      If IsNumeric(TBShiftMapE15.Text) Then
        ' The clamp gives a committed range of 1 to 250, for example "-5" becomes "1".
        If TBShiftMapE15.Text < 1 Then
          TBShiftMapE15.Text = 1
        End If
        If TBShiftMapE15.Text > 250 Then
          TBShiftMapE15.Text = 250
        End If
      Else
        If TBShiftMapE15.Text <> "" Then
          ' Unlike cells 14, 16, 17 and 18, cell 15 falls back to 150 when its text is not
          ' numeric.
          TBShiftMapE15.Text = 150
        End If
      End If
      Dim parsed As Integer
      If Integer.TryParse(TBShiftMapE15.Text, parsed) Then
        Dim data As Integer = TBShiftMapE15.Text
        Dim value As Byte()
        Dim Address As Byte()
        ' The same unit division applies, for example 150 becomes 93.2 and is stored as 93 before
        ' it is written to LocalData and the serial frame.
        If Not StandardMeasure Then data /= 1.609
        LocalData(92, 15) = data
        value = BitConverter.GetBytes(CInt(data))
        ' The second address byte always equals the cell index, so this message targets (92, 15).
        Address = New Byte() {92, 15}
        If SerialPort1.IsOpen Then SerialPort1.Write("<")
        If SerialPort1.IsOpen Then SerialPort1.Write(Address, 0, Address.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(value, 0, value.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(">")
        'read color array code ------------------------------------------------------------------------------------------------------------------
        colors = CType(TBShiftMapE15.Text, Double) / 2
        TextBoxColor()
        TBShiftMapE15.BackColor = Color.FromArgb(color1, color2, color3)
        TBShiftMapE15.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        ' ShiftMapE(15) changes only after the frame has been attempted, and it stays unchanged
        ' when TryParse fails.
        ShiftMapE(15) = TBShiftMapE15.Text
        changes = True
        ' The status text for cells 14 and 15 reads "4-5", and for cells 16 to 19 it reads "5-6".
        RTBStatus.AppendText("Data sent to device... TCU economy 4-5" + Chr(13) + Chr(10))
        AutoSave()
        UpdateShiftMap()
      End If
    End If
  End Sub

  ''' <summary>
  ''' This mirrors cell 14's handler: the cell turns bold on edit, gets a colour from half its
  ''' value, and goes back to regular when the text equals ShiftMapE(15).
  ''' </summary>
  Private Sub TB4to5d_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapE15.TextChanged
    TBShiftMapE15.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
    If IsNumeric(TBShiftMapE15.Text) Then
      'color array code   -------------------------------------------------------------------------------------------------
      colors = CType(TBShiftMapE15.Text, Double) / 2
      TextBoxColor()
      TBShiftMapE15.BackColor = Color.FromArgb(color1, color2, color3)
      'standard cell format code End ---------------------------------------------------------------------------------------
      If TBShiftMapE15.Text = ShiftMapE(15) Then
        TBShiftMapE15.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
      End If
    End If
  End Sub

  ''' <summary>
  ''' Cell 16 starts the bottom row of this block: Left and Down are not handled, Right goes to 17
  ''' and Up to 12.
  ''' </summary>
  Private Sub TextBox5to6a_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE16.KeyDown
    If e.KeyCode = Keys.Right Then
      TBShiftMapE17.Select()
    End If
    If e.KeyCode = Keys.Up Then
      TBShiftMapE12.Select()
    End If
    If e.KeyCode = Keys.PageUp Then
      If IsNumeric(TBShiftMapE16.Text) Then
        ' PageUp and PageDown only change the text, and the resulting TextChanged recolours the
        ' cell.
        Dim i As Double = Math.Round(CDbl(TBShiftMapE16.Text))
        If i < 250 Then
          i += 1
        End If
        TBShiftMapE16.Text = i
      End If
    End If
    If e.KeyCode = Keys.PageDown Then
      If IsNumeric(TBShiftMapE16.Text) Then
        Dim i As Double = Math.Round(CDbl(TBShiftMapE16.Text))
        If i > 0 Then
          i -= 1
        End If
        TBShiftMapE16.Text = i
      End If
    End If
    If e.KeyCode = Keys.Enter Then
      e.SuppressKeyPress = True
      If IsNumeric(TBShiftMapE16.Text) Then
        If TBShiftMapE16.Text < 1 Then
          TBShiftMapE16.Text = 1
        End If
        If TBShiftMapE16.Text > 250 Then
          TBShiftMapE16.Text = 250
        End If
      Else
        If TBShiftMapE16.Text <> "" Then
          ' Cell 16 falls back to 15 when its text is not numeric.
          TBShiftMapE16.Text = 15
        End If
      End If
      Dim parsed As Integer
      If Integer.TryParse(TBShiftMapE16.Text, parsed) Then
        ' From here on the commit matches cell 14, using the address (92, 16).
        Dim data As Integer = TBShiftMapE16.Text
        Dim value As Byte()
        Dim Address As Byte()
        If Not StandardMeasure Then data /= 1.609
        ' LocalData(92, 16) gets the value after the optional division by 1.609.
        LocalData(92, 16) = data
        value = BitConverter.GetBytes(CInt(data))
        Address = New Byte() {92, 16}
        If SerialPort1.IsOpen Then SerialPort1.Write("<")
        If SerialPort1.IsOpen Then SerialPort1.Write(Address, 0, Address.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(value, 0, value.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(">")
        'read color array code ------------------------------------------------------------------------------------------------------------------
        colors = CType(TBShiftMapE16.Text, Double) / 2
        TextBoxColor()
        TBShiftMapE16.BackColor = Color.FromArgb(color1, color2, color3)
        TBShiftMapE16.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        ' Storing the text here is what lets TB5to6a_TextChanged go back to the regular font when
        ' later edits restore the same value.
        ShiftMapE(16) = TBShiftMapE16.Text
        changes = True
        RTBStatus.AppendText("Data sent to device... TCU economy 5-6" + Chr(13) + Chr(10))
        AutoSave()
        UpdateShiftMap()
      End If
    End If
  End Sub

  ''' <summary>
  ''' The handler turns the cell bold, recolours it when the text is numeric, and goes back to
  ''' regular once the text equals ShiftMapE(16).
  ''' </summary>
  Private Sub TB5to6a_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapE16.TextChanged
    TBShiftMapE16.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
    If IsNumeric(TBShiftMapE16.Text) Then
      'color array code   -------------------------------------------------------------------------------------------------
      colors = CType(TBShiftMapE16.Text, Double) / 2
      TextBoxColor()
      TBShiftMapE16.BackColor = Color.FromArgb(color1, color2, color3)
      'standard cell format code End ---------------------------------------------------------------------------------------
      If TBShiftMapE16.Text = ShiftMapE(16) Then
        TBShiftMapE16.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
      End If
    End If
  End Sub

  ''' <summary>
  ''' Cell 17 has Left (16), Right (18) and Up (13). There is no row below it, so Down is not
  ''' handled.
  ''' </summary>
  Private Sub TextBox5to6b_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE17.KeyDown
    If e.KeyCode = Keys.Left Then
      TBShiftMapE16.Select()
    End If
    If e.KeyCode = Keys.Right Then
      TBShiftMapE18.Select()
    End If
    If e.KeyCode = Keys.Up Then
      TBShiftMapE13.Select()
    End If
    If e.KeyCode = Keys.PageUp Then
      If IsNumeric(TBShiftMapE17.Text) Then
        Dim i As Double = Math.Round(CDbl(TBShiftMapE17.Text))
        If i < 250 Then
          i += 1
        End If
        TBShiftMapE17.Text = i
      End If
    End If
    If e.KeyCode = Keys.PageDown Then
      If IsNumeric(TBShiftMapE17.Text) Then
        ' PageDown from "0" leaves "0", because the decrement only runs while the value is above
        ' 0.
        Dim i As Double = Math.Round(CDbl(TBShiftMapE17.Text))
        If i > 0 Then
          i -= 1
        End If
        TBShiftMapE17.Text = i
      End If
    End If
    If e.KeyCode = Keys.Enter Then
      e.SuppressKeyPress = True
      If IsNumeric(TBShiftMapE17.Text) Then
        If TBShiftMapE17.Text < 1 Then
          TBShiftMapE17.Text = 1
        End If
        If TBShiftMapE17.Text > 250 Then
          TBShiftMapE17.Text = 250
        End If
      Else
        If TBShiftMapE17.Text <> "" Then
          ' Cell 17 falls back to 15 when its text is not numeric.
          TBShiftMapE17.Text = 15
        End If
      End If
      Dim parsed As Integer
      If Integer.TryParse(TBShiftMapE17.Text, parsed) Then
        Dim data As Integer = TBShiftMapE17.Text
        Dim value As Byte()
        Dim Address As Byte()
        ' For example, 40 divided by 1.609 is about 24.86 and is stored as 25.
        If Not StandardMeasure Then data /= 1.609
        LocalData(92, 17) = data
        value = BitConverter.GetBytes(CInt(data))
        ' The message targets (92, 17) and uses the same eight-byte frame as the other cells.
        Address = New Byte() {92, 17}
        If SerialPort1.IsOpen Then SerialPort1.Write("<")
        If SerialPort1.IsOpen Then SerialPort1.Write(Address, 0, Address.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(value, 0, value.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(">")
        'read color array code ------------------------------------------------------------------------------------------------------------------
        colors = CType(TBShiftMapE17.Text, Double) / 2
        TextBoxColor()
        TBShiftMapE17.BackColor = Color.FromArgb(color1, color2, color3)
        TBShiftMapE17.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        ShiftMapE(17) = TBShiftMapE17.Text
        ' The changes flag is set on every successful commit, even when the serial port is closed.
        changes = True
        RTBStatus.AppendText("Data sent to device... TCU economy 5-6" + Chr(13) + Chr(10))
        AutoSave()
        UpdateShiftMap()
      End If
    End If
  End Sub

  ''' <summary>
  ''' Bold marks text that has not been committed yet. Numeric text equal to ShiftMapE(17) goes back
  ''' to regular.
  ''' </summary>
  Private Sub TB5to6b_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapE17.TextChanged
    TBShiftMapE17.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
    If IsNumeric(TBShiftMapE17.Text) Then
      'color array code   -------------------------------------------------------------------------------------------------
      colors = CType(TBShiftMapE17.Text, Double) / 2
      TextBoxColor()
      TBShiftMapE17.BackColor = Color.FromArgb(color1, color2, color3)
      'standard cell format code End ---------------------------------------------------------------------------------------
      If TBShiftMapE17.Text = ShiftMapE(17) Then
        TBShiftMapE17.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
      End If
    End If
  End Sub

  ''' <summary>
  ''' Cell 18 has Left (17), Right (19) and Up (14), and it is the Down target of cell 14.
  ''' </summary>
  Private Sub TextBox5to6c_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE18.KeyDown
    If e.KeyCode = Keys.Left Then
      TBShiftMapE17.Select()
    End If
    If e.KeyCode = Keys.Right Then
      TBShiftMapE19.Select()
    End If
    If e.KeyCode = Keys.Up Then
      TBShiftMapE14.Select()
    End If
    If e.KeyCode = Keys.PageUp Then
      If IsNumeric(TBShiftMapE18.Text) Then
        ' The stepped value is written back as a whole number, because i has already been rounded.
        Dim i As Double = Math.Round(CDbl(TBShiftMapE18.Text))
        If i < 250 Then
          i += 1
        End If
        TBShiftMapE18.Text = i
      End If
    End If
    If e.KeyCode = Keys.PageDown Then
      If IsNumeric(TBShiftMapE18.Text) Then
        Dim i As Double = Math.Round(CDbl(TBShiftMapE18.Text))
        If i > 0 Then
          i -= 1
        End If
        TBShiftMapE18.Text = i
      End If
    End If
    If e.KeyCode = Keys.Enter Then
      e.SuppressKeyPress = True
      If IsNumeric(TBShiftMapE18.Text) Then
        If TBShiftMapE18.Text < 1 Then
          TBShiftMapE18.Text = 1
        End If
        If TBShiftMapE18.Text > 250 Then
          TBShiftMapE18.Text = 250
        End If
      Else
        If TBShiftMapE18.Text <> "" Then
          ' Cell 18 falls back to 15 when its text is not numeric.
          TBShiftMapE18.Text = 15
        End If
      End If
      Dim parsed As Integer
      If Integer.TryParse(TBShiftMapE18.Text, parsed) Then
        Dim data As Integer = TBShiftMapE18.Text
        Dim value As Byte()
        Dim Address As Byte()
        ' With StandardMeasure False, 250 becomes about 155.4 and is stored and sent as 155.
        If Not StandardMeasure Then data /= 1.609
        LocalData(92, 18) = data
        value = BitConverter.GetBytes(CInt(data))
        ' The message targets (92, 18). LocalData and the frame both use this address pair.
        Address = New Byte() {92, 18}
        If SerialPort1.IsOpen Then SerialPort1.Write("<")
        If SerialPort1.IsOpen Then SerialPort1.Write(Address, 0, Address.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(value, 0, value.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(">")
        'read color array code ------------------------------------------------------------------------------------------------------------------
        colors = CType(TBShiftMapE18.Text, Double) / 2
        TextBoxColor()
        TBShiftMapE18.BackColor = Color.FromArgb(color1, color2, color3)
        TBShiftMapE18.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        ' ShiftMapE(18) holds the unconverted text, which is what TextChanged compares against.
        ShiftMapE(18) = TBShiftMapE18.Text
        changes = True
        RTBStatus.AppendText("Data sent to device... TCU economy 5-6" + Chr(13) + Chr(10))
        ' Saving happens only after a successful Enter, never from PageUp, PageDown or typing
        ' alone.
        AutoSave()
        UpdateShiftMap()
      End If
    End If
  End Sub

  ''' <summary>
  ''' The handler recolours on each numeric edit and goes back to regular when the text equals
  ''' ShiftMapE(18).
  ''' </summary>
  Private Sub TB5to6c_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapE18.TextChanged
    TBShiftMapE18.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
    If IsNumeric(TBShiftMapE18.Text) Then
      'color array code   -------------------------------------------------------------------------------------------------
      colors = CType(TBShiftMapE18.Text, Double) / 2
      TextBoxColor()
      TBShiftMapE18.BackColor = Color.FromArgb(color1, color2, color3)
      'standard cell format code End ---------------------------------------------------------------------------------------
      If TBShiftMapE18.Text = ShiftMapE(18) Then
        TBShiftMapE18.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
      End If
    End If
  End Sub

  ''' <summary>
  ''' Cell 19 is the bottom-right corner of the grid: only Left (18) and Up (15) move focus.
  ''' </summary>
  Private Sub TextBox5to6d_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE19.KeyDown
    If e.KeyCode = Keys.Left Then
      TBShiftMapE18.Select()
    End If
    If e.KeyCode = Keys.Up Then
      TBShiftMapE15.Select()
    End If
    If e.KeyCode = Keys.PageUp Then
      If IsNumeric(TBShiftMapE19.Text) Then
        ' The upper bound is 250, the same as the clamp applied on Enter.
        Dim i As Double = Math.Round(CDbl(TBShiftMapE19.Text))
        If i < 250 Then
          i += 1
        End If
        TBShiftMapE19.Text = i
      End If
    End If
    If e.KeyCode = Keys.PageDown Then
      If IsNumeric(TBShiftMapE19.Text) Then
        Dim i As Double = Math.Round(CDbl(TBShiftMapE19.Text))
        If i > 0 Then
          i -= 1
        End If
        TBShiftMapE19.Text = i
      End If
    End If
    If e.KeyCode = Keys.Enter Then
      e.SuppressKeyPress = True
      If IsNumeric(TBShiftMapE19.Text) Then
        If TBShiftMapE19.Text < 1 Then
          TBShiftMapE19.Text = 1
        End If
        If TBShiftMapE19.Text > 250 Then
          TBShiftMapE19.Text = 250
        End If
      Else
        If TBShiftMapE19.Text <> "" Then
          ' Like cell 15, cell 19 falls back to 150 when its text is not numeric.
          TBShiftMapE19.Text = 150
        End If
      End If
      Dim parsed As Integer
      If Integer.TryParse(TBShiftMapE19.Text, parsed) Then
        Dim data As Integer = TBShiftMapE19.Text
        Dim value As Byte()
        Dim Address As Byte()
        ' The optional division happens before the store and the send, so LocalData and the serial
        ' payload always agree.
        If Not StandardMeasure Then data /= 1.609
        LocalData(92, 19) = data
        value = BitConverter.GetBytes(CInt(data))
        ' The message targets (92, 19), the last cell handled by these handlers.
        Address = New Byte() {92, 19}
        If SerialPort1.IsOpen Then SerialPort1.Write("<")
        If SerialPort1.IsOpen Then SerialPort1.Write(Address, 0, Address.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(value, 0, value.Length)
        If SerialPort1.IsOpen Then SerialPort1.Write(">")
        'read color array code ------------------------------------------------------------------------------------------------------------------
        colors = CType(TBShiftMapE19.Text, Double) / 2
        TextBoxColor()
        TBShiftMapE19.BackColor = Color.FromArgb(color1, color2, color3)
        TBShiftMapE19.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
        ' This store makes the committed text the new reference for bold and regular in
        ' TB5to6d_TextChanged.
        ShiftMapE(19) = TBShiftMapE19.Text
        changes = True
        RTBStatus.AppendText("Data sent to device... TCU economy 5-6" + Chr(13) + Chr(10))
        AutoSave()
        UpdateShiftMap()
      End If
    End If
  End Sub

  ''' <summary>
  ''' The handler makes the cell bold, recolours it from half its value, and goes back to regular if
  ''' the text equals ShiftMapE(19).
  ''' </summary>
  Private Sub TB5to6d_TextChanged(sender As Object, e As EventArgs) Handles TBShiftMapE19.TextChanged
    TBShiftMapE19.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
    If IsNumeric(TBShiftMapE19.Text) Then
      'color array code   -------------------------------------------------------------------------------------------------
      colors = CType(TBShiftMapE19.Text, Double) / 2
      TextBoxColor()
      TBShiftMapE19.BackColor = Color.FromArgb(color1, color2, color3)
      'standard cell format code End ---------------------------------------------------------------------------------------
      If TBShiftMapE19.Text = ShiftMapE(19) Then
        TBShiftMapE19.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
      End If
    End If
  End Sub

End Class
