' Builds an IEPS report for a chosen date range. Load sets up the menu bar with Reporte and
' Limpiar buttons and resets both dates to now, and clicks are routed by button caption.
' Generating fetches a DataTable for the range, puts it in a viewer embedded in a host form, shows
' the host modally, then disposes both.
Imports RG.Controls.ModGeneral
Imports RG.Reports

Public Class frmRptIEPS
    Inherits System.Windows.Forms.Form

    Private WithEvents frmReporte As New frmViewer
    Dim frmReporteVisualizador As New frmReporteMain
    Private Sub frmRptIEPS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "IEPS"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = Fondo.Amarillo
        BarraMenu.ColorLtras = ColorLetras.Negra
        BarraMenu.AgregarBoton("Reporte", My.Resources.proceso, Nothing)
        BarraMenu.AgregarBoton("Limpiar", My.Resources.nuevo, Nothing)

        Me.Name = "frmRptIEPS"

        Call limpiar()
    End Sub
    Private Sub limpiar()
        dtFechaFinal.Value = Now
        dtFechainicial.Value = Now

    End Sub
    ''' <summary>
    ''' Closing the embedded viewer closes its host, which ends the ShowDialog wait in
    ''' generar_reporte.
    ''' </summary>
    Private Sub frmRptIVA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles frmReporte.FormClosing
        frmReporteVisualizador.Close()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        ' These captions must match the ones given to AgregarBoton in Load exactly.
        If Nombre = "Reporte" Then
            generar_reporte()
        End If
        If Nombre = "Limpiar" Then
            limpiar()
        End If

    End Sub
    Private Sub generar_reporte()

        Dim dtDatos As New DataTable

        ' The range is not checked, so a start date after the end date is passed on unchanged.
        dtDatos = reporte_rptIEPS(intdallavio_session, Format(dtFechainicial.Value, "yyyy-MM-dd"), Format(dtFechaFinal.Value, "yyyy-MM-dd"))

        frmReporte = New frmViewer
        frmReporteVisualizador = New frmReporteMain

        With frmReporte

            .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptReporteIEPS.rdlc"
            .Maximizado = True
            .Tipo_Consulta = frmViewer.TipoConsulta.Tabla
            .Datos = dtDatos
            .FormularioPadre = frmReporteVisualizador
            ' A form must not be top-level to be placed inside another form.
            .TopLevel = False
            .Iniciar(Nothing)

        End With

        frmReporteVisualizador.ShowDialog()
        frmReporte.Dispose()
        frmReporteVisualizador.Dispose()


    End Sub
End Class
