''' <summary>
''' Drives the program's start-up path from login to the main menu. The login form opens with the
''' demo user filled in. An empty user and a wrong password each produce one message, and the right
''' password hides the login and shows a menu with items. The menu tests first wait for the client
''' status text, then check the grids, the entries built from the service, and item clicks caught
''' through the dialog hook. The last two tests start the built program as its own process under
''' mono, point its config at the local test port, and send keys with xdotool to see that it exits.
''' </summary>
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
                       ' An empty user gives "USUARIO?" and a wrong password gives "CREDENCIALES
                       ' INCORRECTAS!", in that order. The Mensajes assertion depends on that
                       ' order.
                       login.txtUsuario.Text = ""
                       Pulsar(login, "Entrar")
                       login.txtUsuario.Text = "USUARIO_DEMO"
                       login.txtContrasena.Text = "otra"
                       Pulsar(login, "Entrar")
                       Esperar()
                       Assert.Equal({"USUARIO?", "CREDENCIALES INCORRECTAS!"}, Mensajes.ToArray())
                       ' Only after the two rejected attempts does the right password open the
                       ' menu, so the same login instance is reused throughout.
                       login.txtContrasena.Text = "<CONTRASENA>"
                       Pulsar(login, "Entrar")
                       Esperar()
                       Dim menu As frmMenu = Fenmebex.My.MyProject.Forms.frmMenu
                       Assert.True(menu.Visible)
                       Assert.False(login.Visible)
                       Assert.True(menu.MenuPrincipal.Items.Count > 0)
                   End Sub)
    End Sub

    Private Function MenuAbierto() As frmMenu
        Sesion()
        Dim menu As frmMenu = Fenmebex.My.MyProject.Forms.frmMenu
        If Not menu.Visible Then menu.Show()
        ' The menu fills StatusClientes once the clients are loaded. The loop polls every 100 ms
        ' and stops after 20 seconds either way, so a slow load fails in the assertions instead of
        ' hanging here.
        Dim fin = DateTime.Now.AddSeconds(20)
        Do While menu.StatusClientes.Text = "" AndAlso DateTime.Now < fin
            Esperar(100)
        Loop
        Return menu
    End Function

    Private Function Entradas(ByVal items As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        ' Flattens the menu depth-first: each item comes first, followed by all its nested
        ' drop-down entries. Items that are not ToolStripMenuItem, such as separators, are skipped
        ' by OfType, and so are their children.
        Return items.OfType(Of ToolStripMenuItem).SelectMany(Function(i) {i}.Concat(Entradas(i.DropDownItems)))
    End Function

    <Fact>
    Public Sub ElMenuSeConstruyeDelServicioYAbreCadaFormulario()
        EnPantalla(Sub()
                       Dim menu = MenuAbierto()
                       Dim nombres = Entradas(menu.MenuPrincipal.Items).Select(Function(i) i.Name).ToList()
                       Assert.Contains("frmRemision", nombres)
                       Assert.Contains("frmFacturacionXRemision", nombres)
                       Dim abierto As String = Nothing
                       ' The hook records the type name of the form the menu opens and closes it
                       ' at once, so a modal dialog cannot block the test.
                       AlAbrirDialogo = Sub(f)
                                            abierto = f.GetType().Name
                                            f.Close()
                                        End Sub
                       Entradas(menu.MenuPrincipal.Items).First(Function(i) i.Name = "frmRptIEPS").PerformClick()
                       Assert.Equal("frmRptIEPS", abierto)
                       abierto = Nothing
                       ' This item names a form that does not exist. Calling the private click
                       ' handler through reflection must open nothing, so abierto stays Nothing.
                       Dim inexistente As New ToolStripMenuItem With {.Name = "frmNoExiste"}
                       menu.GetType().GetMethod("mnuFormulario_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu, {inexistente, EventArgs.Empty})
                       Esperar()
                       Assert.Null(abierto)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ElMenuCargaSaldosPedidosClientesYUltimaTransaccion()
        EnPantalla(Sub()
                       Dim menu = MenuAbierto()
                       Assert.True(menu.dgResultados.Rows.Count > 0)
                       Assert.True(menu.dgPedidos.Rows.Count > 0)
                       Assert.True(menu.dgPedidos.Columns.Contains("nombre_cliente"))
                       Assert.Equal("Clientes Cargados Exitosamente!", menu.StatusClientes.Text)
                       Assert.NotEmpty(Globales.clientes)
                       ' The status label only has to end with the service's last transaction
                       ' value, so any prefix text on the label does not matter.
                       Assert.EndsWith(ws.Ultima_Transaccion_ITLOG_Dallavio(), menu.statusITLOG.Text)
                   End Sub)
    End Sub

    ''' <summary>Runs the program itself under this display, types the keys and tells whether it ended.</summary>
    Private Function TerminaConTeclas(ByVal ParamArray teclas() As String) As Boolean
        Sesion()
        ' CodeBase is a file URI; LocalPath turns it into a file-system path, which both the
        ' config rewrite and the mono argument need.
        Dim exe = New Uri(GetType(frmLogin).Assembly.CodeBase).LocalPath
        IO.File.WriteAllText(exe & ".config", Text.RegularExpressions.Regex.Replace(IO.File.ReadAllText(exe & ".config"), "127\.0\.0\.1:\d+", "127.0.0.1:" & Puerto))
        Using programa = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' These fixed waits give the program time to show its window before the first key, and
            ' to react after each key.
            Threading.Thread.Sleep(6000)
            For Each tecla As String In teclas
                Process.Start("xdotool", "key " & tecla).WaitForExit()
                Threading.Thread.Sleep(4000)
            Next
            ' Waits up to 10 seconds for the program to exit. If it is still running it is killed
            ' so it cannot outlive the test, and False is returned.
            Dim termino = programa.WaitForExit(10000)
            If Not termino Then programa.Kill()
            Return termino
        End Using
    End Function

    <Fact>
    Public Sub EscEnElLoginTerminaElPrograma()
        Assert.True(TerminaConTeclas("Escape"))
    End Sub

    <Fact>
    Public Sub SalirDelMenuTerminaElPrograma()
        ' Return accepts the pre-filled login, alt+s opens the menu with that shortcut, and "Down
        ' Return" is a single xdotool call that sends both keys to pick the next entry.
        Assert.True(TerminaConTeclas("Return", "alt+s", "Down Return"))
    End Sub

End Class
