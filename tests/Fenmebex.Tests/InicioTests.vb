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

End Class
