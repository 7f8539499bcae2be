' Records fuel remissions (dispatch notes) and prints them. The operator picks a type, fuel, load
' position, operator, vehicle, clients, price and IEPS through modal catalog dialogs, and those
' dialogs leave their results in shared Globales fields. guardar checks that state in a fixed
' order and makes one web-service call per filled client slot (1 to 7). Each call returns a
' consecutive number, which imprimir turns into a report straight away. limpiar is the single
' reset point: it runs on load, on Nuevo and Pedidos, and after a save, a cancellation or a
' revision, so no client slot or selection carries over to the next remission.
Imports RG

Public Class frmRemision
    ''' <summary>
    ''' Report viewer. imprimir replaces it with a new instance on every print, so this initial
    ''' instance only holds the field until the first print.
    ''' </summary>
    Private WithEvents frmReporte As New RG.Reports.frmViewer
    ''' <summary>
    ''' Parent form handed to the viewer. It is also re-created on each print.
    ''' </summary>
    Private frmReporteVisualizador As New frmReporteMain
    Private Sub frmRemision_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Sets the thread culture to en-US so that text-to-number conversions use a period as
            ' the decimal separator, for example txtPrecio into precioprod, CDbl(txtLitros.Text)
            ' and FormatNumber.
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
            Me.Name = "frmRemision"
            ' Starts the form from the same blank state used after every save, so load and Nuevo
            ' behave the same.
            limpiar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears every Globales value that the catalog dialogs fill and resets the visible fields. It
    ''' also rebuilds the toolbar: QuitarBotones removes the old buttons before the three are added
    ''' again, so repeated calls do not duplicate them.
    ''' </summary>
    Sub limpiar()
        Globales.precio_litro = 0
        Globales.Motivo_Remision_Cancelacion = ""
        Globales.intPedido = 0
        Globales.busca_area = False
        Globales.num_litros_remision = 0
        ' Both dates restart at the current moment, so a fresh form passes guardar's rule that the
        ' remission date is not after the delivery date.
        dtFechaEntrega.Value = Now
        dtFechaRemision.Value = Now
        BarraMenu.QuitarBotones()
        MensajeError.Clear()
        'LIMPIAR EL PRECIO Y IEPS
        txtPrecio.Text = ""
        txtIEPS.Text = ""
        Globales.ieps = 0
        Globales.precioprod = 0
        Globales.modificacion_remision = False
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Claro
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette)
        BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo)
        BarraMenu.AgregarBoton("Pedidos", My.Resources.clientes)
        BarraMenu.Titulo = "Remisiones"
        BarraMenu.CerrarVisible = True
        ' An ID of "0" goes to the web service as the remission id on a new save.
        txtID.Text = "0"
        ' "No asignado" is only display text. guardar validates the numeric Globales ids
        ' (intCombustible, intoperador, idvehiculo), not these captions.
        txtCombustible.Text = "No asignado"
        txtLitros.Text = ""
        txtPosicionCarga.Text = "No asignado"
        txtTotalizador.Text = ""
        txtNombreOperador.Text = "No asignado"
        txtNombreVehiculo.Text = "No asignado"
        txtKm.Text = ""
        txtCliente.Text = "No asignado"
        txtTipoRemision.Text = "No asignado"
        Globales.idvehiculo = 0
        Globales.intCombustible = 0
        Globales.intposicion = 0
        Globales.strserie = ""
        Globales.intfactura = 0
        Globales.inttipoRemision = 0
        Globales.intTanqueDestino = 0
        Globales.intoperador = 0
        ' The foreign-tank field and its F5 label stay hidden until F2 picks type 1 or 3.
        lblF5.Visible = False
        txtTanqueDestino.Visible = False
        txtPrecio.Enabled = False
        txtIEPS.Enabled = False
        txtTanqueDestino.Text = ""
        'FECHAS
        dtFechaRemision.Enabled = True
        dtFechaEntrega.Enabled = True
        'LITROS
        txtLitros.Enabled = True
        'TOTALIZADOR
        txtTotalizador.Enabled = True
        'KM
        txtKm.Enabled = True
        'TAD
        txtTAD.Visible = False
        lblTAD.Visible = False
        Globales.IDTAD = 0
        'RESETEO DE LAS VARIABLES DE MULTICLIENTE
        Globales.intcliente1RemisionRevision = 0
        Globales.intcliente2RemisionRevision = 0
        Globales.intcliente3RemisionRevision = 0
        Globales.intcliente4RemisionRevision = 0
        Globales.intcliente5RemisionRevision = 0
        Globales.intcliente6RemisionRevision = 0
        Globales.intcliente7RemisionRevision = 0
        Globales.strDireccionEntrega1 = ""
        Globales.strDireccionEntrega2 = ""
        Globales.strDireccionEntrega3 = ""
        Globales.strDireccionEntrega4 = ""
        Globales.strDireccionEntrega5 = ""
        Globales.strDireccionEntrega6 = ""
        Globales.strDireccionEntrega7 = ""
        Globales.strSellos1 = ""
        Globales.strSellos2 = ""
        Globales.strSellos3 = ""
        Globales.strSellos4 = ""
        Globales.strSellos5 = ""
        Globales.strSellos6 = ""
        Globales.strSellos7 = ""
        Globales.intLitrosCliente1 = 0
        Globales.intLitrosCliente2 = 0
        Globales.intLitrosCliente3 = 0
        Globales.intLitrosCliente4 = 0
        Globales.intLitrosCliente5 = 0
        Globales.intLitrosCliente6 = 0
        Globales.intLitrosCliente7 = 0
        Globales.strnombrecliente1 = ""
        Globales.strnombrecliente2 = ""
        Globales.strnombrecliente3 = ""
        Globales.strnombrecliente4 = ""
        Globales.strnombrecliente5 = ""
        Globales.strnombrecliente6 = ""
        Globales.strnombrecliente7 = ""
        Globales.modificacion_remision = False
        ' Km is hidden and set to "0" by default, so guardar's numeric Km check passes for every
        ' type except 5, where F2 shows the field and empties it for the user to fill.
        lblKilometraje.Visible = False
        txtKm.Text = "0"
        txtKm.Visible = False
        ' Focus moves to Litros, the first field the user types into.
        txtLitros.Focus()
    End Sub
    ''' <summary>
    ''' The toolbar close button simply closes the form; nothing is saved.
    ''' </summary>
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    ''' <summary>
    ''' Dispatches toolbar buttons by their caption text, so a check here only fires for a button
    ''' added under exactly that name.
    ''' </summary>
    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar()
        End If
        ' Clears the form first, so an order picked from the catalog fills a blank remission.
        If Nombre = "Pedidos" Then
            limpiar()
            ' Every catalog use follows this pattern: the dialog gets this form and a
            ' formulario_origen key, then opens modally. This form reads whatever the dialog
            ' stored only after ShowDialog returns.
            frmCatalogo.formulario = Me
            formulario_origen = "frmRemision_Pedidos"
            frmCatalogo.ShowDialog()
        End If
        If Nombre = "Nuevo" Then
            limpiar()
        End If
        If Nombre = "Imprimir" Then
            ' Prints with the ID field and slot-1 address and seals. txtLitros.Text is converted
            ' to the Double parameter on the call.
            imprimir(txtID.Text, txtCliente.Text, txtLitros.Text, strDireccionEntrega1, strSellos1)
        End If
        If Nombre = "Revisión" Then
            ' The revision dialog runs modally, and the form is cleared only after it closes.
            revision()
            limpiar()
        End If
        If Nombre = "Cancelar" Then
            ' The reason dialog opens only when no reason is stored yet. After a successful
            ' cancellation, limpiar empties the reason, so the next cancellation asks again.
            If Motivo_Remision_Cancelacion = "" Then
                ID_Remision_Cancelacion = txtID.Text
                frmCancelacionRemision.ShowDialog()
            End If
            ' A reason shorter than the 10 characters frmCancelacionRemision asks for stops the
            ' cancellation silently.
            If Motivo_Remision_Cancelacion <> "" And Len(Motivo_Remision_Cancelacion) >= 10 Then
                ' Nothing is sent to the service unless the user answers Yes. Answering No keeps
                ' the form and the entered reason.
                If MessageBox.Show("REALMENTE DESEA REALIZAR LA CANCELACION DE ESTA REMISION?", "MENSAJE DE SISTEMA", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    ' Cancels through the V5 service call, which takes the reason as its last
                    ' argument. It sends the form's current values with 4 in the position where
                    ' guardar sends 1.
                    ws.GuardaSalidaCombustible_V5(txtID.Text, intdallavio_session, intcliente, intoperador, 0, idvehiculo, intposicion, txtLitros.Text, strSellos1, strDireccionEntrega1, dtFechaEntrega.Value, txtTotalizador.Text, txtTotalizador.Text, txtKm.Text, inttipoRemision, 4, usuario_session, maquina_session, intCombustible, inttipoRemision, intTanqueDestino, dtFechaRemision.Value, intfactura, strserie, txtCliente.Text, txtID.Text, precioprod, ieps, 0, 0, txtID.Text, IDTAD, intPedido, Motivo_Remision_Cancelacion)
                    MessageBox.Show("REMISIÓN N° " & txtID.Text & " CANCELADA EXITOSAMENTE ", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Clears the form so the cancelled remission cannot be saved or cancelled
                    ' again from the same screen.
                    limpiar()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the multi-client dialog with this form as its owner. F8 has already stored
    ''' num_litros_remision and precio_litro for it.
    ''' </summary>
    Private Sub multicliente()
        frmRemisionMultiple.formulario = Me
        frmRemisionMultiple.ShowDialog()
    End Sub
    ''' <summary>
    ''' Copies the current remission into the receiving dialog and puts the whole quantity on client
    ''' 1.
    ''' </summary>
    Private Sub revision()
        frmRecepcionRemision.formulario = Me
        frmRecepcionRemision.txtCombustible.Text = txtCombustible.Text
        frmRecepcionRemision.txtID.Text = txtID.Text
        frmRecepcionRemision.txtLitros.Text = txtLitros.Text
        frmRecepcionRemision.dtFechaRemision.Value = dtFechaRemision.Value
        ' Slot 1 of the shared client list takes the form's current client before the dialog
        ' opens.
        intcliente1RemisionRevision = intcliente
        frmRecepcionRemision.lblCliente1.Text = txtCliente.Text
        ' CDbl is applied here, so Litros must hold a number when a revision is started.
        frmRecepcionRemision.txtLitros1.Text = CDbl(txtLitros.Text)
        'FORMULAS PARA OBTENER LA SUMATORIA (INFORMATIVO, SOLO PARA EL OPERADOR)
        frmRecepcionRemision.lblSumaLitros.Text = FormatNumber(txtLitros.Text, 2)
        frmRecepcionRemision.ShowDialog()
    End Sub
    ''' <summary>
    ''' valor is the remission number printed on the report. The remaining arguments are per-client
    ''' values, so guardar can print one report per saved slot.
    ''' </summary>
    Private Sub imprimir(ByVal valor As String, ByVal nombre_cliente_remision As String, ByVal litros_remision_impresion As Double, ByVal direccion As String, ByVal sellos As String)
        ' The local DataTable named datos hides the class function datos() inside this method.
        Dim datos As DataTable = New DataTable, impresora As String
        ' An empty number falls back to the form's ID field.
        If valor = "" Then
            valor = txtID.Text
        End If
        Dim pr As New Printing.PrinterSettings
        impresora = pr.PrinterName
        Dim papel As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        ' Builds the report rows from the arguments plus the form's dates, fuel, vehicle and
        ' operator fields and the session values, so these controls must still hold the saved
        ' remission when imprimir runs.
        datos = reporte_remision_impresion(valor, dtFechaRemision.Value, dtFechaEntrega.Value, nombre_cliente_remision, dallavio_session, litros_remision_impresion, txtCombustible.Text, txtNombreVehiculo.Text, sellos, txtNombreOperador.Text, telefonoDallavio, direccion)
        ' A fresh viewer and parent form on each call let guardar open several reports in a row,
        ' one per client slot.
        frmReporte = New RG.Reports.frmViewer
        frmReporteVisualizador = New Fenmebex.frmReporteMain
        frmReporte.TopMost = True
        With frmReporte
            .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptReporteRemision.rdlc"
            .Maximizado = True
            ' Iniciar is called last, after the report path, data and parent form are set.
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.ControlRemoto
            .FormularioPadre = frmReporteVisualizador
            .Datos = datos
            .Iniciar()
        End With
        MensajeError.Clear()
    End Sub
    ''' <summary>
    ''' Validates the remission and saves one record per filled client slot. The checks are nested,
    ''' so only the first failing rule gets an error mark and nothing is saved. The order is: type,
    ''' dates, fuel, litros, TAD for type 7, load position, totalizer, operator, vehicle, km, client
    ''' 1, price, IEPS, then TAD for type 8.
    ''' </summary>
    Private Sub guardar()
        Dim cuenta As Integer, consecutivo As String, letra_sellos As String, direccion As String
        consecutivo = ""
        letra_sellos = ""
        direccion = ""
        MensajeError.Clear()
        ' Type 0 means none was picked; limpiar resets it to 0 and F2 sets it.
        If inttipoRemision = 0 Then
            MensajeError.SetError(txtTipoRemision, "Favor de indicar el tipo de Remisión!")
        Else
            ' Compares dates only, so a remission and a delivery on the same day pass whatever
            ' their times.
            If dtFechaRemision.Value.Date > dtFechaEntrega.Value.Date Then
                MensajeError.SetError(dtFechaRemision, "La fecha de remisión no puede ser mayor a la fecha de entrega!")
            Else
                ' DateDiff counts calendar days. A remission on day 1 and a delivery on day 9 give
                ' 8, which is rejected; day 8 gives 7, which is allowed.
                If DateDiff("d", dtFechaRemision.Value, dtFechaEntrega.Value) > 7 Then
                    MensajeError.SetError(dtFechaRemision, "La fecha de entrega no puede ser mayor a 7 dias de la remisión")
                Else
                    If intCombustible = 0 Then
                        MensajeError.SetError(txtCombustible, "Favor de indicar el tipo de combustible!")
                    Else
                        If txtLitros.Text = "" Or IsNumeric(txtLitros.Text) = False Then
                            MensajeError.SetError(txtLitros, "El concepto Litros se tiene que definir!")
                            txtLitros.Focus()
                        Else
                            ' Type 7 checks its TAD early and leaves with Exit Sub. The same
                            ' missing TAD for type 8 is only caught near the end of the chain.
                            If inttipoRemision = 7 Then
                                If IDTAD = 0 Then
                                    MensajeError.SetError(txtTAD, "Se tiene que la TAD para el Traslado!")
                                    Exit Sub
                                End If
                            End If

                            ' The position text must be non-empty and must not equal the compared
                            ' caption exactly. F2 writes "NO APLICA" for types 7 and 9.
                            If txtPosicionCarga.Text = "" Or txtPosicionCarga.Text = "No Asignado" Then
                                MensajeError.SetError(txtPosicionCarga, "Se tiene que indicar la posicion de carga!")
                            Else
                                If txtTotalizador.Text = "" Or IsNumeric(txtTotalizador.Text) = False Then
                                    MensajeError.SetError(txtTotalizador, "Se tiene que indicar el totalizador de la posición!")
                                Else
                                    If intoperador = 0 Then
                                        MensajeError.SetError(txtNombreOperador, "Se tiene que indicar el operador!")
                                    Else
                                        If idvehiculo = 0 Then
                                            MensajeError.SetError(txtNombreVehiculo, "Se tiene que indicar la unidad a realizar el viaje")
                                        Else
                                            ' Km only needs typing for type 5. For other types it
                                            ' stays "0" from limpiar or F2.
                                            If txtKm.Text = "" Or IsNumeric(txtKm.Text) = False Then
                                                MensajeError.SetError(txtKm, "Favor de especificar el KM de la unidad")
                                                txtKm.Focus()
                                            Else
                                                ' datos() returns text, so "0" is compared with 0
                                                ' through late-bound conversion. Slot 1 is filled by
                                                ' the revision flow, by selection dialogs or by the
                                                ' multi-client dialog.
                                                If datos(1, "cliente") = 0 Then
                                                    MensajeError.SetError(txtCliente, "Favor de indicar el cliente #1, debe tener valor el primer registro!")
                                                Else
                                                    If txtPrecio.Text = "" Or IsNumeric(txtPrecio.Text) = False Then
                                                        MensajeError.SetError(txtPrecio, "Favor de indicar el Precio Unitario!")
                                                        txtPrecio.Focus()
                                                    Else
                                                        ' Saves the price to the shared field now, so the
                                                        ' service call below and the other dialogs read the
                                                        ' validated value. The en-US culture set on load
                                                        ' governs this conversion.
                                                        precioprod = txtPrecio.Text
                                                        If txtIEPS.Text = "" Or IsNumeric(txtIEPS.Text) = False Then
                                                            MensajeError.SetError(txtIEPS, "Favor de indicar el IEPS!")
                                                            txtIEPS.Focus()
                                                        Else
                                                            ieps = txtIEPS.Text
                                                            ' For type 8 a TAD is also required; KeyDown
                                                            ' shows the TAD field for types 7, 8 and 9.
                                                            If inttipoRemision = 8 And IDTAD = 0 Then
                                                                MensajeError.SetError(txtTAD, "Favor de indicar la TAD!")
                                                                txtTAD.Focus()
                                                            Else
                                                                ' A new remission sends each slot's own litros and
                                                                ' name; the modification branch below sends the
                                                                ' form's litros and client text for each slot.
                                                                If modificacion_remision = False Then
                                                                    ' Slots are visited in order 1 to 7, and empty slots
                                                                    ' (client 0) are skipped. For example, clients in
                                                                    ' slots 1 and 3 give two saves and two reports.
                                                                    For cuenta = 1 To 7
                                                                        If datos(cuenta, "cliente") <> 0 Then
                                                                            consecutivo = ""
                                                                            ' Each of the seven branches assigns both direccion
                                                                            ' and letra_sellos, so no value leaks from one slot
                                                                            ' to the next.
                                                                            If cuenta = 1 Then
                                                                                direccion = strDireccionEntrega1
                                                                                letra_sellos = strSellos1
                                                                            End If
                                                                            If cuenta = 2 Then
                                                                                direccion = strDireccionEntrega2
                                                                                letra_sellos = strSellos2
                                                                            End If
                                                                            If cuenta = 3 Then
                                                                                direccion = strDireccionEntrega3
                                                                                letra_sellos = strSellos3
                                                                            End If
                                                                            If cuenta = 4 Then
                                                                                direccion = strDireccionEntrega4
                                                                                letra_sellos = strSellos4
                                                                            End If
                                                                            If cuenta = 5 Then
                                                                                direccion = strDireccionEntrega5
                                                                                letra_sellos = strSellos5
                                                                            End If
                                                                            If cuenta = 6 Then
                                                                                direccion = strDireccionEntrega6
                                                                                letra_sellos = strSellos6
                                                                            End If
                                                                            If cuenta = 7 Then
                                                                                direccion = strDireccionEntrega7
                                                                                letra_sellos = strSellos7
                                                                            End If
                                                                            ' The service returns the consecutive number that
                                                                            ' identifies the saved record. It is passed to
                                                                            ' imprimir, so each report shows the number of its
                                                                            ' own saved record.
                                                                            consecutivo = ws.GuardaSalidaCombustible_V4(txtID.Text, intdallavio_session, datos(cuenta, "cliente"), intoperador, 0, idvehiculo, intposicion, datos(cuenta, "litros"), letra_sellos, direccion, dtFechaEntrega.Value, txtTotalizador.Text, txtTotalizador.Text, txtKm.Text, inttipoRemision, 1, usuario_session, maquina_session, intCombustible, inttipoRemision, intTanqueDestino, dtFechaRemision.Value, intfactura, strserie, datos(cuenta, "nombre"), txtID.Text, precioprod, ieps, 0, 0, txtID.Text, IDTAD, intPedido)
                                                                            imprimir(consecutivo, datos(cuenta, "nombre"), datos(cuenta, "litros"), direccion, letra_sellos)
                                                                        End If
                                                                    Next
                                                                    ' Clearing only after the loop keeps the form's
                                                                    ' dates, fuel, vehicle and operator available to
                                                                    ' every imprimir call.
                                                                    limpiar()
                                                                Else
                                                                    For cuenta = 1 To 7
                                                                        If datos(cuenta, "cliente") <> 0 Then
                                                                            consecutivo = ""
                                                                            If cuenta = 1 Then
                                                                                direccion = strDireccionEntrega1
                                                                                letra_sellos = strSellos1
                                                                            End If
                                                                            If cuenta = 2 Then
                                                                                direccion = strDireccionEntrega2
                                                                                letra_sellos = strSellos2
                                                                            End If
                                                                            If cuenta = 3 Then
                                                                                direccion = strDireccionEntrega3
                                                                                letra_sellos = strSellos3
                                                                            End If
                                                                            If cuenta = 4 Then
                                                                                direccion = strDireccionEntrega4
                                                                                letra_sellos = strSellos4
                                                                            End If
                                                                            If cuenta = 5 Then
                                                                                direccion = strDireccionEntrega5
                                                                                letra_sellos = strSellos5
                                                                            End If
                                                                            If cuenta = 6 Then
                                                                                direccion = strDireccionEntrega6
                                                                                letra_sellos = strSellos6
                                                                            End If
                                                                            If cuenta = 7 Then
                                                                                direccion = strDireccionEntrega7
                                                                                letra_sellos = strSellos7
                                                                            End If
                                                                            ' This call uses txtLitros and txtCliente instead of
                                                                            ' the per-slot values from datos(); only the client
                                                                            ' id, address and seals vary by slot.
                                                                            consecutivo = ws.GuardaSalidaCombustible_V4(txtID.Text, intdallavio_session, datos(cuenta, "cliente"), intoperador, 0, idvehiculo, intposicion, txtLitros.Text, letra_sellos, direccion, dtFechaEntrega.Value, txtTotalizador.Text, txtTotalizador.Text, txtKm.Text, inttipoRemision, 1, usuario_session, maquina_session, intCombustible, inttipoRemision, intTanqueDestino, dtFechaRemision.Value, intfactura, strserie, txtCliente.Text, txtID.Text, precioprod, ieps, 0, 0, txtID.Text, IDTAD, intPedido)
                                                                            imprimir(consecutivo, txtCliente.Text, txtLitros.Text, direccion, letra_sellos)
                                                                        End If
                                                                    Next
                                                                    ' Same reset as the new-remission path: every slot
                                                                    ' is cleared after all saves and prints.
                                                                    limpiar()
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Reads one of the seven client slots from Globales by slot number 1 to 7 and field name
    ''' "cliente", "litros" or "nombre". Numbers come back as text, for example slot 3 with "litros"
    ''' returns intLitrosCliente3 converted to a string.
    ''' </summary>
    Public Function datos(ByVal id As Integer, ByVal dato As String)
        ' Any other id or field name leaves this empty string as the result.
        Dim valor As String = ""
        If id = 1 Then
            If dato = "cliente" Then
                valor = intcliente1RemisionRevision
            End If
            If dato = "litros" Then
                valor = intLitrosCliente1
            End If
            If dato = "nombre" Then
                valor = strnombrecliente1
            End If
        End If
        If id = 2 Then
            If dato = "cliente" Then
                valor = intcliente2RemisionRevision
            End If
            If dato = "litros" Then
                valor = intLitrosCliente2
            End If
            If dato = "nombre" Then
                valor = strnombrecliente2
            End If
        End If
        If id = 3 Then
            If dato = "cliente" Then
                valor = intcliente3RemisionRevision
            End If
            If dato = "litros" Then
                valor = intLitrosCliente3
            End If
            If dato = "nombre" Then
                valor = strnombrecliente3
            End If
        End If
        If id = 4 Then
            If dato = "cliente" Then
                valor = intcliente4RemisionRevision
            End If
            If dato = "litros" Then
                valor = intLitrosCliente4
            End If
            If dato = "nombre" Then
                valor = strnombrecliente4
            End If
        End If
        If id = 5 Then
            If dato = "cliente" Then
                valor = intcliente5RemisionRevision
            End If
            If dato = "litros" Then
                valor = intLitrosCliente5
            End If
            If dato = "nombre" Then
                valor = strnombrecliente5
            End If
        End If
        If id = 6 Then
            If dato = "cliente" Then
                valor = intcliente6RemisionRevision
            End If
            If dato = "litros" Then
                valor = intLitrosCliente6
            End If
            If dato = "nombre" Then
                valor = strnombrecliente6
            End If
        End If
        If id = 7 Then
            If dato = "cliente" Then
                valor = intcliente7RemisionRevision
            End If
            If dato = "litros" Then
                valor = intLitrosCliente7
            End If
            If dato = "nombre" Then
                valor = strnombrecliente7
            End If
        End If
        Return valor
    End Function
    ''' <summary>
    ''' Keyboard shortcuts: F1 to F9 open catalog or helper dialogs, Enter moves to the next field
    ''' and Escape closes the form. The error marks are cleared on every key press before the key is
    ''' handled.
    ''' </summary>
    Private Sub frmRemision_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        MensajeError.Clear()
        If e.KeyCode = Keys.F5 Then F5()
        ' After picking a remission with F1, the TAD field follows the type that pick left in
        ' inttipoRemision: shown for 7, 8 and 9, hidden otherwise.
        If e.KeyCode = Keys.F1 Then
            F1()
            If inttipoRemision = 7 Or inttipoRemision = 8 Or inttipoRemision = 9 Then
                txtTAD.Visible = True
                lblTAD.Visible = True
            Else
                txtTAD.Visible = False
                lblTAD.Visible = False
            End If
        End If
        ' After F2 picks the type, the fields that depend on it are set up. Types 7 and 9 fix the
        ' position, type 9 takes the session's own TAD, and type 8 asks for a TAD.
        If e.KeyCode = Keys.F2 Then
            F2()
            If inttipoRemision = 7 Or inttipoRemision = 9 Then
                ' Type 7 clears any previous TAD, so guardar's type-7 check forces the user to
                ' pick one with F9.
                If inttipoRemision = 7 Then
                    txtTAD.Visible = True
                    lblTAD.Visible = True
                    txtTAD.Text = ""
                    txtPosicionCarga.Text = "NO APLICA"
                    IDTAD = 0
                    intposicion = 13
                End If
                ' Type 9 fills the TAD from the session, so guardar needs no extra selection for
                ' it.
                If inttipoRemision = 9 Then
                    txtTAD.Visible = True
                    lblTAD.Visible = True
                    txtTAD.Text = dallavio_session
                    txtPosicionCarga.Text = "NO APLICA"
                    IDTAD = intdallavio_session
                    intposicion = 13
                End If
            Else
                ' For all other types the position and TAD are reset, so a previous type 7 or 9
                ' choice cannot carry over. Only type 8 keeps the TAD field visible, since guardar
                ' requires a TAD for it.
                txtTAD.Visible = (inttipoRemision = 8)
                lblTAD.Visible = (inttipoRemision = 8)
                txtTAD.Text = ""
                txtPosicionCarga.Text = "No Asignado"
                intposicion = 0
                IDTAD = 0
            End If
            ' Km is requested only for type 5. Any other type gets the hidden "0" that passes
            ' guardar's numeric check.
            If inttipoRemision <> 5 Then
                txtKm.Visible = False
                txtKm.Text = "0"
                lblKilometraje.Visible = False
            Else
                txtKm.Visible = True
                txtKm.Text = ""
                lblKilometraje.Visible = True
            End If

        End If
        If e.KeyCode = Keys.F3 Then F3()
        If e.KeyCode = Keys.F4 Then F4()
        If e.KeyCode = Keys.F6 Then F6()
        If e.KeyCode = Keys.F7 Then F7()
        If e.KeyCode = Keys.F8 Then F8()
        ' F9 opens the TAD catalog. Types 7 and 8 need a TAD before guardar will save.
        If e.KeyCode = Keys.F9 Then
            frmCatalogo.formulario = Me
            formulario_origen = "frmRemision_TADS"
            frmCatalogo.ShowDialog()
        End If

        ' Enter acts as Tab, moving focus to the next control.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
        ' Escape closes the form without saving.
        If e.KeyCode = Keys.Escape Then Me.Close()

    End Sub
    ''' <summary>
    ''' The label clicks call only the F-routines, except F2, which goes through KeyDown. The TAD
    ''' visibility update that follows F1 lives in KeyDown and does not run on a click.
    ''' </summary>
    Private Sub lblF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF1.Click
        F1()
    End Sub
    ''' <summary>
    ''' Opens the catalog to load an existing remission by its ID.
    ''' </summary>
    Private Sub F1()
        frmCatalogo.formulario = Me
        formulario_origen = "frmRemision_IDRemision"
        frmCatalogo.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the type catalog, then shows the foreign-tank field and F5 label only for types 1 and
    ''' 3, matching the types F5 accepts.
    ''' </summary>
    Private Sub F2()
        formulario_origen = "frmRemision_Tipo"
        frmCatalogo.formulario = Me
        frmCatalogo.ShowDialog()
        If inttipoRemision = 1 Or inttipoRemision = 3 Then
            lblF5.Visible = True
            txtTanqueDestino.Visible = True
        Else
            lblF5.Visible = False
            txtTanqueDestino.Visible = False
        End If
    End Sub
    Private Sub F3()
        formulario_origen = "frmRemision_Combustible"
        frmCatalogo.formulario = Me
        frmCatalogo.ShowDialog()
    End Sub
    Private Sub F4()
        formulario_origen = "frmRemision_Posicion"
        frmCatalogo.formulario = Me
        frmCatalogo.ShowDialog()
    End Sub
    ''' <summary>
    ''' Does nothing unless the type is 1 or 3, so the key has no effect before F2 sets one of those
    ''' types.
    ''' </summary>
    Private Sub F5()
        If inttipoRemision = 1 Or inttipoRemision = 3 Then
            frmCatalogo.formulario = Me
            formulario_origen = "frmRemision_Tanque_Foraneo"
            frmCatalogo.ShowDialog()
        End If
    End Sub
    Private Sub F6()
        formulario_origen = "frmRemision_Operador"
        frmCatalogo.formulario = Me
        frmCatalogo.ShowDialog()
    End Sub
    Private Sub F7()
        formulario_origen = "frmRemision_Vehiculos"
        frmCatalogo.formulario = Me
        frmCatalogo.ShowDialog()
        ' After a vehicle is picked, focus moves to Km. For types other than 5 that field is
        ' hidden.
        txtKm.Focus()
    End Sub
    ''' <summary>
    ''' Opens the multi-client split only after a type, numeric litros and a numeric price exist.
    ''' The first failing check is marked and the dialog stays closed.
    ''' </summary>
    Private Sub F8()
        If inttipoRemision = 0 Then
            MensajeError.SetError(txtTipoRemision, "Seleccione tipo de Remisión")
        Else
            If Not IsNumeric(txtLitros.Text) Then
                MensajeError.SetError(txtLitros, "Error en los Litro(s)!")
            Else
                If Not IsNumeric(txtPrecio.Text) Then
                    MensajeError.SetError(txtPrecio, "Seleccione el producto!")
                Else
                    ' Stores the total litros and the price per litre in shared fields for the
                    ' multi-client dialog.
                    num_litros_remision = txtLitros.Text
                    ' In modification mode the user only gets a notice; the dialog still opens
                    ' afterwards.
                    If modificacion_remision = True Then
                        MessageBox.Show("En Modificacion no se puede indicar diferente cliente!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    precio_litro = txtPrecio.Text
                    multicliente()
                End If
            End If
        End If

    End Sub
    Private Sub lblF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF2.Click
        ' Sends a synthetic F2 key to the KeyDown handler, so a click runs the same type-dependent
        ' field setup as the key.
        frmRemision_KeyDown(Me, New System.Windows.Forms.KeyEventArgs(Keys.F2))
    End Sub
    Private Sub lblF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF3.Click
        F3()
    End Sub
    Private Sub lblF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF4.Click
        F4()
    End Sub
    Private Sub lblF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF5.Click
        F5()
    End Sub
    Private Sub lblF6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF6.Click
        F6()
    End Sub
    Private Sub lblF7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF7.Click
        F7()
    End Sub
    Private Sub lblF8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblF8.Click
        F8()
    End Sub
End Class
