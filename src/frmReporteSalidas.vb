''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmReporteSalidas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Six text boxes and no ID field or check box, so every value here, txtEstatus included, is
    ''' read and written as text.
    ''' </summary>
    Friend WithEvents txtVehiculo As New System.Windows.Forms.TextBox
    Friend WithEvents txtOperador As New System.Windows.Forms.TextBox
    Friend WithEvents txtTipo As New System.Windows.Forms.TextBox
    Friend WithEvents txtEstatus As New System.Windows.Forms.TextBox
    Friend WithEvents txtCombustible As New System.Windows.Forms.TextBox
    Friend WithEvents txtCliente As New System.Windows.Forms.TextBox

    ''' <summary>
    ''' Array order is the on-screen order, top to bottom; the panel fills the form and scrolls when
    ''' the boxes overflow it.
    ''' </summary>
    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtVehiculo, txtOperador, txtTipo, txtEstatus, txtCombustible, txtCliente})
        Me.Controls.Add(panel)
        Me.Name = "frmReporteSalidas"
        Me.Text = "frmReporteSalidas"
    End Sub
End Class
