Imports RG.Controls

Public Class frmAdicionalFactura


    Private Sub frmAdicionalFactura_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.BarraMenu.QuitarBotones()

        Me.BarraMenu.ColorFondo = ModGeneral.Fondo.Secciones
        Me.BarraMenu.ColorLtras = ModGeneral.ColorLetras.Normal
        ' The Select Case below matches on this same caption, "Listo", so the two must change
        ' together.
        Me.BarraMenu.AgregarBoton("Listo", My.Resources.check1, Nothing)
        Me.BarraMenu.CerrarVisible = True
        Me.BarraMenu.Titulo = "Configuración"

        ' Fields start from the *_facturacion values, and the payment account and payment method
        ' always keep them.
        txtUnidad.Text = unidad_facturacion
        txtSellos.Text = sellos_facturacion
        txtOperador.Text = operador_facturacion
        txtDireccion.Text = direccion_facturacion
        txtCuentaPago.Text = cuentapago_facturacion
        txtFormaPago.Text = formapago_facturacion
        txtObservacion.Text = observacion_facturacion

        ' A non-empty observacion_directa switches four fields to the *_directa set. Listo writes
        ' both observation variables from one box, so after a save with text this set wins on the
        ' next load.
        If observacion_directa <> "" Then
            txtObservacion.Text = observacion_directa
            txtOperador.Text = operador_directa
            txtUnidad.Text = unidad_directa
            txtSellos.Text = sellos_directa
            txtDireccion.Text = entrega_directa
        End If

        ' Default: if generar_factura holds none of the codes -2 to 2, Hoy stays checked. For
        ' example, "-1" checks rdAyer.
        rdHoy.Checked = True
        If generar_factura = "0" Then rdHoy.Checked = True
        If generar_factura = "1" Then rdSiguiente.Checked = True
        If generar_factura = "2" Then rdPasadoManana.Checked = True
        If generar_factura = "-2" Then rdAntiAyer.Checked = True
        If generar_factura = "-1" Then rdAyer.Checked = True

        txtObservacion.Select()

    End Sub

    ''' <summary>
    ''' Closing here leaves all shared values unchanged, since only Listo writes them.
    ''' </summary>
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar

        Me.Close()
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton

        Select Case Nombre

            Case "Listo"

                ' Turns the checked option back into its code. If none is checked, generar_factura
                ' keeps its old value.
                If rdHoy.Checked = True Then generar_factura = "0"
                If rdSiguiente.Checked = True Then generar_factura = "1"
                If rdPasadoManana.Checked = True Then generar_factura = "2"
                If rdAntiAyer.Checked = True Then generar_factura = "-2"
                If rdAyer.Checked = True Then generar_factura = "-1"

                observacion_facturacion = txtObservacion.Text
                cuentapago_facturacion = txtCuentaPago.Text
                formapago_facturacion = txtFormaPago.Text

                ' Operator, unit, seals and address are saved only here, in the set that Load
                ' reads when an observation exists.
                observacion_directa = txtObservacion.Text
                operador_directa = txtOperador.Text
                unidad_directa = txtUnidad.Text
                sellos_directa = txtSellos.Text
                entrega_directa = txtDireccion.Text
                Me.Close()
        End Select


    End Sub


End Class
