''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmEstados
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtIDEstado As New System.Windows.Forms.TextBox
    Friend WithEvents txtEstado As New System.Windows.Forms.TextBox

    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtIDEstado, txtEstado})
        Me.Controls.Add(panel)
        Me.Name = "frmEstados"
        Me.Text = "frmEstados"
    End Sub
End Class
