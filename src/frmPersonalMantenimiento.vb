''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmPersonalMantenimiento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Same field names and types as frmOperador's controls, so code that fills one form can fill
    ''' this one by the same names.
    ''' </summary>
    Friend WithEvents txtID As New System.Windows.Forms.TextBox
    Friend WithEvents txtNombre As New System.Windows.Forms.TextBox
    Friend WithEvents txtPaterno As New System.Windows.Forms.TextBox
    Friend WithEvents txtMaterno As New System.Windows.Forms.TextBox
    Friend WithEvents txtNomina As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' No value is set here, so the picker shows the current date and time until a caller assigns
    ''' one.
    ''' </summary>
    Friend WithEvents dtFechaIngreso As New System.Windows.Forms.DateTimePicker
    Friend WithEvents txtCURP As New System.Windows.Forms.TextBox
    Friend WithEvents txtRFC As New System.Windows.Forms.TextBox
    Friend WithEvents txtSueldo As New System.Windows.Forms.TextBox
    Friend WithEvents txtIDVehiculo As New System.Windows.Forms.TextBox
    Friend WithEvents txtVehiculo As New System.Windows.Forms.TextBox
    Friend WithEvents txtObservacion As New System.Windows.Forms.TextBox
    Friend WithEvents chkEstatus As New System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Puts the thirteen controls in a docked, scrolling panel top to bottom in array order; Name
    ''' and Text are set to the class name.
    ''' </summary>
    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtID, txtNombre, txtPaterno, txtMaterno, txtNomina, dtFechaIngreso, txtCURP, txtRFC, txtSueldo, txtIDVehiculo, txtVehiculo, txtObservacion, chkEstatus})
        Me.Controls.Add(panel)
        Me.Name = "frmPersonalMantenimiento"
        Me.Text = "frmPersonalMantenimiento"
    End Sub
End Class
