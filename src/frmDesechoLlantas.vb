''' <summary>
''' Records a tire being scrapped. On load it sets up the menu bar with a single Guardar button and
''' resets the inputs. Saving checks km, final depth, pressure and date in order, confirms the date
''' through valida_fecha_movimiento_llanta, then sends the data to ws.GuardaDesechoLlanta, shows the
''' reply and closes. F4 opens frmCatalogo with this form as its caller, Enter moves focus forward
''' and Escape closes.
''' </summary>
Public Class frmDesechoLlantas
   
    Private Sub frmDesechoLlantas_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into a Tab keystroke so focus moves to the next control.
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.F4 Then
            ' Both markers are set before the dialog opens so the catalog can tell which form
            ' called it.
            formulario_origen = "frmOperador_DesechoLlantas"
            frmCatalogo.formulario = Me
            If e.KeyCode = Keys.F4 Then
                frmCatalogo.ShowDialog()
            End If
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmDesechoLlantas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Desecho Llanta"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = CType(6, RG.Controls.ModGeneral.Fondo)
        BarraMenu.ColorLtras = CType(0, RG.Controls.ModGeneral.ColorLetras)

        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)

        limpiar()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        Select Case Nombre
            Case "Guardar"
                guardar_informacion()
        End Select
    End Sub

    Private Sub guardar_informacion()
        ' Each failed check marks its control, focuses it and stops the save, while each passed
        ' check clears all error marks.
        If txtKmFinal.Text = "" Or IsNumeric(txtKmFinal.Text) = False Then
            MensajeError.SetError(txtKmFinal, "El KM Final incorrecto!")
            txtKmFinal.Focus()
            Exit Sub
        Else
            MensajeError.Clear()
        End If


        If txtProfundidadFinal.Text = "" Then
            MensajeError.SetError(txtProfundidadFinal, "La Profundidad no puede ser vacia!")
            txtProfundidadFinal.Focus()
            Exit Sub
        Else
            MensajeError.Clear()
        End If

        ' OrElse keeps CDbl from running on text that is not numeric. The final depth may equal
        ' the current depth but not exceed it, so 8 against 10 passes and 12 fails.
        If IsNumeric(txtProfundidadFinal.Text) = False OrElse CDbl(txtProfundidadFinal.Text) > CDbl(txtProfundidad.Text) Then
            MensajeError.SetError(txtProfundidadFinal, "La Profundidad Final incorrecto!")
            txtProfundidadFinal.Focus()
            Exit Sub
        Else
            MensajeError.Clear()
        End If
        If txtPSI.Text = "" Or IsNumeric(txtPSI.Text) = False Then
            MensajeError.SetError(txtPSI, "La Presión de la llanta es incorrecto!")
            txtPSI.Focus()
            Exit Sub
        Else
            MensajeError.Clear()
        End If

        If dtFecha.Value > Now Then
            MensajeError.SetError(dtFecha, "La Fecha de desecho no puede ser mayor!")
            Exit Sub
        Else
            MensajeError.Clear()
        End If
        ' Any result other than "valida" is shown in the error text as the date limit.
        validacion_fecha_llanta = valida_fecha_movimiento_llanta(dtFecha.Value, txtIDLlanta.Text)
        If validacion_fecha_llanta <> "valida" Then
            MensajeError.SetError(dtFecha, "La Fecha no puede ser menor a la fecha de registro de la llanta ( " & validacion_fecha_llanta & ")")
            Exit Sub
        End If
        If txtOperador.Text = "" Then
            ' With no operator name, operator id "0" is sent.
            txtIDOperador.Text = "0"
        End If
        MessageBox.Show(CStr(ws.GuardaDesechoLlanta(txtIDVehiculo.Text, txtIDPosicion.Text, txtIDLlanta.Text, txtKmFinal.Text, txtProfundidadFinal.Text, dtFecha.Value, txtObservacion.Text, intdallavio_session, txtPSI.Text, txtIDOperador.Text, maquina_session, usuario_session)), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        limpiar()
        Me.Close()
    End Sub

    Private Sub limpiar()
        txtKmFinal.Text = ""
        txtProfundidadFinal.Text = ""
        txtPSI.Text = ""
        txtObservacion.Text = ""
        ' MaxDate is reset to the current time on every clear, so the picker offers no later date.
        dtFecha.MaxDate = Now
        txtOperador.Text = ""
        txtKmFinal.Select()
    End Sub

End Class
