''' <summary>
''' Lets the user edit one distance between two fixed values taken from the shared KMS_TAD, KMS_EESS
''' and KMS_distancia values, which must be set before the form loads. On Guardar it validates the
''' distance, sends all three plus the session value to ws.qryGuardarKMSEESS and shows its reply.
''' Closing by button, Escape or after saving clears the shared values and disposes the form.
''' </summary>
Public Class frmEESSTAD

    Public Property formulario As Object

    Private Sub frmMarcasLlantas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Gris
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        limpiar()
    End Sub

    Private Sub limpiar()
        ' Only the distance box stays editable; the two endpoints are shown read-only.
        txtTAD.Enabled = False
        txtEESS.Enabled = False

        txtTAD.Text = KMS_TAD
        txtEESS.Text = KMS_EESS
        txtDistancia.Text = KMS_distancia
        txtDistancia.Focus()

        BarraMenu.MinimizarVisible = False
        BarraMenu.CerrarVisible = True
        BarraMenu.Titulo = "EESS-TAD"

    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        cerrar()
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
    End Sub

    Private Sub frmMarcasLlantas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        formulario_origen = "frmEESSTAD"
        If e.KeyCode = Keys.Enter Then
            ' Enter acts as Tab, moving focus to the next control.
            SendKeys.Send("{TAB}")
        End If

        If e.KeyCode = Keys.Escape Then
            cerrar()
        End If
    End Sub

    Private Sub cerrar()
        ' Resetting the shared values keeps the next opening of this form from showing stale data.
        KMS_distancia = "0"
        KMS_EESS = ""
        KMS_TAD = ""
        Me.Dispose()
    End Sub

    Private Sub guardar_informacion()
        MensajeError.Clear()

        ' A non-numeric entry returns early with the form still open, so CDec below is only
        ' reached with a numeric string.
        If Not IsNumeric(txtDistancia.Text) Then
            MensajeError.SetError(txtDistancia, "Proporcione distancia de manera correcta!")
            txtDistancia.Focus()
            Exit Sub
        End If

        MessageBox.Show(ws.qryGuardarKMSEESS(intdallavio_session, txtTAD.Text, txtEESS.Text, CDec(txtDistancia.Text)), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)

        cerrar()
    End Sub

End Class
