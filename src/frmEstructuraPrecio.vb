''' <summary>
''' Price structure of the invoice Serie_Estructura_Precio-Factura_Estructura_Precio, set by
''' frmFacturaCancelacion ("Est.Precio") before it opens this form.
''' </summary>
Public Class frmEstructuraPrecio

    Private Sub frmEstructuraPrecio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Estructura de Precio " & Serie_Estructura_Precio & "-" & Factura_Estructura_Precio
        dgResultados.DataSource = ws.Estructura_Precio(intdallavio_session, Factura_Estructura_Precio, Serie_Estructura_Precio)
    End Sub

End Class
