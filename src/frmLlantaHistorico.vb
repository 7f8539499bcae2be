''' <summary>
''' Shows a tire's history: pressing F4 opens the catalog dialog modally, and if the shared numero
''' is non-zero afterwards, the grid and the cost-per-kilometre, months and cost-per-month labels
''' are filled from the shared intcosto, km and meses. Those four values are zeroed on load and on
''' closing, so a previous lookup never carries over.
''' </summary>
Public Class frmLlantaHistorico
    Private Sub frmLlantaHistorico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        numero = 0
        intcosto = 0
        km = 0
        meses = 0

        txtDescripcion.Focus()
        Me.BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Historico Llanta"
        Me.BarraMenu.CerrarVisible = True
        Me.BarraMenu.ColorFondo = 6
        Me.BarraMenu.ColorLtras = 0
    End Sub
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub frmLlantaHistorico_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Set on every key press, before the key itself is checked.
        formulario_origen = "frmLlantaHistorico"
        If e.KeyCode = Keys.F4 Then
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
            If Not numero = 0 Then
                catalogo_apoyo_historico_llantas(dgResultados, numero)
                ' Zero kilometres shows 0.00 instead of dividing; for example, intcosto 1200 and
                ' km 40000 give 0.03.
                lblCostoXKM.Text = If(km = 0, FormatNumber(0, 2), FormatNumber(intcosto / km, 2))
                lblMesesVida.Text = FormatNumber(meses, 2)
                lblPrecioMeses.Text = If(meses = 0, FormatNumber(0, 2), FormatNumber(intcosto / meses, 2))
                lblPrecioLlanta.Text = FormatNumber(intcosto, 2)
            End If

        End If


        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next control as Tab would.
            SendKeys.Send("{TAB}")
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmLlantaHistorico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        numero = 0
        intcosto = 0
        km = 0
        meses = 0

    End Sub
End Class
