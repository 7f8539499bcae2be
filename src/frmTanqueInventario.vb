' Captures an inventory reading for a tank on a chosen date. On load the menu bar gets a single
' Guardar button, and limpiar resets the controls, reloads the tank list and calls
' actualizar_datos to show any reading already stored for that tank and date. Changing the tank or
' the date runs that lookup again. Saving checks for a whole number, sends the reading to
' ws.GuardaLecturaInventario, shows the returned text and resets the form through limpiar.
Imports RG.Controls.ModGeneral
Public Class frmTanqueInventario

    Private Sub frmLecturaTotalizadores_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = Fondo.Gradiente_color_de_cielo
        BarraMenu.ColorLtras = ColorLetras.Blanco
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        limpiar()
    End Sub
    Private Sub limpiar()
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
        txtInventario.Text = ""
        BarraMenu.MinimizarVisible = False
        BarraMenu.CerrarVisible = True
        BarraMenu.Titulo = "Lec. Inventario"
        ' intLectura is the first argument sent when saving, and it goes back to 0 here on each
        ' reset.
        intLectura = 0
        catalogo_apoyo_tanques_inventarios(cboTanque)
        cboTanque.Focus()
        ' This runs last and enables chkEstatus, so the checkbox ends up enabled after each reset.
        actualizar_datos()
    End Sub


    Private Sub frmMarcasLlantas_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton

        ' The name is matched against the caption given to AgregarBoton on load.
        If Nombre = "Guardar" Then guardar_informacion()
    End Sub

    Private Sub guardar_informacion()
        ' A value with a fraction, such as 12.5, is rejected as well, as CInt below would round it.
        If txtInventario.Text = "" Or Not es_entero(txtInventario.Text) Then
            MensajeError.SetError(txtInventario, "Capture el inventario!")
            txtInventario.Focus()
            Exit Sub
        End If
        ' The leading digits of the combo text are taken as the tank id.
        MessageBox.Show(ws.GuardaLecturaInventario(intLectura, intdallavio_session, id_tanque(), dtFecha.Value, CInt(txtInventario.Text), chkEstatus.CheckState, usuario_session, maquina_session), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        limpiar()
    End Sub

    Private Sub frmMarcasLlantas_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Every key press stores this form's name in formulario_origen.
        formulario_origen = "frmTanqueInventario"
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub cboTanque_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTanque.SelectedIndexChanged
        actualizar_datos()
    End Sub

    Private Sub dtFecha_ValueChanged(sender As Object, e As EventArgs) Handles dtFecha.ValueChanged
        actualizar_datos()
    End Sub
    Private Sub actualizar_datos()
        txtInventario.Text = ""
        ' The text box and checkbox are passed in for the lookup to fill.
        catalogo_Lectura_inventario(intdallavio_session, id_tanque(), dtFecha.Value, txtInventario, chkEstatus)
        chkEstatus.Enabled = True
    End Sub

    Private Function id_tanque() As Integer
        Dim digitos As String = ""
        ' Only the leading digits count. For "12 - Diesel", the loop stops at the space and
        ' returns 12. If the text does not start with a digit, digitos stays empty and CInt
        ' throws.
        For Each c As Char In cboTanque.Text
            If Not Char.IsDigit(c) Then Exit For
            digitos &= c
        Next
        Return CInt(digitos)
    End Function
End Class
