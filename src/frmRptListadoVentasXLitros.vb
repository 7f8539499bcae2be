''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmRptListadoVentasXLitros
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDallavio As New System.Windows.Forms.TextBox
    Friend WithEvents txtCliente As New System.Windows.Forms.TextBox
    Friend WithEvents txtProducto As New System.Windows.Forms.TextBox

    ''' <summary>
    ''' Stacks txtDallavio, txtCliente and txtProducto top to bottom in that order in a panel docked
    ''' to fill the form; Name and Text get the class name.
    ''' </summary>
    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtDallavio, txtCliente, txtProducto})
        Me.Controls.Add(panel)
        Me.Name = "frmRptListadoVentasXLitros"
        Me.Text = "frmRptListadoVentasXLitros"
    End Sub
End Class
