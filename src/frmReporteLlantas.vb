''' <summary>
''' Holds only the controls that frmCatalogo's pick branches fill for this form.
''' </summary>
Public Class frmReporteLlantas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unlike the catalogue forms, there is no txtID or chkEstatus: status is the text box
    ''' txtEstatus, so it holds text, not a checked state.
    ''' </summary>
    Friend WithEvents txtMarca As New System.Windows.Forms.TextBox
    Friend WithEvents txtModelo As New System.Windows.Forms.TextBox
    Friend WithEvents txtMedida As New System.Windows.Forms.TextBox
    Friend WithEvents txtAsignadaen As New System.Windows.Forms.TextBox
    Friend WithEvents txtEstatus As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtKMInicial to txtProfundidadMinima hold numbers as text only; nothing here parses or
    ''' range-checks them.
    ''' </summary>
    Friend WithEvents txtKMInicial As New System.Windows.Forms.TextBox
    Friend WithEvents txtKMFinal As New System.Windows.Forms.TextBox
    Friend WithEvents txtProfundidadMaxima As New System.Windows.Forms.TextBox
    Friend WithEvents txtProfundidadMinima As New System.Windows.Forms.TextBox

    ''' <summary>
    ''' The nine controls stack top to bottom in array order inside a scrolling panel that fills the
    ''' form.
    ''' </summary>
    Public Sub New()
        Dim panel As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .FlowDirection = System.Windows.Forms.FlowDirection.TopDown, .AutoScroll = True}
        panel.Controls.AddRange({txtMarca, txtModelo, txtMedida, txtAsignadaen, txtEstatus, txtKMInicial, txtKMFinal, txtProfundidadMaxima, txtProfundidadMinima})
        Me.Controls.Add(panel)
        Me.Name = "frmReporteLlantas"
        Me.Text = "frmReporteLlantas"
    End Sub
End Class
