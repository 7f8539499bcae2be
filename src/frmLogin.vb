' Login form: on load it clears and fills the inputs, rebuilds the toolbar and starts a background
' worker that runs Functions.llenar_permisos_padre(0), showing the result in the status label.
' Pressing Enter on the form and the toolbar's Entrar button both lead to validacion_login. That
' method hides this form and shows frmMenu only when Functions.validacion_usuario returns "1".
Imports RG.Controls

Public Class frmLogin

#Region "Eventos Formulario"

    Private Sub frmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        txtContrasena.Text = ""
        StatusMensaje.Text = ""
        txtUsuario.Text = ""

        txtUsuario.Select()

        ' The toolbar is rebuilt from empty, and the button text "Entrar" must match the name
        ' tested in BarraMenu_ClickBoton; the version button has no branch there, so clicking it
        ' does nothing.
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = ""
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorLtras = ModGeneral.ColorLetras.Negro
        BarraMenu.AgregarBoton("Entrar", My.Resources.security1, Nothing)
        BarraMenu.AgregarBoton("Versión:" & My.Application.Info.Version.ToString, Nothing, Nothing)

        txtUsuario.Text = "USUARIO_DEMO"
        txtContrasena.Text = "<CONTRASENA>"

        ' DoWork runs off the UI thread, so the label is updated only in RunWorkerCompleted.
        llenar_permisospadre.RunWorkerAsync()

    End Sub


    Private Sub frmLecturaKMUnidad_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Enter Then 'ENTER

            ' If either field is empty, Enter sends TAB to move focus instead of validating.
            If txtContrasena.Text = "" Or txtUsuario.Text = "" Then
                SendKeys.Send("{TAB}")
            Else
                validacion_login()
            End If

        End If

        If e.KeyCode = Keys.Escape Then 'ESC
            End
        End If

    End Sub

#End Region


#Region "Eventos Barra"

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        frmMenu.MenuPrincipal.Enabled = True
        Me.Close()
    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton

        If Nombre = "Entrar" Then
            ' The user name is checked before the password, and only the first empty field is
            ' reported.
            If txtUsuario.Text = "" Then MessageBox.Show("USUARIO?", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
            If txtContrasena.Text = "" Then MessageBox.Show("CONTRASEÑA?", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
            validacion_login()
        End If

        If Nombre = "Cerrar" Then
            Me.Close()
        End If


    End Sub

#End Region

    Public Sub validacion_login()

        If Functions.validacion_usuario(txtUsuario.Text, txtContrasena.Text) = "1" Then
            Me.Visible = False
            frmMenu.Show()
        Else
            MessageBox.Show("CREDENCIALES INCORRECTAS!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub llenar_permisospadre_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles llenar_permisospadre.DoWork
        Functions.llenar_permisos_padre(0)
    End Sub

    Private Sub llenar_permisospadre_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles llenar_permisospadre.RunWorkerCompleted
        ' Any exception thrown in DoWork arrives here as e.Error rather than being raised.
        If e.Error IsNot Nothing Then
            StatusMensaje.Text = "Error al cargar permisos: " & e.Error.Message
        Else
            StatusMensaje.Text = "Permisos Padres Cargados"
        End If
    End Sub
End Class
