' Stand-in for the Chart control of the chart library (System.Windows.Forms.DataVisualization.Charting), which
' Mono does not fully provide: it draws plainly, stacked columns per X label or a pie, with a legend on the right.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New ChartNamedElementCollection(Of ChartArea) With {.Grafica = Me}
        Public ReadOnly Property Legends As New ChartNamedElementCollection(Of Legend) With {.Grafica = Me}
        Public ReadOnly Property Series As New SeriesCollection With {.Grafica = Me}
        Private Shared ReadOnly Paleta As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed, Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.Gray}

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics, letra = If(Legends.Count > 0 AndAlso Legends(0).Font IsNot Nothing, Legends(0).Font, Font)
            Dim visibles = Series.Where(Function(s) s.Points.Count > 0).ToList()
            If visibles.Count = 0 Then Return
            Dim centrado As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
            Dim area As New Rectangle(20, 20, Width - 260, Height - 70)
            Dim leyenda As New List(Of KeyValuePair(Of String, Color))
            ' Unlike the library, each series' ChartArea and Legend names, the areas' 3D style and
            ' the back colours of areas and legends are not used here; a pie draws only the first
            ' visible series.
            If visibles(0).ChartType = SeriesChartType.Pie Then
                Dim s = visibles(0), total = s.Points.Sum(Function(p) p.YValues(0)), angulo = -90.0
                If total <= 0 Then Return
                Dim lado = Math.Min(area.Width, area.Height), radio = lado / 2
                Dim centro As New PointF(area.X + area.Width / 2.0F, area.Y + area.Height / 2.0F)
                For i = 0 To s.Points.Count - 1
                    Dim p = s.Points(i), barrido = 360 * p.YValues(0) / total, c = Paleta(i Mod Paleta.Length)
                    g.FillPie(New SolidBrush(c), CSng(centro.X - radio), CSng(centro.Y - radio), CSng(lado), CSng(lado), CSng(angulo), CSng(barrido))
                    Dim medio = (angulo + barrido / 2) * Math.PI / 180
                    Dim texto = If(p.Label <> "", p.Label, p.YValues(0).ToString("N2"))
                    g.DrawString(texto, Font, Brushes.Black, New RectangleF(CSng(centro.X + Math.Cos(medio) * radio * 0.65 - 50), CSng(centro.Y + Math.Sin(medio) * radio * 0.65 - 10), 100, 20), centrado)
                    leyenda.Add(New KeyValuePair(Of String, Color)(If(p.LegendText <> "", p.LegendText, p.AxisLabel), c))
                    angulo += barrido
                Next
            Else
                Dim categorias = visibles.SelectMany(Function(s) s.Points.Select(Function(p) p.AxisLabel)).Distinct().ToList()
                Dim valor = Function(s As Series, x As String) s.Points.Where(Function(p) p.AxisLabel = x).Sum(Function(p) p.YValues(0))
                Dim tope = Math.Max(1, categorias.Max(Function(x) visibles.Sum(Function(s) valor(s, x))))
                Dim ancho = area.Width / categorias.Count
                For i = 0 To categorias.Count - 1
                    Dim base = area.Bottom
                    For j = 0 To visibles.Count - 1
                        ' A negative value gets zero height here, unlike the library, which draws
                        ' it below the axis.
                        Dim v = valor(visibles(j), categorias(i)), alto = CInt(area.Height * Math.Max(0, v) / tope)
                        Dim barra As New Rectangle(CInt(area.X + ancho * (i + 0.2)), base - alto, CInt(ancho * 0.6), alto)
                        g.FillRectangle(New SolidBrush(ColorDe(visibles(j), j)), barra)
                        If alto > Font.Height Then g.DrawString(v.ToString("N0"), Font, Brushes.Black, barra, centrado)
                        base -= alto
                    Next
                    g.DrawString(categorias(i), Font, Brushes.Black, New RectangleF(CSng(area.X + ancho * i), area.Bottom + 4, CSng(ancho), 40), centrado)
                Next
                g.DrawLine(Pens.Black, area.X, area.Bottom, area.Right, area.Bottom)
                leyenda.AddRange(visibles.Select(Function(s, j) New KeyValuePair(Of String, Color)(s.Name, ColorDe(s, j))))
            End If
            ' The legend is drawn even when Legends is empty, unlike the library, which shows no
            ' legend without a Legend object.
            For i = 0 To leyenda.Count - 1
                Dim y = 20 + i * (letra.Height + 6)
                g.FillRectangle(New SolidBrush(leyenda(i).Value), Width - 225, y, 14, letra.Height)
                g.DrawString(leyenda(i).Key, letra, Brushes.Black, Width - 205, y)
            Next
        End Sub

        Private Shared Function ColorDe(s As Series, j As Integer) As Color
            Return If(s.Color.IsEmpty, Paleta(j Mod Paleta.Length), s.Color)
        End Function

    End Class

End Namespace
