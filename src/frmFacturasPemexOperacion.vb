''' <summary>
''' The Pemex purchase FacturaPemex of FechaFacturaPemex, picked in frmReportePipasPemex's grid,
''' listed with the same query as that report (every product, vehicle, SIIC, operator and TAD).
''' </summary>
Public Class frmFacturasPemexOperacion

    Private Sub frmFacturasPemexOperacion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Factura Pemex " & FacturaPemex
        reporte_compra_pipas(intdallavio_session, FechaFacturaPemex, FechaFacturaPemex, "", "", "", "", "TODAS", dgResultados, FacturaPemex)
    End Sub

End Class
