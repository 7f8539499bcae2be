''' <summary>
''' New odometer reading of a unit (frmAsignaciones, "KM Unidad"). It shows the unit from the shared
''' fields unidad, economico, km and no_llantas, and hands the new reading back through km.
''' </summary>
Public Class frmLecturaKMUnidad

    Private Sub frmLecturaKMUnidad_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblUnidad.Text = unidad
        lblEconomico.Text = economico
        lblKM.Text = CStr(km)
        lblNoLlantas.Text = CStr(no_llantas)
        txtKM.Text = ""
        MensajeError.Clear()
        txtKM.Select()
    End Sub

    Private Sub frmLecturaKMUnidad_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub cmdGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGuardar.Click
        If IsNumeric(txtKM.Text) = False Then
            MensajeError.SetError(txtKM, "Los KM deben ser numericos!")
            txtKM.Focus()
            Exit Sub
        End If
        km = CDbl(txtKM.Text)
        Me.Close()
    End Sub
End Class
