''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmLigarTransaccionITLOGvsRemision
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtSucursal As New System.Windows.Forms.TextBox
    Friend WithEvents txtUnidad As New System.Windows.Forms.TextBox

    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtSucursal, txtUnidad})
        Me.Controls.Add(panel)
        Me.Name = "frmLigarTransaccionITLOGvsRemision"
        Me.Text = "frmLigarTransaccionITLOGvsRemision"
    End Sub
End Class
