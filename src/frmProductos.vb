''' <summary>
''' Edits a product record: on load the form builds its menu bar and starts from a blank record, and
''' the bar's "Nuevo" and "Guardar" buttons clear or save it. Saving checks the fields in a fixed
''' order, sends them in one ws call, shows the returned text and clears the form. F4 and F5 first
''' set formulario_origen to mark an ID or unit lookup, then open frmCatalogo modally. The unit goes
''' to the save call as idunidad_medida_producto, not as text.
''' </summary>
Public Class frmProductos

    Private Sub frmProductos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Oscuro
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.CLARO
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo, Nothing)
        BarraMenu.CerrarVisible = True
        BarraMenu.Titulo = "Productos"

        Name = "frmProductos"
        limpiar()
    End Sub

    Private Sub limpiar()
        MensajeError.Clear()
        ' The unit id is reset with the text boxes so a save after "Nuevo" does not reuse the
        ' previous product's unit.
        idunidad_medida_producto = 0
        txtID.Text = ""
        txtDescripcion.Text = ""
        txtIeps.Text = ""
        txtIEPSAcreditable.Text = ""
        txtPrecio.Text = ""
        txtUnidad.Text = ""
        ' New records start active, and the box is disabled so that cannot be changed here.
        chkEstatus.Enabled = False : chkEstatus.Checked = True
        ' ID 0 is what the save call receives for a new product.
        txtID.Text = "0" : txtID.Enabled = False
        txtImpuestoAmbiental.Text = ""
        txtMerma.Text = ""
        txtDescripcion.Focus()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub frmProductos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If (e.KeyCode = Keys.F4) Then
            formulario_origen = "frmProductos_ID"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If (e.KeyCode = Keys.F5) Then
            formulario_origen = "frmProductos_Unidad"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{TAB}")
        End If

        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        ' These names must match the captions given to AgregarBoton on load.
        If Nombre = "Nuevo" Then
            limpiar()
        End If

        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
    End Sub

    Private Sub guardar_informacion()
        MensajeError.Clear()
        ' An empty ID becomes "0" so CInt below does not fail.
        If txtID.Text = "" Then
            txtID.Text = "0"
        End If
        ' The checks form one ElseIf chain, so only the first failing field is marked.
        If txtDescripcion.Text = "" Then
            MensajeError.SetError(txtDescripcion, "Favor de indicar la descripcion del producto!")
        ElseIf txtUnidad.Text = "" Then
            MensajeError.SetError(txtUnidad, "Favor de indicar la unidad del producto!")
        ElseIf txtPrecio.Text = "" Or IsNumeric(txtPrecio.Text) = False Then
            MensajeError.SetError(txtPrecio, "Favor de indicar el precio del producto!")
        ElseIf txtIeps.Text = "" Or IsNumeric(txtIeps.Text) = False Then
            MensajeError.SetError(txtIeps, "Favor de indicar el factor IEPS del producto!")
        ElseIf txtIEPSAcreditable.Text = "" Or IsNumeric(txtIEPSAcreditable.Text) = False Then
            MensajeError.SetError(txtIEPSAcreditable, "Favor de indicar el factor IEPS Acreditable del producto!")
        ElseIf txtImpuestoAmbiental.Text = "" Or IsNumeric(txtImpuestoAmbiental.Text) = False Then
            MensajeError.SetError(txtImpuestoAmbiental, "Favor de indicar el factor Impuesto Ambiental del producto!")
        ElseIf txtMerma.Text = "" Or IsNumeric(txtMerma.Text) = False Then
            MensajeError.SetError(txtMerma, "Favor de indicar el factor Merma del producto!")
        Else
            ' The CDbl and CDec conversions only run after every numeric box has passed IsNumeric.
            MessageBox.Show(CStr(ws.GuardaProductoV3(CInt(txtID.Text), txtDescripcion.Text, chkEstatus.CheckState, intdallavio_session, maquina_session, usuario_session, idunidad_medida_producto, CDbl(txtPrecio.Text), CDbl(txtIeps.Text), CDbl(txtIEPSAcreditable.Text), CDec(txtImpuestoAmbiental.Text), CDec(txtMerma.Text))), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            limpiar()
        End If


    End Sub
End Class
