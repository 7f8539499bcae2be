''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmDireccionesEntrega
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is created where it is declared, so all thirteen boxes exist once the form is
    ''' constructed, before it is shown, and Friend lets other code in the same project read and set
    ''' them.
    ''' </summary>
    Friend WithEvents txtID As New System.Windows.Forms.TextBox
    Friend WithEvents txtCliente As New System.Windows.Forms.TextBox
    Friend WithEvents txtNombreCorto As New System.Windows.Forms.TextBox
    Friend WithEvents txtCalle As New System.Windows.Forms.TextBox
    Friend WithEvents txtNoExterior As New System.Windows.Forms.TextBox
    Friend WithEvents txtNoInterior As New System.Windows.Forms.TextBox
    Friend WithEvents txtColonia As New System.Windows.Forms.TextBox
    Friend WithEvents txtCodigoPostal As New System.Windows.Forms.TextBox
    Friend WithEvents txtLocalidad As New System.Windows.Forms.TextBox
    Friend WithEvents txtMunicipio As New System.Windows.Forms.TextBox
    Friend WithEvents txtEstado As New System.Windows.Forms.TextBox
    Friend WithEvents txtPais As New System.Windows.Forms.TextBox
    Friend WithEvents txtReferencia As New System.Windows.Forms.TextBox

    Public Sub New()
        ' The panel fills the form and stacks its children in one top-to-bottom column, adding a
        ' scrollbar when they run past the form's height.
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        ' The array order is the on-screen order, from txtID at the top to txtReferencia at the
        ' bottom.
        panel.Controls.AddRange({txtID, txtCliente, txtNombreCorto, txtCalle, txtNoExterior, txtNoInterior, txtColonia, txtCodigoPostal, txtLocalidad, txtMunicipio, txtEstado, txtPais, txtReferencia})
        Me.Controls.Add(panel)
        Me.Name = "frmDireccionesEntrega"
        Me.Text = "frmDireccionesEntrega"
    End Sub
End Class
