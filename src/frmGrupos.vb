''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmGrupos
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtID As New System.Windows.Forms.TextBox
    Friend WithEvents txtNombre As New System.Windows.Forms.TextBox
    Friend WithEvents chkEstatus As New System.Windows.Forms.CheckBox
    Friend WithEvents ListView1 As New System.Windows.Forms.ListView

    Public Sub New()
        ' Same single scrolling column as the other forms here, holding the two text boxes, the
        ' status check box and the list.
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        ' With CheckBoxes on, each ListView item shows its own check box and can be marked checked
        ' or unchecked.
        ListView1.CheckBoxes = True
        panel.Controls.AddRange({txtID, txtNombre, chkEstatus, ListView1})
        Me.Controls.Add(panel)
        Me.Name = "frmGrupos"
        Me.Text = "frmGrupos"
    End Sub
End Class
