' Client maintenance form. On load it sets up the menu bar with three buttons and calls limpiar,
' which resets every field and the shared Globales client IDs, locks most inputs, and unlocks the
' cost fields only for sessions whose group string contains "45". Button clicks come back as
' caption strings and are routed to saving, resetting, or a chain of modal dialogs for "KMs".
' Because limpiar writes to Globales, other code that reads those IDs sees zero after every reset.
Partial Public Class frmClientes
    Inherits System.Windows.Forms.Form

    Private Sub frmclientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'inicializar controles
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Clientes"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Blanco
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro

        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo, Nothing)
        ' The KMs button reuses the same image as Nuevo.
        BarraMenu.AgregarBoton("KMs", My.Resources.nuevo, Nothing)

        ' The form always opens in the blank new-client state.
        limpiar()
    End Sub

    Private Sub limpiar()
        If InStr(Globales.idgrupo_session, "46") Then
            cmdAgregarsucursal.Enabled = True
        End If

        lblEstatusActivo.Text = ""
        ' Zero marks that no client is loaded; this shared value is reset together with the text
        ' box below so the two stay in step.
        Globales.intcliente = 0

        txtIDCliente.Text = "0"
        txtCentrifugo.Text = ""
        txtComision.Text = ""
        txtManiobras.Text = ""
        txtFlete.Text = ""
        txtMail.Text = ""
        txtContacto.Text = ""
        ' Each lookup field keeps its selected ID in a Globales variable, and that ID is reset to
        ' zero together with the text so no stale ID remains behind an empty box.
        Globales.intZonaCobranza_Cliente = 0
        txtZonaCobranza.Text = ""
        Globales.intVendedor_cliente = 0
        txtVendedor.Text = ""
        txtCuentaPago.Text = ""
        Globales.intBanco_cliente = 0
        txtBanco.Text = ""
        txtEntreCalle.Text = ""
        txtYCalle.Text = ""
        txtCodigoPostal.Text = ""
        txtColonia.Text = ""
        txtDireccion.Text = ""
        txtTelefono.Text = ""
        txtSucursal.Text = ""
        txtFilial.Text = ""
        txtNombrefiscal.Text = ""
        Globales.intCiudad_cliente = 0
        txtCiudad.Text = ""
        txtFormaPago.Text = ""
        txtRFC.Text = ""
        txtNombreCliente.Text = ""
        txtCredito.Text = ""
        txtEstatus.Text = ""
        txtCondiciones.Text = ""
        txtAutoconsumo.Text = ""
        ' Numeric boxes get "0.00" rather than an empty string, unlike the plain text fields.
        txtCreditoSucursal.Text = "0.00"
        Globales.intEstatus_Cliente = 0
        Globales.intCondicion_cliente = 0
        Globales.intAutoconsumo_Cliente = 0

        MensajeError.Clear()
        chkFleteFijo.Checked = False
        dgSucursales.DataSource = Nothing
        txtInterior.Text = ""
        txtExterior.Text = ""
        If Globales.intcliente = 0 Then
            cmdAgregarsucursal.Enabled = False
        End If
        txtSucursal.Enabled = False
        txtNombrefiscal.Enabled = False
        txtDireccion.Enabled = False
        txtEntreCalle.Enabled = False
        txtYCalle.Enabled = False
        txtColonia.Enabled = False
        txtCodigoPostal.Enabled = False
        txtTelefono.Enabled = False
        txtFormaPago.Enabled = False
        txtCuentaPago.Enabled = False
        txtContacto.Enabled = False
        txtMail.Enabled = False

        txtCentrifugo.Enabled = False
        txtComision.Enabled = False
        txtFlete.Enabled = False
        txtManiobras.Enabled = False
        chkFleteFijo.Enabled = False
        chkAviso.Enabled = False

        txtInterior.Enabled = False
        txtExterior.Enabled = False
        chkGalones.Enabled = False
        chkManiobraAparte.Enabled = False
        chkManiobraFijo.Enabled = False

        ' The RFC and branch credit stay editable while the branch data fields are locked.
        txtRFC.Enabled = True
        txtCreditoSucursal.Enabled = True

        txtConsumoAProximado.Text = "0.00"
        txtTipoCliente.Text = ""

        txtCLABE.Enabled = False
        txtNoCuenta.Enabled = False
        txtDescFlete.Enabled = False
        txtCLABE.Text = ""
        txtNoCuenta.Text = ""
        txtDescGasolina.Text = "0.00"
        txtDescGasolina.Enabled = False
        txtDescProducto.Text = "0.00"
        txtDescProducto.Enabled = False
        txtMargenComercial.Text = "0.00"
        txtMargenComercial.Enabled = False
        txtMargenFijo.Text = "0.00"
        txtMargenFijo.Enabled = False
        txtVariableCalidad.Text = "0.00"
        txtVariableCalidad.Enabled = False

        txtEESS.Text = ""
        txtEESS.Enabled = False
        txtSIIC.Text = ""
        txtSIIC.Enabled = False

        txtDescFlete.Text = "0.00"
        chkPremium.Enabled = False
        chkPremium.Checked = False

        chkMagna.Enabled = False
        chkMagna.Checked = False

        chkDiesel.Enabled = False
        chkDiesel.Checked = False

        chkMarino.Enabled = False
        chkMarino.Checked = False

        'revisar derechos de acceso a tabpage Costos
        If InStr(Globales.idgrupo_session, "45") Then
            ' This runs only when InStr finds "45" in the session group string, because any
            ' nonzero position counts as True. It must come after the block that disables these
            ' controls, or they would be locked again.
            txtFlete.Enabled = True
            chkFleteFijo.Enabled = True
            txtManiobras.Enabled = True
            chkAviso.Enabled = True
            chkGalones.Enabled = True
            chkManiobraAparte.Enabled = True
            chkManiobraFijo.Enabled = True
            txtDescFlete.Enabled = True
            txtDescProducto.Enabled = True
            txtDescGasolina.Enabled = True
            txtMargenComercial.Enabled = True
            txtVariableCalidad.Enabled = True
            txtMargenFijo.Enabled = True
        End If

        ' Focus returns to the client name, so a new entry can start right away.
        txtNombreCliente.Select()

    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nombre is matched against the exact captions passed to AgregarBoton in Load; any other name
    ''' falls through and nothing happens.
    ''' </summary>
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
        If Nombre = "Nuevo" Then
            limpiar()
        End If

        If Nombre = "KMs" Then

            ' The catalog gets this form as its caller and "KMs" as the origin before it opens
            ' modally.
            frmCatalogo.formulario = Me
            formulario_origen = "KMs"
            frmCatalogo.ShowDialog()
            ' The second step runs only if KMS_TAD is non-empty once the first catalog dialog has
            ' closed. The station dialog then opens, followed by the catalog again with the same
            ' caller and origin.
            If KMS_TAD <> "" Then

                frmEESSTAD.formulario = Me
                frmEESSTAD.ShowDialog()

                frmCatalogo.formulario = Me
                formulario_origen = "KMs"
                frmCatalogo.ShowDialog()
            End If
        End If
    End Sub
End Class
