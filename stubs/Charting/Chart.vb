' Stand-in for the .NET Framework charting library (System.Windows.Forms.DataVisualization),
' written for running under Mono, where Chart.BeginInit throws NotImplementedException.
' The Chart control draws every series as a line graph in one plot area, with axes
' spanning the minimum and maximum of the data, and a legend of the series names.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly SeriesColors As Color() = {
            Color.FromArgb(0, 114, 220), Color.FromArgb(230, 80, 0), Color.FromArgb(0, 160, 60),
            Color.FromArgb(200, 0, 160), Color.FromArgb(140, 100, 0), Color.FromArgb(0, 170, 190),
            Color.FromArgb(220, 0, 40), Color.FromArgb(100, 60, 200)}

        ''' <summary>
        ''' Each axis always gets five grid intervals, whatever the data range, whereas the real
        ''' Chart picks its interval from the range.
        ''' </summary>
        Private Const Ticks As Integer = 5
        Private _initializing As Boolean

        Public ReadOnly Property ChartAreas As ChartAreaCollection
        Public ReadOnly Property Legends As LegendCollection
        Public ReadOnly Property Series As SeriesCollection
        ''' <summary>
        ''' Palette is stored but never read here: series colours always come from SeriesColors by
        ''' series index, while in the real Chart the Palette setting chooses them.
        ''' </summary>
        Public Property Palette As ChartColorPalette = ChartColorPalette.Bright
        Public Property BorderlineWidth As Integer = 1

        Public Sub New()
            ChartAreas = New ChartAreaCollection(Me)
            Legends = New LegendCollection(Me)
            Series = New SeriesCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            NotifyChanged()
        End Sub

        ' Called by the collections when areas, legends, series or points change.
        Friend Sub NotifyChanged()
            If _initializing OrElse Not IsHandleCreated OrElse IsDisposed Then Return
            If InvokeRequired Then
                BeginInvoke(New MethodInvoker(AddressOf Invalidate))
            Else
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            ' A gray border is drawn whenever the width is positive, so with the default of 1
            ' every chart gets one; the real Chart draws no border unless BorderlineDashStyle is
            ' set.
            If BorderlineWidth > 0 Then
                Using pen As New Pen(Color.Gray, BorderlineWidth)
                    Dim b = BorderlineWidth \ 2
                    g.DrawRectangle(pen, b, b, ClientSize.Width - BorderlineWidth, ClientSize.Height - BorderlineWidth)
                End Using
            End If

            Dim area As New Rectangle(Padding.Left + 8, Padding.Top + 8,
                                      ClientSize.Width - Padding.Horizontal - 16, ClientSize.Height - Padding.Vertical - 16)
            If ChartAreas.Count = 0 OrElse area.Width < 60 OrElse area.Height < 40 Then Return

            ' Legend at the top right: a coloured swatch and the name of each series.
            If Legends.Count > 0 AndAlso Series.Count > 0 Then
                Dim lineHeight = Font.Height + 4
                Dim textWidth = 0
                For Each s In Series
                    textWidth = Math.Max(textWidth, CInt(Math.Ceiling(g.MeasureString(s.Name, Font).Width)))
                Next
                Dim box As New Rectangle(area.Right - (textWidth + 34), area.Top, textWidth + 34, Series.Count * lineHeight + 8)
                g.FillRectangle(Brushes.White, box)
                g.DrawRectangle(Pens.LightGray, box)
                For i = 0 To Series.Count - 1
                    Dim y = box.Top + 4 + i * lineHeight + lineHeight \ 2
                    Using pen As New Pen(ColorOf(i), 2)
                        g.DrawLine(pen, box.Left + 6, y, box.Left + 24, y)
                    End Using
                    g.DrawString(Series(i).Name, Font, Brushes.Black, box.Left + 28, y - Font.Height \ 2)
                Next
                area.Width -= box.Width + 8
            End If

            ' Axis ranges: min and max of all the data.
            Dim xMin = Double.MaxValue, xMax = Double.MinValue, yMin = Double.MaxValue, yMax = Double.MinValue
            For Each s In Series
                Dim xs = XValuesOf(s)
                For i = 0 To s.Points.Count - 1
                    Dim x = xs(i), y = YOf(s.Points(i))
                    If Double.IsNaN(y) OrElse Double.IsInfinity(y) Then Continue For
                    xMin = Math.Min(xMin, x) : xMax = Math.Max(xMax, x)
                    yMin = Math.Min(yMin, y) : yMax = Math.Max(yMax, y)
                Next
            Next
            ' The real Chart by default extends the Y axis to zero and rounds both ends to its
            ' interval; here the range stays at the exact data extremes, widened only when there
            ' is no data or only one value.
            If xMin > xMax Then xMin = 0 : xMax = 1
            If yMin > yMax Then yMin = 0 : yMax = 1
            If xMin = xMax Then xMin -= 1 : xMax += 1
            If yMin = yMax Then yMin -= 1 : yMax += 1

            ' Room for the tick labels, then the grid and the axes.
            Dim labelWidth = 0
            For t = 0 To Ticks
                labelWidth = Math.Max(labelWidth, CInt(Math.Ceiling(g.MeasureString(Label(yMin + (yMax - yMin) * t / Ticks), Font).Width)))
            Next
            Dim plot As New Rectangle(area.Left + labelWidth + 4, area.Top + Font.Height \ 2,
                                      area.Width - labelWidth - 4 - 20, area.Height - Font.Height \ 2 - Font.Height - 6)
            If plot.Width < 20 OrElse plot.Height < 20 Then Return
            Dim sx = plot.Width / (xMax - xMin), sy = plot.Height / (yMax - yMin)

            For t = 0 To Ticks
                Dim px = CSng(plot.Left + plot.Width * t / Ticks), py = CSng(plot.Bottom - plot.Height * t / Ticks)
                g.DrawLine(Pens.Gainsboro, px, plot.Top, px, plot.Bottom)
                g.DrawLine(Pens.Gainsboro, plot.Left, py, plot.Right, py)
                Dim xText = Label(xMin + (xMax - xMin) * t / Ticks), yText = Label(yMin + (yMax - yMin) * t / Ticks)
                Dim xSize = g.MeasureString(xText, Font), ySize = g.MeasureString(yText, Font)
                g.DrawString(xText, Font, Brushes.Black, px - xSize.Width / 2, plot.Bottom + 3)
                g.DrawString(yText, Font, Brushes.Black, plot.Left - ySize.Width - 2, py - ySize.Height / 2)
            Next
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)

            ' The series: one line each, broken where a value is not a number.
            Dim oldClip = g.Clip
            g.SetClip(Rectangle.Inflate(plot, 1, 1))
            For i = 0 To Series.Count - 1
                Dim s = Series(i), xs = XValuesOf(s)
                Using pen As New Pen(ColorOf(i), 2)
                    Dim run As New List(Of PointF)
                    For p = 0 To s.Points.Count
                        Dim y = If(p < s.Points.Count, YOf(s.Points(p)), Double.NaN)
                        If Double.IsNaN(y) OrElse Double.IsInfinity(y) Then
                            If run.Count = 1 Then g.FillEllipse(pen.Brush, run(0).X - 2, run(0).Y - 2, 4, 4)
                            If run.Count > 1 Then g.DrawLines(pen, run.ToArray())
                            run.Clear()
                        Else
                            run.Add(New PointF(CSng(plot.Left + (xs(p) - xMin) * sx), CSng(plot.Bottom - (y - yMin) * sy)))
                        End If
                    Next
                End Using
            Next
            g.Clip = oldClip
        End Sub

        Private Function ColorOf(index As Integer) As Color
            Return SeriesColors(index Mod SeriesColors.Length)
        End Function

        ' A series whose X values are all zero (points added with AddY) is drawn by point number.
        Private Shared Function XValuesOf(s As Series) As Double()
            Dim xs(s.Points.Count - 1) As Double
            Dim indexed = True
            For i = 0 To xs.Length - 1
                xs(i) = s.Points(i).XValue
                If xs(i) <> 0 Then indexed = False
            Next
            If indexed Then
                For i = 0 To xs.Length - 1
                    xs(i) = i + 1
                Next
            End If
            Return xs
        End Function

        Private Shared Function YOf(p As DataPoint) As Double
            Return If(p.YValues Is Nothing OrElse p.YValues.Length = 0, Double.NaN, p.YValues(0))
        End Function

        Private Shared Function Label(value As Double) As String
            Return If(Math.Abs(value) < 0.0000001, "0", value.ToString("G4"))
        End Function
    End Class

End Namespace
