''' <summary>
''' Loading this form ends the whole application at once, through End.
''' </summary>
Public Class frmSalir

    Private Sub frmSalir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        End
    End Sub
End Class
