' Stand-in for RG.Reports.frmViewer, the report viewer of a third-party report library that can't be had here.
' The report renderer (.rdlc) is not rebuilt: the viewer shows Datos in a grid under the report's name.
Namespace RG.Reports

    Public Class frmViewer
        Inherits Form

        Public Enum TipoConsulta
            SinDefinir
            BaseDeDatos
            ControlRemoto
            DataTable
            Dataset
            Datos
            Devuelto
            KardexOSinacofi
            Local
            Mostrar_Vista
            Procedimiento
            Tabla
            Texto_Datagridview
        End Enum

        ' The last viewer started, so that tests can reach the report on screen.
        Public Shared Property Ultimo As frmViewer

        Public Property PathReporte As String
        Public Property Maximizado As Boolean
        Public Property Tipo_Consulta As TipoConsulta
        Public Property FormularioPadre As Form
        Public Property Datos As Object
        Public Property Impresora As String

        Private ReadOnly lblReporte As New Label With {.Dock = DockStyle.Top, .Height = 28, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)}
        Private ReadOnly dgvDatos As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(dgvDatos)
            Controls.Add(lblReporte)
        End Sub

        ' Hoja (page setup) only matters to the renderer; Nothing means the report's own page.
        Public Sub Iniciar(Optional ByVal Hoja As Papel = Nothing)
            lblReporte.Text = PathReporte.Substring(PathReporte.LastIndexOfAny({"\"c, "/"c}) + 1)
            Text = lblReporte.Text
            dgvDatos.DataSource = Datos
            Ultimo = Me
            If TopLevel Then
                If Maximizado Then WindowState = FormWindowState.Maximized
            Else
                FormularioPadre.Controls.Add(Me)
                Dock = DockStyle.Fill
                ' Mono's ShowDialog disables every open form, this one inside its host too; the host's Shown gives it back.
                AddHandler FormularioPadre.Shown, Sub() Enabled = True
            End If
            Show()
        End Sub

    End Class

End Namespace
