' Stand-in for the .NET Framework charting library (System.Windows.Forms.DataVisualization),
' written for running under Mono. Only the members that TelroNia uses are here.
Imports System
Imports System.Drawing

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>Colour palette of a chart. Only the members the project uses.</summary>
    Public Enum ChartColorPalette
        None = 0
        Bright = 1
    End Enum

    ''' <summary>Kind of chart a series is drawn as. Only lines are drawn here.</summary>
    Public Enum SeriesChartType
        Line = 3
    End Enum

    ''' <summary>Base of the chart elements that are looked up by name.</summary>
    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
    End Class

    Public Class Legend
        Inherits ChartNamedElement
    End Class

    ''' <summary>One point: an X value and one or more Y values (the first one is drawn).</summary>
    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0.0}

        Public Sub New()
        End Sub

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            Me.YValues = {yValue}
        End Sub
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property CustomProperties As String = ""
        Public Property Legend As String = ""
        Public Property ShadowColor As Color = Color.Empty
        Public ReadOnly Property Points As DataPointCollection

        ' The chart this series was added to; told when the points change.
        Friend Owner As Chart

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Sub New(name As String)
            Me.New()
            Me.Name = name
        End Sub
    End Class

End Namespace
