' Runs a direct-invoice screen where the user picks a client, an area and up to five products with
' quantities through function keys and a shared catalog dialog. Each pick or Enter in a quantity
' box rebuilds a preview grid and the subtotal, IVA and total labels. Most state lives in shared
' variables outside this class, which limpiar resets and the catalog, llenar_factura_directa and
' facturar read or write. Issuing the invoice validates the inputs, writes it through
' llenar_factura_directa, looks up the new series and number, and then either shows the printable
' report and offers an XML save or tells the user the files will be emailed.
Imports System.Threading
Imports System.Globalization
Imports RG.Reports
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Imports System.Math

Public Class frmFacturacionDirecta
    '----------------------------------------------------------------------------------------
    Dim texto As String = ""
    ''' <summary>
    ''' Selects which billing mode facturar writes; only "Litros" is ever assigned here, and
    ''' facturar issues the invoice only when it equals "Litros".
    ''' </summary>
    Private facturacion_por As String = "Litros"
    '-----------------------------------------------------------------------------
    Private Sub frmProductos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets es-MX for this thread, so FormatNumber uses a comma for thousands and a period for
        ' decimals, and ToShortDateString puts the day before the month.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")
        limpiar()
    End Sub
    '----------------------------------------------------------------------
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub
    '----------------------------------------------------------------------
    Private Sub frmReporte_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles frmReporte.FormClosed
        frmReporteVisualizador.Close()
    End Sub
    '-----------------------------------------------------------------------------
    Private Sub limpiar()
        ' Returns the screen and its shared billing variables to an empty state and puts only the
        ' "Nuevo" button back on the menu bar; the invoice buttons reappear only after an area is
        ' chosen with F2.
        chkFrontera.Checked = False
        '----------------------------------------------------
        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.AzulClaro
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Azul
        BarraMenu.CerrarVisible = True
        BarraMenu.AgregarBoton("Nuevo", My.Resources.Resources.nuevo)
        BarraMenu.Titulo = "F. Directa"
        Me.Name = "frmFacturacionDirecta"
        '----------------------------------------------------
        clientearea = 0
        clientedepto = 0
        texto = ""
        generar_factura = "0"
        observacion_directa = ""
        dgFactura.DataSource = Nothing
        txtSucursal.Text = ""
        retencion_flete = 0
        lblcliente.Text = ""
        txtID.Text = ""
        '-----------------------------------------------------
        unidad_facturacion = ""
        operador_facturacion = ""
        sellos_facturacion = ""
        direccion_facturacion = ""
        formapago_facturacion = ""
        cuentapago_facturacion = ""
        operador_directa = ""
        unidad_directa = ""
        sellos_directa = ""
        entrega_directa = ""
        ' These overwrite the empty strings assigned just above; "No identificado" is 15
        ' characters and not empty, so it passes facturar's account-length and payment-method
        ' checks.
        formapago_facturacion = "No identificado"
        cuentapago_facturacion = "No identificado"
        observacion_facturacion = ""
        '------------------------------------------------------------------
        lblMontoIVA.Text = "0.00"
        lblMontoSubtotal.Text = "0.00"
        lblMontoTotal.Text = "0.00"
        '-----------------------------------------------------------------
        lblClienteArea.Text = ""
        '--------------------------------------------------------------
        suma_iva = 0.0
        suma_subtotal = 0.0
        retencion_flete = 0.0
        '-------------------------------------------
        txtProducto1.Text = ""
        txtCantidad1.Text = ""
        txtProducto2.Text = ""
        txtCantidad2.Text = ""
        txtProducto3.Text = ""
        txtCantidad3.Text = ""
        txtProducto4.Text = ""
        txtCantidad4.Text = ""
        txtProducto5.Text = ""
        txtCantidad5.Text = ""
        '---------------------------------------------------------------------
        lblP1.Text = "F3:"
        lblP2.Text = "F4:"
        lblP3.Text = "F5:"
        lblP4.Text = "F6:"
        lblP5.Text = "F7:"
        dtFecha.Value = Now
    End Sub
    '-----------------------------------------------------------------------------------
    Private Sub frmRemision_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Each keystroke first clears any error marker, such as the zero-total warning facturar
        ' puts on the total label.
        MensajeError.Clear()
        '--------------------------------------------------------------------------------------------------------------------
        If e.KeyCode = Keys.F1 Then
            ' F1 starts over before the client is chosen, so lines, totals and area from a
            ' previous client are wiped.
            limpiar()
            formulario_origen = "frmFacturacionDirecta_Cliente"
            ' The origin key and the owner form are set before ShowDialog, which blocks until the
            ' catalog closes, so every later step sees the finished selection.
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If
        '--------------------------------------------------------------------------------------------------------------------
        If e.KeyCode = Keys.F2 Then
            If intcliente <> 0 Then
                frmCatalogo.formulario = Me
                formulario_origen = "frmFacturacionDirecta_ClientesArea"
                frmCatalogo.ShowDialog()
            Else
                MessageBox.Show("Favor de seleccionar el cliente a facturar, y despues seleccione el area!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Runs after the modal area catalog returns; because limpiar sets clientearea to 0,
            ' the invoice buttons appear only once an area is set, and the gallons button also
            ' requires factura_en_galones = 1.
            If clientearea <> "0" Then
                BarraMenu.QuitarBotones()
                BarraMenu.AgregarBoton("Fact.Litros", My.Resources.Resources.revision)
                If factura_en_galones = 1 Then
                    BarraMenu.AgregarBoton("Fact.Galones", My.Resources.Resources.revision)
                End If
                BarraMenu.AgregarBoton("Config", My.Resources.Resources.agregar_info)
            End If
        End If
        '--------------------------------------------------------------------------------------------------------------------
        If e.KeyCode = Keys.F3 Then
            formulario_origen = "frmFacturacionDirecta_Producto1"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
            ' The grid and totals are rebuilt only after the product dialog returns, so the new
            ' line is included.
            actualiza_grid()
        End If
        '--------------------------------------------------------------------------------------------------------------------
        If e.KeyCode = Keys.F4 Then
            formulario_origen = "frmFacturacionDirecta_Producto2"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
            actualiza_grid()
        End If
        '--------------------------------------------------------------------------------------------------------------------
        If e.KeyCode = Keys.F5 Then
            formulario_origen = "frmFacturacionDirecta_Producto3"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
            actualiza_grid()
        End If
        '--------------------------------------------------------------------------------------------------------------------
        If e.KeyCode = Keys.F6 Then
            formulario_origen = "frmFacturacionDirecta_Producto4"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
            actualiza_grid()
        End If
        '--------------------------------------------------------------------------------------------------------------------
        If e.KeyCode = Keys.F7 Then
            formulario_origen = "frmFacturacionDirecta_Producto5"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
            actualiza_grid()
        End If
        '--------------------------------------------------------------------------------------------------------------------
        If e.KeyCode = Keys.Enter Then
            ' Only one control holds focus at a time, so Enter refreshes the grid at most once and
            ' only when a quantity box is focused.
            If txtCantidad1.Focused Then
                actualiza_grid()
            End If
            If txtCantidad2.Focused Then
                actualiza_grid()
            End If
            If txtCantidad3.Focused Then
                actualiza_grid()
            End If
            If txtCantidad4.Focused Then
                actualiza_grid()
            End If
            If txtCantidad5.Focused Then
                actualiza_grid()
            End If
        End If
        '--------------------------------------------------------------------------------------------------------------------
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        '--------------------------------------------------------------------------------------------------------------------
    End Sub
    '--------------------------------------------------------------------------------------------------------------------
    Private Sub actualiza_grid()
        ' Preview call: it passes 0 for the client id, False for the issuing flag and 0 for the
        ' border option, unlike facturar, which passes txtID.Text, True and chkFrontera's state.
        ' The retention factor is divided by 100, so 4 is passed as 0.04.
        llenar_factura_directa(dgFactura, 0.0, 0.0, factor_retencion_flete / 100, 0, False, maquina_session, usuario_session, observacion_directa, formapago_facturacion, cuentapago_facturacion, clientearea, clientedepto, generar_factura, txtCantidad1.Text, txtCantidad2.Text, txtCantidad3.Text, txtCantidad4.Text, txtCantidad5.Text, lblP1.Text, lblP2.Text, lblP3.Text, lblP4.Text, lblP5.Text, operador_directa, unidad_directa, sellos_directa, entrega_directa, dtFecha.Value.ToShortDateString, 0)
        ' Totals are read from suma_subtotal and suma_iva as they stand after the call above;
        ' under es-MX a subtotal of 1000 and IVA of 160 display as 1,000.0000, 160.0000 and
        ' 1,160.0000.
        lblMontoSubtotal.Text = FormatNumber(suma_subtotal, 4)
        lblMontoIVA.Text = FormatNumber(CDbl(suma_iva), 4)
        lblMontoTotal.Text = FormatNumber(CDbl(suma_subtotal + suma_iva), 4)
    End Sub
    '--------------------------------------------------------------------------------------------------------------------
    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Config" Then
            observacion_facturacion = ""
            ' Shown non-modally, so this form stays usable while the extra invoice details are
            ' edited.
            frmAdicionalFactura.Show()
        End If
        '--------------------------------------------------------------------------------------------------------------------
        If Nombre = "Fact.Litros" Then
            facturacion_por = "Litros"
            ' The menu bar is disabled while facturar runs so a second click cannot start another
            ' invoice.
            BarraMenu.Enabled = False
            facturar()
            BarraMenu.Enabled = True
        End If
        If Nombre = "Nuevo" Then
            limpiar()
        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------------------
    Private Sub facturar()
        ' The checks run in order and the first one that fails shows its message and stops. When
        ' all pass, the invoice is written, its series and number are read back and shown, the
        ' report or email notice follows, and the form is cleared with limpiar for the next
        ' invoice.
        Dim chain As String = ""
        If txtID.Text = "" Then
            MessageBox.Show("Favor de seleccionar el numero de Cliente", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf txtSucursal.Text = "" Then
            MessageBox.Show("Favor de seleccionar la sucursal", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf Len(cuentapago_facturacion) < 4 Then
            MessageBox.Show("Cuenta de Pago debe ser menor a 4 posiciones", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf formapago_facturacion = "" Then
            MessageBox.Show("Forma de Pago vacia, favor de indicar", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf suma_subtotal <= 0.0 Then
            ' A zero or negative subtotal is marked on the total label instead of opening a
            ' message box.
            MensajeError.SetError(lblMontoTotal, "La factura no se puede emitir en ceros (0).")
        Else
            '--------------------------------------------------------------------------------------------------------------------------
            If facturacion_por = "Litros" Then
                ' Issuing call: the same arguments as the preview, plus the client id, True and
                ' the border checkbox state.
                llenar_factura_directa(dgFactura, 0.0, 0.0, factor_retencion_flete / 100, txtID.Text, True, maquina_session, usuario_session, observacion_directa, formapago_facturacion, cuentapago_facturacion, clientearea, clientedepto, generar_factura, txtCantidad1.Text, txtCantidad2.Text, txtCantidad3.Text, txtCantidad4.Text, txtCantidad5.Text, lblP1.Text, lblP2.Text, lblP3.Text, lblP4.Text, lblP5.Text, operador_directa, unidad_directa, sellos_directa, entrega_directa, dtFecha.Value.ToShortDateString, chkFrontera.CheckState)
            End If
            '--------------------------------------------------------------------------------------------------------------------------
            If intdallavio_session = 1 Then
                ' chain picks the series letter from the session value and the border checkbox.
                ' For 1, checked gives "G" and unchecked "F". For 2, 3 and 5 both states give "H",
                ' "J" and "Q". Any other session value leaves chain empty.
                If chkFrontera.CheckState = CheckState.Checked Then
                    chain = "G"
                End If
                If chkFrontera.CheckState = CheckState.Unchecked Then
                    chain = "F"
                End If
            End If
            If intdallavio_session = 2 Then
                If chkFrontera.CheckState = CheckState.Checked Then
                    chain = "H"
                End If
                If chkFrontera.CheckState = CheckState.Unchecked Then
                    chain = "H"
                End If
            End If
            If intdallavio_session = 3 Then
                If chkFrontera.CheckState = CheckState.Checked Then
                    chain = "J"
                End If
                If chkFrontera.CheckState = CheckState.Unchecked Then
                    chain = "J"
                End If
            End If
            If intdallavio_session = 5 Then
                If chkFrontera.CheckState = CheckState.Checked Then
                    chain = "Q"
                End If
                If chkFrontera.CheckState = CheckState.Unchecked Then
                    chain = "Q"
                End If
            End If
            ' The returned text is split on "-". partes(0) is shown as the series and partes(1) as
            ' the invoice number, and both are reused for the report, the XML name and
            ' obtener_xml.
            texto = busqueda_ultima_factura_v2(txtID.Text, intdallavio_session, chain)
            Dim partes() As String
            partes = Split(texto, "-")
            MessageBox.Show("Factura realizada en Documento Serie: " & partes(0) & " Factura " & partes(1), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            '---------------------------------------------------------------------------------------------------
            If generar_factura = 0 Or generar_factura = -1 Or generar_factura = -2 Then
                ' Only generar_factura values 0, -1 and -2 show the report and offer the XML here;
                ' any other value only reports that the files will be emailed.
                Dim dt As New DataTable
                Dim printer As New PrinterSettings
                Dim sNombreImpresora As String = printer.PrinterName
                ' Sheet size and margins are given in inches and converted to centimetres, e.g. 11
                ' × 2.54 = 27.94 and 0.3 × 2.54 = 0.762.
                Dim papelCarta As New Papel(11 * 2.54D, 8.5 * 2.54D, 0.3 * 2.54D, 0.3 * 2.54D, 0.977, 0.977)
                dt = imprimir_factura(partes(1), partes(0), "ECN7809184IA", intcliente)
                '----------------------------------------------------------------------------------------------------------
                frmReporte = New RG.Reports.frmViewer
                frmReporteVisualizador = New frmReporteMain
                With frmReporte
                    .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptFacturaCFDIECN.rdlc"
                    .Maximizado = True
                    ' TopLevel False lets the viewer sit inside frmReporteVisualizador, which is
                    ' shown modally. Both are disposed once it closes.
                    .TopLevel = False
                    .TopMost = True
                    .Tipo_Consulta = frmViewer.TipoConsulta.Dataset
                    .FormularioPadre = frmReporteVisualizador
                    .Datos = dt
                    .Iniciar()
                End With
                frmReporteVisualizador.ShowDialog()
                frmReporte.Dispose()
                frmReporteVisualizador.Dispose()
                '---------------------------------------------------------------------------------------
                Dim file As New SaveFileDialog
                file.Filter = "XML|*.xml"
                file.DefaultExt = ".xml"
                file.AddExtension = True
                ' The suggested name joins the fixed identifier with the series and number, e.g.
                ' identifier-series-number. file_direccion keeps this suggested name, not the path
                ' the user finally picks.
                file.FileName = "ECN7809184IA-" & partes(0) & "-" & partes(1)
                file_direccion = file.FileName
                If file.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The XML is fetched and written only when the user confirms the dialog;
                    ' cancelling skips it, but the invoice stays issued.
                    obtener_xml(file.FileName, partes(1), partes(0), "ECN7809184IA")
                End If
                file.Dispose()
                '---------------------------------------------------------------------------------------
            Else
                MessageBox.Show("Los archivos se mandaran por correo hasta que se emitan!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            '----------------------------------------------------------------------------------------------------
            limpiar()
        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------------------

End Class
