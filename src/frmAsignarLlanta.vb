''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmAsignarLlanta
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtIDLlanta As New System.Windows.Forms.TextBox
    Friend WithEvents txtLlanta As New System.Windows.Forms.TextBox
    Friend WithEvents txtKM As New System.Windows.Forms.TextBox
    Friend WithEvents txtProfundidad As New System.Windows.Forms.TextBox

    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtIDLlanta, txtLlanta, txtKM, txtProfundidad})
        Me.Controls.Add(panel)
        Me.Name = "frmAsignarLlanta"
        Me.Text = "frmAsignarLlanta"
    End Sub
End Class
