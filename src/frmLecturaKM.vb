' Records a tyre's final kilometre reading, tread depth, pressure and note for a vehicle position.
' On load it sets up the menu bar with a single save button and clears the inputs. Saving runs the
' checks in field order and stops at the first failure, marking that field. When every check
' passes it sends the values to the web service, shows the message the service returns, then
' clears and closes the form. The vehicle, position and tyre IDs and the current depth are read
' from text boxes this file never fills.
Imports RG.Controls
Imports RG.Controls.ModGeneral
Imports RG.Reports
Public Class frmLecturaKM

    Private Sub frmLecturaKM_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter behaves like Tab so the form can be filled from the keyboard alone, and Escape
        ' closes without saving.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub limpiar()
        txtKmFinal.Text = ""
        txtProfundidadFinal.Text = ""
        txtPSI.Text = ""
        txtObservacion.Text = ""
        validacion_fecha_llanta = ""
        ' Capping the picker at the current moment blocks future reading dates; it is reset on
        ' every clear because Now keeps advancing.
        dtFecha.MaxDate = Now()
        txtKmFinal.Select()
    End Sub
    Private Sub frmLecturaKM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Llanta KM"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = ModGeneral.Fondo.Negro
        BarraMenu.ColorLtras = ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        limpiar()


    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
    End Sub


    Private Sub guardar_informacion()
        ' Clear runs only after a field passes, so it removes the marker left by an earlier failed
        ' attempt.
        If Not es_entero(txtKmFinal.Text) Then
            MensajeError.SetError(txtKmFinal, "Los KM Final debe ser numerico entero!")
            txtKmFinal.Focus()
            Exit Sub
        Else
            MensajeError.Clear()
        End If

        If IsNumeric(txtProfundidadFinal.Text) = False Then
            MensajeError.SetError(txtProfundidadFinal, "La Profundidad Final debe ser numerico!")
            txtProfundidadFinal.Focus()
            Exit Sub
        Else
            MensajeError.Clear()
        End If

        ' The final depth may equal the current depth but not exceed it; with a current depth of
        ' 8.5, a final depth of 9 is rejected.
        If CDbl(txtProfundidadFinal.Text) > CDbl(txtProfundidad.Text) Then
            MensajeError.SetError(txtProfundidad, "La Profundiad final no puede ser mayor al actual en el sistema!")
            txtProfundidadFinal.Focus()
            Exit Sub
        Else
            MensajeError.Clear()
        End If

        If txtPSI.Text = "" Or IsNumeric(txtPSI.Text) = False Then
            MensajeError.SetError(txtPSI, "Valor PSI debe ser numerico!")
            txtPSI.Focus()
            Exit Sub
        Else
            MensajeError.Clear()
        End If

        validacion_fecha_llanta = valida_fecha_movimiento_llanta(dtFecha.Value, CInt(txtIDLlanta.Text))
        ' Any result other than "valida" is shown inside the error text, and focus stays where it
        ' was.
        If validacion_fecha_llanta <> "valida" Then
            MensajeError.SetError(dtFecha, "La Fecha no puede ser menor a la fecha de registro de la llanta ( " & validacion_fecha_llanta & ")")
            Exit Sub
        End If

        If txtObservacion.Text = "" Then
            MensajeError.SetError(txtObservacion, "Favor de indicar Descripcion")
            txtObservacion.Focus()
            Exit Sub
        Else
            MensajeError.Clear()
        End If

        ' The KM check above rejects decimals, so CInt stores the reading exactly as entered.
        MessageBox.Show(ws.GuardaLecturaKM(CInt(txtIDVehiculo.Text), CInt(txtIDPosicion.Text), CInt(txtIDLlanta.Text), CInt(txtKmFinal.Text), CDbl(txtProfundidadFinal.Text), dtFecha.Value, txtObservacion.Text, intdallavio_session, CDbl(txtPSI.Text), maquina_session, usuario_session), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        limpiar()
        Me.Close()
    End Sub
End Class
