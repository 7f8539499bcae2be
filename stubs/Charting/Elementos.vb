' Stand-in for the chart library's elements (System.Windows.Forms.DataVisualization.Charting), which Mono does
' not fully provide: areas, legends, series and their points, in collections found by name or by number.
Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        StackedColumn
        Pie
    End Enum

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)
        Friend Grafica As Chart

        ''' <summary>Like the library, a name that is not there throws.</summary>
        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim e = Me.FirstOrDefault(Function(x) x.Name = name)
                If e Is Nothing Then Throw New ArgumentException("No element named '" & name & "'.")
                Return e
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            If TypeOf item Is Series Then CType(CObj(item), Series).Grafica = Grafica
            Grafica.Invalidate()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)

        Public Overloads Function Add(name As String) As Series
            Dim s As New Series With {.Name = name}
            Add(s)
            Return s
        End Function
    End Class

    Public Class ChartArea3DStyle
        ''' <summary>
        ''' Stored but never read by this stub's drawing, so 3D has no effect, unlike the library.
        ''' </summary>
        Public Property Enable3D As Boolean
        Public Property Inclination As Integer
        Public Property Rotation As Integer
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public Property BackColor As Color
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property TitleFont As Font
        Public Property IsTextAutoFit As Boolean = True
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Friend Grafica As Chart
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public ReadOnly Property Points As New DataPointCollection With {.Serie = Me}
    End Class

    Public Class DataPoint
        ''' <summary>
        ''' Friend here, unlike the library's public AxisLabel property, so outside this assembly it
        ''' is set only through AddXY.
        ''' </summary>
        Friend AxisLabel As String = ""
        Public Property YValues As Double() = {0.0}
        Public Property LegendText As String = ""
        Public Property Label As String = ""
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Friend Serie As Series

        Public Sub AddXY(xValue As Object, yValue As Object)
            Add(New DataPoint With {.AxisLabel = CStr(xValue), .YValues = {CDbl(yValue)}})
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Serie.Grafica?.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Serie.Grafica?.Invalidate()
        End Sub
    End Class

End Namespace
