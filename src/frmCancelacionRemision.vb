' Dialog that shows the remission ID from the shared ID_Remision_Cancelacion and asks for a
' cancellation reason, which it hands back through the shared Motivo_Remision_Cancelacion before
' closing. The "Listo" button validates the reason, while the close button disposes the form and
' leaves the reason empty.
Imports RG.Controls
Imports TOOLS.Tools
Imports RG.Reports
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.SqlClient
Public Class frmCancelacionRemision
    Private Sub frmclientes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With BarraMenu
            .QuitarBotones()
            .Titulo = "Cancela Rem"
            .CerrarVisible = True
            .ColorFondo = RG.Controls.ModGeneral.Fondo.gris
            .ColorLtras = ColorLetras.Negro

            .AgregarBoton("Listo", My.Resources.close, Nothing)

        End With
        limpiar()

    End Sub


    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Dispose()
    End Sub


    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton


        If Nombre = "Listo" Then
            cancelar_remision()

        End If

    End Sub

    Private Sub cancelar_remision()
        MensajeError.Clear()
        ' A reason of fewer than 10 characters, such as a 9-character text, is rejected and the
        ' form stays open.
        If txtMotivoCancelacion.Text = "" Or Len(txtMotivoCancelacion.Text) < 10 Then
            MensajeError.SetError(txtMotivoCancelacion, "Indique el Motivo de Cancelacion! o al menos 10 caracteres")
            txtMotivoCancelacion.Focus()
            Exit Sub
        End If
        ' The reason is written back only after validation passes.
        Motivo_Remision_Cancelacion = txtMotivoCancelacion.Text
        Dispose()

    End Sub

    Private Sub limpiar()
        txtIDRemision.Text = ID_Remision_Cancelacion
        ' Clearing this on load keeps an earlier cancellation's reason from carrying over when the
        ' form is closed without confirming.
        Motivo_Remision_Cancelacion = ""
        txtMotivoCancelacion.Text = ""
        txtMotivoCancelacion.Focus()

    End Sub

End Class
