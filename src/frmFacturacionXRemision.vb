' Invoices a selected remission, either by liters or by gallons. The keyboard drives it: F4 picks
' a remission and F5 picks the client area, which rebuilds the menu bar with the invoicing
' buttons. Invoicing validates the selection and payment data, fills the invoice grid, looks up
' the issued series and number, and optionally previews the printed invoice and saves its XML.
' Afterwards limpiar resets the form and the shared invoicing globals, and form loading also
' starts with it.
Imports System.Windows.Forms
Imports Tools
Imports System.Drawing.Printing
Imports RG.Reports

Public Class frmFacturacionXRemision

    ''' <summary>
    ''' Comma-separated reply from busqueda_de_remision; facturar reads the number from field 0 and
    ''' the series from field 1.
    ''' </summary>
    Dim texto As String = ""
    Dim facturacion_por As String = "Litros"
    ''' <summary>
    ''' Set only while limpiar changes txtLitros, so txtLitros_LostFocus does not send a
    ''' modification during a reset.
    ''' </summary>
    Dim limpiando As Boolean = False

    ''' <summary>
    ''' Declared WithEvents so frmReporte_FormClosed can close the host window when the viewer
    ''' closes.
    ''' </summary>
    Private WithEvents frmReporte As New RG.Reports.frmViewer
    Private WithEvents frmReporteVisualizador As New frmReporteMain

    Private Sub frmProductos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' CDbl in facturar parses the amount labels with this culture.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-MX")
        limpiar()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    ''' <summary>
    ''' facturacion_por is set before facturar runs because facturar picks the liters or gallons
    ''' filler from it.
    ''' </summary>
    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton

        If Nombre = "Config" Then
            ' Prefilled here so the extra-invoice-data form opens with the remission reference as
            ' its observation.
            observacion_facturacion = "Corresponde a Remisión: #" & txtID.Text
            frmAdicionalFactura.Show()
        End If

        If Nombre = "Fact.Litros" Then
            facturacion_por = "Litros"
            Me.BarraMenu.Enabled = False
            facturar()
            Me.BarraMenu.Enabled = True
        End If

        If Nombre = "Fact.Galones" Then
            facturacion_por = "Galones"
            Me.BarraMenu.Enabled = False
            facturar()
            Me.BarraMenu.Enabled = True
        End If

        If Nombre = "Canc Remisión" Then
            ' Cancelling goes through the service with the current liters; its reply text is
            ' shown, then the form is reset.
            MessageBox.Show(ws.Desmarca_Remision(intdallavio_session, txtID.Text, txtLitros.Text, maquina_session, usuario_session), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            limpiar()
        End If

    End Sub

    Private Sub facturar()
        If txtID.Text = "" Then
            MessageBox.Show("Favor de seleccionar la Remisión", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If txtSucursal.Text = "" Then
            MessageBox.Show("Favor de seleccionar la sucursal", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Len returns 0 for Nothing. The "No identificado" default from limpiar has 15 characters,
        ' so it passes unless the account was shortened.
        If Len(cuentapago_facturacion) < 4 Then
            MessageBox.Show("Cuenta de Pago debe ser menor a 4 posiciones", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If formapago_facturacion = "" Then
            MessageBox.Show("Forma de Pago vacia, favor de indicar", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If facturacion_por = "Litros" Then
            ' The retention factor is given as a percentage and passed as a fraction, so 4 becomes
            ' 0.04.
            llenar_factura_remision(dgFactura, CDbl(lblFlete.Text), CDbl(lblManiobra.Text), factor_retencion_flete / 100, CInt(txtID.Text), True, maquina_session, usuario_session, observacion_facturacion, formapago_facturacion, cuentapago_facturacion, clientearea, clientedepto, CInt(generar_factura))
        End If

        If facturacion_por = "Galones" Then
            llenar_factura_remision_galones(dgFactura, CDbl(lblFlete.Text), CDbl(lblManiobra.Text), factor_retencion_flete / 100, CInt(txtID.Text), True, maquina_session, usuario_session, observacion_facturacion, formapago_facturacion, cuentapago_facturacion, clientearea, clientedepto, CInt(generar_factura))
        End If

        texto = busqueda_de_remision(CInt(txtID.Text))
        ' The reply needs at least two fields. For "123,A" the message reads series A, invoice
        ' 123.
        Dim data As String() = Split(texto, ",")
        MessageBox.Show("Remision " & txtID.Text & " Facturada en Documento Serie: " & data(1) & " Factura " & data(0), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Only generar_factura values of 0, -1 or -2 lead to the on-screen preview and the XML
        ' save; any other value only shows the mailing notice.
        If generar_factura = 0 Or generar_factura = -1 Or generar_factura = -2 Then
            Dim TablaR As New DataTable
            Dim printer_default As New PrinterSettings
            Dim Impresora As String = printer_default.PrinterName
            Dim Carta1 As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)

            TablaR = imprimir_factura(CInt(data(0)), data(1), "AAA010101AAA", intcliente)

            ' New instances are needed on every run because both forms are disposed after the
            ' preview closes.
            frmReporte = New RG.Reports.frmViewer
            frmReporteVisualizador = New frmReporteMain


            With Me.frmReporte
                ' Remission types 7 and 9 use the distributor report layout.
                If inttipoRemision = 7 Or inttipoRemision = 9 Then
                    .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptFacturaCFDIECN_Distribuidor.rdlc"
                Else
                    .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptFacturaCFDIECN.rdlc"
                End If
                .Maximizado = True
                ' Non-top-level, so the viewer can be hosted inside frmReporteVisualizador, its
                ' parent form.
                .TopLevel = False
                .TopMost = True
                .Tipo_Consulta = frmViewer.TipoConsulta.Mostrar_Vista
                .FormularioPadre = Me.frmReporteVisualizador
                .Datos = TablaR

                .Iniciar()
            End With
            ' Blocks until the host closes, which frmReporte_FormClosed triggers when the viewer
            ' is closed.
            frmReporteVisualizador.ShowDialog()
            frmReporteVisualizador.Dispose()
            frmReporte.Dispose()

            Dim dialog As New SaveFileDialog
            dialog.Filter = "XML|*.xml"
            dialog.DefaultExt = ".xml"
            dialog.AddExtension = True
            dialog.FileName = "AAA010101AAA-" & data(1) & "-" & data(0)
            ' Stores the suggested file name before the dialog opens, not the path the user picks.
            file_direccion = dialog.FileName
            If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call obtener_xml(dialog.FileName, data(0), data(1), "AAA010101AAA")
            End If
            dialog.Dispose()
        Else
            MessageBox.Show("Los archivos se mandaran por correo hasta que se emitan!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' Reset runs after every invoicing that passes validation, whether or not the XML was
        ' saved.
        limpiar()
    End Sub

    Private Sub frmRemision_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        MensajeError.Clear()
        ' F4 clears the form and opens the catalog to pick a pending remission. The follow-up
        ' checks run only if the catalog filled txtID.
        If e.KeyCode = Keys.F4 Then
            limpiar()
            formulario_origen = "frmRemision_IDRemision_porfacturar"
            Fenmebex.frmCatalogo.formulario = Me
            Fenmebex.frmCatalogo.ShowDialog()
            If Not (txtID.Text = "") Then
                ' Groups containing "70" may edit liters; groups containing "71" also get the
                ' cancel button.
                If Not (InStr(idgrupo_session, "70") = 0) Then
                    txtLitros.Enabled = True
                End If
                If Not (InStr(idgrupo_session, "71") = 0) Then
                    BarraMenu.AgregarBoton("Canc Remisión", My.Resources.revision)
                End If
            End If
        End If
        If e.KeyCode = Keys.F5 Then
            ' intcliente is nonzero only once a remission is loaded; the area catalog is opened
            ' only then.
            If Not (intcliente = 0) Then
                txtLitros.Enabled = False
                Fenmebex.frmCatalogo.formulario = Me
                formulario_origen = "frmRemision_IDRemision_ClientesArea"
                Fenmebex.frmCatalogo.ShowDialog()
            Else
                MessageBox.Show("Favor de seleccionar la remisión a facturar!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Runs even when the catalog was not shown. A nonzero area replaces the menu with the
            ' invoicing buttons and locks the liters box so the amount cannot change before
            ' invoicing.
            If Not (clientearea = "0") Then
                BarraMenu.QuitarBotones()
                BarraMenu.AgregarBoton("Fact.Litros", My.Resources.revision)
                ' Gallon invoicing is offered only when factura_en_galones equals 1.
                If factura_en_galones = 1 Then
                    BarraMenu.AgregarBoton("Fact.Galones", My.Resources.revision)
                End If
                BarraMenu.AgregarBoton("Config", My.Resources.agregar_info)
                txtLitros.Enabled = False
            Else
                If Not (InStr(idgrupo_session, "70") = 0) Then
                    txtLitros.Enabled = True
                End If
            End If
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub limpiar()
        lblEstatusActivo.Text = ""
        direccion_distribuidor = ""
        ' The menu is emptied here, so invoicing buttons appear only after F5 adds them again.
        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Azul
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        BarraMenu.CerrarVisible = True

        BarraMenu.Titulo = "Re. x Facturar"
        Me.Name = "frmFacturacionXRemision"
        ' Zero means no area has been chosen, which the F5 check reads as "0".
        clientearea = 0
        clientedepto = 0
        texto = ""
        dgFactura.DataSource = Nothing
        txtSucursal.Text = ""
        retencion_flete = 0
        lblEntregado.Text = ""
        limpiando = True
        txtLitros.Text = ""
        txtLitros.Enabled = False
        limpiando = False
        lblProducto.Text = ""
        lblcliente.Text = ""
        txtID.Text = ""
        unidad_facturacion = ""
        operador_facturacion = ""
        sellos_facturacion = ""
        direccion_facturacion = ""
        formapago_facturacion = ""
        cuentapago_facturacion = ""
        ' These defaults overwrite the blanks above and satisfy the payment checks in facturar, so
        ' invoicing works without opening Config.
        formapago_facturacion = "No identificado"
        cuentapago_facturacion = "No identificado"
        observacion_facturacion = ""
        observacion_directa = ""
        operador_directa = ""
        unidad_directa = ""
        sellos_directa = ""
        entrega_directa = ""

        lblMontoIVA.Text = "0.00"
        lblRetencion.Text = "0.00"
        lblFlete.Text = "0.00"
        lblManiobra.Text = "0.00"
        lblMontoSubtotal.Text = "0.00"
        lblMontoTotal.Text = "0.00"

        lblClienteArea.Text = ""
        ' Running totals and the flete retention go back to zero so a new remission starts clean.
        suma_iva = 0
        suma_subtotal = 0
        retencion_flete = 0
    End Sub

    Private Sub frmReporte_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles frmReporte.FormClosed
        ' Closing the hosted viewer also closes its host, ending the ShowDialog call in facturar.
        frmReporteVisualizador.Close()
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        ' Sends the same liters modification as leaving the liters box, and shows the service
        ' reply.
        MessageBox.Show(ws.Modifica_Remision(intdallavio_session, txtID.Text, txtLitros.Text, maquina_session, usuario_session), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Each time the field loses focus, except while the form is being cleared, the current liters
    ''' are sent to the service and its reply is shown.
    ''' </summary>
    Private Sub txtLitros_LostFocus(sender As Object, e As EventArgs) Handles txtLitros.LostFocus
        If limpiando Then Exit Sub
        MessageBox.Show(ws.Modifica_Remision(intdallavio_session, txtID.Text, txtLitros.Text, maquina_session, usuario_session), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
