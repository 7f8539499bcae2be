''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmUsuarios
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtID As New System.Windows.Forms.TextBox
    Friend WithEvents txtNombre As New System.Windows.Forms.TextBox
    Friend WithEvents txtUsuario As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' No PasswordChar is set here, so this box displays its text as entered.
    ''' </summary>
    Friend WithEvents txtContrasena As New System.Windows.Forms.TextBox
    Friend WithEvents txtGrupo As New System.Windows.Forms.TextBox
    Friend WithEvents chkEstatus As New System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Six controls go top to bottom in array order into a docked, scrolling panel; Name and Text
    ''' are the class name.
    ''' </summary>
    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtID, txtNombre, txtUsuario, txtContrasena, txtGrupo, chkEstatus})
        Me.Controls.Add(panel)
        Me.Name = "frmUsuarios"
        Me.Text = "frmUsuarios"
    End Sub
End Class
