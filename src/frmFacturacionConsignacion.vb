' Bills consignment delivery notes for one client through a form that uses shared global state
' throughout. Client, area and extra billing data are set in that state by dialogs opened from F4,
' F5 and the Config button. The amount is typed here. Facturar checks the inputs and calls
' Facturacion_Consignacion. It then looks up the client's latest invoice as a comma-separated
' number and series. When generar_factura is 0, -1 or -2, it shows the printed invoice and offers
' to save its XML. Nuevo and the end of every completed billing call limpiar, which resets the
' shared values and reloads the grid.
Imports RG.Reports

Public Class frmFacturacionConsignacion

    ''' <summary>
    ''' Both viewer fields are replaced with new instances on each print; WithEvents lets
    ''' frmReporte_FormClosed react to the embedded viewer closing.
    ''' </summary>
    Private WithEvents frmReporte As New frmViewer
    Private WithEvents frmReporteVisualizador As New frmReporteMain
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub frmCapturaNotas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The form is assigned to frmCatalogo on every key press, before any dialog is opened.
        frmCatalogo.formulario = Me

        If e.KeyCode = Keys.F4 Then
            formulario_origen = "frmFacturacionConsignacion_Cliente"
            frmCatalogo.ShowDialog()
            ' After the client dialog closes, the grid is reloaded for whatever client intcliente
            ' now holds.
            catalogo_apoyo_remisiones_consignacion(dgResultados, 1, 3, intcliente)

        End If

        If e.KeyCode = Keys.F5 Then
            ' Area selection is refused until a client is chosen, that is, while intcliente is
            ' still 0.
            If intcliente <> 0 Then
            frmCatalogo.formulario = Me
            formulario_origen = "frmFacturacionConsignacion_ClientesArea"
            frmCatalogo.ShowDialog()
            Else
                MessageBox.Show("Favor de seleccionar el cliente a facturar, y despues seleccione el area!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter behaves like Tab, moving focus to the next control.
            SendKeys.Send("{TAB}")
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' This handler and CtrBarraMenusDinamico1_ClickBoton both run on every menu click; this one
    ''' only acts on the name Guardar.
    ''' </summary>
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton

        If Nombre = "Guardar" Then
            MensajeError.Clear()

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the menu with exactly three buttons (Facturar, Config, Nuevo), then resets all
    ''' billing state.
    ''' </summary>
    Private Sub frmCapturaNotas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.BarraMenu.QuitarBotones()
        Me.BarraMenu.Titulo = "F Consigna"
        Me.BarraMenu.CerrarVisible = True
        Me.BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.AmarilloFogaza
        Me.BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro
        Me.BarraMenu.AgregarBoton("Facturar", My.Resources.revision, Nothing)
        Me.BarraMenu.AgregarBoton("Config", My.Resources.agregar_info, Nothing)
        Me.BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo, Nothing)
        Me.Name = "frmFacturacionConsignacion"

        limpiar()
    End Sub

    Private Sub limpiar()
        MensajeError.Clear()
        intcliente = 0
        sumatoria_pesos_remisiones_consignacion = 0
        sumatoria_remisiones_consignacion = 0
        txtImporteAFacturar.Focus()
        txtImporteAFacturar.Text = "0.00"
        txtCliente.Text = ""
        txtSucursal.Text = ""
        txtSumatoria.Text = ""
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

        ' These assignments override the empty strings set just above. A reset therefore leaves
        ' payment form and account non-empty, and "No identificado" passes both payment checks in
        ' facturar.
        formapago_facturacion = "No identificado"
        cuentapago_facturacion = "No identificado"

        observacion_facturacion = ""
        observacion_directa = ""
        dgResultados.DataSource = Nothing
        ' The grid is reloaded with intcliente already 0.
        catalogo_apoyo_remisiones_consignacion(dgResultados, 1, 3, intcliente)
        ' The total is computed after the grid load, so it reflects any sums that load sets; 1500
        ' minus 200 displays 1300 with two decimals.
        txtSumatoria.Text = FormatNumber(sumatoria_remisiones_consignacion - sumatoria_pesos_remisiones_consignacion, 2)
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Config" Then
            observacion_facturacion = ""
            frmAdicionalFactura.Show()
        End If

        If Nombre = "Nuevo" Then
            limpiar()
        End If

        If Nombre = "Facturar" Then
            ' The menu stays disabled while facturar runs, so a second Facturar click cannot start
            ' another billing.
            BarraMenu.Enabled = False
            facturar()
            BarraMenu.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Validation stops at the first failing field and marks it. An amount of "abc" fails
    ''' IsNumeric, and "0" fails the next check.
    ''' </summary>
    Private Sub facturar()

        Dim msgerror As String
        Dim msg As String = ""
        Dim msgaux() As String
        MensajeError.Clear()

        If txtCliente.Text = "" Then
            MensajeError.SetError(txtCliente, "Seleccione un Cliente")
            Exit Sub
        End If

        If txtSucursal.Text = "" Then
            MensajeError.SetError(txtSucursal, "Seleccione una sucursal")
            Exit Sub
        End If

        If IsNumeric(txtImporteAFacturar.Text) = False Then
            MensajeError.SetError(txtImporteAFacturar, "Proporcione una cantidad a facturar valida!")
            Exit Sub
        End If

        ' Zero and negative amounts are rejected.
        If CDbl(txtImporteAFacturar.Text) <= 0 Then
            MensajeError.SetError(txtImporteAFacturar, "No se puede facturar 0.00 (ceros)")
            Exit Sub
        End If
        If formapago_facturacion = "" Then
            MsgBox("Favor de proporcionar la forma de pago")
            Exit Sub
        End If

        ' Any account value shorter than four characters is rejected, including the empty string.
        If Len(cuentapago_facturacion) < 4 Then
            MsgBox("Favor de indicar minimo 4 posiciones en la cuenta de pago")
            Exit Sub
        End If

        msgerror = ""
        ' The four zero arguments and Now are passed as they stand. generar_factura is read again
        ' below to choose the branch.
        Facturacion_Consignacion(intdallavio_session, intcliente, 0, 0, 0, 0, CDbl(txtImporteAFacturar.Text), maquina_session, usuario_session, observacion_facturacion, formapago_facturacion, cuentapago_facturacion, clientearea, clientedepto, CInt(generar_factura), operador_directa, unidad_directa, sellos_directa, entrega_directa, Now)
        msg = busqueda_de_factura_x_cliente(intcliente)
        ' Part 0 is shown as the invoice number and part 1 as the series. Both are reused for the
        ' report, the file name and the XML.
        msgaux = Split(msg, ",")
        MessageBox.Show("Factura Serie: " & msgaux(1) & " Factura " & msgaux(0), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)


        ' Only these three values lead to printing and XML saving; any other value only shows the
        ' email notice.
        If CDbl(generar_factura) = 0 Or CDbl(generar_factura) = -1 Or CDbl(generar_factura) = -2 Then
            'se genero la factura
            Dim tablaimprimir As New DataTable
            Dim settings As New Drawing.Printing.PrinterSettings
            Dim aux As String
            aux = settings.PrinterName
            Dim tam As New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
            tablaimprimir = imprimir_factura(msgaux(0), msgaux(1), "XAXX010101000", intcliente)
            'ARRIBA ESTA PROCEDIMIENTO PARA IMPRIMIR LA FACTURA CAPTURADA

            frmReporte = New frmViewer
            ' New instances are needed because the previous ones were disposed after the last
            ' print.
            frmReporteVisualizador = New frmReporteMain
            With frmReporte

                .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptFacturaCFDIECN.rdlc"
                .Maximizado = True
                ' TopLevel False lets the viewer be hosted inside frmReporteVisualizador, which is
                ' shown modally below.
                .TopLevel = False
                .TopMost = True

                .Tipo_Consulta = frmViewer.TipoConsulta.Texto_Datagridview

                .FormularioPadre = frmReporteVisualizador
                .Datos = tablaimprimir

                .Iniciar(Nothing)
            End With
            frmReporteVisualizador.ShowDialog()
            frmReporte.Dispose()
            frmReporteVisualizador.Dispose()

            Dim Guardar As New SaveFileDialog
            Guardar.Filter = "XML|*.xml"
            Guardar.DefaultExt = ".xml"
            Guardar.AddExtension = True
            ' With series A and number 125, the suggested name is XAXX010101000-A-125, and
            ' AddExtension appends .xml.
            Guardar.FileName = "XAXX010101000-" & msgaux(1) & "-" & msgaux(0)
            ' file_direccion takes the suggested name before the dialog opens, so it does not
            ' reflect a name the user changes.
            file_direccion = Guardar.FileName

            If Guardar.ShowDialog = DialogResult.OK Then
                obtener_xml(Guardar.FileName, msgaux(0), msgaux(1), "XAXX010101000")
            End If
            Guardar.Dispose()

        Else
            'no se genera la factura
            MessageBox.Show("Los archivos se mandaran por correo hasta que se emitan!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
        ' This message appears after both branches, and limpiar then resets the form for the next
        ' invoice.
        MsgBox("Se han mandado las factura(s) por correo, favor de revisar!")
        limpiar()
    End Sub

    ''' <summary>
    ''' Closing the embedded viewer also closes its modal host, which lets ShowDialog in facturar
    ''' return.
    ''' </summary>
    Private Sub frmReporte_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles frmReporte.FormClosed
        frmReporteVisualizador.Close()
    End Sub

End Class
