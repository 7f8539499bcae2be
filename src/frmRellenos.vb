' Form for entering a refill record: the vehicle, date and time, litres, temperature, CMS and
' seals. Loading sets up the menu bar with a single Guardar button and clears the inputs. F4 and
' F5 both hand this form to frmCatalogo and show it modally, differing only in the
' formulario_origen value they set first. Saving validates the inputs, sends them with the session
' values to ws.GuardaRelleno, shows the returned text and clears the form again.
Imports RG.Controls
Imports Tools.Database

Public Class frmRellenos
    Private Sub frmLecturaTotalizadores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = Fondo.Azul
        BarraMenu.ColorLtras = ColorLetras.Claro
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        limpiar()
    End Sub

    Private Sub limpiar()
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
        BarraMenu.MinimizarVisible = False
        BarraMenu.CerrarVisible = True
        BarraMenu.Titulo = "Rellenos"
        ' The ID box is reset to 0 too, and that text is the ID passed on save.
        intRelleno = 0
        txtIDRelleno.Text = "0"
        ' guardar_informacion refuses to save while idvehiculo is 0, so a cleared form needs a
        ' vehicle set again before it can be saved.
        idvehiculo = 0
        MkHora.Text = ""
        txtCMS.Text = ""
        txtEconomico.Text = ""
        txtLitros.Text = ""
        txtSellos.Text = ""
        cboTipos.SelectedIndex = 0
        txtTemperatura.Text = ""
        cboTipos.Focus()

    End Sub

    Private Sub frmMarcasLlantas_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton

        Select Case Nombre
            Case "Guardar"
                guardar_informacion()
        End Select
    End Sub

    Private Sub frmMarcasLlantas_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F4 Then
            formulario_origen = "frmRellenos_ID"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F5 Then
            formulario_origen = "frmRellenos_Vehiculos"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub guardar_informacion()
        ' Checks stop at the first failure, so at most one error icon shows at a time.
        MensajeError.Clear()
        If idvehiculo = 0 Then
            MensajeError.SetError(txtEconomico, "Seleccione el vehiculo")
            Exit Sub
        End If

        ' IsNumeric accepts decimals, but CInt rounds to even, so 12.5 litres is saved as 12 and
        ' 13.5 as 14.
        If txtLitros.Text = "" Or Not IsNumeric(txtLitros.Text) Then
            MensajeError.SetError(txtLitros, "Proporcione los litros")
            Exit Sub
        End If

        If txtTemperatura.Text = "" Or Not IsNumeric(txtTemperatura.Text) Then
            MensajeError.SetError(txtTemperatura, "Proporcione la temperatura en °C")
            Exit Sub
        End If

        If txtCMS.Text = "" Or Not IsNumeric(txtCMS.Text) Then
            MensajeError.SetError(txtCMS, "Proporcione los CMS del Inventario")
            Exit Sub
        End If

        If txtSellos.Text = "" Then
            MensajeError.SetError(txtSellos, "Proporcione los sellos")
            Exit Sub
        End If

        ' CheckState.Checked converts to 1, and the service's return value is shown as the
        ' message.
        MessageBox.Show(CStr(ws.GuardaRelleno(CInt(txtIDRelleno.Text), intdallavio_session, cboTipos.Text, dtFecha.Value, MkHora.Text, idvehiculo, txtEconomico.Text, CInt(txtLitros.Text), CDbl(txtTemperatura.Text), CDbl(txtCMS.Text), txtSellos.Text, CInt(chkEstatus.CheckState), usuario_session, maquina_session)), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)

        limpiar()

    End Sub
End Class
