''' <summary>
''' Form that charts the report picked in a combo box. Loading selects the first entry, which draws
''' its chart, then sets up the menu bar. Escape or the bar's close event shuts the form.
''' </summary>
Public Class frmReporteGrafica

    Private Sub frmReporte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub
    Private Sub frmReporte_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub Reporte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 raises SelectedIndexChanged, so the first chart is drawn before the bar is
        ' configured; an empty list throws here.
        Me.cboReporte.SelectedIndex = 0
        Me.BarraMenu.QuitarBotones()
        Me.BarraMenu.Titulo = "Graficas"
        Me.BarraMenu.CerrarVisible = True
        Me.BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Amarillo
        Me.BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro

    End Sub
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar

        Me.Close()
    End Sub
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

    Private Sub cboReporte_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReporte.SelectedIndexChanged
        ' Runs on every selection change, including the one set in Load.
        consulta_reporte_pie(Chart1, cboReporte.Text, Label1, Label1.Text)
    End Sub
End Class
