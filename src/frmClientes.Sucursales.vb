' Loads the selected branch row of the dgSucursales grid into the form's text boxes, check boxes
' and the module-level id fields (area, department, city, seller, bank, collection zone), and lets
' the user add a new branch through the ws web service. The add handler saves, reloads the grid,
' then calls llenar_informacion, so the editor is refilled from whatever row fila points to after
' the reload. The id fields written here are read back when saving. This keeps ids and visible
' names in step, because both come from the same grid row.
Partial Public Class frmClientes
    Inherits System.Windows.Forms.Form

    Private Sub llenar_informacion()
        ' An empty grid leaves every control and id field unchanged, so earlier values stay on
        ' screen. A non-empty grid still needs fila to be a valid row index, or the indexer
        ' throws.
        If dgSucursales.RowCount > 0 Then
            ' Each id is kept in a field while its display name goes to a text box, so the save
            ' call can send the id without parsing the name.
            intarea_cliente = dgSucursales.Rows(fila).Cells("intArea").Value.ToString
            intdepto_Cliente = dgSucursales.Rows(fila).Cells("intDepto").Value.ToString

            txtCentrifugo.Text = dgSucursales.Rows(fila).Cells("dblcentrifugado").Value.ToString
            txtComision.Text = dgSucursales.Rows(fila).Cells("dblComision").Value.ToString
            txtManiobras.Text = dgSucursales.Rows(fila).Cells("Maniobra").Value.ToString
            txtFlete.Text = dgSucursales.Rows(fila).Cells("Flete").Value.ToString

            txtMail.Text = dgSucursales.Rows(fila).Cells("strEmail").Value.ToString
            txtContacto.Text = dgSucursales.Rows(fila).Cells("strContacto").Value.ToString

            intZonaCobranza_Cliente = dgSucursales.Rows(fila).Cells("intZonaCob").Value.ToString
            txtZonaCobranza.Text = dgSucursales.Rows(fila).Cells("nombre_cobranza").Value.ToString

            intVendedor_cliente = dgSucursales.Rows(fila).Cells("intVendedor").Value.ToString
            txtVendedor.Text = dgSucursales.Rows(fila).Cells("nombre_vendedor").Value.ToString

            txtCuentaPago.Text = dgSucursales.Rows(fila).Cells("strCuenta").Value.ToString

            intBanco_cliente = dgSucursales.Rows(fila).Cells("intbanco").Value.ToString
            txtBanco.Text = dgSucursales.Rows(fila).Cells("nombre_banco").Value.ToString


            txtEntreCalle.Text = dgSucursales.Rows(fila).Cells("strEntreCalle").Value.ToString
            txtYCalle.Text = dgSucursales.Rows(fila).Cells("strycalle").Value.ToString
            txtCodigoPostal.Text = dgSucursales.Rows(fila).Cells("strCP").Value.ToString
            txtColonia.Text = dgSucursales.Rows(fila).Cells("strColonia").Value.ToString
            txtDireccion.Text = dgSucursales.Rows(fila).Cells("strDireccion").Value.ToString
            txtTelefono.Text = dgSucursales.Rows(fila).Cells("strTelefono").Value.ToString
            txtSucursal.Text = dgSucursales.Rows(fila).Cells("strNomarea").Value.ToString
            txtFilial.Text = dgSucursales.Rows(fila).Cells("strNomDeto").Value.ToString
            txtNombrefiscal.Text = dgSucursales.Rows(fila).Cells("strNombreFiscal").Value.ToString


            intCiudad_cliente = dgSucursales.Rows(fila).Cells("intCiudad").Value.ToString
            txtCiudad.Text = dgSucursales.Rows(fila).Cells("nombre_ciudad").Value.ToString

            txtFormaPago.Text = dgSucursales.Rows(fila).Cells("FormaPago").Value.ToString

            txtInterior.Text = dgSucursales.Rows(fila).Cells("interior").Value.ToString
            txtExterior.Text = dgSucursales.Rows(fila).Cells("exterior").Value.ToString
            txtNoCuenta.Text = dgSucursales.Rows(fila).Cells("strNoCuenta").Value.ToString
            txtCLABE.Text = dgSucursales.Rows(fila).Cells("strCLABE").Value.ToString
            txtEESS.Text = dgSucursales.Rows(fila).Cells("strEESS").Value.ToString
            txtDescProducto.Text = dgSucursales.Rows(fila).Cells("dblDescuentoPorcentualProducto").Value.ToString
            txtDescGasolina.Text = dgSucursales.Rows(fila).Cells("dblDescuentoPorcentualProductoGasolina").Value.ToString

            txtMargenComercial.Text = dgSucursales.Rows(fila).Cells("dblMargenComercial").Value.ToString
            txtVariableCalidad.Text = dgSucursales.Rows(fila).Cells("dblVariableCalidad").Value.ToString
            txtMargenFijo.Text = dgSucursales.Rows(fila).Cells("dblMargenFijo").Value.ToString

            txtSIIC.Text = dgSucursales.Rows(fila).Cells("strSIIC").Value.ToString

            txtCreditoSucursal.Text = dgSucursales.Rows(fila).Cells("Credito_Sucursal").Value.ToString

            txtDescFlete.Text = dgSucursales.Rows(fila).Cells("dblDescuentoPorcentualFlete").Value.ToString

            ' The cell text becomes the Boolean parameter through implicit conversion. "True" or
            ' "False" convert directly, a numeric string such as "1" becomes True and "0" becomes
            ' False, and any other text throws InvalidCastException.
            valida_checkbox(chkFleteFijo, dgSucursales.Rows(fila).Cells("FleteFijo").Value.ToString)
            valida_checkbox(chkManiobraFijo, dgSucursales.Rows(fila).Cells("dblManiobraFija").Value.ToString)
            valida_checkbox(chkManiobraAparte, dgSucursales.Rows(fila).Cells("dblManiobraAparte").Value.ToString)
            valida_checkbox(chkAviso, dgSucursales.Rows(fila).Cells("dblAvisoCancelacion").Value.ToString)
            valida_checkbox(chkGalones, dgSucursales.Rows(fila).Cells("dblFacGalones").Value.ToString)
            valida_checkbox(chkPremium, dgSucursales.Rows(fila).Cells("producto_premium").Value.ToString)
            valida_checkbox(chkMagna, dgSucursales.Rows(fila).Cells("producto_magna").Value.ToString)
            valida_checkbox(chkDiesel, dgSucursales.Rows(fila).Cells("producto_diesel").Value.ToString)
            valida_checkbox(chkMarino, dgSucursales.Rows(fila).Cells("producto_marino").Value.ToString)

            ' The field is cleared before the lookup so that a quality value left from a
            ' previously shown row cannot appear for this station.
            Variable_Calidad = ""
            Variable_EESS(txtEESS.Text)

            ' Any non-empty Variable_Calidad is treated as a found station and shown in dark blue,
            ' with Variable_Fecha as its tooltip. An empty one shows the station code plus "no
            ' existe!" in dark red and clears the tooltip.
            If Variable_Calidad <> "" Then
                ToolDescripcion.SetToolTip(lblEstatusActivo, Variable_Fecha)
                lblEstatusActivo.Text = Variable_Calidad
                lblEstatusActivo.ForeColor = Color.DarkBlue
            Else
                ToolDescripcion.SetToolTip(lblEstatusActivo, "")
                lblEstatusActivo.Text = txtEESS.Text & " no existe!"
                lblEstatusActivo.ForeColor = Color.DarkRed
            End If

        End If
    End Sub

    ''' <summary>
    ''' Sets the check box straight from the flag. Because each caller in this class passes a
    ''' string, the conversion to Boolean (and any cast error) happens at the call, before this body
    ''' runs.
    ''' </summary>
    Public Sub valida_checkbox(ByRef objeto As CheckBox, ByVal valor As Boolean)
        If valor Then
            objeto.Checked = True
        Else
            objeto.Checked = False
        End If
    End Sub

    Private Sub cmdAgregarsucursal_Click_1(sender As Object, e As EventArgs) Handles cmdAgregarsucursal.Click

        ' The integer 0 is converted to the text "0". These five boxes are reset before the save,
        ' so a new branch is always sent with zero centrifuge, commission, freight, handling and
        ' postal code, whatever the user typed.
        txtCentrifugo.Text = 0
        txtComision.Text = 0
        txtFlete.Text = 0
        txtManiobras.Text = 0
        txtCodigoPostal.Text = 0

        ' The string the service returns is shown as it is, with no success check. The grid is
        ' reloaded and refilled in either case. intdallavio_session fills the first argument and
        ' also two later positions.
        MessageBox.Show(ws.GuardaClienteAreas(intdallavio_session, 1, txtIDCliente.Text, 0, intdepto_Cliente, txtSucursal.Text, txtFilial.Text, txtNombrefiscal.Text, txtDireccion.Text, _
                                   txtColonia.Text, txtCodigoPostal.Text, txtEntreCalle.Text, txtYCalle.Text, intCiudad_cliente, txtTelefono.Text, "0", _
                                   txtMail.Text, "0", intdallavio_session, intdallavio_session, intVendedor_cliente, txtRFC.Text, txtCuentaPago.Text, txtContacto.Text, 0, _
                                   txtCentrifugo.Text, txtFlete.Text, txtManiobras.Text, txtComision.Text, 0, intBanco_cliente, intZonaCobranza_Cliente, txtFormaPago.Text, 0), _
                   "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Reloads the branch grid for intcliente so the new branch can appear. llenar_informacion
        ' then reads row fila of the refreshed grid, which may now be a different branch than
        ' before.
        catalogo_apoyo_clienteareas_sucursales(dgSucursales, intcliente, "")
        llenar_informacion()
    End Sub

    Private Sub dgSucursales_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgSucursales.CellContentClick

    End Sub

End Class
