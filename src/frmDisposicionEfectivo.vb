''' <summary>
''' Captures and edits cash disbursements recorded against a tank. Pressing F4 opens the shared
''' catalog dialog; once it leaves a nonzero intTanqueDestino, the grid is filled with that tank's
''' records for the chosen date and a Guardar button appears. Clicking a grid row with status 1
''' copies it into the fields and puts its ID in intDisposicion. Guardar checks the fields, sends
''' them with intDisposicion to the web service, then reloads the grid and sets intDisposicion back
''' to 0.
''' </summary>
Public Class frmDisposicionEfectivo

    ''' <summary>
    ''' Row index of the last clicked grid cell, set by the grid click handler.
    ''' </summary>
    Dim fila As Integer = 0
    Dim tipo_factura As String = ""

    Private Sub frmDisposicionEfectivo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Disp Efectivo"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Black
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blance
        Name = "frmDisposicionEfectivo"
        ' Setting the tank to 0 on load makes guardar_informacion refuse to save until a tank is
        ' picked through F4.
        intTanqueDestino = 0
        intcliente = 0
        limpiar()

    End Sub

#Region "funciones"
    ''' <summary>
    ''' Status starts checked and locked, so only a record loaded from the grid can have its status
    ''' changed.
    ''' </summary>
    Private Sub limpiar()
        chkEstatus.Enabled = False
        chkEstatus.Checked = True
        intDisposicion = 0
        txtEfectivo.Text = ""
        txtOperador.Text = ""
        sumatoria_notas = 0.0
        ' Shows the sum with two decimals, so 0 appears as 0.00.
        txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)
        txtTicket.Text = ""
        dtFecha.Value = Now
    End Sub

#End Region

    Private Sub frmCapturaNotas_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub frmCapturaNotas_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The catalog is told which form called it before any key is checked.
        frmCatalogo.formulario = Me

        If e.KeyCode = Keys.F4 Then
            If txtTicket.Enabled = True Then

                ' After the dialog closes, a nonzero intTanqueDestino counts as a chosen tank.
                formulario_origen = "frmCapturasAutoconsumo_TanqueEFECTIVO"
                frmCatalogo.ShowDialog()
                If intTanqueDestino <> 0 Then
                    MensajeError.Clear()

                    Functions.catalogo_disposicion_autoconsumo(dgResultados, intdallavio_session, intTanqueDestino, dtFecha.Value, "Detalle", Now, Now)
                    ' Clears any row picked before, so a later save is not tied to a record from
                    ' the last grid.
                    intDisposicion = 0
                    txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)

                    BarraMenu.QuitarBotones()
                    ' The save button exists only once a tank has been chosen.
                    BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
                    dgResultados.Enabled = True

                End If
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next control, as Tab would.
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub BarraMenu_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        Select Case Nombre
            Case "Guardar"

                MensajeError.Clear()
                guardar_informacion()
                ' The grid reloads even when a check failed, since guardar_informacion gives no
                ' result back to this caller.
                Functions.catalogo_disposicion_autoconsumo(dgResultados, intdallavio_session, intTanqueDestino, dtFecha.Value, "Detalle", Now, Now)
                intDisposicion = 0
                txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)

        End Select
    End Sub

    Private Sub guardar_informacion()
        MensajeError.Clear()

        ' Checks run in order and stop at the first failure, with the error icon shown only beside
        ' that field.
        If intTanqueDestino = 0 Then
            MensajeError.SetError(txtTanque, "Favor de indicar Tanque donde se registro la Disposicion de Efectivo")
            Exit Sub
        End If

        If txtTicket.Text = "" Then
            MensajeError.SetError(txtTicket, "Favor de indicar folio de la Disposicion de Efectivo")
            Exit Sub
        End If

        If txtOperador.Text = "" Then
            MensajeError.SetError(txtOperador, "Favor de indicar el nombre del Operador")
            Exit Sub
        End If

        If txtUnidad.Text = "" Then
            MensajeError.SetError(txtUnidad, "Favor de indicar la unidad")
            Exit Sub
        End If

        ' IsNumeric accepts text such as 12.5 and rejects abc; the amount is still sent as text.
        If txtEfectivo.Text = "" Or IsNumeric(txtEfectivo.Text) = False Then
            MensajeError.SetError(txtEfectivo, "Favor de indicar el monto de la dispsoción de efectivo")
            Exit Sub
        End If

        ' The service's reply is shown to the user as is.
        MessageBox.Show(ws.GuardaDisposicionEfectivo(intdallavio_session, intDisposicion, intTanqueDestino, intcliente, txtEfectivo.Text, txtTicket.Text, dtFecha.Value, chkEstatus.CheckState, usuario_session, maquina_session, txtUnidad.Text, txtOperador.Text),
  "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Tank and date are kept, so the next entry goes to the same tank.
        txtEfectivo.Text = ""
        txtOperador.Text = ""
        txtTicket.Text = ""
        txtUnidad.Text = ""
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
    End Sub


    Private Sub dgResultados_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultados.CellContentClick
        If txtTicket.Enabled = True Then
            fila = dgResultados.CurrentCell.RowIndex
            ' Only rows whose ESTATUS equals 1 are loaded; clicks on other rows change nothing.
            If dgResultados.Rows(fila).Cells("ESTATUS").Value.ToString() = 1 Then
                intDisposicion = dgResultados.Rows(fila).Cells("ID").Value.ToString()
                txtTicket.Text = dgResultados.Rows(fila).Cells("FOLIO").Value.ToString()
                txtEfectivo.Text = dgResultados.Rows(fila).Cells("MONTO").Value.ToString()
                ' The date cell is read as text and turned into a date when it is assigned.
                dtFecha.Value = dgResultados.Rows(fila).Cells("FECHA").Value.ToString()
                ' This overwrites the ticket field, so its final text comes from the TICKET
                ' column, not FOLIO.
                txtTicket.Text = dgResultados.Rows(fila).Cells("TICKET").Value.ToString()
                txtOperador.Text = dgResultados.Rows(fila).Cells("OPERADOR").Value.ToString()
                txtUnidad.Text = dgResultados.Rows(fila).Cells("UNIDAD").Value.ToString()
                chkEstatus.Enabled = True
            End If
        End If
    End Sub

End Class
