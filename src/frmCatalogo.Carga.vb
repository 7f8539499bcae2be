Partial Public Class frmCatalogo

    ''' <summary>
    ''' The calling form; the pick handler reads it late-bound (formulario.name) and casts it.
    ''' </summary>
    Public Property formulario As Object
    Dim fila, columna As Integer

    ''' <summary>
    ''' The list is filled when the dialog opens and again on every change of the search text. Each fill is
    ''' followed by a layout pass: Mono shares the Fill columns' width out on layout but not when a filler
    ''' hides columns, so the customer list kept the share worked out while its 18 columns were all shown.
    ''' </summary>
    Private Sub frmCatalogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        llena_grid(txtDescripcion.Text)
        dgResultados.PerformLayout()
    End Sub

    Private Sub txtDescripcion_TextChanged(sender As Object, e As EventArgs) Handles txtDescripcion.TextChanged
        llena_grid(txtDescripcion.Text)
        dgResultados.PerformLayout()
    End Sub
End Class
