''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmMedidasLlantas
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtID As New System.Windows.Forms.TextBox
    Friend WithEvents txtDescripcion As New System.Windows.Forms.TextBox
    Friend WithEvents chkEstatus As New System.Windows.Forms.CheckBox

    ''' <summary>
    ''' The array order sets the vertical order of txtID, txtDescripcion and chkEstatus; the panel
    ''' is docked to fill, so it resizes with the form and scrolls on overflow.
    ''' </summary>
    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtID, txtDescripcion, chkEstatus})
        Me.Controls.Add(panel)
        Me.Name = "frmMedidasLlantas"
        Me.Text = "frmMedidasLlantas"
    End Sub
End Class
