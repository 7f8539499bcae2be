''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmRptAutoconsumos
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtUnidad As New System.Windows.Forms.TextBox

    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtUnidad})
        Me.Controls.Add(panel)
        Me.Name = "frmRptAutoconsumos"
        Me.Text = "frmRptAutoconsumos"
    End Sub
End Class
