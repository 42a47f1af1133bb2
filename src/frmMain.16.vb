' Draws a throttle-against-speed chart of up-to-five shift curves into bitmaps and handles editing
' of two ShiftMapE speed cells. UpdateShiftMapS plots each curve twice, solid from ShiftMapS and
' dashed from ShiftMapSD, and draws one legend swatch per curve and line style into ten small
' bitmaps. The two TextBox handler pairs share the colors/color1-3 fields with TextBoxColor: a
' caller writes colors, calls TextBoxColor, then reads color1-3 for the cell background. Pressing
' Enter clamps the cell, stores the value in LocalData and ShiftMapE, and frames it over
' SerialPort1. It then calls AutoSave and UpdateShiftMap. A bold font marks a cell whose text has
' not yet been committed with Enter.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When False, entered speeds are divided by 1.609 before being stored in LocalData and sent,
    ''' while ShiftMapE keeps the number as typed.
    ''' </summary>
    Dim StandardMeasure As Boolean

    ''' <summary>
    ''' Input to TextBoxColor; it is set from half the cell's number, so the cell range 0-250 maps
    ''' onto the 0-125 colour scale.
    ''' </summary>
    Dim colors As Integer
    ''' <summary>
    ''' Outputs of TextBoxColor, valid only right after it has been called; they feed Color.FromArgb
    ''' as red, green and blue.
    ''' </summary>
    Dim color1 As Integer
    Dim color2 As Integer
    Dim color3 As Integer

    ''' <summary>
    ''' Chart bitmap that UpdateShiftMapS redraws in place and shows in ShiftMap2S; it and the ten
    ''' swatch bitmaps must already exist, since Graphics.FromImage throws on Nothing.
    ''' </summary>
    Dim MapImageS As Bitmap
    ''' <summary>
    ''' S21, S32, S43, S54 and S65 receive the dashed swatches, while S12, S23, S34, S45 and S56
    ''' receive the solid ones.
    ''' </summary>
    Dim S21 As Bitmap
    Dim S32 As Bitmap
    Dim S43 As Bitmap
    Dim S54 As Bitmap
    Dim S65 As Bitmap
    Dim S12 As Bitmap
    Dim S23 As Bitmap
    Dim S34 As Bitmap
    Dim S45 As Bitmap
    Dim S56 As Bitmap

    Dim economy As Integer

    ''' <summary>
    ''' Background colour of a shift-map cell from colors: light green for low speeds through
    ''' yellow to light red for high ones. Values outside 0 to 125 take the nearest end.
    ''' </summary>
    Private Sub TextBoxColor()
        Dim c As Integer = Math.Max(0, Math.Min(125, colors))
        If c <= 62 Then
            ' Multiplication binds tighter than \, so the product is divided as an integer: c = 31
            ' gives 150 + 3255 \ 62 = 150 + 52 = 202, a colour of (202, 255, 150); c = 62 gives
            ' (255, 255, 150).
            color1 = 150 + c * 105 \ 62
            color2 = 255
        Else
            color1 = 255
            ' c = 125 gives 255 - 63 * 105 \ 63 = 150, so the top of the scale is (255, 150, 150).
            color2 = 255 - (c - 62) * 105 \ 63
        End If
        color3 = 150
    End Sub


    ''' <summary>
    ''' Rebuilds the whole chart on each call. It clears, draws the grid, plots the solid ShiftMapS
    ''' curves, reuses the same point locals for the dashed ShiftMapSD curves, draws the labels, and
    ''' then hands the bitmaps to their PictureBoxes. Curves beyond 2-3 depend on forwardgears.
    ''' </summary>
    Private Sub UpdateShiftMapS()
        Dim g As Graphics = Graphics.FromImage(MapImageS)
        Dim g21 As Graphics = Graphics.FromImage(S21)
        Dim g32 As Graphics = Graphics.FromImage(S32)
        Dim g43 As Graphics = Graphics.FromImage(S43)
        Dim g54 As Graphics = Graphics.FromImage(S54)
        Dim g65 As Graphics = Graphics.FromImage(S65)
        Dim g12 As Graphics = Graphics.FromImage(S12)
        Dim g23 As Graphics = Graphics.FromImage(S23)
        Dim g34 As Graphics = Graphics.FromImage(S34)
        Dim g45 As Graphics = Graphics.FromImage(S45)
        Dim g56 As Graphics = Graphics.FromImage(S56)
        ' Used for both axis label sets and disposed together with the Graphics objects at the
        ' end.
        Dim StrFont As New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point)
        Dim Point1y As Integer
        Dim Point2y As Integer
        Dim Point3y As Integer
        Dim Point4y As Integer
        Dim Point5y As Integer
        Dim Point6y As Integer
        Dim Point7y As Integer
        Dim Point8y As Integer
        Dim Point9y As Integer
        Dim Point10y As Integer
        Dim Point11y As Integer
        Dim Point12y As Integer
        Dim Point5123y As Integer
        Dim Point5432y As Integer
        Dim Point5321y As Integer

        Dim PointToptoBrk0 As Integer
        Dim Point1toBrk0 As Integer
        Dim Point2toBrk0 As Integer
        Dim Point3toBrk0 As Integer
        Dim Point4toBrk0 As Integer

        ' The main bitmap and the legend bitmaps are cleared, so a swatch drawn on an earlier call
        ' does not stay visible if forwardgears later drops. The x axis below takes its length
        ' from ShiftMap2.Width, not ShiftMap2S.
        g.Clear(ShiftMap2S.BackColor)
        g21.Clear(PBS21.BackColor)
        g32.Clear(PBS32.BackColor)
        g43.Clear(PBS43.BackColor)
        g54.Clear(PBS54.BackColor)
        g65.Clear(PBS65.BackColor)
        g12.Clear(PBS12.BackColor)
        g23.Clear(PBS23.BackColor)
        g34.Clear(PBS34.BackColor)
        g45.Clear(PBS45.BackColor)
        g56.Clear(PBS56.BackColor)

        'draws axes lines
        g.DrawLine(Pens.White, 25, 265, ShiftMap2.Width - 10, 265)
        g.DrawLine(Pens.White, 30, 275, 30, 10)

        'draws grid for mph
        g.DrawLine(Pens.Gray, 51, 260, 51, 15)
        g.DrawLine(Pens.Gray, 70, 260, 70, 15)
        g.DrawLine(Pens.Gray, 88, 260, 88, 15)
        g.DrawLine(Pens.Gray, 107, 260, 107, 15)
        g.DrawLine(Pens.Gray, 126, 260, 126, 15)
        g.DrawLine(Pens.Gray, 145, 260, 145, 15)
        g.DrawLine(Pens.Gray, 162, 260, 162, 15)
        g.DrawLine(Pens.Gray, 182, 260, 182, 15)
        g.DrawLine(Pens.Gray, 201, 260, 201, 15)
        g.DrawLine(Pens.Gray, 220, 260, 220, 15)
        g.DrawLine(Pens.Gray, 238, 260, 238, 15)
        g.DrawLine(Pens.Gray, 257, 260, 257, 15)
        g.DrawLine(Pens.Gray, 276, 260, 276, 15)
        g.DrawLine(Pens.Gray, 295, 260, 295, 15)
        g.DrawLine(Pens.Gray, 313, 260, 313, 15)
        g.DrawLine(Pens.Gray, 332, 260, 332, 15)
        g.DrawLine(Pens.Gray, 351, 260, 351, 15)
        g.DrawLine(Pens.Gray, 370, 260, 370, 15)
        g.DrawLine(Pens.Gray, 389, 260, 389, 15)
        g.DrawLine(Pens.Gray, 407, 260, 407, 15)
        g.DrawLine(Pens.Gray, 426, 260, 426, 15)
        g.DrawLine(Pens.Gray, 445, 260, 445, 15)
        g.DrawLine(Pens.Gray, 464, 260, 464, 15)
        g.DrawLine(Pens.Gray, 482, 260, 482, 15)
        g.DrawLine(Pens.Gray, 501, 260, 501, 15)
        g.DrawLine(Pens.Gray, 520, 260, 520, 15)
        g.DrawLine(Pens.Gray, 539, 260, 539, 15)
        g.DrawLine(Pens.Gray, 557, 260, 557, 15)
        g.DrawLine(Pens.Gray, 576, 260, 576, 15)
        g.DrawLine(Pens.Gray, 595, 260, 595, 15)
        g.DrawLine(Pens.Gray, 614, 260, 614, 15)
        g.DrawLine(Pens.Gray, 632, 260, 632, 15)
        g.DrawLine(Pens.Gray, 651, 260, 651, 15)
        g.DrawLine(Pens.Gray, 670, 260, 670, 15)
        g.DrawLine(Pens.Gray, 688, 260, 688, 15)
        g.DrawLine(Pens.Gray, 707, 260, 707, 15)
        g.DrawLine(Pens.Gray, 726, 260, 726, 15)
        g.DrawLine(Pens.Gray, 745, 260, 745, 15)
        g.DrawLine(Pens.Gray, 763, 260, 763, 15)
        g.DrawLine(Pens.Gray, 782, 260, 782, 15)
        g.DrawLine(Pens.Gray, 801, 260, 801, 15)
        g.DrawLine(Pens.Gray, 820, 260, 820, 15)

        ' Horizontal lines are 25 px apart, and each step is 10% on the left-hand scale, so y =
        ' 265 - 2.5 × percent: 240 is 10% and 15 is 100%.
        g.DrawLine(Pens.Gray, 35, 240, 825, 240)
        g.DrawLine(Pens.Gray, 35, 215, 825, 215)
        g.DrawLine(Pens.Gray, 35, 190, 825, 190)
        g.DrawLine(Pens.Gray, 35, 165, 825, 165)
        g.DrawLine(Pens.Gray, 35, 140, 825, 140)
        g.DrawLine(Pens.Gray, 35, 115, 825, 115)
        g.DrawLine(Pens.Gray, 35, 90, 825, 90)
        g.DrawLine(Pens.Gray, 35, 65, 825, 65)
        g.DrawLine(Pens.Gray, 35, 40, 825, 40)
        g.DrawLine(Pens.Gray, 35, 15, 825, 15)

        'scales values for big pic and sets vars
        Point1y = ShiftMapS(0) * 3.75 + 33
        Point2y = ShiftMapS(1) * 3.75 + 33
        Point3y = ShiftMapS(2) * 3.75 + 33
        Point4y = ShiftMapS(3) * 3.75 + 33
        Point5y = ShiftMapS(4) * 3.75 + 33
        Point6y = ShiftMapS(5) * 3.75 + 33
        Point7y = ShiftMapS(6) * 3.75 + 33
        Point8y = ShiftMapS(7) * 3.75 + 33
        Point9y = ShiftMapS(8) * 3.75 + 33
        Point10y = ShiftMapS(9) * 3.75 + 33
        Point11y = ShiftMapS(10) * 3.75 + 33
        Point12y = ShiftMapS(11) * 3.75 + 33
        Point5123y = ShiftMapS(12) * 3.75 + 33
        Point5432y = ShiftMapS(13) * 3.75 + 33
        Point5321y = ShiftMapS(14) * 3.75 + 33
        PointToptoBrk0 = ShiftMapS(15) * 3.75 + 33
        Point1toBrk0 = ShiftMapS(16) * 3.75 + 33
        Point2toBrk0 = ShiftMapS(17) * 3.75 + 33
        Point3toBrk0 = ShiftMapS(18) * 3.75 + 33
        Point4toBrk0 = ShiftMapS(19) * 3.75 + 33

        'draws big pic lines
        Dim PenS12 As New Pen(Color.Orange)
        PenS12.Width = 2
        ' Each curve runs as a vertical from 270 to 253, then three sloped segments through the
        ' fixed rows 177, 100 and 27, then a vertical up to 10. The four speeds set only the x
        ' of those bends.
        g.DrawLine(PenS12, Point1y, 270, Point1y, 253)
        ' On the 2.5 px-per-percent scale, rows 253, 177 and 27 fall at about 4.8%, 35.2% and
        ' 95.2%, so each curve bends at those throttle levels.
        g.DrawLine(PenS12, Point1y, 253, Point2y, 177)
        ' Row 100 reads as 66% on the throttle grid.
        g.DrawLine(PenS12, Point2y, 177, Point3y, 100)
        g.DrawLine(PenS12, Point3y, 100, Point4y, 27)
        g.DrawLine(PenS12, Point4y, 27, Point4y, 10) '1-2
        ' A swatch is a 2 px horizontal stroke at y 10 from x 2 to 35, so the legend shows the
        ' same colour and style as the curve.
        g12.DrawLine(PenS12, 2, 10, 35, 10) 'one throttle
        PenS12.Dispose()

        Dim PenS23 As New Pen(Color.Lime)
        PenS23.Width = 2
        g.DrawLine(PenS23, Point5y, 270, Point5y, 253)
        g.DrawLine(PenS23, Point5y, 253, Point6y, 177)
        g.DrawLine(PenS23, Point6y, 177, Point7y, 100)
        g.DrawLine(PenS23, Point7y, 100, Point8y, 27)
        g.DrawLine(PenS23, Point8y, 27, Point8y, 10) '2-3
        g23.DrawLine(PenS23, 2, 10, 35, 10) 'one throttle
        PenS23.Dispose()
        ' The 1-2 and 2-3 curves are always drawn, while 3-4, 4-5 and 5-6 need more than 3, 4 or 5
        ' forward gears. Their swatch bitmaps stay blank otherwise, because everything was cleared
        ' above.
        If forwardgears > 3 Then
            Dim PenS34 As New Pen(Color.Blue)
            PenS34.Width = 2
            g.DrawLine(PenS34, Point9y, 270, Point9y, 253)
            g.DrawLine(PenS34, Point9y, 253, Point10y, 177)
            g.DrawLine(PenS34, Point10y, 177, Point11y, 100)
            g.DrawLine(PenS34, Point11y, 100, Point12y, 27)
            g.DrawLine(PenS34, Point12y, 27, Point12y, 10) '3-4
            g34.DrawLine(PenS34, 2, 10, 35, 10) 'one throttle
            PenS34.Dispose()

        End If
        If forwardgears > 4 Then
            Dim PenS45 As New Pen(Color.Purple)
            PenS45.Width = 2
            g.DrawLine(PenS45, Point5123y, 270, Point5123y, 253)
            g.DrawLine(PenS45, Point5123y, 253, Point5432y, 177)
            g.DrawLine(PenS45, Point5432y, 177, Point5321y, 100)
            ' The 4-5 curve's top bend comes from index 15, held in PointToptoBrk0.
            g.DrawLine(PenS45, Point5321y, 100, PointToptoBrk0, 27)
            g.DrawLine(PenS45, PointToptoBrk0, 27, PointToptoBrk0, 10) '4-5
            g45.DrawLine(PenS45, 2, 10, 35, 10) 'one throttle
            PenS45.Dispose()
        End If
        If forwardgears > 5 Then
            Dim PenS56 As New Pen(Color.Red)
            PenS56.Width = 2
            ' The 5-6 curve takes indices 16 to 19.
            g.DrawLine(PenS56, Point1toBrk0, 270, Point1toBrk0, 253)
            g.DrawLine(PenS56, Point1toBrk0, 253, Point2toBrk0, 177)
            g.DrawLine(PenS56, Point2toBrk0, 177, Point3toBrk0, 100)
            g.DrawLine(PenS56, Point3toBrk0, 100, Point4toBrk0, 27)
            g.DrawLine(PenS56, Point4toBrk0, 27, Point4toBrk0, 10) '5-6
            g56.DrawLine(PenS56, 2, 10, 35, 10) 'one throttle
            PenS56.Dispose()
        End If

        'scales values for big pic and sets vars
        Point1y = ShiftMapSD(0) * 3.75 + 33
        Point2y = ShiftMapSD(1) * 3.75 + 33
        Point3y = ShiftMapSD(2) * 3.75 + 33
        Point4y = ShiftMapSD(3) * 3.75 + 33
        Point5y = ShiftMapSD(4) * 3.75 + 33
        Point6y = ShiftMapSD(5) * 3.75 + 33
        Point7y = ShiftMapSD(6) * 3.75 + 33
        Point8y = ShiftMapSD(7) * 3.75 + 33
        Point9y = ShiftMapSD(8) * 3.75 + 33
        Point10y = ShiftMapSD(9) * 3.75 + 33
        Point11y = ShiftMapSD(10) * 3.75 + 33
        Point12y = ShiftMapSD(11) * 3.75 + 33
        Point5123y = ShiftMapSD(12) * 3.75 + 33
        Point5432y = ShiftMapSD(13) * 3.75 + 33
        Point5321y = ShiftMapSD(14) * 3.75 + 33
        PointToptoBrk0 = ShiftMapSD(15) * 3.75 + 33
        Point1toBrk0 = ShiftMapSD(16) * 3.75 + 33
        Point2toBrk0 = ShiftMapSD(17) * 3.75 + 33
        Point3toBrk0 = ShiftMapSD(18) * 3.75 + 33
        Point4toBrk0 = ShiftMapSD(19) * 3.75 + 33

        'draws big pic lines
        Dim PenS12D As New Pen(Color.Orange)
        ' In GDI+ the DashPattern entries are multiples of the pen width, so {6, 4} at width 2
        ' gives 12 px dashes and 8 px gaps. Dashed curves are drawn after solid ones, so they lie
        ' on top where a pair overlaps.
        PenS12D.DashCap = Drawing2D.DashCap.Round
        PenS12D.DashPattern = New Single() {6, 4, 6, 4}
        PenS12D.Width = 2
        g.DrawLine(PenS12D, Point1y, 270, Point1y, 253)
        g.DrawLine(PenS12D, Point1y, 253, Point2y, 177)
        g.DrawLine(PenS12D, Point2y, 177, Point3y, 100)
        g.DrawLine(PenS12D, Point3y, 100, Point4y, 27)
        g.DrawLine(PenS12D, Point4y, 27, Point4y, 10) '1-2
        ' Dashed swatches go into the reversed-name bitmaps (S21 for 1-2, S32 for 2-3 and so on)
        ' and run to x 36 rather than 35.
        g21.DrawLine(PenS12D, 2, 10, 36, 10) 'one throttle
        PenS12D.Dispose()

        Dim PenS23D As New Pen(Color.Lime)
        PenS23D.DashCap = Drawing2D.DashCap.Round
        PenS23D.DashPattern = New Single() {6, 4, 6, 4}
        PenS23D.Width = 2
        g.DrawLine(PenS23D, Point5y, 270, Point5y, 253)
        g.DrawLine(PenS23D, Point5y, 253, Point6y, 177)
        g.DrawLine(PenS23D, Point6y, 177, Point7y, 100)
        g.DrawLine(PenS23D, Point7y, 100, Point8y, 27)
        g.DrawLine(PenS23D, Point8y, 27, Point8y, 10) '2-3
        g32.DrawLine(PenS23D, 2, 10, 36, 10) 'one throttle
        PenS23D.Dispose()
        If forwardgears > 3 Then
            Dim PenS34D As New Pen(Color.Blue)
            PenS34D.DashCap = Drawing2D.DashCap.Round
            PenS34D.DashPattern = New Single() {6, 4, 6, 4}
            PenS34D.Width = 2
            g.DrawLine(PenS34D, Point9y, 270, Point9y, 253)
            g.DrawLine(PenS34D, Point9y, 253, Point10y, 177)
            g.DrawLine(PenS34D, Point10y, 177, Point11y, 100)
            g.DrawLine(PenS34D, Point11y, 100, Point12y, 27)
            g.DrawLine(PenS34D, Point12y, 27, Point12y, 10) '3-4
            g43.DrawLine(PenS34D, 2, 10, 36, 10) 'one throttle
            PenS34D.Dispose()

        End If
        If forwardgears > 4 Then
            Dim PenS45D As New Pen(Color.Purple)
            PenS45D.DashCap = Drawing2D.DashCap.Round
            PenS45D.DashPattern = New Single() {6, 4, 6, 4}
            PenS45D.Width = 2
            g.DrawLine(PenS45D, Point5123y, 270, Point5123y, 253)
            g.DrawLine(PenS45D, Point5123y, 253, Point5432y, 177)
            g.DrawLine(PenS45D, Point5432y, 177, Point5321y, 100)
            g.DrawLine(PenS45D, Point5321y, 100, PointToptoBrk0, 27)
            g.DrawLine(PenS45D, PointToptoBrk0, 27, PointToptoBrk0, 10) '4-5
            g54.DrawLine(PenS45D, 2, 10, 36, 10) 'one throttle
            PenS45D.Dispose()
        End If
        If forwardgears > 5 Then
            Dim PenS56D As New Pen(Color.Red)
            PenS56D.DashCap = Drawing2D.DashCap.Round
            PenS56D.DashPattern = New Single() {6, 4, 6, 4}
            PenS56D.Width = 2
            g.DrawLine(PenS56D, Point1toBrk0, 270, Point1toBrk0, 253)
            g.DrawLine(PenS56D, Point1toBrk0, 253, Point2toBrk0, 177)
            g.DrawLine(PenS56D, Point2toBrk0, 177, Point3toBrk0, 100)
            g.DrawLine(PenS56D, Point3toBrk0, 100, Point4toBrk0, 27)
            g.DrawLine(PenS56D, Point4toBrk0, 27, Point4toBrk0, 10) '5-6
            g65.DrawLine(PenS56D, 2, 10, 36, 10) 'one throttle
            PenS56D.Dispose()
        End If

        'labels y values on left
        g.DrawString("100", StrFont, Brushes.White, -2, 9)
        g.DrawString("90", StrFont, Brushes.White, 6, 34)
        g.DrawString("80", StrFont, Brushes.White, 6, 59)
        g.DrawString("70", StrFont, Brushes.White, 6, 84)
        g.DrawString("60", StrFont, Brushes.White, 6, 109)
        g.DrawString("50", StrFont, Brushes.White, 6, 134)
        g.DrawString("40", StrFont, Brushes.White, 6, 159)
        g.DrawString("30", StrFont, Brushes.White, 6, 184)
        g.DrawString("20", StrFont, Brushes.White, 6, 209)
        g.DrawString("10", StrFont, Brushes.White, 6, 234)
        g.DrawString("0", StrFont, Brushes.White, 8, 259)

        ' Speed labels step about 37 px per 10 units, close to the 37.5 px the curve scale gives,
        ' starting from "0" under the axis at x 30.
        g.DrawString("0", StrFont, Brushes.White, 25, 275)
        g.DrawString("10", StrFont, Brushes.White, 58, 275)
        g.DrawString("20", StrFont, Brushes.White, 95, 275)
        g.DrawString("30", StrFont, Brushes.White, 132, 275)
        g.DrawString("40", StrFont, Brushes.White, 170, 275)
        g.DrawString("50", StrFont, Brushes.White, 208, 275)
        g.DrawString("60", StrFont, Brushes.White, 247, 275)
        g.DrawString("70", StrFont, Brushes.White, 284, 275)
        g.DrawString("80", StrFont, Brushes.White, 321, 275)
        g.DrawString("90", StrFont, Brushes.White, 358, 275)
        g.DrawString("100", StrFont, Brushes.White, 395, 275)
        g.DrawString("110", StrFont, Brushes.White, 432.5, 275)
        g.DrawString("120", StrFont, Brushes.White, 469, 275)
        g.DrawString("130", StrFont, Brushes.White, 506, 275)
        g.DrawString("140", StrFont, Brushes.White, 543, 275)
        g.DrawString("150", StrFont, Brushes.White, 580, 275)
        g.DrawString("160", StrFont, Brushes.White, 617, 275)
        g.DrawString("170", StrFont, Brushes.White, 654, 275)
        g.DrawString("180", StrFont, Brushes.White, 691, 275)
        g.DrawString("190", StrFont, Brushes.White, 728, 275)
        g.DrawString("200", StrFont, Brushes.White, 765, 275)

        ' The same bitmap objects are reassigned on each call, so the boxes show the fresh drawing
        ' without new bitmaps being created.
        ShiftMap2S.Image = MapImageS

        PBS21.Image = S21
        PBS32.Image = S32
        PBS43.Image = S43
        PBS54.Image = S54
        PBS65.Image = S65
        PBS12.Image = S12
        PBS23.Image = S23
        PBS34.Image = S34
        PBS45.Image = S45
        PBS56.Image = S56

        ' Only the Graphics objects and font are disposed here. The bitmaps live on as fields and
        ' as the PictureBox images.
        g.Dispose()
        g21.Dispose()
        g32.Dispose()
        g43.Dispose()
        g54.Dispose()
        g65.Dispose()
        g12.Dispose()
        g23.Dispose()
        g34.Dispose()
        g45.Dispose()
        g56.Dispose()
        StrFont.Dispose()
    End Sub


    ''' <summary>
    ''' Arrow keys move focus between cells, and Down moves four cells on (E0 to E4). Page keys only
    ''' change the text. Enter alone validates, stores and sends.
    ''' </summary>
    Private Sub TextBox1to2a_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE0.KeyDown
        If e.KeyCode = Keys.Right Then 'changes textbox focus based on key pressed
            TBShiftMapE1.Select()
        End If
        If e.KeyCode = Keys.Down Then 'changes textbox focus based on key pressed
            TBShiftMapE4.Select()
        End If
        ' Math.Round rounds halves to even, so "12.5" becomes 12 and then 13. Writing Text fires
        ' TextChanged, which bolds and recolours the cell, but nothing is sent until Enter.
        If e.KeyCode = Keys.PageUp Then 'increments text up when page up pressed
            If IsNumeric(TBShiftMapE0.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE0.Text))
                If i < 250 Then
                    i = i + 1
                End If
                TBShiftMapE0.Text = i
            End If
        End If
        ' Page Down stops at 0, while Enter below raises anything under 1 to 1.
        If e.KeyCode = Keys.PageDown Then 'increments text down when page down pressed
            If IsNumeric(TBShiftMapE0.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE0.Text))
                If i > 0 Then
                    i = i - 1
                End If
                TBShiftMapE0.Text = i
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press keeps the Enter keystroke from being passed on to the
            ' TextBox.
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapE0.Text) = True Then   'check that a number was entered
                ' Comparing Text with a number converts the string to Double, so "0.4" becomes 1.
                ' A decimal within range such as "12.5" is left alone and then fails the TryParse
                ' below.
                If TBShiftMapE0.Text < 1 Then 'check that number is at least 1
                    TBShiftMapE0.Text = 1
                End If

                If TBShiftMapE0.Text > 250 Then 'check that number is less than 250
                    TBShiftMapE0.Text = 250
                End If
            Else 'no number was entered, change to default (5)
                ' Non-numeric text becomes 5, but an empty box stays empty and so fails TryParse,
                ' leaving nothing stored or sent.
                If TBShiftMapE0.Text <> "" Then
                    TBShiftMapE0.Text = 5
                End If
            End If
            ' Integer.TryParse writes into a local. Text it cannot parse, such as an empty box or
            ' "12.5", leaves ShiftMapE(0) as it was and skips the send below.
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapE0.Text, parsed) Then 'convert text to integer and place in proper shiftmap slot
                ' Dividing by 1.609 yields a Double that is rounded when stored back into the
                ' Integer: 100 becomes 62.15, stored as 62, and 250 becomes 155.
                Dim i As Integer = TBShiftMapE0.Text
                If Not StandardMeasure Then
                    i = i / 1.609 'convert kilometers to miles
                End If
                ' LocalData holds the converted value, while ShiftMapE(0) below keeps the number
                ' in the unit the user typed. With metric input of 100, they hold 62 and 100.
                LocalData(92, 0) = i
                ' An Integer gives four bytes in machine byte order, little-endian on usual
                ' Windows hardware. The frame is '<', 92, 0, the four data bytes and '>', eight
                ' bytes in all: 100 is sent as 3C 5C 00 64 00 00 00 3E.
                Dim x As Byte() = BitConverter.GetBytes(i) 'make byte array from int of velocity value from front-end
                Dim y As Byte() = {92, 0} 'make byte array of address to send velocity data to in the MC
                ' Each write checks IsOpen on its own. With the port closed, nothing goes out, yet
                ' the local update, status line, AutoSave and redraw below still run.
                If SerialPort1.IsOpen Then SerialPort1.Write("<") 'write open delimiter to serial buffer
                If SerialPort1.IsOpen Then SerialPort1.Write(y, 0, y.Length) 'write address to serial buffer
                If SerialPort1.IsOpen Then SerialPort1.Write(x, 0, x.Length) 'write byte array of data to serial buffer
                If SerialPort1.IsOpen Then SerialPort1.Write(">") 'write closing delimiter to serial buffer
                ' Half the entered value picks the colour: 100 gives colors 50 and a background of
                ' (234, 255, 150).
                colors = TBShiftMapE0.Text / 2
                TextBoxColor()
                TBShiftMapE0.BackColor = Color.FromArgb(color1, color2, color3)
                ' The regular font marks the value as committed. This overrides the bold that
                ' TextChanged set while the clamping above rewrote Text.
                TBShiftMapE0.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ShiftMapE(0) = TBShiftMapE0.Text
                ' The changes flag is raised before AutoSave and the redraw run.
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 1-2" & vbNewLine)
                AutoSave()
                UpdateShiftMap()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any text change, typed or set by code, makes the cell bold. Numeric text also recolours it,
    ''' while non-numeric text keeps the previous colour.
    ''' </summary>
    Private Sub TB1to2a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapE0.TextChanged
        TBShiftMapE0.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapE0.Text) Then
            colors = TBShiftMapE0.Text / 2
            TextBoxColor()
            TBShiftMapE0.BackColor = Color.FromArgb(color1, color2, color3)
            ' The text is compared with the stored slot under VB conversion rules. Typing back the
            ' committed value therefore returns the cell to regular, so bold means it differs from
            ' ShiftMapE(0).
            If TBShiftMapE0.Text = ShiftMapE(0) Then
                TBShiftMapE0.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the E0 handler for slot 1. Left goes to E0, Right to E2 and Down to E5, and Enter
    ''' writes LocalData(92, 1), the address bytes {92, 1} and ShiftMapE(1).
    ''' </summary>
    Private Sub TextBox1to2b_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBShiftMapE1.KeyDown
        If e.KeyCode = Keys.Left Then 'changes textbox focus based on key pressed
            TBShiftMapE0.Select()
        End If
        If e.KeyCode = Keys.Right Then 'changes textbox focus based on key pressed
            TBShiftMapE2.Select()
        End If
        If e.KeyCode = Keys.Down Then 'changes textbox focus based on key pressed
            TBShiftMapE5.Select()
        End If
        If e.KeyCode = Keys.PageUp Then 'increments text up when page up pressed
            If IsNumeric(TBShiftMapE1.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE1.Text))
                If i < 250 Then
                    i = i + 1
                End If
                TBShiftMapE1.Text = i
            End If
        End If
        If e.KeyCode = Keys.PageDown Then 'increments text down when page down pressed
            If IsNumeric(TBShiftMapE1.Text) Then
                Dim i As Double = Math.Round(CDbl(TBShiftMapE1.Text))
                If i > 0 Then
                    i = i - 1
                End If
                TBShiftMapE1.Text = i
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If IsNumeric(TBShiftMapE1.Text) = True Then   'check that a number was entered
                ' The same clamping as slot 0: numeric text is forced into 1 to 250, and decimal
                ' text inside that range then fails TryParse.
                If TBShiftMapE1.Text < 1 Then 'check that number is at least 1
                    TBShiftMapE1.Text = 1
                End If

                If TBShiftMapE1.Text > 250 Then 'check that number is less than 250
                    TBShiftMapE1.Text = 250
                End If
            Else 'no number was entered, change to default (5)
                If TBShiftMapE1.Text <> "" Then
                    TBShiftMapE1.Text = 5
                End If
            End If
            Dim parsed As Integer
            If Integer.TryParse(TBShiftMapE1.Text, parsed) Then 'convert text to integer and place in proper shiftmap slot
                Dim i As Integer = TBShiftMapE1.Text
                If Not StandardMeasure Then
                    ' The same rounding as slot 0: 250 in metric becomes 155.4, stored as 155.
                    i = i / 1.609 'convert kilometers to miles
                End If
                LocalData(92, 1) = i
                Dim x As Byte() = BitConverter.GetBytes(i) 'make byte array from int of velocity value from front-end
                Dim y As Byte() = {92, 1} 'make byte array of address to send velocity data to in the MC 
                ' The frame has the same eight-byte layout as slot 0, with the second address byte
                ' set to 1.
                If SerialPort1.IsOpen Then SerialPort1.Write("<") 'write open delimiter to serial buffer
                If SerialPort1.IsOpen Then SerialPort1.Write(y, 0, y.Length) 'write address to serial buffer
                If SerialPort1.IsOpen Then SerialPort1.Write(x, 0, x.Length) 'write byte array of data to serial buffer
                If SerialPort1.IsOpen Then SerialPort1.Write(">") 'write closing delimiter to serial buffer
                colors = TBShiftMapE1.Text / 2
                TextBoxColor()
                TBShiftMapE1.BackColor = Color.FromArgb(color1, color2, color3)
                TBShiftMapE1.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
                ' The slot keeps the number as typed, while LocalData(92, 1) holds the converted
                ' value.
                ShiftMapE(1) = TBShiftMapE1.Text
                changes = True
                RTBStatus.AppendText("Data sent to device... TCU economy 1-2" & vbNewLine)
                AutoSave()
                UpdateShiftMap()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the slot 0 TextChanged handler: the cell goes bold on any edit and returns to
    ''' regular when its text again matches ShiftMapE(1).
    ''' </summary>
    Private Sub TB1to2b_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBShiftMapE1.TextChanged
        TBShiftMapE1.Font = New Font(TBShiftMapE0.Font, FontStyle.Bold)
        If IsNumeric(TBShiftMapE1.Text) Then
            colors = TBShiftMapE1.Text / 2
            TextBoxColor()
            TBShiftMapE1.BackColor = Color.FromArgb(color1, color2, color3)
            If TBShiftMapE1.Text = ShiftMapE(1) Then
                TBShiftMapE1.Font = New Font(TBShiftMapE0.Font, FontStyle.Regular)
            End If
        End If
    End Sub

End Class
