''' <summary>
''' A form for entering a kilometre figure and a price per cubic metre, deriving the price per litre
''' and saving all three through the ws service. Load sets up the menu bar with one Guardar button
''' and resets the fields through limpiar. That button leads to guardar_informacion, which validates
''' the input, recomputes the litre price, shows the service's reply and resets the form again.
''' </summary>
Public Class frmKMSPemex

    Private Sub frmMarcasLlantas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Degradado_Normal_Azul
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Guardar", My.Resources.Resources.diskette, Nothing)
        limpiar()
    End Sub

    ''' <summary>
    ''' Resets the form for a new record: ID 0, status checked and locked, and the litre price
    ''' disabled because it is only ever derived from the M3 price.
    ''' </summary>
    Private Sub limpiar()
        Me.txtID.Text = 0
        Me.chkEstatus.Checked = True : chkEstatus.Enabled = False
        Me.BarraMenu.MinimizarVisible = False
        Me.BarraMenu.CerrarVisible = True
        Me.BarraMenu.Titulo = "KMS-PEMEX"
        txtKMS.Text = "0.00"
        txtValorM3.Text = "0.00"
        txtValorLitro.Text = "0.00"
        txtValorLitro.Enabled = False
        Me.txtKMS.Focus()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
    End Sub

    Private Sub frmMarcasLlantas_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Set on every key press, before the F4 check that opens the catalog dialog with this form
        ' attached.
        formulario_origen = "frmKMSPemex"

        If e.KeyCode = Keys.F4 Then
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
        Me.MensajeError.Clear()

        If Not IsNumeric(Me.txtKMS.Text) Then
            MensajeError.SetError(txtKMS, "Proporcione KMS de manera correcta!")
            Me.txtKMS.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtValorM3.Text) Then
            MensajeError.SetError(txtValorM3, "Proporcione Valor M3 valido")
            Me.txtValorM3.Focus()
            Exit Sub
        End If

        ' Recomputed here so the saved litre price always matches the current M3 text; a cubic
        ' metre is 1000 litres, so 12500 gives 12.50000.
        txtValorLitro.Text = FormatNumber((txtValorM3.Text / 1000), 5)

        ' The service's return value is shown as text, and the form resets whatever that reply
        ' says.
        MessageBox.Show(CStr(ws.GuardaKMSPEMEX(CInt(txtID.Text), CDec(txtKMS.Text), CDec(txtValorM3.Text), CDec(txtValorLitro.Text), chkEstatus.CheckState, maquina_session, usuario_session)), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        limpiar()

    End Sub

    Private Sub txtValorM3_LostFocus(sender As Object, e As EventArgs) Handles txtValorM3.LostFocus
        ' Non-numeric M3 text leaves the previous litre price in place.
        If IsNumeric(txtValorM3.Text) Then
            txtValorLitro.Text = FormatNumber((txtValorM3.Text / 1000), 5)
        End If
    End Sub

End Class
