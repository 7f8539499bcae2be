''' <summary>
''' Records fuel "pistoleo" entries against a tank, then bills selected entries through the `ws` web
''' service. The form runs in two modes, switched from the `BarraMenu` toolbar. In capture mode the
''' entry fields are enabled and F4 picks a tank. In period mode the fields are locked, the date
''' range is enabled, and Consulta and Facturar work on the grid. The shared variables
''' `intTanqueDestino`, `intcliente`, `intpistoleo`, `notas_a_facturar` and `sumatoria_notas` are
''' read by the web-service calls and by `catalogo_pistoleos_autoconsumo`. After every grid reload,
''' rows with ESTATUS 5 are locked again, because the reload replaces the rows and drops those
''' settings.
''' </summary>
Public Class frmCapturasAutoconsumo

    ''' <summary>
    ''' Index of the grid row last clicked in capture mode; only `dgResultados_CellContentClick`
    ''' reads and writes it.
    ''' </summary>
    Dim fila As Integer = 0
    ''' <summary>
    ''' Either "Detalle" or "Consulta". It is passed to both the grid loader and the billing
    ''' service, so it decides which listing they get.
    ''' </summary>
    Dim tipo_factura As String = ""

    ''' <summary>
    ''' Starts with no tank (`intTanqueDestino` = 0), so `guardar_informacion` refuses to save until
    ''' a tank is chosen with F4.
    ''' </summary>
    Private Sub frmCapturaNotas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Pistoleo x A"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = 8
        BarraMenu.ColorLtras = 0
        Me.Name = "frmCapturasAutoconsumo"
        intTanqueDestino = 0
        intcliente = 0
        limpiar()
    End Sub

    ''' <summary>
    ''' Resets the entry fields and shared counters without touching the grid or the selected tank.
    ''' Setting `intpistoleo` to 0 makes the next save a new entry instead of an edit.
    ''' </summary>
    Private Sub limpiar()
        tipo_factura = "Detalle"
        txtTicket.Text = ""
        txtOperador.Text = ""
        txtUnidad.Text = ""
        txtLitrosAutorizados.Text = ""
        txtCliente.Text = ""
        txtFolio.Text = ""
        txtLitros.Text = ""
        txtSumatoria.Text = ""
        txtTanque.Text = ""
        ' The status box stays checked and locked unless an existing row has been loaded from the
        ' grid for editing.
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
        intpistoleo = 0
        notas_a_facturar = ""
        sumatoria_notas = 0
        dtFechaInicial.Enabled = False
        dtFechaFinal.Enabled = False
        ' Shows 0.00 here, because `sumatoria_notas` was just set to 0 and `FormatNumber` keeps
        ' two decimals.
        txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)
        txtFolio.Focus()
    End Sub

    Private Sub frmCapturaNotas_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a comma-separated list of IDs from the rows the user marked, sends it to the billing
    ''' service, then reloads the grid and clears the entry fields.
    ''' </summary>
    Private Sub facturar()
        ' A row joins the list only if ESTATUS is 1 and Facturar is 1. ESTATUS 5 rows have
        ' Facturar forced to 2, so they never qualify. For example, marked IDs 7 and 9 give "7,9".
        For Each dgr As DataGridViewRow In dgResultados.Rows
            If dgr.Cells("ESTATUS").Value = 1 Then
                If dgr.Cells("Facturar").Value = 1 Then
                    ' The first ID is written without a leading comma, so the list never starts
                    ' with a separator.
                    If notas_a_facturar = "" Then
                        notas_a_facturar = dgr.Cells("ID").Value
                    Else
                        notas_a_facturar = notas_a_facturar & "," & dgr.Cells("ID").Value
                    End If
                End If
            End If
        Next
        ' With nothing marked, the service is never called and only a warning appears; the grid is
        ' still reloaded below.
        If notas_a_facturar <> "" Then
            MessageBox.Show(ws.FacturacionXRemision_PistoleoAutoConsumo(intdallavio_session, intTanqueDestino, intcliente, dtFecha.Value.ToShortDateString, dtFechaInicial.Value.ToShortDateString, dtFechaFinal.Value.ToShortDateString, tipo_factura, usuario_session, maquina_session, notas_a_facturar), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Cleared after the call so a later billing does not send the same IDs again.
            notas_a_facturar = ""
        Else
            MessageBox.Show("Debe seleccionar al menos una nota para facturar", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        catalogo_pistoleos_autoconsumo(dgResultados, intdallavio_session, intTanqueDestino, dtFecha.Value, tipo_factura, dtFechaInicial.Value, dtFechaFinal.Value)
        txtFolio.Text = ""
        txtLitros.Text = ""
        txtLitrosAutorizados.Text = ""
        txtUnidad.Text = ""
        txtOperador.Text = ""
        txtTicket.Text = ""
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
        txtFolio.Focus()
        txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)
        dgResultados.Enabled = True

        ' Locks ESTATUS 5 rows. Value 2 keeps them out of the next `facturar` pass, and the gray
        ' background shows they are locked.
        For Each dgr As DataGridViewRow In dgResultados.Rows
            If dgr.Cells("ESTATUS").Value = 5 Then
                dgr.Cells("Facturar").ReadOnly = True
                dgr.Cells("Facturar").Value = 2
                dgr.DefaultCellStyle.BackColor = Color.Gainsboro
            Else
                dgr.Cells("Facturar").ReadOnly = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Dispatches toolbar clicks by button name. Which buttons exist at a given moment depends on
    ''' the last mode switch (Capturar, Periodo or F4).
    ''' </summary>
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            MensajeError.Clear()
            guardar_informacion()
        End If

        If Nombre = "Nuevo" Then
            MensajeError.Clear()
            limpiar()
        End If

        If Nombre = "Facturar" Then
            MensajeError.Clear()
            facturar()
        End If

        ' Opens the date range for a period report and moves the toolbar to period mode.
        If Nombre = "Periodo" Then
            MensajeError.Clear()
            dtFechaInicial.Enabled = True
            dtFechaFinal.Enabled = True
            tipo_factura = "Detalle"
            reporte_periodo()
        End If

        ' Unlike the other reloads, Consulta passes the range dates as "yyyy-MM-dd" strings rather
        ' than the picker values.
        If Nombre = "Consulta" Then
            MensajeError.Clear()
            tipo_factura = "Consulta"
            catalogo_pistoleos_autoconsumo(dgResultados, intdallavio_session, intTanqueDestino, dtFecha.Value, tipo_factura, Format(dtFechaInicial.Value, "yyyy-MM-dd"), Format(dtFechaFinal.Value, "yyyy-MM-dd"))

            For Each dgr As DataGridViewRow In dgResultados.Rows
                If dgr.Cells("ESTATUS").Value = 5 Then
                    dgr.Cells("Facturar").ReadOnly = True
                    dgr.Cells("Facturar").Value = 2
                    dgr.DefaultCellStyle.BackColor = Color.Gainsboro
                Else
                    dgr.Cells("Facturar").ReadOnly = False
                End If
            Next
            txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)
        End If

        ' Returns to capture mode and re-enables the fields that `reporte_periodo` locked. The
        ' toolbar gets Guardar and Periodo but, unlike the F4 path, no Facturar button.
        If Nombre = "Capturar" Then
            tipo_factura = "Detalle"
            dtFechaInicial.Enabled = False
            dtFechaFinal.Enabled = False
            txtFolio.Enabled = True
            intpistoleo = 0
            dtFecha.Enabled = True
            txtLitros.Enabled = True
            txtLitrosAutorizados.Enabled = True
            txtTicket.Enabled = True
            txtUnidad.Enabled = True
            txtOperador.Enabled = True

            catalogo_pistoleos_autoconsumo(dgResultados, intdallavio_session, intTanqueDestino, dtFecha.Value, tipo_factura, dtFechaInicial.Value, dtFechaFinal.Value)
            For Each dgr As DataGridViewRow In dgResultados.Rows
                If dgr.Cells("ESTATUS").Value = 5 Then
                    dgr.Cells("Facturar").ReadOnly = True
                    dgr.Cells("Facturar").Value = 2
                    dgr.DefaultCellStyle.BackColor = Color.Gainsboro
                Else
                    dgr.Cells("Facturar").ReadOnly = False
                End If
            Next

            BarraMenu.QuitarBotones()
            BarraMenu.AgregarBoton("Guardar", My.Resources.diskette)
            BarraMenu.AgregarBoton("Periodo", My.Resources.check1)

            dgResultados.Enabled = True

            txtFolio.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Locks every capture field and swaps the toolbar to Capturar, Consulta and Facturar. Because
    ''' `txtFolio` is disabled here, F4 and grid clicks do nothing until Capturar runs.
    ''' </summary>
    Private Sub reporte_periodo()
        txtFolio.Enabled = False
        txtLitros.Enabled = False
        txtLitrosAutorizados.Enabled = False
        txtTicket.Enabled = False
        txtUnidad.Enabled = False
        txtOperador.Enabled = False
        dtFecha.Enabled = False
        BarraMenu.QuitarBotones()
        BarraMenu.AgregarBoton("Capturar", My.Resources.clientes)
        BarraMenu.AgregarBoton("Consulta", My.Resources.zoom)
        BarraMenu.AgregarBoton("Facturar", My.Resources.revision)

    End Sub

    ''' <summary>
    ''' Runs for the form as a whole. Keys typed in child controls arrive here only when the form's
    ''' `KeyPreview` is on. `frmCatalogo.formulario` is set on every key press, before any key is
    ''' checked.
    ''' </summary>
    Private Sub frmCapturaNotas_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        frmCatalogo.formulario = Me
        If e.KeyCode = Keys.F4 Then
            If txtFolio.Enabled Then
                formulario_origen = "frmCapturasAutoconsumo_Tanque"
                ' The catalog dialog is opened with the origin tag set just above. The code
                ' reloads only if `intTanqueDestino` is non-zero afterward; a value left at 0
                ' changes nothing.
                frmCatalogo.ShowDialog()

                If intTanqueDestino <> 0 Then
                    MensajeError.Clear()
                    catalogo_pistoleos_autoconsumo(dgResultados, intdallavio_session, intTanqueDestino, dtFecha.Value, tipo_factura, dtFechaInicial.Value, dtFechaFinal.Value)
                    intpistoleo = 0

                    txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)
                    BarraMenu.QuitarBotones()
                    BarraMenu.AgregarBoton("Guardar", My.Resources.diskette)
                    BarraMenu.AgregarBoton("Periodo", My.Resources.check1)
                    ' The F4 path adds a Facturar button with a different icon from the one in
                    ' period mode.
                    BarraMenu.AgregarBoton("Facturar", My.Resources.imprimir)
                    dgResultados.Enabled = True
                    For Each dgr As DataGridViewRow In dgResultados.Rows
                        If dgr.Cells("ESTATUS").Value = 5 Then
                            dgr.Cells("Facturar").ReadOnly = True
                            dgr.Cells("Facturar").Value = 2
                            dgr.DefaultCellStyle.BackColor = Color.Gainsboro
                        Else
                            dgr.Cells("Facturar").ReadOnly = False
                        End If
                    Next
                End If
            End If
        End If


        If e.KeyCode = Keys.Enter Then
            ' Enter acts like Tab and moves focus to the next control.
            SendKeys.Send("{TAB}")
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Checks the fields in a fixed order and flags only the first one that fails. On success it
    ''' saves, clears the fields for the next entry, and reloads the grid. The tank and date stay as
    ''' they are.
    ''' </summary>
    Private Sub guardar_informacion()
        MensajeError.Clear()

        If intTanqueDestino = 0 Then
            MensajeError.SetError(txtTanque, "Favor de indicar Tanque donde se registro el AutoConsumo")
            Exit Sub
        End If

        ' `Or` evaluates both sides; an empty box is caught either way. A value such as "12a"
        ' fails `IsNumeric` and is rejected.
        If txtFolio.Text = "" Or Not IsNumeric(txtFolio.Text) Then
            MensajeError.SetError(txtFolio, "Favor de indicar folio del pistoleo")
            Exit Sub
        End If

        If txtTicket.Text = "" Or Not IsNumeric(txtTicket.Text) Then
            MensajeError.SetError(txtTicket, "Favor de indicar numero de ticket")
            Exit Sub
        End If

        If txtLitrosAutorizados.Text = "" Or Not IsNumeric(txtLitrosAutorizados.Text) Then
            MensajeError.SetError(txtLitrosAutorizados, "Favor de indicar los litros autorizados por parte del cliente")
            Exit Sub
        End If

        If txtLitros.Text = "" Or Not IsNumeric(txtLitros.Text) Then
            MensajeError.SetError(txtLitros, "Favor de indicar los litros del pistoleo")
            Exit Sub
        End If

        ' Unit and operator are only checked for being non-empty; any text is accepted.
        If txtUnidad.Text = "" Then
            MensajeError.SetError(txtUnidad, "Favor de indicar la unidad del cliente")
            Exit Sub
        End If

        If txtOperador.Text = "" Then
            MensajeError.SetError(txtOperador, "Favor de indicar el operador del cliente")
            Exit Sub
        End If

        ' `intpistoleo` is 0 for a new entry or the ID of a row loaded from the grid. The numeric
        ' fields are sent as their raw text, and the service's reply is shown as-is.
        MessageBox.Show(ws.GuardaPistoleo_AutConsumo(intdallavio_session, intpistoleo, intTanqueDestino, intcliente, txtLitros.Text, txtFolio.Text, dtFecha.Value, chkEstatus.CheckState, usuario_session, maquina_session, txtLitrosAutorizados.Text, txtUnidad.Text, txtOperador.Text, txtTicket.Text), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Goes back to 0 so the next save is a new entry unless another row is clicked.
        intpistoleo = 0
        txtFolio.Text = ""
        txtLitros.Text = ""
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
        txtLitrosAutorizados.Text = ""
        txtUnidad.Text = ""
        txtOperador.Text = ""
        txtTicket.Text = ""

        txtFolio.Focus()
        catalogo_pistoleos_autoconsumo(dgResultados, intdallavio_session, intTanqueDestino, dtFecha.Value, tipo_factura, dtFechaInicial.Value, dtFechaFinal.Value)
        txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)
        For Each dgr As DataGridViewRow In dgResultados.Rows
            If dgr.Cells("ESTATUS").Value = 5 Then
                dgr.Cells("Facturar").ReadOnly = True
                dgr.Cells("Facturar").Value = 2
                dgr.DefaultCellStyle.BackColor = Color.Gainsboro
            Else
                dgr.Cells("Facturar").ReadOnly = False
            End If
        Next
        dgResultados.Enabled = True

    End Sub

    ''' <summary>
    ''' Works only in capture mode and only for rows with ESTATUS 1. The row is taken from
    ''' `CurrentCell`, not from the event arguments.
    ''' </summary>
    Private Sub dgResultados_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultados.CellContentClick
        If txtFolio.Enabled = True Then
            fila = dgResultados.CurrentCell.RowIndex
            If dgResultados.Rows(fila).Cells("ESTATUS").Value.ToString = 1 Then
                ' Stores the row's ID so the next Guardar sends this ID instead of 0.
                intpistoleo = dgResultados.Rows(fila).Cells("ID").Value.ToString
                txtFolio.Text = dgResultados.Rows(fila).Cells("FOLIO").Value.ToString
                txtLitros.Text = dgResultados.Rows(fila).Cells("LITROS").Value.ToString
                ' Assigns the FECHA text to the picker through VB's implicit string-to-date
                ' conversion.
                dtFecha.Value = dgResultados.Rows(fila).Cells("FECHA").Value.ToString
                txtTicket.Text = dgResultados.Rows(fila).Cells("TICKET").Value.ToString
                txtOperador.Text = dgResultados.Rows(fila).Cells("OPERADOR").Value.ToString
                txtUnidad.Text = dgResultados.Rows(fila).Cells("UNIDAD").Value.ToString
                txtLitrosAutorizados.Text = dgResultados.Rows(fila).Cells("DBLLITROSAUTORIZADOS").Value.ToString
                ' Unlocks the status box only while an existing entry is being edited; `limpiar`
                ' and a save lock it again.
                chkEstatus.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clicking this label refreshes the grid and the total with the current tank, mode and dates,
    ''' and nothing else changes.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        catalogo_pistoleos_autoconsumo(dgResultados, intdallavio_session, intTanqueDestino, dtFecha.Value, tipo_factura, dtFechaInicial.Value, dtFechaFinal.Value)
        txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)

        For Each dgr As DataGridViewRow In dgResultados.Rows
            If dgr.Cells("ESTATUS").Value = 5 Then
                dgr.Cells("Facturar").ReadOnly = True
                dgr.Cells("Facturar").Value = 2
                dgr.DefaultCellStyle.BackColor = Color.Gainsboro
            Else
                dgr.Cells("Facturar").ReadOnly = False
            End If
        Next

        dgResultados.Enabled = True
    End Sub
End Class
