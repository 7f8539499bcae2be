Public Class InicioTests

    <Fact>
    Public Sub LoginAbreComoAlIniciarElPrograma()
        Dim login As frmLogin = Fenmebex.My.MyProject.Forms.frmLogin
        login.Show()
        Application.DoEvents()
        Assert.True(login.Visible)
        Assert.Equal("USUARIO_DEMO", login.txtUsuario.Text)
        login.Close()
    End Sub

End Class
