' Validates and saves a client record and, when a client is loaded, one of its branch records,
' through two web-service calls on ws. The ID returned by the first call is written into
' txtIDCliente before the second call reads it. After the header is saved, the shared clientes
' cache is dropped and the CargaClientes background worker rebuilds it through clase_clientes,
' reporting the result on frmMenu's status bar. Function keys open the shared frmCatalogo dialog,
' with formulario_origen telling it which list to show, and F4 unlocks the branch fields once a
' client is picked.
Imports System.ComponentModel

Partial Public Class frmClientes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in two stages: header checks, then GuardaCliente_V3; branch checks, then
    ''' GuardaClienteAreasV8. Each check stops at the first bad field, so the second stage runs only
    ''' when intcliente is non-zero and every branch field passes.
    ''' </summary>
    Private Sub guardar_informacion()
        ' Clears every error icon first, so after each attempt only the field that stopped
        ' validation is flagged.
        MensajeError.Clear()
        If txtNombreCliente.Text = "" Then
            MensajeError.SetError(txtNombreCliente, "Porporcione el nombre del cliente!")
            Exit Sub
        End If

        ' The length floor combines with the pattern below. A 3-letter prefix plus date is 9
        ' characters and a 4-letter one is 10, so both are rejected here. Only forms with the
        ' three-character tail (12 or 13 characters) get through.
        If txtRFC.Text = "" Or Len(txtRFC.Text) < 12 Then
            MensajeError.SetError(txtRFC, "RFC invalido!")
            Exit Sub
        End If
        ' Requires 3–4 leading letters, two digits, a month 01–12 and a day 01–31, with an
        ' optional tail of three uppercase letters or digits. For example, "ABCD850101XY1"
        ' matches. The day test does not depend on the month.
        If Not System.Text.RegularExpressions.Regex.IsMatch(txtRFC.Text, _
"^([A-ZÑ\x26]{3,4}([0-9]{2})(0[1-9]|1[0-2])(0[1-9]|1[0-9]|2[0-9]|3[0-1]))([A-Z\d]{3})?$") Then
            MensajeError.SetError(txtRFC, "El formato del RFC porporcionado no es correcto.")
            Exit Sub

        End If
        ' Zero means no status has been chosen; these ids are set outside this method, likely
        ' through the catalog keys in frmclientes_KeyDown.
        If intEstatus_Cliente = 0 Then
            MensajeError.SetError(txtEstatus, "Seleccione un estatus del cliente!")
            Exit Sub
        End If
        If txtCredito.Text = "" Or Not IsNumeric(txtCredito.Text) Then
            MensajeError.SetError(txtCredito, "Proporcione un limite de credito correcto")
            Exit Sub
        End If
        If intCondicion_cliente = 0 Then
            MensajeError.SetError(txtCondiciones, "Condicion de credito incorrecta")
            Exit Sub
        End If
        If Not IsNumeric(txtConsumoAProximado.Text) Then
            MensajeError.SetError(txtConsumoAProximado, "Monto de Consumo Aproximado Invalido")
            Exit Sub
        End If
        If txtTipoCliente.Text = "" Then
            MensajeError.SetError(txtTipoCliente, "Tipo de Cliente no seleccionado!")
            Exit Sub
        End If

        If txtMontoFianza.Text = "" Or Not IsNumeric(txtMontoFianza.Text) Then
            MensajeError.SetError(txtMontoFianza, "El Monto de la Fianza es incorrecto!")
            Exit Sub
        End If

        Dim regreso As String = ""

        ' The session id is sent in two positions. The approximate consumption is converted with
        ' CDec, which is safe because IsNumeric passed above. The bond expiry date is sent as a
        ' culture-dependent short date string.
        regreso = ws.GuardaCliente_V3(intdallavio_session, 1, txtIDCliente.Text, 1, txtCredito.Text, _
                intCondicion_cliente, 1, _
                txtNombreCliente.Text, txtRFC.Text, intEstatus_Cliente, _
               intdallavio_session, usuario_session, maquina_session, _
           intAutoconsumo_Cliente, CDec(txtConsumoAProximado.Text), txtTipoCliente.Text, txtFolioFianza.Text, txtMontoFianza.Text, dtFechaVencimientofianza.Value.ToShortDateString, txtUsuarioWEB.Text, txtContraseñaWEB.Text)

        ' A numeric reply is taken as the saved client's id and written back, so the branch save
        ' below sends that id. Any other reply is shown as the service's message and ends the
        ' save.
        If IsNumeric(regreso) Then
            txtIDCliente.Text = regreso
        Else
            MessageBox.Show(regreso, "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        MessageBox.Show("Cliente guardado", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Dropping the cache makes the background worker rebuild it. RunWorkerAsync raises
        ' InvalidOperationException while the worker is still busy, so it is started only when
        ' no previous reload is running.
        clientes = Nothing
        If Not CargaClientes.IsBusy Then
            CargaClientes.RunWorkerAsync()
        End If

        ' With no client selected, only the header is saved; the branch checks and branch save are
        ' skipped.
        If intcliente = 0 Then
            Exit Sub
        End If

        ' From here on, failed text checks also move focus to the field through Select. The
        ' catalog-backed ids only set the error icon.
        If txtSucursal.Text = "" Then
            MensajeError.SetError(txtSucursal, "Sucursal no puede ser vacio")
            txtSucursal.Select()
            Exit Sub
        End If
        If txtFilial.Text = "" Then
            MensajeError.SetError(txtFilial, "Filial no puede ser vacio")
            txtFilial.Select()
            Exit Sub
        End If
        If txtNombrefiscal.Text = "" Then
            MensajeError.SetError(txtNombrefiscal, "Nombre Fiscal no puede ser vacio")
            txtNombrefiscal.Select()
            Exit Sub
        End If
        If txtDireccion.Text = "" Then
            MensajeError.SetError(txtDireccion, "Direccion no puede ser vacio")
            txtDireccion.Select()
            Exit Sub
        End If
        If txtEntreCalle.Text = "" Then
            MensajeError.SetError(txtEntreCalle, "Entre Calle no puede ser vacio")
            txtEntreCalle.Select()
            Exit Sub
        End If
        If txtYCalle.Text = "" Then
            MensajeError.SetError(txtYCalle, "Calle no puede ser vacio")
            txtYCalle.Select()
            Exit Sub
        End If
        If txtColonia.Text = "" Then
            MensajeError.SetError(txtColonia, "Colonia no puede ser vacio")
            txtColonia.Select()
            Exit Sub
        End If
        ' Dots and spaces are stripped and written back to the box, so "12 345." becomes "12345"
        ' both on screen and in the saved value.
        txtCodigoPostal.Text = Replace(txtCodigoPostal.Text, ".", "")
        txtCodigoPostal.Text = Replace(txtCodigoPostal.Text, " ", "")
        If txtCodigoPostal.Text = "" Or Not IsNumeric(txtCodigoPostal.Text) Then
            MensajeError.SetError(txtCodigoPostal, "Codigo Postal no puede ser vacio")
            txtCodigoPostal.Select()
            Exit Sub
        End If
        If intCiudad_cliente = 0 Then
            MensajeError.SetError(txtCiudad, "Seleccione la cuidad!")
            Exit Sub
        End If
        If txtTelefono.Text = "" Then
            MensajeError.SetError(txtTelefono, "Telefono no puede ser vacio")
            txtTelefono.Select()
            Exit Sub
        End If
        If intBanco_cliente = 0 Then
            MensajeError.SetError(txtBanco, "Seleccione la el banco!")
            Exit Sub
        End If
        If txtFormaPago.Text = "" Then
            MensajeError.SetError(txtFormaPago, "Forma de pago no puede ser vacio")
            txtFormaPago.Select()
            Exit Sub
        End If
        ' Anything of at least four characters passes; the content is not checked to be numeric.
        If txtCuentaPago.Text = "" Or Len(txtCuentaPago.Text) < 4 Then
            MensajeError.SetError(txtCuentaPago, "cuenta de pago no puede ser vacio ni menor a 4 posiciones")
            txtCuentaPago.Select()
            Exit Sub
        End If
        If intVendedor_cliente = 0 Then
            MensajeError.SetError(txtVendedor, "Seleccione el vendedor!")
            Exit Sub
        End If
        If intZonaCobranza_Cliente = 0 Then
            MensajeError.SetError(txtZonaCobranza, "Seleccione la zona de cobranza!")
            Exit Sub
        End If
        If txtContacto.Text = "" Then
            MensajeError.SetError(txtContacto, "Contacto no puede ser vacio")
            txtContacto.Select()
            Exit Sub
        End If
        If txtMail.Text = "" Then
            MensajeError.SetError(txtMail, "Mail no puede ser vacio")
            txtMail.Select()
            Exit Sub
        End If
        If txtCentrifugo.Text = "" Or Not IsNumeric(txtCentrifugo.Text) Then
            MensajeError.SetError(txtCentrifugo, "Dato centrifugo incorrecto!")
            Exit Sub
        End If
        If txtFlete.Text = "" Or Not IsNumeric(txtFlete.Text) Then
            MensajeError.SetError(txtFlete, "Dato Flete incorrecto!")
            Exit Sub
        End If
        If txtManiobras.Text = "" Or Not IsNumeric(txtManiobras.Text) Then
            MensajeError.SetError(txtManiobras, "Dato Maniobras incorrecto!")
            Exit Sub
        End If
        If txtComision.Text = "" Or Not IsNumeric(txtComision.Text) Then
            MensajeError.SetError(txtComision, "Dato Comision incorrecto!")
            Exit Sub
        End If

        ' Fixed freight and fixed handling cannot both be set. Both boxes are flagged so the user
        ' sees the conflict on each.
        If chkFleteFijo.Checked = True And chkManiobraFijo.Checked = True Then
            MensajeError.SetError(chkFleteFijo, "Seleccione solo uno!")
            MensajeError.SetError(chkManiobraFijo, "Seleccione solo uno!")
            Exit Sub
        End If
        If txtDescProducto.Text = "" Or Not IsNumeric(txtDescProducto.Text) Then
            MensajeError.SetError(txtDescProducto, "Descuento Porcentual a Diesel invalido!")
            Exit Sub
        End If
        If txtDescGasolina.Text = "" Or Not IsNumeric(txtDescGasolina.Text) Then
            MensajeError.SetError(txtDescGasolina, "Descuento Porcentual a Gasolina invalido!")
            Exit Sub
        End If
        If txtMargenComercial.Text = "" Or Not IsNumeric(txtMargenComercial.Text) Then
            MensajeError.SetError(txtMargenComercial, "Margen comercial invalido!")
            Exit Sub
        End If

        If txtVariableCalidad.Text = "" Or Not IsNumeric(txtVariableCalidad.Text) Then
            MensajeError.SetError(txtVariableCalidad, "Variable de Calidad invalido!")
            Exit Sub
        End If
        If txtMargenFijo.Text = "" Or Not IsNumeric(txtMargenFijo.Text) Then
            MensajeError.SetError(txtMargenFijo, "Margen fijo invalido!")
            Exit Sub
        End If
        If txtCreditoSucursal.Text = "" Or Not IsNumeric(txtCreditoSucursal.Text) Then
            MensajeError.SetError(txtCreditoSucursal, "Credito sucursal invalido!")
            Exit Sub
        End If
        ' The service's reply is shown as-is whatever it says, so success or failure is reported
        ' only through its text. Several arguments are sent as the literals "0" or 0. Checkbox
        ' values are passed as CheckState rather than Boolean.
        MessageBox.Show(ws.GuardaClienteAreasV8(intdallavio_session, 1, txtIDCliente.Text, intarea_cliente, intdepto_Cliente, txtSucursal.Text, txtFilial.Text, txtNombrefiscal.Text, txtDireccion.Text, txtColonia.Text, txtCodigoPostal.Text, txtEntreCalle.Text, txtYCalle.Text, intCiudad_cliente, txtTelefono.Text, "0", txtMail.Text, "0", intdallavio_session, intdallavio_session, intVendedor_cliente, txtRFC.Text, txtCuentaPago.Text, txtContacto.Text, 0, txtCentrifugo.Text, txtFlete.Text, txtManiobras.Text, txtComision.Text, 0, intBanco_cliente, intZonaCobranza_Cliente, txtFormaPago.Text, chkFleteFijo.CheckState, chkManiobraFijo.CheckState, chkManiobraAparte.CheckState, chkAviso.CheckState, chkGalones.CheckState, txtInterior.Text, txtExterior.Text, txtNoCuenta.Text, txtCLABE.Text, txtEESS.Text, txtDescFlete.Text, txtDescProducto.Text, txtMargenComercial.Text, txtVariableCalidad.Text, txtMargenFijo.Text, txtSIIC.Text, txtDescGasolina.Text, txtCreditoSucursal.Text, chkPremium.CheckState, chkMagna.CheckState, chkDiesel.CheckState, chkMarino.CheckState), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Reloads the branch grid for the current client so the saved branch appears. Then
        ' llenar_informacion refreshes the fields.
        catalogo_apoyo_clienteareas_sucursales(dgSucursales, intcliente, "")

        llenar_informacion()
    End Sub


    ''' <summary>
    ''' Runs on a thread-pool thread. Any exception thrown by clase_clientes is captured by the
    ''' worker and surfaces as e.Error in the completed handler.
    ''' </summary>
    Private Sub Cargaclientes_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles CargaClientes.DoWork
        clase_clientes("")
    End Sub

    ''' <summary>
    ''' Raised on the thread that started the worker, here the UI thread, so updating frmMenu's
    ''' status label directly is allowed.
    ''' </summary>
    Private Sub Cargaclientes_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CargaClientes.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            frmMenu.StatusClientes.Text = "Error al cargar clientes: " & e.Error.Message & " " & Now()
        Else
            frmMenu.StatusClientes.Text = "Clientes Cargados Exitosamente!" & Now()
        End If
    End Sub

    ''' <summary>
    ''' The form sees keys pressed in its child controls only when KeyPreview is enabled.
    ''' frmCatalogo.formulario is reset to this form on every key, so the catalog reports back here.
    ''' </summary>
    Private Sub frmclientes_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        frmCatalogo.formulario = Me
        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into Tab, so Enter moves focus to the next control.
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.F1 Then
            ' formulario_origen is the only thing telling frmCatalogo which list to show. It must
            ' be set before ShowDialog, which blocks until the catalog closes.
            formulario_origen = "frmClientes_TipoCliente"
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F4 Then
            formulario_origen = "frmClientes"
            frmCatalogo.ShowDialog()
            ' Runs after the dialog returns; a non-zero intcliente means a client was picked. fila
            ' is reset to the first branch row before the fields are unlocked and refilled.
            If intcliente <> 0 Then
                fila = 0
                cmdAgregarsucursal.Enabled = True
                txtSucursal.Enabled = True
                txtNombrefiscal.Enabled = True
                txtDireccion.Enabled = True
                txtEntreCalle.Enabled = True
                txtYCalle.Enabled = True
                txtColonia.Enabled = True
                txtCodigoPostal.Enabled = True
                txtTelefono.Enabled = True

                txtFormaPago.Enabled = True
                txtCuentaPago.Enabled = True
                txtContacto.Enabled = True
                txtMail.Enabled = True

                txtCreditoSucursal.Enabled = True
                txtCentrifugo.Enabled = True
                txtComision.Enabled = True
                txtFlete.Enabled = True
                txtManiobras.Enabled = True

                chkFleteFijo.Enabled = True
                chkAviso.Enabled = True
                chkGalones.Enabled = True
                chkManiobraAparte.Enabled = True
                chkManiobraFijo.Enabled = True

                txtInterior.Enabled = True
                txtExterior.Enabled = True

                txtCLABE.Enabled = True
                txtNoCuenta.Enabled = True

                txtDescFlete.Enabled = True
                txtDescProducto.Enabled = True
                txtDescGasolina.Enabled = True
                txtMargenComercial.Enabled = True
                txtMargenFijo.Enabled = True
                txtVariableCalidad.Enabled = True

                chkPremium.Enabled = True
                chkMagna.Enabled = True
                chkDiesel.Enabled = True
                chkMarino.Enabled = True


                ' The two station-only fields are editable only for the "ESTACIONES" client type
                ' and are locked again for any other type.
                If txtTipoCliente.Text = "ESTACIONES" Then
                    txtEESS.Enabled = True
                    txtSIIC.Enabled = True
                Else
                    txtEESS.Enabled = False
                    txtSIIC.Enabled = False
                End If

                ' The web user can be typed only while it is empty; once it has a value it stays
                ' read-only.
                If txtUsuarioWEB.Text = "" Then
                    txtUsuarioWEB.Enabled = True
                Else
                    txtUsuarioWEB.Enabled = False
                End If
                llenar_informacion()
            End If
        End If
        If e.KeyCode = Keys.F7 Then
            formulario_origen = "frmClientes_Autoconsumo"
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.F5 Then
            formulario_origen = "frmClientes_estatus"
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.F6 Then
            formulario_origen = "frmClientes_condiciones"
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.F8 Then
            formulario_origen = "frmClientes_ciudad"
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.F9 Then
            formulario_origen = "frmClientes_banco"
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.F10 Then
            formulario_origen = "frmClientes_vendedor"
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.F11 Then
            formulario_origen = "frmClientes_zonacobranza"
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Records the index of the first selected row in fila, then calls llenar_informacion.
    ''' </summary>
    Private Sub dgSucursales_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSucursales.Click
        ' Does nothing when no row is selected.
        If dgSucursales.SelectedRows.Count = 0 Then
            Exit Sub
        End If
        fila = dgSucursales.SelectedRows.Item(0).Index
        llenar_informacion()
    End Sub

    Private Sub dgSucursales_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSucursales.DoubleClick
        ' Reads the first selected row without the empty-selection check that the single-click
        ' handler makes.
        fila = dgSucursales.SelectedRows.Item(0).Index
        llenar_informacion()
    End Sub

End Class
