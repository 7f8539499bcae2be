''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmRptCapturaNotas_Credito
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtCliente As New System.Windows.Forms.TextBox

    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtCliente})
        Me.Controls.Add(panel)
        Me.Name = "frmRptCapturaNotas_Credito"
        Me.Text = "frmRptCapturaNotas_Credito"
    End Sub
End Class
