' Lets the user pick a record with F4 and a year with F5 from frmCatalogo, then shows twelve
' checkboxes loaded for that pair and saves their states through ws.GuardaPermisoCobranza. The
' shared variables intDallavio_comodin and formulario_origen carry the selection between this
' form, the catalogue and the load and save calls. A selection must be made before saving, and
' limpiar resets the screen on load and after each save.
Imports RG.Controls
Public Class frmPeriodoMensual
    ''' <summary>
    ''' LIMPIAR LOS DATOS DE LA PANTALLA
    ''' </summary>
    Private Sub limpiar()
        ' Copy the session values into the shared working variables, so the next load or save
        ' starts from the session record rather than an earlier catalogue choice.
        Me.txtDallavio.Text = dallavio_session
        strDallavio_comodin = dallavio_session
        intDallavio_comodin = intdallavio_session

        Me.BarraMenu.MinimizarVisible = False
        Me.BarraMenu.CerrarVisible = True
        Me.BarraMenu.Titulo = "Cob.Periodo"
        ' Disabled and unchecked boxes keep stale ticks from being edited or saved until a
        ' selection reloads them.
        Me.habilita_chk(False)
        estatus_chk(False)
        Me.txtAnio.Text = ""
    End Sub
    ''' <summary>
    ''' BOTON DE CERRAR EL FORMULARIO
    ''' </summary>
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub
    ''' <summary>
    ''' BOTONES DE LA BARRA DE MENU
    ''' </summary>
    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        Select Case Nombre
            Case "Guardar" : guardar_informacion()
        End Select
    End Sub
    ''' <summary>
    ''' CARGA DE LA PANTALLA
    ''' </summary>
    Private Sub frmMarcasLlantas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rebuild the bar with a single button; its name must match the "Guardar" case in
        ' ClickBoton.
        Me.BarraMenu.QuitarBotones()
        Me.BarraMenu.ColorFondo = ModGeneral.Fondo.Azul
        Me.BarraMenu.ColorLtras = ModGeneral.ColorLetras.Blanco
        Me.BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        limpiar()
    End Sub
    Private Sub frmMarcasLlantas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.F4) Then
            '---------- CATALOGO DE DALLAVIO ---------------
            formulario_origen = "frmPeriodoMensual_Dallavio"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
            '----------------------------------------------
            Me.txtAnio.Text = Year(Now())
            habilita_chk(True)
            ' Clear every box first, then let the helper set them from the stored data for this
            ' record and year.
            estatus_chk(False)
            Functions.catalogo_apoyo_permisos_cobranza(intDallavio_comodin, txtAnio.Text, chk1, chk2, chk3, chk4, chk5, chk6, chk7, chk8, chk9, chk10, chk11, chk12)
        End If
        If (e.KeyCode = Keys.F5) Then

            '---------- PERIODO---------------
            formulario_origen = "frmPeriodoMensual_Año"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
            '----------------------------------------------
            If (txtAnio.Text <> "") Then
                habilita_chk(True)
                estatus_chk(False)
                Functions.catalogo_apoyo_permisos_cobranza(intDallavio_comodin, txtAnio.Text, chk1, chk2, chk3, chk4, chk5, chk6, chk7, chk8, chk9, chk10, chk11, chk12)
            End If

        End If
        ' Enter acts like Tab and moves focus to the next control.
        If (e.KeyCode = Keys.Enter) Then SendKeys.Send("{TAB}")

        If (e.KeyCode = Keys.Escape) Then Me.Close()

    End Sub
    Private Sub frmMarcasLlantas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

#Region "METODOS Y FUNCIONES"
    ''' <summary>
    ''' FUNCION PARA VALIDAR LOS DATOS ANTES DE GUARDAR
    ''' </summary>
    Private Sub guardar_informacion()
        ' Remove any earlier error icon before validating again.
        Me.MensajeError.Clear()
        ' With no year the save is refused and an error icon appears beside txtAnio.
        If (txtAnio.Text = "") Then
            MensajeError.SetError(txtAnio, "Favor de seleccionar el periodo!")
            Exit Sub
        End If
        ' Send all twelve CheckState values and show whatever text the service returns.
        MessageBox.Show(ws.GuardaPermisoCobranza(intDallavio_comodin, txtAnio.Text, chk1.CheckState, chk2.CheckState, chk3.CheckState, chk4.CheckState, chk5.CheckState, chk6.CheckState, chk7.CheckState, chk8.CheckState, chk9.CheckState, chk10.CheckState, chk11.CheckState, chk12.CheckState), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Reset afterwards, so the next save needs a fresh selection.
        limpiar()
    End Sub
    ''' <summary>
    ''' Enable or disable all twelve boxes together.
    ''' </summary>
    Private Sub habilita_chk(ByVal activo As Boolean)
        Me.chk1.Enabled = activo
        Me.chk2.Enabled = activo
        Me.chk3.Enabled = activo
        Me.chk4.Enabled = activo
        Me.chk5.Enabled = activo
        Me.chk6.Enabled = activo
        Me.chk7.Enabled = activo
        Me.chk8.Enabled = activo
        Me.chk9.Enabled = activo
        Me.chk10.Enabled = activo
        Me.chk11.Enabled = activo
        Me.chk12.Enabled = activo
    End Sub
    ''' <summary>
    ''' Check or uncheck all twelve boxes together.
    ''' </summary>
    Private Sub estatus_chk(ByVal activo As Boolean)
        Me.chk1.Checked = activo
        Me.chk2.Checked = activo
        Me.chk3.Checked = activo
        Me.chk4.Checked = activo
        Me.chk5.Checked = activo
        Me.chk6.Checked = activo
        Me.chk7.Checked = activo
        Me.chk8.Checked = activo
        Me.chk9.Checked = activo
        Me.chk10.Checked = activo
        Me.chk11.Checked = activo
        Me.chk12.Checked = activo
    End Sub
#End Region

End Class
