Imports System.Threading
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: every test body runs on one user-interface thread, message boxes are answered and
''' their texts kept, and other modal dialogs are handed to the test.
''' </summary>
Public Module Apoyo

    Public Mensajes As New List(Of String)
    ''' <summary>Caption of the button pressed on a message box that has it ("Yes", "No", "OK").</summary>
    Public Respuesta As String = "Yes"
    ''' <summary>Runs once on the next modal form that is not a message box (a lookup, a save dialog...).</summary>
    Public AlAbrirDialogo As Action(Of Form)

    Private cola As System.Collections.Concurrent.BlockingCollection(Of Action)
    Private hilo As Thread
    ''' <summary>What was on screen when a test hung twice; later tests then fail at once.</summary>
    Private colgado As String

    ''' <summary>Runs the test body on the user-interface thread. If that thread hangs, it is left behind and the
    ''' body runs once more on a new one.</summary>
    Public Sub EnPantalla(ByVal accion As Action)
        If colgado IsNot Nothing Then Throw New TimeoutException("an earlier test hung: " & colgado)
        Dim pantalla As String = ""
        For intento = 1 To 2
            If hilo Is Nothing Then
                Dim propia As New System.Collections.Concurrent.BlockingCollection(Of Action)
                cola = propia
                hilo = New Thread(Sub() Bucle(propia)) With {.IsBackground = True}
                hilo.SetApartmentState(ApartmentState.STA)
                hilo.Start()
            End If
            Dim fallo As Exception = Nothing
            Dim hecho As New ManualResetEventSlim
            cola.Add(Sub()
                         Try
                             Mensajes.Clear()
                             Respuesta = "Yes"
                             AlAbrirDialogo = Nothing
                             accion()
                         Catch ex As Exception
                             fallo = ex
                         Finally
                             hecho.Set()
                         End Try
                     End Sub)
            If hecho.Wait(180000) Then
                If fallo IsNot Nothing Then ExceptionDispatchInfo.Capture(fallo).Throw()
                Return
            End If
            pantalla &= "[" & intento & "] open forms: " & String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name & If(f.Modal, " (modal)", ""))) &
                      "; messages: " & String.Join(" | ", Mensajes.ToArray()) & " "
            hilo = Nothing
        Next
        colgado = pantalla
        Throw New TimeoutException("the test did not finish, twice; " & pantalla)
    End Sub

    Public Puerto As Integer

    ''' <summary>Starts the stand-in server in this process on a free loopback port (once), points the
    ''' program's services at it and logs in as frmLogin does.</summary>
    Public Sub Sesion()
        If Puerto = 0 Then
            Dim libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            libre.Start()
            Puerto = CType(libre.LocalEndpoint, Net.IPEndPoint).Port
            libre.Stop()
            Servidor.Servidor.Iniciar(Puerto)
            Dim url = "http://127.0.0.1:" & Puerto
            ws.Url = url & "/Service1.asmx"
            Dim ajustes = Fenmebex.My.MySettings.Default
            ajustes("wsFacturacion_wsFactura") = url & "/wsFactura.asmx"
            ajustes("PortalDocumentos") = url & "/CFDPortalWs/getDocumento?rfcemisor={0}&serie={1}&folio={2}&tipo={3}"
            ajustes("PortalDocumentosCFD") = ajustes("PortalDocumentos")
        End If
        Assert.Equal("1", Functions.validacion_usuario("USUARIO_DEMO", "<CONTRASENA>"))
    End Sub

    Private Sub Bucle(ByVal cola As System.Collections.Concurrent.BlockingCollection(Of Action))
        ' A timer does not tick while its own handler runs, so several take turns: while one runs a dialog's action,
        ' another answers what that action opens in turn.
        For i = 1 To 6
            Dim reloj As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler reloj.Tick, AddressOf Revisar
            reloj.Start()
        Next
        ' Each test starts in the culture the program starts in (from LANG): some forms switch the thread's culture as they open.
        Dim cultura = Thread.CurrentThread.CurrentCulture
        Do
            Dim accion As Action = Nothing
            If cola.TryTake(accion, 20) Then
                Thread.CurrentThread.CurrentCulture = cultura
                accion()
            Else
                Application.DoEvents()
            End If
        Loop
    End Sub

    Private ReadOnly atendidos As New HashSet(Of Form)

    Private Sub Revisar(ByVal sender As Object, ByVal e As EventArgs)
        ' A thread left behind by a hang answers nothing more.
        If Thread.CurrentThread IsNot hilo Then Exit Sub
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                Mensajes.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                Dim boton = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = Respuesta)
                If boton Is Nothing Then boton = f.Controls.OfType(Of Button)().First()
                boton.PerformClick()
                Exit Sub
            End If
        Next
        If AlAbrirDialogo Is Nothing Then Exit Sub
        Dim dialogo = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso Not atendidos.Contains(f))
        If dialogo Is Nothing Then Exit Sub
        Dim accion = AlAbrirDialogo
        AlAbrirDialogo = Nothing
        atendidos.Add(dialogo)
        Try
            accion(dialogo)
        Finally
            atendidos.Remove(dialogo)
        End Try
    End Sub

    ''' <summary>Lets the form's events and timers run for a while.</summary>
    Public Sub Esperar(Optional ByVal ms As Integer = 300)
        Dim fin = DateTime.Now.AddMilliseconds(ms)
        Do While DateTime.Now < fin
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Public Function Controles(ByVal padre As Control) As IEnumerable(Of Control)
        Return padre.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Controles(c)))
    End Function

    ''' <summary>Presses a key on the form as the keyboard does (KeyPreview hands it to the form's KeyDown).</summary>
    Public Sub Tecla(ByVal formulario As Form, ByVal tecla As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(formulario, {New KeyEventArgs(tecla)})
    End Sub

    ''' <summary>Presses the toolbar button with that caption, as a user would.</summary>
    Public Sub Pulsar(ByVal formulario As Form, ByVal boton As String)
        Dim b = Controles(formulario).OfType(Of Button)().FirstOrDefault(Function(c) c.Text = boton AndAlso TypeOf c.Parent IsNot Form)
        Assert.True(b IsNot Nothing, "no button " & boton & " on " & formulario.Name)
        b.PerformClick()
    End Sub

End Module
