''' <summary>
''' Edits one vehicle type. Loading the form sets up the menu bar with Guardar and Nuevo buttons,
''' then clears the fields. Guardar validates the fields in a fixed order, stops at the first
''' invalid one, sends the values to the web service, shows the reply and clears the form again.
''' Nuevo only clears it. F4 opens the catalog dialog with this form handed to it, Enter moves focus
''' like Tab, and Escape closes the form.
''' </summary>
Public Class frmTiposVehiculos

    Private Sub frmTiposVehiculos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' This is set on every key press, not only on F4, so the shared value names this form
        ' whenever a key reaches it.
        formulario_origen = "frmTiposVehiculos"
        If e.KeyCode = Keys.F4 Then
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into a Tab key press, so focus moves to the next control in tab
            ' order.
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmTiposVehiculos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Tipos Vehiculos"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Color5
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.negro
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo, Nothing)
        Me.Name = "frmTiposVehiculos"
        limpiar()
    End Sub
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
        If Nombre = "Nuevo" Then
            limpiar()
        End If
    End Sub
    Private Sub guardar_informacion()
        Dim MensajeGuardado As String
        ' Clearing first leaves an error icon on the current failing field only.
        MensajeError.Clear()

        If txtDescripcion.Text = "" Then
            MensajeError.SetError(txtDescripcion, "Favor de indicar la descripción!")
            txtDescripcion.Focus()
            Exit Sub
        End If
        ' A value with a fraction, such as "4.5", is rejected as well, as CInt would round it.
        ' Values beyond Integer range throw at the next check.
        If Not es_entero(txtNoLlantas.Text) Or txtNoLlantas.Text = "" Then
            MensajeError.SetError(txtNoLlantas, "Dato No.Llantas no es numerico!")
            txtNoLlantas.Focus()
            Exit Sub
        End If
        ' The fraction check has already passed, so CInt cannot round the value here. Zero tires
        ' is rejected, while zero capacity is accepted further down.
        If CInt(txtNoLlantas.Text) = 0 Then
            MensajeError.SetError(txtNoLlantas, "Dato No.Llantas no puede ser 0 (cero)!")
            txtNoLlantas.Focus()
            Exit Sub
        End If
        If txtCapacidad.Text = "" Or Not es_entero(txtCapacidad.Text) Then
            MensajeError.SetError(txtCapacidad, "Dato Capacidad no valido")
            txtCapacidad.Focus()
            Exit Sub
        End If

        ' IsNumeric also accepts decimals, so "12.5" passes here and reaches CDbl in the service
        ' call.
        If txtRendimiento.Text = "" Or Not IsNumeric(txtRendimiento.Text) Then
            MensajeError.SetError(txtRendimiento, "Dato Rendimiento no valido")
            txtRendimiento.Focus()
            Exit Sub
        End If
        ' txtID holds "0" after limpiar, so CInt reads 0 unless other code has changed that field.
        ' Each CheckState is passed as its enum value.
        MensajeGuardado = ws.GuardaTipoVehiculo2(CInt(txtID.Text), txtDescripcion.Text, CInt(txtNoLlantas.Text), chkEstatus.CheckState, intdallavio_session, CInt(txtCapacidad.Text), CDbl(txtRendimiento.Text), usuario_session, maquina_session, chkWEB.CheckState)
        MessageBox.Show(MensajeGuardado, "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The form is cleared after any reply, whatever text the service returned.
        limpiar()
        Exit Sub
    End Sub
    Private Sub limpiar()
        ' The integer 0 is converted to the text "0".
        txtID.Text = 0
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
        txtDescripcion.Text = ""
        txtNoLlantas.Text = ""
        txtCapacidad.Text = ""
        txtRendimiento.Text = ""
        chkWEB.Checked = False
        txtDescripcion.Select()
    End Sub
End Class
