' Builds an invoice report from filter inputs and shows it in a modal viewer window. The menu
' bar's Reporte button runs generar_reporte, and its Limpiar button runs limpiar, which also runs
' on load. generar_reporte checks the folio and date inputs, then each checked radio option
' fetches a DataTable and shows it through a frmViewer embedded in a modal frmReporteMain. Keys F3
' to F7 set formulario_origen and open frmCatalogo modally. Variables such as intcliente,
' tipo_documento, estatus_facturas and ordenado_por are not declared in this class; limpiar resets
' them and generar_reporte reads them.
Imports RG.Controls
Imports RG.Reports
Public Class frmRptFacturas

    ''' <summary>
    ''' WithEvents lets this class handle the viewer's FormClosing; generar_reporte assigns a new
    ''' instance on each run, and the Handles clause follows the reassigned field.
    ''' </summary>
    Private WithEvents frmReporte As New frmViewer
    Dim frmReporteVisualizador As New frmReporteMain

    Private Sub frmRptFacturas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Facturas"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Tres
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro
        BarraMenu.AgregarBoton("Reporte", My.Resources.proceso, Nothing)
        BarraMenu.AgregarBoton("Limpiar", My.Resources.nuevo, Nothing)
        Me.Name = "frmRptFacturas"
        limpiar()
    End Sub

    Private Sub limpiar()

        ' The dallavio box is locked and reset to the session value, and intDallavio_comodin goes
        ' back to intdallavio_session, so a dallavio picked with F3 lasts only until the next
        ' clear.
        txtDallavio.Enabled = False
        txtDallavio.Text = dallavio_session
        intDallavio_comodin = intdallavio_session
        rdTodos.Checked = True
        txtCliente.Text = ""
        txtEstatus.Text = ""
        txtFolioFinal.Text = ""
        txtFolioInicial.Text = ""
        txtOrdenado.Text = ""
        txtTipoDocumento.Text = ""
        intcliente = 0
        estatus_facturas = 0
        ordenado_por = 0
        ' "0" is the marker that generar_reporte replaces with the full type list.
        tipo_documento = "0"
        MensajeError.Clear()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If (Nombre = "Reporte") Then
            generar_reporte()
        End If
        If (Nombre = "Limpiar") Then
            limpiar()
        End If
    End Sub

    Private Sub generar_reporte()
        MensajeError.Clear()
        Dim dt As DataTable = New DataTable

        'validaciones
        If (txtFolioInicial.Text = "") Then txtFolioInicial.Text = "0"
        ' Blank folio boxes are filled in the controls themselves, so 0 and 9999999 stay visible
        ' after the run and feed the CDbl calls below.
        If (txtFolioFinal.Text = "") Then txtFolioFinal.Text = "9999999"

        ' Only the first non-numeric folio box gets an error mark, and the report stops there.
        If Not (IsNumeric(txtFolioInicial.Text)) Then
            MensajeError.SetError(txtFolioInicial, "Indique el numero de folio inicial")
            Exit Sub
        ElseIf Not (IsNumeric(txtFolioFinal.Text)) Then
            MensajeError.SetError(txtFolioFinal, "Indique el numero de folio final")
            Exit Sub
        End If

        ' The expanded list stays in tipo_documento, so later runs reuse "3,5,6,9" until limpiar
        ' or F3 sets it back to "0".
        If (tipo_documento = "0") Then
            tipo_documento = "3,5,6,9"
            txtTipoDocumento.Text = "TODOS"
        End If

        ' The comparison uses the full DateTime values, time of day included.
        If (dtFechainicial.Value > dtFechaFinal.Value) Then
            MensajeError.SetError(dtFechainicial, "La fecha inicial no puede ser mayor a la final!")
            Exit Sub
        End If

        If (rdDistribuidor.Checked = True) Then
            ' CDate of the short date string drops the time of day, so both bounds are midnight.
            ' Only the dallavio and the dates reach this report.
            dt = reporte_EESS_PEMEX(intDallavio_comodin, CDate(dtFechainicial.Value.ToShortDateString), CDate(dtFechaFinal.Value.ToShortDateString))
            ' Fresh instances are needed because the ones from the previous run were disposed
            ' after their dialog closed.
            frmReporte = New frmViewer
            frmReporteVisualizador = New frmReporteMain
            With frmReporte
                .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptListadoFacturas_PEMEX.rdlc"
                .Maximizado = True
                .Tipo_Consulta = frmViewer.TipoConsulta.BaseDeDatos
                .Datos = dt
                .FormularioPadre = frmReporteVisualizador
                ' The viewer is a non-top-level child of frmReporteVisualizador. ShowDialog blocks
                ' until the host closes, and only then are both forms disposed.
                .TopLevel = False
                .Iniciar(Nothing)
            End With
            frmReporteVisualizador.ShowDialog()
            frmReporte.Dispose()
            frmReporteVisualizador.Dispose()
        End If

        If (rdVentasXEntrega.Checked = True) Then
            dt = reporte_EESS_PEMEX_V2(intDallavio_comodin, CDate(dtFechainicial.Value.ToShortDateString), CDate(dtFechaFinal.Value.ToShortDateString))
            frmReporte = New frmViewer
            frmReporteVisualizador = New frmReporteMain
            With frmReporte
                .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptVentasPorEntregaDelDistribuidor_PEMEX.rdlc"
                .Maximizado = True
                .Tipo_Consulta = frmViewer.TipoConsulta.BaseDeDatos
                .Datos = dt
                .FormularioPadre = frmReporteVisualizador
                .TopLevel = False
                .Iniciar(Nothing)
            End With
            frmReporteVisualizador.ShowDialog()
            frmReporte.Dispose()
            frmReporteVisualizador.Dispose()
        End If

        If (rdTodos.Checked = True) Then
            ' The dallavio is passed in three positions. tipo_documento gets a trailing comma, so
            ' "3,5,6,9" becomes "3,5,6,9,". Dates go as yyyy-MM-dd strings here, not as Date
            ' values as in the other two reports.
            dt = reporte_listado_facturas(intDallavio_comodin, intDallavio_comodin, intDallavio_comodin, intcliente, CDbl(txtFolioInicial.Text), CDbl(txtFolioFinal.Text), tipo_documento & ",", 0, 0, Format(dtFechainicial.Value, "yyyy-MM-dd"), Format(dtFechaFinal.Value, "yyyy-MM-dd"))
            frmReporte = New frmViewer
            frmReporteVisualizador = New frmReporteMain
            With frmReporte
                .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptListadoFacturas.rdlc"
                .Maximizado = True
                .Tipo_Consulta = frmViewer.TipoConsulta.BaseDeDatos
                .Datos = dt
                .FormularioPadre = frmReporteVisualizador
                .TopLevel = False
                .Iniciar(Nothing)
            End With
            frmReporteVisualizador.ShowDialog()
            frmReporte.Dispose()
            frmReporteVisualizador.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' These keys reach this handler from child controls only when the form's KeyPreview is on.
    ''' </summary>
    Private Sub frmRptFacturas_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If (e.KeyCode = Keys.F3) Then
            ' After a dallavio is picked, every other filter is cleared as in limpiar, but
            ' txtDallavio keeps what the catalog left.
            formulario_origen = "frmDallavios_facturas"
            ' Each function key sets formulario_origen before the modal catalog opens, with this
            ' form passed in formulario.
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
            rdTodos.Checked = True
            txtCliente.Text = ""
            txtEstatus.Text = ""
            txtFolioFinal.Text = ""
            txtFolioInicial.Text = ""
            txtOrdenado.Text = ""
            txtTipoDocumento.Text = ""
            intcliente = 0
            estatus_facturas = 0
            ordenado_por = 0
            tipo_documento = "0"
            MensajeError.Clear()
        End If

        If (e.KeyCode = Keys.F4) Then
            ' Unlike F3, picking from this catalog leaves the other filters as they are. The same
            ' holds for F5 to F7.
            formulario_origen = "frmClientes_facturas"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If (e.KeyCode = Keys.F5) Then
            formulario_origen = "frmTipoDocumento_facturas"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If (e.KeyCode = Keys.F6) Then
            formulario_origen = "frmEstatus_facturas"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If (e.KeyCode = Keys.F7) Then
            formulario_origen = "frmOrdenadopor_facturas"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If

        If (e.KeyCode = Keys.Enter) Then
            ' Sending Tab makes Enter move focus to the next control.
            SendKeys.Send("{TAB}")
        End If

    End Sub

    Private Sub frmReporte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles frmReporte.FormClosing
        ' Closing the embedded viewer also closes its host dialog. That ends ShowDialog in
        ' generar_reporte, so the Dispose calls there can run.
        frmReporteVisualizador.Close()
    End Sub
End Class
