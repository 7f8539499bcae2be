''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmAgregarLlantas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is created as part of field initialization, which runs before the body of New,
    ''' so the AddRange call there always receives all seventeen of them.
    ''' </summary>
    Friend WithEvents txtID As New System.Windows.Forms.TextBox
    Friend WithEvents txtDescripcion As New System.Windows.Forms.TextBox
    Friend WithEvents txtCosto As New System.Windows.Forms.TextBox
    Friend WithEvents txtSerie As New System.Windows.Forms.TextBox
    Friend WithEvents txtIDMarca As New System.Windows.Forms.TextBox
    Friend WithEvents txtMarca As New System.Windows.Forms.TextBox
    Friend WithEvents txtIDModelo As New System.Windows.Forms.TextBox
    Friend WithEvents txtModelo As New System.Windows.Forms.TextBox
    Friend WithEvents txtIDMedida As New System.Windows.Forms.TextBox
    Friend WithEvents txtMedida As New System.Windows.Forms.TextBox
    Friend WithEvents txtObservacion As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' The date is the one control here that is not a TextBox, so it holds its date through Value
    ''' rather than through free text.
    ''' </summary>
    Friend WithEvents dtFecha As New System.Windows.Forms.DateTimePicker
    Friend WithEvents txtProfundidad As New System.Windows.Forms.TextBox
    Friend WithEvents txtKM As New System.Windows.Forms.TextBox
    Friend WithEvents txtIDEstatus As New System.Windows.Forms.TextBox
    Friend WithEvents txtEstatus As New System.Windows.Forms.TextBox
    Friend WithEvents txtUnidades As New System.Windows.Forms.TextBox

    Public Sub New()
        ' A top-down flow with AutoScroll stacks the controls in one column in AddRange order and
        ' adds a scroll bar once they are taller than the form.
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtID, txtDescripcion, txtCosto, txtSerie, txtIDMarca, txtMarca, txtIDModelo, txtModelo, txtIDMedida, txtMedida, txtObservacion, dtFecha, txtProfundidad, txtKM, txtIDEstatus, txtEstatus, txtUnidades})
        Me.Controls.Add(panel)
        ' frmCatalogo's pick handler reads formulario.name late-bound to reach its branch for this
        ' form, so renaming it breaks that match.
        Me.Name = "frmAgregarLlantas"
        Me.Text = "frmAgregarLlantas"
    End Sub
End Class
