''' <summary>
''' Lets the user look up a credit note by its folio through the web service, show its client and
''' amount, and cancel it. The amount box also acts as the "note loaded" flag. consulta_datos fills
''' it only when the service returns a record. The Enter handler and the menu buttons check it after
''' a lookup or before a cancel. limpiar resets every box.
''' </summary>
Public Class frmCancelarNotasCredito
    Private Sub frmCatalogo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Hide()
        End If
        ' The lookup runs before the Enter-as-Tab step below, so a missing note clears the form
        ' and returns without moving focus.
        If e.KeyCode = Keys.Enter And txtFolio.Focused = True Then
            consulta_datos()
            If txtMontoNota.Text = "" Then
                MsgBox("La nota no existe")
                limpiar()
                Return
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If

    End Sub
    Private Sub consulta_datos()
        If IsNumeric(txtFolio.Text) = False Then
            MsgBox("Folio no es numerico")
            limpiar()
            Return
        End If
        Dim cd As wsDallavio.clsDatosNotaCredito() = ws.Consulta_DatoNotas(intdallavio_session, CInt(txtFolio.Text))
        Dim cds As wsDallavio.clsDatosNotaCredito
        ' These boxes are cleared first so a previous note's values don't survive an empty result,
        ' which callers read as "not found."
        txtCliente.Text = ""
        txtMontoNota.Text = ""

        ' If several records come back, the boxes keep the last one's values.
        For Each cds In cd
            txtCliente.Text = cds.nombre_nota
            txtMontoNota.Text = FormatNumber(cds.monto_nota, 2)

        Next
    End Sub
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub
    Private Sub cancelar()
        Dim msg As String = ""
        ' The session value is passed in two argument positions. The service's reply is shown as
        ' text, then the form is reset.
        msg = CStr(ws.Elimina_Nota(intdallavio_session, CInt(txtFolio.Text), intdallavio_session, txtLetraFolio.Text))
        MsgBox(msg)
        limpiar()
    End Sub
    Private Sub BarraMenu_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Cancelar" Then
            ' An empty amount means no lookup has succeeded, so the cancel is refused.
            If txtMontoNota.Text = "" Then
                MsgBox("Seleccione una nota de credito!")
                Return
            End If
            cancelar()
        End If
        If Nombre = "Consultar" Then
            consulta_datos()
            If txtMontoNota.Text = "" Then
                MsgBox("La nota no existe")
                limpiar()
            Else

            End If
        Else

        End If
    End Sub
    Private Sub frmGrupos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Eliminar NC"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Rojo
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco

        BarraMenu.AgregarBoton("Cancelar", My.Resources.close, Nothing)
        BarraMenu.AgregarBoton("Consultar", My.Resources.proceso, Nothing)

        limpiar()
    End Sub
    Private Sub limpiar()

        txtCliente.Text = ""
        txtFolio.Text = ""
        txtLetraFolio.Text = ""
        txtMontoNota.Text = ""
        txtLetraFolio.Focus()
    End Sub

End Class
