' Shows up to three consignment balances returned by the ws service for intdallavio_session, one
' per panel, with capacity, litres still to invoice, client, last invoice and last remission.
' Loading the form sets up the menu bar and calls limpiar, and the Consultar button calls it
' again. limpiar runs saldos_consignacion to fill the labels, then reads the capacity and litre
' labels back as numbers for calcula_porcentaje, which sets a gauge image on each panel. The
' labels are the only state passed between these steps, so the query must run before the gauges
' are computed.
Imports Tools, RG.Controls.ModGeneral
Public Class frmSaldosConsignacion
    Private Sub frmPozos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Saldos Consig"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = Fondo.CUSTOM_ROJO
        BarraMenu.ColorLtras = ColorLetras.BLANCO
        BarraMenu.AgregarBoton("Consultar", My.Resources.diskette, Nothing)

        Me.Name = "frmSaldosConsignacion"

        limpiar()

    End Sub

    Private Sub limpiar()
        lblCliente1.Text = "CLIENTE: TRANSPORTES DEL VALLE"

        saldos_consignacion(intdallavio_session)

        ' The label text minus " Lts" is converted to Decimal, so it relies on the "<number> Lts"
        ' format written in saldos_consignacion. A label that no returned row has filled since the
        ' form opened keeps its designer text, so its hidden panel gets no gauge.
        If Me.lblCapacidadMaxima1.Text.EndsWith(" Lts") Then calcula_porcentaje(Replace(Me.lblCapacidadMaxima1.Text, " Lts", ""), Replace(Me.lblLitrosRemision1.Text, " Lts", ""), Me.tlp1)
        If Me.lblCapacidadMaxima2.Text.EndsWith(" Lts") Then calcula_porcentaje(Replace(Me.lblCapacidadMaxima2.Text, " Lts", ""), Replace(Me.lblLitrosRemision2.Text, " Lts", ""), Me.tlp2)
        If Me.lblCapacidadMaxima3.Text.EndsWith(" Lts") Then calcula_porcentaje(Replace(Me.lblCapacidadMaxima3.Text, " Lts", ""), Replace(Me.lblLitrosRemision3.Text, " Lts", ""), Me.tlp3)
    End Sub

    Sub saldos_consignacion(intDallavio As Integer)
        Dim res() As wsDallavio.clsSaldosConsignacion, i As Integer
        ' i counts records from 1 so that it matches the panel number being filled.
        i = 1
        res = ws.Consulta_qrySaldos_consignacion(intDallavio)
        ' The first three records fill panels 1 to 3 in order. Any further record is skipped, and
        ' a panel past the last record is hidden.
        TableLayoutPanel3.Visible = res.Length > 0
        TableLayoutPanel4.Visible = res.Length > 1
        TableLayoutPanel6.Visible = res.Length > 2
        For Each a As wsDallavio.clsSaldosConsignacion In res
            If i = 1 Then
                lblCapacidadMaxima1.Text = FormatNumber(a.Capacidad, 2) + " Lts"
                lblCliente1.Text = a.cliente
                ' Litres are derived as amount to invoice divided by price, for example 15000 / 20
                ' gives "750.00 Lts".
                lblLitrosRemision1.Text = FormatNumber(a.PesosXFacturar / a.Precio, 2) + " Lts"
                lblUltimaFactura1.Text = a.ultima_factura
                lblUltimaRemision1.Text = a.ultima_remision
            End If
            If i = 2 Then
                lblCapacidadMaxima2.Text = FormatNumber(a.Capacidad, 2) + " Lts"
                lblCliente2.Text = a.cliente
                lblLitrosRemision2.Text = FormatNumber(a.PesosXFacturar / a.Precio, 2) + " Lts"
                lblUltimaFactura2.Text = a.ultima_factura
                lblUltimaRemision2.Text = a.ultima_remision
            End If
            If i = 3 Then
                lblCapacidadMaxima3.Text = FormatNumber(a.Capacidad, 2) + " Lts"
                lblCliente3.Text = a.cliente
                lblLitrosRemision3.Text = FormatNumber(a.PesosXFacturar / a.Precio, 2) + " Lts"
                lblUltimaFactura3.Text = a.ultima_factura
                lblUltimaRemision3.Text = a.ultima_remision
            End If
            i = i + 1
        Next
    End Sub

    Private Sub frmPozos_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub
#Region "Barra Menu"
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        ' "Guardar" has no action; "Limpiar" and "Consultar" both rerun the query and redraw the
        ' gauges.
        If Nombre = "Guardar" Then
        End If
        If Nombre = "Limpiar" Or Nombre = "Consultar" Then
            limpiar()
        End If

    End Sub
#End Region
    Private Sub frmPozos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form the same way as the menu bar close button.
        If e.KeyCode = Keys.Escape Then

            Me.Close()

        End If
    End Sub

    Private Sub calcula_porcentaje(capacidad As Decimal, stock As Decimal, tlp As TableLayoutPanel)
        Dim resultado As Decimal
        resultado = New Decimal()
        ' Fill percentage of capacity, for example 750 / 1000 * 100 = 75. A zero capacity raises
        ' DivideByZeroException in Decimal division.
        resultado = (stock / capacidad) * 100
        ' The image is cleared first so that a result outside every band (zero, negative or above
        ' 9999999) leaves no gauge instead of the one from the previous query.
        tlp.BackgroundImage = Nothing
        ' Bands are (0,15], (15,45], (45,75] and (75,9999999]. Each value falls in at most one
        ' band, so 75 gives _3cuarto.
        If resultado > 0 And resultado <= 15 Then
            tlp.BackgroundImage = My.Resources._1cuarto
        End If
        If resultado > 15 And resultado <= 45 Then
            tlp.BackgroundImage = My.Resources._2cuarto
        End If
        If resultado > 45 And resultado <= 75 Then
            tlp.BackgroundImage = My.Resources._3cuarto
        End If
        If resultado > 75 And resultado <= 9999999 Then
            tlp.BackgroundImage = My.Resources._4cuarto
        End If
    End Sub

End Class
