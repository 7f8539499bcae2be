''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmAsignarRemisionATransaccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All four boxes exist before New runs, and Friend access lets frmCatalogo write them
    ''' directly.
    ''' </summary>
    Friend WithEvents txtIDRemision As New System.Windows.Forms.TextBox
    Friend WithEvents txtUnidad As New System.Windows.Forms.TextBox
    Friend WithEvents txtCliente As New System.Windows.Forms.TextBox
    Friend WithEvents txtLitros As New System.Windows.Forms.TextBox

    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtIDRemision, txtUnidad, txtCliente, txtLitros})
        Me.Controls.Add(panel)
        ' frmCatalogo tells this caller apart through formulario.name, so this Name must stay as
        ' it is.
        Me.Name = "frmAsignarRemisionATransaccion"
        Me.Text = "frmAsignarRemisionATransaccion"
    End Sub
End Class
