''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmPozos
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtID As New System.Windows.Forms.TextBox
    Friend WithEvents txtNombre As New System.Windows.Forms.TextBox
    Friend WithEvents txtCliente As New System.Windows.Forms.TextBox
    Friend WithEvents txtArea As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtValor and txtComision are plain text boxes; nothing here restricts input to numbers, so
    ''' any numeric reading must parse their Text.
    ''' </summary>
    Friend WithEvents txtValor As New System.Windows.Forms.TextBox
    Friend WithEvents txtComision As New System.Windows.Forms.TextBox
    Friend WithEvents chkEstatus As New System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Lays the seven controls out top to bottom in array order in a panel docked to fill the form,
    ''' scrolling on overflow.
    ''' </summary>
    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtID, txtNombre, txtCliente, txtArea, txtValor, txtComision, chkEstatus})
        Me.Controls.Add(panel)
        Me.Name = "frmPozos"
        Me.Text = "frmPozos"
    End Sub
End Class
