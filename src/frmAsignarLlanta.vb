''' <summary>
''' Mounts a tyre at a vehicle's position (frmAsignaciones, "Asignar"): the opener sets txtIDVehiculo and
''' txtIDPosicion, F4 picks an available tyre (frmCatalogo fills the four tyre boxes) and "Guardar" mounts it.
''' </summary>
Public Class frmAsignarLlanta
    Inherits System.Windows.Forms.Form

    Friend WithEvents BarraMenu As New RG.Controls.ctrBarraMenusDinamico With {.Dock = System.Windows.Forms.DockStyle.Top}
    ''' <summary>
    ''' The opener writes both hidden boxes before ShowDialog, and Guardar reads them as the vehicle
    ''' and position to mount on.
    ''' </summary>
    Friend WithEvents txtIDVehiculo As New System.Windows.Forms.TextBox With {.Visible = False}
    Friend WithEvents txtIDPosicion As New System.Windows.Forms.TextBox With {.Visible = False}
    Friend WithEvents txtIDLlanta As New System.Windows.Forms.TextBox
    Friend WithEvents txtLlanta As New System.Windows.Forms.TextBox
    Friend WithEvents txtKM As New System.Windows.Forms.TextBox
    Friend WithEvents txtProfundidad As New System.Windows.Forms.TextBox

    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtIDVehiculo, txtIDPosicion, txtIDLlanta, txtLlanta, txtKM, txtProfundidad})
        Me.Controls.Add(panel)
        ' This is added after the Fill panel, so it is docked first and takes the top strip,
        ' leaving the rest to the panel.
        Me.Controls.Add(BarraMenu)
        ' KeyPreview lets the form's KeyDown see F4 and Escape even while a text box has focus.
        Me.KeyPreview = True
        Me.Name = "frmAsignarLlanta"
        Me.Text = "frmAsignarLlanta"
    End Sub

    Private Sub frmAsignarLlanta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Asignar Llanta (F4)"
        BarraMenu.CerrarVisible = True
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        ' Only the four tyre boxes are blanked, so the vehicle and position set by the opener
        ' survive Load.
        txtIDLlanta.Text = ""
        txtLlanta.Text = ""
        txtKM.Text = ""
        txtProfundidad.Text = ""
    End Sub

    Private Sub frmAsignarLlanta_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F4 Then
            ' Both are set before ShowDialog, which blocks until the catalog closes, so the picked
            ' tyre is already in the boxes when this returns.
            formulario_origen = "frmAsignarLlanta"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            If txtIDLlanta.Text = "" Then
                MessageBox.Show("Seleccione la llanta con F4!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' CInt and CDbl throw on empty or non-numeric text, and CInt rounds a fractional km,
            ' so "12345.5" becomes 12346 where the point is the decimal separator.
            MessageBox.Show(ws.GuardaAsignacionLlanta(CInt(txtIDVehiculo.Text), CInt(txtIDPosicion.Text), CInt(txtIDLlanta.Text), CInt(txtKM.Text), CDbl(txtProfundidad.Text), intdallavio_session, maquina_session, usuario_session), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The form closes after any reply, and the opener then redraws the layout.
            Me.Close()
        End If
    End Sub
End Class
