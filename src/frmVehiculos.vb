''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmVehiculos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The names carry a V prefix (txtVID, chkVEstatus), unlike txtID and chkEstatus on the other
    ''' catalogue forms, so code copied from those must switch to these names.
    ''' </summary>
    Friend WithEvents txtVID As New System.Windows.Forms.TextBox
    Friend WithEvents txtEcnomico As New System.Windows.Forms.TextBox
    Friend WithEvents txtVDescripcion As New System.Windows.Forms.TextBox
    Friend WithEvents txtVModelo As New System.Windows.Forms.TextBox
    Friend WithEvents txtVMarca As New System.Windows.Forms.TextBox
    Friend WithEvents txtVPlacas As New System.Windows.Forms.TextBox
    Friend WithEvents txtVNoSerie As New System.Windows.Forms.TextBox
    Friend WithEvents txtKilometraje As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtIDTipoVehiculo and txtTipoDescripcion are separate boxes, so setting one leaves the other
    ''' unchanged; nothing here keeps them in step.
    ''' </summary>
    Friend WithEvents txtIDTipoVehiculo As New System.Windows.Forms.TextBox
    Friend WithEvents txtTipoDescripcion As New System.Windows.Forms.TextBox
    Friend WithEvents txtCapacidadTanque As New System.Windows.Forms.TextBox
    Friend WithEvents txtCapacidadAproximada As New System.Windows.Forms.TextBox
    Friend WithEvents txtPemex As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Starts with no items; a value can only be selected after a caller fills the list.
    ''' </summary>
    Friend WithEvents cboTipoServicio As New System.Windows.Forms.ComboBox
    Friend WithEvents txtIDITLOG As New System.Windows.Forms.TextBox
    Friend WithEvents txtIdTanqueauto1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtIdTanqueauto2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtVObservacion As New System.Windows.Forms.TextBox
    Friend WithEvents chkVEstatus As New System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Adds all nineteen controls in field order to a top-down panel; with this many, AutoScroll
    ''' matters, since controls below the form's height are reached only by scrolling.
    ''' </summary>
    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtVID, txtEcnomico, txtVDescripcion, txtVModelo, txtVMarca, txtVPlacas, txtVNoSerie, txtKilometraje, txtIDTipoVehiculo, txtTipoDescripcion, txtCapacidadTanque, txtCapacidadAproximada, txtPemex, cboTipoServicio, txtIDITLOG, txtIdTanqueauto1, txtIdTanqueauto2, txtVObservacion, chkVEstatus})
        Me.Controls.Add(panel)
        Me.Name = "frmVehiculos"
        Me.Text = "frmVehiculos"
    End Sub
End Class
