''' <summary>
''' On load, plots tank levels as stacked columns with one series per tank type. A series is created
''' and colored the first time its type appears, and every row then becomes a point in its type's
''' series.
''' </summary>
Public Class frmTanques

    Private Sub frmTanques_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        dt.Columns.Add("Tanque")
        dt.Columns.Add("Tipo")
        dt.Columns.Add("Cantidad")
        dt.Columns.Add("Color")

        Call consulta_reporte_tanques_niveles(dt, "")


        For Each row As DataRow In dt.Rows
            Dim tipo As String = row("Tipo").ToString
            Dim obj As New DataVisualization.Charting.Series

            Try
                ' Looking up a missing series name throws, so the Catch block is what creates each
                ' new series.
                obj = Chart1.Series(tipo)
            Catch ex As Exception
                If obj.Name = "" Then
                    Chart1.Series.Add(tipo)
                    Chart1.Series(tipo).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                    ' Color expects "R,G,B", for example "255,0,0" gives red.
                    Dim sColor() As String = row("Color").ToString.Split(",")
                    Chart1.Series(tipo).Color = Color.FromArgb(sColor(0), sColor(1), sColor(2))
                End If
            End Try

            Chart1.Series(row("Tipo").ToString).Points.AddXY(row("Tanque").ToString, row("Cantidad"))
        Next
    End Sub
End Class
