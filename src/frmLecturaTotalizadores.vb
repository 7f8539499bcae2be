''' <summary>
''' A Windows Forms screen that loads and saves a pair of totalizer readings for the number chosen
''' in cboGarzas on the date in dtFecha. On load it builds the menu bar and calls limpiar, which
''' resets the fields and then calls actualizar_datos to fill them through catalogo_Lectura and
''' catalogo_Lectura_anterior. Changing the combo or the date reloads the same way. Guardar
''' validates the two readings, sends them with intLectura and the session globals to
''' ws.GuardaLecturaGarza, shows the returned text and resets the form.
''' </summary>
Public Class frmLecturaTotalizadores
    
    Private Sub frmLecturaTotalizadores_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Gris
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro
        BarraMenu.AgregarBoton("Reporte", My.Resources.proceso, Nothing)
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        ' Resetting also loads the data for the first combo entry, so the form opens already
        ' filled.
        limpiar()
        
    End Sub

    Private Sub limpiar()
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
        txtTotalizadorFinal.Text = ""
        txtTotalizadorInicial.Text = ""
        BarraMenu.MinimizarVisible = False
        BarraMenu.CerrarVisible = True
        BarraMenu.Titulo = "Lec. Total"
        intLectura = 0
        lblTipo.Text = "Dispensario"
        ' If the index actually changes, this raises SelectedIndexChanged and loads the data once;
        ' the explicit call below reloads it even when the index was already 0.
        cboGarzas.SelectedIndex = 0
        cboGarzas.Focus()
        actualizar_datos()
    End Sub

    Private Sub frmMarcasLlantas_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
        

    End Sub
  
    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
        If Nombre = "Reporte" Then
            ' The chosen date is copied into fecha_resumen before the summary dialog opens
            ' modally.
            fecha_resumen = dtFecha.Value
            frmResumenMovimientos.ShowDialog()
        End If

    End Sub
 
    Private Sub actualizar_datos()
        If cboGarzas.Text = "0" Then
            lblTipo.Text = "Dispensario"
        Else
            lblTipo.Text = "Garza"
        End If

        ' Both calls write into the same boxes and checkbox, so whatever the second call sets
        ' wins. CInt throws if the combo text is not numeric.
        catalogo_Lectura(intdallavio_session, CInt(cboGarzas.Text), dtFecha.Value, txtTotalizadorInicial, txtTotalizadorFinal, chkEstatus)
        catalogo_Lectura_anterior(intdallavio_session, CInt(cboGarzas.Text), dtFecha.Value, txtTotalizadorInicial, txtTotalizadorFinal, chkEstatus)

    End Sub

    Private Sub frmMarcasLlantas_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        formulario_origen = "frmLecturaTotalizadores"
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub guardar_informacion()
        
        MensajeError.Clear()
        ' IsNumeric already rejects an empty string, and Or evaluates both sides.
        If txtTotalizadorInicial.Text = "" Or IsNumeric(txtTotalizadorInicial.Text) = False Then
            MensajeError.SetError(txtTotalizadorInicial, "Proporcione el totalizador inicial")
            txtTotalizadorInicial.Text = ""
            txtTotalizadorInicial.Focus()
            Exit Sub
        End If
        If txtTotalizadorFinal.Text = "" Or IsNumeric(txtTotalizadorFinal.Text) = False Then
            MensajeError.SetError(txtTotalizadorFinal, "Proporcione el totalizador final")
            txtTotalizadorFinal.Text = ""
            txtTotalizadorFinal.Focus()
            Exit Sub
        End If
        ' CInt rounds decimal text, so "10.6" becomes 11 and "10.4" becomes 10. That pair is
        ' rejected as initial greater than final.
        If CInt(txtTotalizadorInicial.Text) > CInt(txtTotalizadorFinal.Text) Then
            MensajeError.SetError(txtTotalizadorInicial, "El totalizador inicial no puede ser mayor al final!")
            txtTotalizadorInicial.Focus()
            Exit Sub
        End If
        ' CInt(CheckState) sends 1 when the box is checked and 0 when unchecked. After the server
        ' message is shown, limpiar resets intLectura to 0 and reloads the form.
        MessageBox.Show(ws.GuardaLecturaGarza(intLectura, intdallavio_session, CInt(cboGarzas.Text), dtFecha.Value, CInt(txtTotalizadorInicial.Text), CInt(txtTotalizadorFinal.Text), CInt(chkEstatus.CheckState), maquina_session, usuario_session), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        limpiar()

    End Sub

    Private Sub cboGarzas_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboGarzas.SelectedIndexChanged
        actualizar_datos()
    End Sub

    Private Sub dtFecha_ValueChanged(sender As Object, e As EventArgs) Handles dtFecha.ValueChanged
        actualizar_datos()

    End Sub
End Class
