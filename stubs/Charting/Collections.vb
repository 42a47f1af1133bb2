' Stand-in for the .NET Framework charting library (System.Windows.Forms.DataVisualization),
' written for running under Mono. Collections of chart areas, legends, series and points.
Imports System
Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>A list of named elements, indexed by number (inherited) or by name.</summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Friend ReadOnly Owner As Chart

        Friend Sub New(owner As Chart)
            Me.Owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each element In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("No chart element is named '" & name & "'.", NameOf(name))
            End Get
        End Property

        ''' <summary>
        ''' Names are not checked here, so a second element with a name already in the collection is
        ''' accepted and the name indexer returns the first one; the charting library instead throws
        ''' ArgumentException when an element with a duplicate name is added.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Changed(item)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            Changed(item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed(Nothing)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed(Nothing)
        End Sub

        Private Sub Changed(item As T)
            Dim s = TryCast(item, Series)
            If s IsNot Nothing Then s.Owner = Owner
            Owner.NotifyChanged()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)
        Friend Sub New(owner As Chart)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class LegendCollection
        Inherits ChartNamedElementCollection(Of Legend)
        Friend Sub New(owner As Chart)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)
        Friend Sub New(owner As Chart)
            MyBase.New(owner)
        End Sub
    End Class

    ''' <summary>The points of one series.</summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        Public Overloads Function AddXY(xValue As Double, yValue As Double) As Integer
            Add(New DataPoint(xValue, yValue))
            Return Count - 1
        End Function

        Public Overloads Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Add(New DataPoint With {.XValue = ToDouble(xValue), .YValues = ToDoubles(yValue)})
            Return Count - 1
        End Function

        Public Overloads Function AddY(yValue As Double) As Integer
            Add(New DataPoint(0, yValue))
            Return Count - 1
        End Function

        Public Overloads Function AddY(ParamArray yValue As Object()) As Integer
            Add(New DataPoint With {.XValue = 0, .YValues = ToDoubles(yValue)})
            Return Count - 1
        End Function

        Private Shared Function ToDoubles(values As Object()) As Double()
            If values Is Nothing OrElse values.Length = 0 Then Return {0.0}
            Dim result(values.Length - 1) As Double
            For i = 0 To values.Length - 1
                result(i) = ToDouble(values(i))
            Next
            Return result
        End Function

        Private Shared Function ToDouble(value As Object) As Double
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return 0
            If TypeOf value Is DateTime Then Return DirectCast(value, DateTime).ToOADate()
            Dim d As Double
            If TypeOf value Is String Then
                Return If(Double.TryParse(DirectCast(value, String), d), d, 0)
            End If
            Return Convert.ToDouble(value, Globalization.CultureInfo.InvariantCulture)
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As DataPoint)
            MyBase.SetItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed()
        End Sub

        Private Sub Changed()
            If _series.Owner IsNot Nothing Then _series.Owner.NotifyChanged()
        End Sub
    End Class

End Namespace
