''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmMantenimientos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is built by its field initializer, which runs before the constructor body, so
    ''' all of them exist when the panel takes them; no size, position or caption is set for any of
    ''' them.
    ''' </summary>
    Friend WithEvents txtID As New System.Windows.Forms.TextBox
    Friend WithEvents txtCliente As New System.Windows.Forms.TextBox
    Friend WithEvents txtUnidad As New System.Windows.Forms.TextBox
    Friend WithEvents txtDescripcion As New System.Windows.Forms.TextBox
    Friend WithEvents datFecha As New System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' No items are added, so the list starts empty and must be filled before an item can be
    ''' selected.
    ''' </summary>
    Friend WithEvents cboTipoMantenimiento As New System.Windows.Forms.ComboBox
    Friend WithEvents txtMonto As New System.Windows.Forms.TextBox
    Friend WithEvents chkEstatus As New System.Windows.Forms.CheckBox

    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtID, txtCliente, txtUnidad, txtDescripcion, datFecha, cboTipoMantenimiento, txtMonto, chkEstatus})
        Me.Controls.Add(panel)
        Me.Name = "frmMantenimientos"
        Me.Text = "frmMantenimientos"
    End Sub
End Class
