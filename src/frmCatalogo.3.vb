Partial Public Class frmCatalogo

    ''' <summary>
    ''' The calling form; the pick handler reads it late-bound (formulario.name) and casts it.
    ''' </summary>
    Public Property formulario As Object
    Dim fila, columna As Integer

    ''' <summary>
    ''' The list is filled when the dialog opens and again on every change of the search text.
    ''' </summary>
    Private Sub frmCatalogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        llena_grid(txtDescripcion.Text)
    End Sub

    Private Sub txtDescripcion_TextChanged(sender As Object, e As EventArgs) Handles txtDescripcion.TextChanged
        llena_grid(txtDescripcion.Text)
    End Sub
End Class
