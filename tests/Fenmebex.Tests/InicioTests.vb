Public Class InicioTests

    <Fact>
    Public Sub LoginAbreComoAlIniciarElPrograma()
        EnPantalla(Sub()
                       Dim login As frmLogin = Fenmebex.My.MyProject.Forms.frmLogin
                       login.Show()
                       Esperar()
                       Assert.True(login.Visible)
                       Assert.Equal("USUARIO_DEMO", login.txtUsuario.Text)
                       login.Hide()
                   End Sub)
    End Sub

    <Fact>
    Public Sub EntrarConElUsuarioDemoAbreElMenuYRechazaCredencialesMalas()
        EnPantalla(Sub()
                       Sesion()
                       Dim login As frmLogin = Fenmebex.My.MyProject.Forms.frmLogin
                       login.Show()
                       Esperar()
                       login.txtUsuario.Text = ""
                       Pulsar(login, "Entrar")
                       login.txtUsuario.Text = "USUARIO_DEMO"
                       login.txtContrasena.Text = "otra"
                       Pulsar(login, "Entrar")
                       Esperar()
                       Assert.Equal({"USUARIO?", "CREDENCIALES INCORRECTAS!"}, Mensajes.ToArray())
                       login.txtContrasena.Text = "<CONTRASENA>"
                       Pulsar(login, "Entrar")
                       Esperar()
                       Dim menu As frmMenu = Fenmebex.My.MyProject.Forms.frmMenu
                       Assert.True(menu.Visible)
                       Assert.False(login.Visible)
                       Assert.True(menu.MenuPrincipal.Items.Count > 0)
                   End Sub)
    End Sub

End Class
