' Keeps two digital-input inversion masks and a shift-map chart in step with the form. Each of the
' two Click handlers turns a group of High/Low radio buttons into a bit mask. It stores the mask
' in LocalData under row 100, sends it over SerialPort1 as one framed message, sets the changes
' flag and calls AutoSave. UpdateShiftMap redraws the chart bitmap MapImage and ten small legend
' bitmaps from the ShiftMapE and ShiftMapED arrays, adding curves as forwardgears grows. All
' eleven bitmaps and forwardgears must be set before UpdateShiftMap runs, because this code reads
' them but never assigns them.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Arduino Max array count

    'Database

    'Data to file
    Dim changes As Boolean
    ''' <summary>
    ''' Read only by UpdateShiftMap. At 3 or less it draws two solid and two dashed curves, and each
    ''' step above 3 adds one of each, up to five pairs at 6 or more. Zero or a negative value still
    ''' draws the first two pairs.
    ''' </summary>
    Dim forwardgears As Integer

    ''' <summary>
    ''' WithEvents is what lets a field appear in the Handles clauses below. If one of these
    ''' controls is replaced at run time, the handler is bound to the new control automatically.
    ''' </summary>
    Friend WithEvents RBfnAutoHigh As System.Windows.Forms.RadioButton
    Friend WithEvents RBfnBrakeHigh As System.Windows.Forms.RadioButton
    Friend WithEvents RBfnDnBtnHigh As System.Windows.Forms.RadioButton
    Friend WithEvents RBfnOverdriveHigh As System.Windows.Forms.RadioButton
    Friend WithEvents RBfnWinterHigh As System.Windows.Forms.RadioButton
    Friend WithEvents RBfnStallHigh As System.Windows.Forms.RadioButton
    Friend WithEvents RBfnReverseHigh As System.Windows.Forms.RadioButton
    Friend WithEvents RBfnLowHigh As System.Windows.Forms.RadioButton
    Friend WithEvents RBfn2ndHigh As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Both the High and the Low buttons of each pair raise this handler, but only the High states
    ''' are read. A Low click therefore rebuilds the mask with that bit now clear. Click is used, so
    ''' setting Checked from code does not resend anything.
    ''' </summary>
    Private Sub InvertDigitalA_CheckedChanged(sender As Object, e As EventArgs) Handles RBfnUpBtnHigh.Click, RBfnUpBtnLow.Click, RBfnMapHigh.Click, RBfnMapLow.Click, RBfnAutoHigh.Click, RBfnAutoLow.Click, RBfnBrakeHigh.Click, RBfnBrakeLow.Click, RBfnDnBtnHigh.Click, RBfnDnBtnLow.Click, RBfnOverdriveHigh.Click, RBfnOverdriveLow.Click, RBfnWinterHigh.Click, RBfnWinterLow.Click, RBfnStallHigh.Click, RBfnStallLow.Click
        ' Control.Focus returns True only when the tab page actually takes input focus, and it
        ' moves focus there as a side effect. If the page cannot take focus, for example when it
        ' is hidden or disabled, nothing is computed, stored or sent.
        If Me.TabPageInput.Focus() = True Then

            ' The mask starts at 0, and each High button adds its own power of two: UpBtn bit 0,
            ' DnBtn 1, Brake 2, Stall 3, Auto 4, Map 5, Winter 6, Overdrive 7. The result runs
            ' from 0 to 255. Example: UpBtn and Brake High, all others Low, gives 1 + 4 = 5.
            Dim holditall As Integer

            If RBfnUpBtnHigh.Checked = True Then
                holditall = holditall + 1
            End If
            If RBfnDnBtnHigh.Checked = True Then
                holditall = holditall + 2
            End If
            If RBfnBrakeHigh.Checked = True Then
                holditall = holditall + 4
            End If
            If RBfnStallHigh.Checked = True Then
                holditall = holditall + 8
            End If
            If RBfnAutoHigh.Checked = True Then
                holditall = holditall + 16
            End If
            If RBfnMapHigh.Checked = True Then
                holditall = holditall + 32
            End If
            If RBfnWinterHigh.Checked = True Then
                holditall = holditall + 64
            End If
            If RBfnOverdriveHigh.Checked = True Then
                holditall = holditall + 128
            End If

            Dim holdalot() As Byte
            Dim holdphrase() As Byte

            ' The local copy is kept at index (100, 22). The same pair, 100 and 22, goes out as
            ' the two address bytes in front of the value.
            LocalData(100, 22) = holditall
            ' GetBytes on an Integer gives four bytes in machine byte order, which is least
            ' significant first on little-endian Windows hardware. A mask of 5 becomes 5, 0, 0, 0,
            ' and the upper three bytes are zero for any mask built here.
            holdalot = BitConverter.GetBytes(holditall)
            holdphrase = New Byte() {100, 22}

            ' The frame is '<', 100, 22, four value bytes, '>', eight bytes in all. Each write
            ' checks IsOpen on its own, so with a closed port nothing is sent.
            If SerialPort1.IsOpen Then SerialPort1.Write("<")
            If SerialPort1.IsOpen Then SerialPort1.Write(holdphrase, 0, holdphrase.Length)
            If SerialPort1.IsOpen Then SerialPort1.Write(holdalot, 0, holdalot.Length)
            If SerialPort1.IsOpen Then SerialPort1.Write(">")
            ' The flag, the status line and AutoSave run whether or not the port was open, so the
            ' stored value changes even with no device connected.
            changes = True
            RTBStatus.AppendText("Data sent to device... Invert Digital function " + vbNewLine)

            AutoSave()

        End If
    End Sub
    ''' <summary>
    ''' Same scheme as the handler above, but for the gear-position group, stored and sent under
    ''' 100, 23. Only seven High buttons are read, so the mask runs from 0 to 127 and bit 7 is never
    ''' set.
    ''' </summary>
    Private Sub InvertDigitalB_CheckedChanged(sender As Object, e As EventArgs) Handles RBfnReverseHigh.Click, RBfnReverseLow.Click, RBfnLowHigh.Click, RBfnLowLow.Click, RBfn2ndHigh.Click, RBfn2ndLow.Click, RBfn3rdHigh.Click, RBfn3rdLow.Click, RBfnDriveHigh.Click, RBfnDriveLow.Click, RBfnNeutralHigh.Click, RBfnNeutralLow.Click, RBfnParkHigh.Click, RBfnParkLow.Click
        If Me.TabPageInput.Focus() = True Then

            ' Bits: Park 0, Reverse 1, Neutral 2, Drive 3, 3rd 4, 2nd 5, Low 6. Example: Park and
            ' Drive High gives 1 + 8 = 9, which is sent as 9, 0, 0, 0.
            Dim holddigiB As Integer

            If RBfnParkHigh.Checked = True Then
                holddigiB = holddigiB + 1
            End If
            If RBfnReverseHigh.Checked = True Then
                holddigiB = holddigiB + 2
            End If
            If RBfnNeutralHigh.Checked = True Then
                holddigiB = holddigiB + 4
            End If
            If RBfnDriveHigh.Checked = True Then
                holddigiB = holddigiB + 8
            End If
            If RBfn3rdHigh.Checked = True Then
                holddigiB = holddigiB + 16
            End If
            If RBfn2ndHigh.Checked = True Then
                holddigiB = holddigiB + 32
            End If
            If RBfnLowHigh.Checked = True Then
                holddigiB = holddigiB + 64
            End If

            Dim holdalot() As Byte
            Dim holdphrase() As Byte

            ' Stored at (100, 23), which matches the address bytes sent just after.
            LocalData(100, 23) = holddigiB
            holdalot = BitConverter.GetBytes(holddigiB)
            holdphrase = New Byte() {100, 23}

            ' Eight-byte frame '<', 100, 23, four value bytes, '>'. Every write is skipped while
            ' the port is closed.
            If SerialPort1.IsOpen Then SerialPort1.Write("<")
            If SerialPort1.IsOpen Then SerialPort1.Write(holdphrase, 0, holdphrase.Length)
            If SerialPort1.IsOpen Then SerialPort1.Write(holdalot, 0, holdalot.Length)
            If SerialPort1.IsOpen Then SerialPort1.Write(">")
            ' Like the first handler, this runs even when nothing was written to the port.
            changes = True
            RTBStatus.AppendText("Data sent to device... Invert Digital function " + vbNewLine)

            AutoSave()
        End If
    End Sub

#Region "Shift Map Update"

    'Shift map picturebox related setups
    Dim MapImage As Bitmap
    ''' <summary>
    ''' E21 through E65 are the legend swatches for the dashed curves taken from ShiftMapED. E12
    ''' through E56 are the swatches for the solid curves from ShiftMapE. Each one is shown in the
    ''' PictureBox with the same digits. UpdateShiftMap draws into them but never creates them.
    ''' </summary>
    Dim E21 As Bitmap
    Dim E32 As Bitmap
    Dim E43 As Bitmap
    Dim E54 As Bitmap
    Dim E65 As Bitmap
    Dim E12 As Bitmap
    Dim E23 As Bitmap
    Dim E34 As Bitmap
    Dim E45 As Bitmap
    Dim E56 As Bitmap


    ''' <summary>
    ''' Rebuilds the whole chart and every legend swatch on each call. Graphics.FromImage throws if
    ''' any of the eleven bitmaps is Nothing. ShiftMapE and ShiftMapED must each hold at least 20
    ''' entries, because indexes 0 to 19 are read. All coordinates are fixed pixels up to about x
    ''' 825, and anything outside a bitmap is clipped.
    ''' </summary>
    Private Sub UpdateShiftMap()

        Dim myGraphics As Graphics = Graphics.FromImage(MapImage)
        Dim E21Graphics As Graphics = Graphics.FromImage(E21)
        Dim E32Graphics As Graphics = Graphics.FromImage(E32)
        Dim E43Graphics As Graphics = Graphics.FromImage(E43)
        Dim E54Graphics As Graphics = Graphics.FromImage(E54)
        Dim E65Graphics As Graphics = Graphics.FromImage(E65)
        Dim E12Graphics As Graphics = Graphics.FromImage(E12)
        Dim E23Graphics As Graphics = Graphics.FromImage(E23)
        Dim E34Graphics As Graphics = Graphics.FromImage(E34)
        Dim E45Graphics As Graphics = Graphics.FromImage(E45)
        Dim E56Graphics As Graphics = Graphics.FromImage(E56)

        Dim oneToSixE As Integer
        Dim twoToSixE As Integer
        Dim threeToSixE As Integer
        Dim fourToSixE As Integer
        Dim FiveToSixE As Integer
        Dim SixToOneE As Integer
        Dim oneToTwoE As Integer
        Dim twoToThreeE As Integer
        Dim threeToFourE As Integer
        Dim fourToFiveE As Integer
        Dim FiveToSixEE As Integer
        Dim SixToOneEE As Integer

        Dim wincylON As Integer
        Dim wincylON2 As Integer
        Dim wincylON3 As Integer
        Dim wincylON4 As Integer
        Dim wincylON5 As Integer
        Dim wincylON6 As Integer
        Dim wincylOFF As Integer
        Dim wincylOFF2 As Integer

        ' The font is used only for the axis labels at the end and is disposed along with the
        ' Graphics objects.
        Dim drawFont As New Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold)

        ' The chart bitmap and the legend bitmaps are cleared here, so a swatch drawn on an
        ' earlier call does not stay visible if forwardgears later drops.
        myGraphics.Clear(ShiftMap2.BackColor)
        E21Graphics.Clear(PB21.BackColor)
        E32Graphics.Clear(PB32.BackColor)
        E43Graphics.Clear(PB43.BackColor)
        E54Graphics.Clear(PB54.BackColor)
        E65Graphics.Clear(PB65.BackColor)
        E12Graphics.Clear(PB12.BackColor)
        E23Graphics.Clear(PB23.BackColor)
        E34Graphics.Clear(PB34.BackColor)
        E45Graphics.Clear(PB45.BackColor)
        E56Graphics.Clear(PB56.BackColor)

        ' The x axis lies at y 265 and runs to the control's width minus 10. It uses
        ' ShiftMap2.Width, not the bitmap's width. The y axis lies at x 30.
        myGraphics.DrawLine(System.Drawing.Pens.White, 25, 265, ShiftMap2.Width - 10, 265)
        myGraphics.DrawLine(System.Drawing.Pens.White, 30, 275, 30, 10)
        ' The vertical gridlines are about 18.75 pixels apart. That is one line every 5 units on
        ' the x scale of 3.75 pixels per unit used below, from 51 (about 5) to 820 (about 210).
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 51, 260, 51, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 70, 260, 70, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 88, 260, 88, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 107, 260, 107, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 126, 260, 126, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 145, 260, 145, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 162, 260, 162, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 182, 260, 182, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 201, 260, 201, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 220, 260, 220, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 238, 260, 238, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 257, 260, 257, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 276, 260, 276, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 295, 260, 295, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 313, 260, 313, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 332, 260, 332, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 351, 260, 351, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 370, 260, 370, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 389, 260, 389, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 407, 260, 407, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 426, 260, 426, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 445, 260, 445, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 464, 260, 464, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 482, 260, 482, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 501, 260, 501, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 520, 260, 520, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 539, 260, 539, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 557, 260, 557, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 576, 260, 576, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 595, 260, 595, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 614, 260, 614, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 632, 260, 632, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 651, 260, 651, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 670, 260, 670, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 688, 260, 688, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 707, 260, 707, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 726, 260, 726, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 745, 260, 745, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 763, 260, 763, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 782, 260, 782, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 801, 260, 801, 15)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 820, 260, 820, 15)
        ' The horizontal gridlines are 25 pixels apart, from y 240 up to 15, and match the labels
        ' 10 to 100 drawn later. Zero sits on the x axis at 265, so the scale is 2.5 pixels per
        ' unit.
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 35, 240, 825, 240)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 35, 215, 825, 215)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 35, 190, 825, 190)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 35, 165, 825, 165)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 35, 140, 825, 140)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 35, 115, 825, 115)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 35, 90, 825, 90)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 35, 65, 825, 65)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 35, 40, 825, 40)
        myGraphics.DrawLine(System.Drawing.Pens.Gray, 35, 15, 825, 15)

        ' Each map value becomes an x pixel as v × 3.75 + 33, rounded to the nearest Integer on
        ' assignment, with halves rounding to even. Examples: 0 gives 33, just right of the y
        ' axis; 40 gives 183; 100 gives 408. The entries are used in fours, by index: 0–3 make the
        ' first curve, 4–7 the second, 8–11 the third, 12–15 the fourth and 16–19 the fifth. The
        ' variable names do not follow this grouping.
        oneToSixE = ShiftMapE(0) * 3.75 + 33
        twoToSixE = ShiftMapE(1) * 3.75 + 33
        threeToSixE = ShiftMapE(2) * 3.75 + 33
        fourToSixE = ShiftMapE(3) * 3.75 + 33
        FiveToSixE = ShiftMapE(4) * 3.75 + 33
        SixToOneE = ShiftMapE(5) * 3.75 + 33
        oneToTwoE = ShiftMapE(6) * 3.75 + 33
        twoToThreeE = ShiftMapE(7) * 3.75 + 33
        threeToFourE = ShiftMapE(8) * 3.75 + 33
        fourToFiveE = ShiftMapE(9) * 3.75 + 33
        FiveToSixEE = ShiftMapE(10) * 3.75 + 33
        SixToOneEE = ShiftMapE(11) * 3.75 + 33
        wincylON = ShiftMapE(12) * 3.75 + 33
        wincylON2 = ShiftMapE(13) * 3.75 + 33
        wincylON3 = ShiftMapE(14) * 3.75 + 33
        wincylON4 = ShiftMapE(15) * 3.75 + 33
        wincylON5 = ShiftMapE(16) * 3.75 + 33
        wincylON6 = ShiftMapE(17) * 3.75 + 33
        wincylOFF = ShiftMapE(18) * 3.75 + 33
        wincylOFF2 = ShiftMapE(19) * 3.75 + 33

        Dim Orange2 As New Pen(Color.Orange)
        Orange2.Width = 2

        ' Every curve uses the same four fixed heights, 253, 177, 100 and 27, and only x comes
        ' from data. A vertical stub runs from 270 down to the first point, and another runs from
        ' the fourth point up to 10.
        myGraphics.DrawLine(Orange2, oneToSixE, 270, oneToSixE, 253)
        myGraphics.DrawLine(Orange2, oneToSixE, 253, twoToSixE, 177)
        myGraphics.DrawLine(Orange2, twoToSixE, 177, threeToSixE, 100)
        myGraphics.DrawLine(Orange2, threeToSixE, 100, fourToSixE, 27)
        myGraphics.DrawLine(Orange2, fourToSixE, 27, fourToSixE, 10)

        ' The swatch is a short line across its small bitmap at y 10, drawn with the same pen, so
        ' its colour and style identify the curve.
        E12Graphics.DrawLine(Orange2, 2, 10, 35, 10)

        ' Each curve gets a new pen, which is disposed as soon as its lines and swatch are drawn.
        Orange2.Dispose()

        Dim Green2 As New Pen(Color.Lime)
        Green2.Width = 2

        myGraphics.DrawLine(Green2, FiveToSixE, 270, FiveToSixE, 253)
        myGraphics.DrawLine(Green2, FiveToSixE, 253, SixToOneE, 177)
        myGraphics.DrawLine(Green2, SixToOneE, 177, oneToTwoE, 100)
        myGraphics.DrawLine(Green2, oneToTwoE, 100, twoToThreeE, 27)
        myGraphics.DrawLine(Green2, twoToThreeE, 27, twoToThreeE, 10)

        E23Graphics.DrawLine(Green2, 2, 10, 35, 10)

        Green2.Dispose()

        ' The third curve and its swatch appear only above 3 gears. Example: with forwardgears =
        ' 4, the orange, lime and blue solid curves are drawn and purple and red are skipped.
        ' Swatches from an earlier, larger count are gone because everything was cleared above.
        If forwardgears > 3 Then

            Dim Blue2 As New Pen(Color.Blue)
            Blue2.Width = 2

            myGraphics.DrawLine(Blue2, threeToFourE, 270, threeToFourE, 253)
            myGraphics.DrawLine(Blue2, threeToFourE, 253, fourToFiveE, 177)
            myGraphics.DrawLine(Blue2, fourToFiveE, 177, FiveToSixEE, 100)
            myGraphics.DrawLine(Blue2, FiveToSixEE, 100, SixToOneEE, 27)
            myGraphics.DrawLine(Blue2, SixToOneEE, 27, SixToOneEE, 10)

            E34Graphics.DrawLine(Blue2, 2, 10, 35, 10)

            Blue2.Dispose()

        End If

        If forwardgears > 4 Then

            Dim Purple2 As New Pen(Color.Purple)
            Purple2.Width = 2

            myGraphics.DrawLine(Purple2, wincylON, 270, wincylON, 253)
            myGraphics.DrawLine(Purple2, wincylON, 253, wincylON2, 177)
            myGraphics.DrawLine(Purple2, wincylON2, 177, wincylON3, 100)
            myGraphics.DrawLine(Purple2, wincylON3, 100, wincylON4, 27)
            myGraphics.DrawLine(Purple2, wincylON4, 27, wincylON4, 10)

            E45Graphics.DrawLine(Purple2, 2, 10, 35, 10)

            Purple2.Dispose()

        End If

        If forwardgears > 5 Then

            Dim Red2 As New Pen(Color.Red)
            Red2.Width = 2

            myGraphics.DrawLine(Red2, wincylON5, 270, wincylON5, 253)
            myGraphics.DrawLine(Red2, wincylON5, 253, wincylON6, 177)
            myGraphics.DrawLine(Red2, wincylON6, 177, wincylOFF, 100)
            myGraphics.DrawLine(Red2, wincylOFF, 100, wincylOFF2, 27)
            myGraphics.DrawLine(Red2, wincylOFF2, 27, wincylOFF2, 10)

            E56Graphics.DrawLine(Red2, 2, 10, 35, 10)

            Red2.Dispose()

        End If

        Dim twoTofive As Integer
        Dim threeTofive As Integer
        Dim fourTofive As Integer
        Dim sixTofive As Integer
        Dim oneTofive As Integer
        Dim sevenTofive As Integer
        Dim sevenTosix As Integer
        Dim sevenToseven As Integer
        Dim sevenToeight As Integer
        Dim sevenTonine As Integer
        Dim sevenToten As Integer
        Dim wincylON2E As Integer
        Dim wincylON3E As Integer
        Dim sportON2E As Integer
        Dim sportON3E As Integer
        Dim sportON4E As Integer
        Dim sportON5E As Integer
        Dim sportON6E As Integer
        Dim sportON7E As Integer
        Dim sportON8E As Integer

        ' The dashed set uses the same pixel mapping and the same grouping in fours, applied to
        ' ShiftMapED.
        twoTofive = ShiftMapED(0) * 3.75 + 33
        threeTofive = ShiftMapED(1) * 3.75 + 33
        fourTofive = ShiftMapED(2) * 3.75 + 33
        sixTofive = ShiftMapED(3) * 3.75 + 33
        oneTofive = ShiftMapED(4) * 3.75 + 33
        sevenTofive = ShiftMapED(5) * 3.75 + 33

        sevenTosix = ShiftMapED(6) * 3.75 + 33
        sevenToseven = ShiftMapED(7) * 3.75 + 33
        sevenToeight = ShiftMapED(8) * 3.75 + 33
        sevenTonine = ShiftMapED(9) * 3.75 + 33
        sevenToten = ShiftMapED(10) * 3.75 + 33
        wincylON2E = ShiftMapED(11) * 3.75 + 33
        wincylON3E = ShiftMapED(12) * 3.75 + 33
        sportON2E = ShiftMapED(13) * 3.75 + 33
        sportON3E = ShiftMapED(14) * 3.75 + 33
        sportON4E = ShiftMapED(15) * 3.75 + 33
        sportON5E = ShiftMapED(16) * 3.75 + 33
        sportON6E = ShiftMapED(17) * 3.75 + 33
        sportON7E = ShiftMapED(18) * 3.75 + 33
        sportON8E = ShiftMapED(19) * 3.75 + 33

        'E21 Econ off
        Dim Orange2E As New Pen(Color.Orange)
        ' DashPattern lengths are multiples of the pen width, so at width 2 each dash is 12 pixels
        ' and each gap 8. Setting Width after the pattern does not change that, because the
        ' scaling is applied when drawing. The dashed curves are drawn after the solid ones, so
        ' they lie on top wherever the two overlap.
        Orange2E.DashCap = System.Drawing.Drawing2D.DashCap.Round
        Orange2E.DashPattern = New Single() {6, 4, 6, 4}
        Orange2E.Width = 2

        myGraphics.DrawLine(Orange2E, twoTofive, 270, twoTofive, 253)
        myGraphics.DrawLine(Orange2E, twoTofive, 253, threeTofive, 177)
        myGraphics.DrawLine(Orange2E, threeTofive, 177, fourTofive, 100)
        myGraphics.DrawLine(Orange2E, fourTofive, 100, sixTofive, 27)
        myGraphics.DrawLine(Orange2E, sixTofive, 27, sixTofive, 10)

        ' The dashed swatches run one pixel further, to x 36, than the solid ones.
        E21Graphics.DrawLine(Orange2E, 2, 10, 36, 10)

        Orange2E.Dispose()

        Dim Green2E As New Pen(Color.Lime)
        Green2E.DashCap = System.Drawing.Drawing2D.DashCap.Round
        Green2E.DashPattern = New Single() {6, 4, 6, 4}
        Green2E.Width = 2

        myGraphics.DrawLine(Green2E, oneTofive, 270, oneTofive, 253)
        myGraphics.DrawLine(Green2E, oneTofive, 253, sevenTofive, 177)
        myGraphics.DrawLine(Green2E, sevenTofive, 177, sevenTosix, 100)
        myGraphics.DrawLine(Green2E, sevenTosix, 100, sevenToseven, 27)
        myGraphics.DrawLine(Green2E, sevenToseven, 27, sevenToseven, 10)

        E32Graphics.DrawLine(Green2E, 2, 10, 36, 10)

        Green2E.Dispose()

        ' The same forwardgears thresholds as for the solid curves, so solid and dashed curves
        ' always come in matching pairs.
        If forwardgears > 3 Then

            Dim Blue2E As New Pen(Color.Blue)
            Blue2E.DashCap = System.Drawing.Drawing2D.DashCap.Round
            Blue2E.DashPattern = New Single() {6, 4, 6, 4}
            Blue2E.Width = 2

            myGraphics.DrawLine(Blue2E, sevenToeight, 270, sevenToeight, 253)
            myGraphics.DrawLine(Blue2E, sevenToeight, 253, sevenTonine, 177)
            myGraphics.DrawLine(Blue2E, sevenTonine, 177, sevenToten, 100)
            myGraphics.DrawLine(Blue2E, sevenToten, 100, wincylON2E, 27)
            myGraphics.DrawLine(Blue2E, wincylON2E, 27, wincylON2E, 10)

            E43Graphics.DrawLine(Blue2E, 2, 10, 36, 10)

            Blue2E.Dispose()

        End If

        If forwardgears > 4 Then

            Dim Purple2E As New Pen(Color.Purple)
            Purple2E.DashCap = System.Drawing.Drawing2D.DashCap.Round
            Purple2E.DashPattern = New Single() {6, 4, 6, 4}
            Purple2E.Width = 2

            myGraphics.DrawLine(Purple2E, wincylON3E, 270, wincylON3E, 253)
            myGraphics.DrawLine(Purple2E, wincylON3E, 253, sportON2E, 177)
            myGraphics.DrawLine(Purple2E, sportON2E, 177, sportON3E, 100)
            myGraphics.DrawLine(Purple2E, sportON3E, 100, sportON4E, 27)
            myGraphics.DrawLine(Purple2E, sportON4E, 27, sportON4E, 10)

            E54Graphics.DrawLine(Purple2E, 2, 10, 36, 10)

            Purple2E.Dispose()

        End If

        If forwardgears > 5 Then

            Dim Red2E As New Pen(Color.Red)
            Red2E.DashCap = System.Drawing.Drawing2D.DashCap.Round
            Red2E.DashPattern = New Single() {6, 4, 6, 4}
            Red2E.Width = 2

            myGraphics.DrawLine(Red2E, sportON5E, 270, sportON5E, 253)
            myGraphics.DrawLine(Red2E, sportON5E, 253, sportON6E, 177)
            myGraphics.DrawLine(Red2E, sportON6E, 177, sportON7E, 100)
            myGraphics.DrawLine(Red2E, sportON7E, 100, sportON8E, 27)
            myGraphics.DrawLine(Red2E, sportON8E, 27, sportON8E, 10)

            E65Graphics.DrawLine(Red2E, 2, 10, 36, 10)

            Red2E.Dispose()

        End If

        ' The labels are drawn last so they sit over the gridlines and curves. "100" starts at x
        ' -2 so its three digits still end left of the y axis at 30.
        myGraphics.DrawString("100", drawFont, Brushes.White, -2, 9)
        myGraphics.DrawString("90", drawFont, Brushes.White, 6, 34)
        myGraphics.DrawString("80", drawFont, Brushes.White, 6, 59)
        myGraphics.DrawString("70", drawFont, Brushes.White, 6, 84)
        myGraphics.DrawString("60", drawFont, Brushes.White, 6, 109)
        myGraphics.DrawString("50", drawFont, Brushes.White, 6, 134)
        myGraphics.DrawString("40", drawFont, Brushes.White, 6, 159)
        myGraphics.DrawString("30", drawFont, Brushes.White, 6, 184)
        myGraphics.DrawString("20", drawFont, Brushes.White, 6, 209)
        myGraphics.DrawString("10", drawFont, Brushes.White, 6, 234)
        myGraphics.DrawString("0", drawFont, Brushes.White, 8, 259)

        ' The x labels mark every 10 units. Their left edges step about 37 pixels (10 × 3.75 =
        ' 37.5) and sit slightly left of the point each value maps to. The half-pixel position of
        ' "110" keeps that step.
        myGraphics.DrawString("0", drawFont, Brushes.White, 25, 275)
        myGraphics.DrawString("10", drawFont, Brushes.White, 58, 275)
        myGraphics.DrawString("20", drawFont, Brushes.White, 95, 275)
        myGraphics.DrawString("30", drawFont, Brushes.White, 132, 275)
        myGraphics.DrawString("40", drawFont, Brushes.White, 170, 275)
        myGraphics.DrawString("50", drawFont, Brushes.White, 208, 275)
        myGraphics.DrawString("60", drawFont, Brushes.White, 247, 275)
        myGraphics.DrawString("70", drawFont, Brushes.White, 284, 275)
        myGraphics.DrawString("80", drawFont, Brushes.White, 321, 275)
        myGraphics.DrawString("90", drawFont, Brushes.White, 358, 275)
        myGraphics.DrawString("100", drawFont, Brushes.White, 395, 275)
        myGraphics.DrawString("110", drawFont, Brushes.White, 432.5, 275)
        myGraphics.DrawString("120", drawFont, Brushes.White, 469, 275)
        myGraphics.DrawString("130", drawFont, Brushes.White, 506, 275)
        myGraphics.DrawString("140", drawFont, Brushes.White, 543, 275)
        myGraphics.DrawString("150", drawFont, Brushes.White, 580, 275)
        myGraphics.DrawString("160", drawFont, Brushes.White, 617, 275)
        myGraphics.DrawString("170", drawFont, Brushes.White, 654, 275)
        myGraphics.DrawString("180", drawFont, Brushes.White, 691, 275)
        myGraphics.DrawString("190", drawFont, Brushes.White, 728, 275)
        myGraphics.DrawString("200", drawFont, Brushes.White, 765, 275)

        ' The same bitmap objects are handed to the PictureBoxes on every call, so each PictureBox
        ' shows what was just drawn into them.
        ShiftMap2.Image = MapImage
        PB21.Image = E21
        PB32.Image = E32
        PB43.Image = E43
        PB54.Image = E54
        PB65.Image = E65
        PB12.Image = E12
        PB23.Image = E23
        PB34.Image = E34
        PB45.Image = E45
        PB56.Image = E56

        ' Only the font and the Graphics objects are released. The bitmaps stay alive because the
        ' PictureBoxes display them and the next call draws into them again.
        drawFont.Dispose()
        myGraphics.Dispose()
        E21Graphics.Dispose()
        E32Graphics.Dispose()
        E43Graphics.Dispose()
        E54Graphics.Dispose()
        E65Graphics.Dispose()
        E12Graphics.Dispose()
        E23Graphics.Dispose()
        E34Graphics.Dispose()
        E45Graphics.Dispose()
        E56Graphics.Dispose()


    End Sub

#End Region

End Class
