''' <summary>
''' Reviews a fuel delivery note (remisión). It checks the litre fields, requires the note total to
''' equal delivered plus returned litres, and saves through ws.GuardaSalidaCombustible_V5. When
''' litres were returned, it saves a second linked record and prints it. Load forces the en-US
''' culture before limpiar resets the screen, and pressing Guardar runs guardar_revision. Saving
''' depends on module-level values such as intcliente1RemisionRevision, inttipoRemision and
''' idvehiculo. It also needs `formulario` to hold the calling frmRemision, from which it reads the
''' delivery date, totalizer and kilometres.
''' </summary>
Public Class frmRecepcionRemision
    ''' <summary>
    ''' Must be set before Guardar is pressed. guardar_revision assigns it to a frmRemision
    ''' variable, so Nothing or another form type raises an exception that the Catch turns into a
    ''' message and closes this form.
    ''' </summary>
    Public Property formulario As Object
    ''' <summary>
    ''' Replaced with a new instance on every print in imprimir_relleno. Because it is WithEvents,
    ''' any handlers follow the current instance.
    ''' </summary>
    Private WithEvents frmReporte As New RG.Reports.frmViewer
    Dim frmReporteVisualizador As New frmReporteMain 'SE CREA E INSTANCIA EL FORMULARIO PADRE DEL VIEWER
    ''' <summary>
    ''' Puts the form in its starting state: extra clients 2 to 7 unassigned with zero litres, and a
    ''' menu with a single Guardar button.
    ''' </summary>
    Private Sub limpiar()
        lblCliente2.Text = "No asignado"
        lblCliente3.Text = "No asignado"
        lblCliente4.Text = "No asignado"
        lblCliente5.Text = "No asignado"
        lblCliente6.Text = "No asignado"
        lblCliente7.Text = "No asignado"
        ' The sum shows only txtLitros1 because the returned litres are set to zero below.
        ' FormatNumber needs txtLitros1 to hold a number at this point.
        lblSumaLitros.Text = FormatNumber(txtLitros1.Text, 2)
        txtLitros2.Text = "0"
        txtLitros3.Text = "0"
        txtLitros4.Text = "0"
        txtLitros5.Text = "0"
        txtLitros6.Text = "0"
        txtLitros7.Text = "0"

        ' Clears the shared ids for clients 2 to 7 only. intcliente1RemisionRevision is kept
        ' because the save sends it.
        intcliente2RemisionRevision = 0
        intcliente3RemisionRevision = 0
        intcliente4RemisionRevision = 0
        intcliente5RemisionRevision = 0
        intcliente6RemisionRevision = 0
        intcliente7RemisionRevision = 0

        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Azul
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        ' The button text "Guardar" is the same string that ClickBoton compares against, so
        ' renaming it here disables saving.
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        BarraMenu.Titulo = "Rev. Remisión"
        BarraMenu.CerrarVisible = True
        txtDevolucion.Text = "0.00"
        txtLitros1.Select()
    End Sub
    Private Sub frmRecepcionRemision_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Applies to the whole UI thread. It makes IsNumeric, CDbl, CDec and FormatNumber read and
        ' write a period decimal separator, so "950.5" parses as 950.5 whatever the machine's
        ' regional settings.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
        limpiar()
    End Sub
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub
    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar_revision()
        End If
    End Sub
    Private Sub frmRemision_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Every key press clears the error marks and registers this form in
        ' frmCatalogo.formulario. F1 to F7 currently do nothing.
        MensajeError.Clear()
        frmCatalogo.formulario = Me
        If e.KeyCode = Keys.F1 Then
        End If
        If e.KeyCode = Keys.F2 Then
        End If
        If e.KeyCode = Keys.F3 Then
        End If
        If e.KeyCode = Keys.F4 Then
        End If
        If e.KeyCode = Keys.F5 Then
        End If
        If e.KeyCode = Keys.F6 Then
        End If
        If e.KeyCode = Keys.F7 Then
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter behaves like Tab and moves focus to the next control.
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub guardar_revision()
        Dim idremision_revision_relleno As Integer = 0
        Try
            MensajeError.Clear()
            Dim frm As frmRemision
            frm = formulario
            ' Each bad field is flagged and replaced with "0", but the save goes on. For example,
            ' if txtLitros1 holds "abc", it counts as 0 in the total check below.
            If txtLitros1.Text = "" Or Not IsNumeric(txtLitros1.Text) Then
                MensajeError.SetError(txtLitros1, "Dato incorrecto")
                txtLitros1.Text = "0"
            End If
            If txtDevolucion.Text = "" Or Not IsNumeric(txtDevolucion.Text) Then
                MensajeError.SetError(txtDevolucion, "Dato incorrecto")
                txtDevolucion.Text = "0"
            End If
            If txtLitros2.Text = "" Or Not IsNumeric(txtLitros2.Text) Then
                MensajeError.SetError(txtLitros2, "Dato incorrecto")
                txtLitros2.Text = "0"
            End If
            If txtLitros3.Text = "" Or Not IsNumeric(txtLitros3.Text) Then
                MensajeError.SetError(txtLitros3, "Dato incorrecto")
                txtLitros3.Text = "0"
            End If
            If txtLitros4.Text = "" Or Not IsNumeric(txtLitros4.Text) Then
                MensajeError.SetError(txtLitros4, "Dato incorrecto")
                txtLitros4.Text = "0"
            End If
            If txtLitros5.Text = "" Or Not IsNumeric(txtLitros5.Text) Then
                MensajeError.SetError(txtLitros5, "Dato incorrecto")
                txtLitros5.Text = "0"
            End If
            If txtLitros6.Text = "" Or Not IsNumeric(txtLitros6.Text) Then
                MensajeError.SetError(txtLitros6, "Dato incorrecto")
                txtLitros6.Text = "0"
            End If
            If txtLitros7.Text = "" Or Not IsNumeric(txtLitros7.Text) Then
                MensajeError.SetError(txtLitros7, "Dato incorrecto")
                txtLitros7.Text = "0"
            End If
            lblSumaLitros.Text = FormatNumber(CDbl(txtLitros1.Text) + CDbl(txtDevolucion.Text), 2)
            ' The note total must equal delivered plus returned exactly, compared as Decimal. For
            ' example, 1000 = 950 + 50 passes, but 1000 against 950 + 49.99 stops here with
            ' nothing saved. txtLitros2 to txtLitros7 are checked above but are not part of this
            ' sum.
            If CDec(txtLitros.Text) <> CDec(txtLitros1.Text) + CDec(txtDevolucion.Text) Then
                MensajeError.SetError(lblSumaLitros, "No cuadra la suma de los litros con el total de la remisión!")
                MensajeError.SetError(txtLitros, "No cuadra la suma de los litros con el total de la remisión!")
                Exit Sub
            End If
            ' Updates the reviewed note itself, passing its own ID and inttipoRemision in both
            ' type positions. The totalizer is sent twice, the returned litres go alongside the
            ' delivered ones, and the return value is ignored.
            ws.GuardaSalidaCombustible_V5(CInt(txtID.Text), intdallavio_session, intcliente1RemisionRevision, intoperador, 0, idvehiculo, intposicion, CDbl(txtLitros1.Text), strSellos1, strDireccionEntrega1, frm.dtFechaEntrega.Value, CInt(frm.txtTotalizador.Text), CInt(frm.txtTotalizador.Text), CDbl(frm.txtKm.Text), inttipoRemision, 2, usuario_session, maquina_session, intCombustible, inttipoRemision, CStr(intTanqueDestino), dtFechaRemision.Value, 0, "", lblCliente1.Text, 0, precioprod, ieps, CDbl(txtDevolucion.Text), 1, 0, IDTAD, intPedido, "")
            If CDbl(txtDevolucion.Text) > 0 Then
                ' Runs only when returned litres are above zero. It sends ID 0 and type 8 in both
                ' type positions, passing the reviewed note's ID as a later argument. The
                ' service's return value becomes the new record's number.
                idremision_revision_relleno = CInt(ws.GuardaSalidaCombustible_V5(0, intdallavio_session, intcliente1RemisionRevision, intoperador, 0, idvehiculo, intposicion, CDbl(txtLitros1.Text), strSellos1, strDireccionEntrega1, frm.dtFechaEntrega.Value, CInt(frm.txtTotalizador.Text), CInt(frm.txtTotalizador.Text), CDbl(frm.txtKm.Text), 8, 2, usuario_session, maquina_session, intCombustible, 8, CStr(intTanqueDestino), dtFechaRemision.Value, 0, "", lblCliente1.Text, 0, precioprod, ieps, CDbl(txtDevolucion.Text), 1, CInt(txtID.Text), IDTAD, intPedido, ""))
                ' The date passes through ToShortDateString and CDate, which drops the time and
                ' leaves today's date at midnight.
                imprimir_relleno(CStr(idremision_revision_relleno), lblCliente1.Text, CDbl(txtLitros1.Text), CDate(Now.ToShortDateString), "", "", "", CStr(idvehiculo))
            End If
            ' Only types 1 and 2 show a confirmation. Any other type closes silently after saving.
            If inttipoRemision = 1 Then
                MessageBox.Show("REMISION # " & txtID.Text & " MARCADA COMO REVISADA", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            If inttipoRemision = 2 Then
                MessageBox.Show("REMISION # " & txtID.Text & " MARCADA COMO REVISADA, LISTA PARA FACTURAR", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
            Me.Close()
        Catch ex As Exception
            ' Any failure, including a bad cast, parse or service error, shows the message and
            ' closes the form. If the second service call fails, the first one has already been
            ' sent.
            MsgBox(ex.Message)
            Me.Close()
        End Try
    End Sub
    Private Sub txtLitros1_TextChanged(sender As Object, e As EventArgs) Handles txtLitros1.TextChanged

    End Sub
    ''' <summary>
    ''' Builds a DataTable from the note data and shows the local ECN_rptReporteRelleno.rdlc report
    ''' in a maximized, topmost viewer.
    ''' </summary>
    Private Sub imprimir_relleno(valor As String, nombre_cliente_remision As String, litros_remision_impresion As Double, fecha_entrega As DateTime, sellos As String, direccion As String, operador As String, vehiculo As String)
        If valor = "" Then
            ' An empty number falls back to the reviewed note's ID, so the report then prints that
            ' note.
            valor = txtID.Text
        End If
        Dim tablaCliente As New DataTable
        '----------CONFIGURACION DE HOJA---------
        Dim MyPrinterSettings As New System.Drawing.Printing.PrinterSettings
        Dim nombre_impresora As String = MyPrinterSettings.PrinterName 'SE OBTIENE EL NOMBRE SI NO HAY UNA IMPRESORA SELECCIONADA PREDETERMINADO
        Dim hoja As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977) 'DEFINICION DE TAMAÑO DE HOJA CARTA HORIZONTAL EN CENTIMETROS
        '----------CREACION DE TABLA PARA ALIMENTAR AL REPORTE---------
        tablaCliente = reporte_remision_impresion(CInt(valor), dtFechaRemision.Value, fecha_entrega, nombre_cliente_remision, dallavio_session, litros_remision_impresion, txtCombustible.Text, vehiculo, sellos, operador, telefonoDallavio, direccion)
        '--------------CREACION DE VIEWER-------------------
        frmReporte = New RG.Reports.frmViewer 'CREACION DEL VIEWER
        ' A new viewer and parent form are created on every print, so repeated prints each get
        ' their own window.
        frmReporteVisualizador = New frmReporteMain 'CREACION DEL FORMULARIO PADRE
        '--------------CONFIGURACION DE VIEWER-------------------
        frmReporte.TopMost = True
        With frmReporte
            .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptReporteRelleno.rdlc" 'RUTA DEL REPORTE
            .Maximizado = True 'MANDO MAXIMIZAR VENTANA
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Local 'SE ESTABLECE QUE LA CONSULTA EN LOCAL... NO BASTA SOLO DECLARAR EL DATASET
            .FormularioPadre = frmReporteVisualizador 'DEFINE EL FORMULARIO PADRE DEL VIEWER
            .Datos = tablaCliente 'ASIGNA LA TABLA AL CUAL SE CONSLTARA
            ' Passing Nothing makes the viewer use the report's design-time page, not the size
            ' built above.
            .Iniciar(Nothing) 'INICIA EL FORMULARIO VIEWER, SE MANDA NOTHING PARA USAR LA HOJA ESTABLECIDA EN DISEÑO
        End With
        MensajeError.Clear()
        '------------------FIN------------------
    End Sub
End Class
