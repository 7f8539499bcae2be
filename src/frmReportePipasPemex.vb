''' <summary>
''' Filters Pemex purchase records by date range, product, SIIC, vehicle, operator, TAD and invoice
''' number, fills the grid and shows the same rows in a report viewer embedded in a modal host form.
''' F5 to F8 open the shared frmCatalogo dialog, setting the global formulario_origen to tell the
''' request apart and passing this form as frmCatalogo.formulario. The "Reporte" button validates
''' the dates, runs the query and builds a new viewer; "Nuevo" resets the filters. Clicking a grid
''' cell passes that row's invoice number and date through globals to frmFacturasPemexOperacion.
''' </summary>
Public Class frmReportePipasPemex
    ''' <summary>
    ''' Declared WithEvents so the viewer's FormClosing can be handled below. Each report run
    ''' assigns a new instance.
    ''' </summary>
    Private WithEvents frmReporte As New RG.Reports.frmViewer
    Private frmReporteVisualizador As New frmReporteMain
    Private fila As Integer = 0
    Private Sub frmReportePipasPemex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()

        With BarraMenu
            .ColorFondo = 8
            .ColorLtras = 0
            .AgregarBoton("Reporte", My.Resources.proceso, Nothing)
            .AgregarBoton("Nuevo", My.Resources.nuevo, Nothing)

            .Titulo = "Compras Pemex"
            .CerrarVisible = True
        End With
        limpiar()
    End Sub
    ''' <summary>
    ''' Resets every filter to its default: both dates to today, TAD to "TODAS", the rest empty. It
    ''' also clears the grid and puts focus on the SIIC box.
    ''' </summary>
    Private Sub limpiar()
        dgResultados.DataSource = Nothing
        txtDallavio.Text = dallavio_session
        dtFechainicial.Value = Now
        dtFechaFinal.Value = Now
        txtTAD.Text = "TODAS"
        txtProducto.Text = ""
        txtSIIC.Text = ""
        txtVehiculo.Text = ""
        txtOperador.Text = ""
        txtNumeroFactura.Text = ""
        txtSIIC.Focus()
    End Sub

    Private Sub frmReportePipasPemex_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            formulario_origen = "frmReportePipasPemex_combustible"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F6 Then
            formulario_origen = "frmReportePipasPemex_SIIC"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F7 Then
            formulario_origen = "frmReportePipasPemex_Vehiculos"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F8 Then
            formulario_origen = "frmReportePipasPemex_TADS"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Reporte" Then
            Dim DtLlenarGrid As New DataTable
            MensajeError.Clear()

            ' Checked before the span check, so the day count below is never negative.
            If dtFechainicial.Value > dtFechaFinal.Value Then
                MensajeError.SetError(dtFechainicial, "La fecha inicial no puede ser mayor a la final!")
                Exit Sub
            End If

            ' DateDiff counts day boundaries, not elapsed time. From day 1 to day 8 gives 7 and
            ' passes. From day 1 to day 9 gives 8 and is rejected.
            If (DateDiff(DateInterval.Day, dtFechainicial.Value, dtFechaFinal.Value) > 7) Then
                MensajeError.SetError(dtFechaFinal, "La diferencia de dias no puede ser mayor a 7 dias")
                Exit Sub
            End If
            ' The grid is passed in along with the filters, and the returned table becomes the
            ' report's data source.
            DtLlenarGrid = reporte_compra_pipas(intdallavio_session, dtFechainicial.Value, dtFechaFinal.Value, txtProducto.Text, txtVehiculo.Text, txtSIIC.Text, txtOperador.Text, txtTAD.Text, dgResultados, txtNumeroFactura.Text)

            ' New instances are needed because the previous run disposed both forms.
            frmReporte = New RG.Reports.frmViewer
            frmReporteVisualizador = New frmReporteMain

            With frmReporte
                .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptReporteComprasPemex.rdlc"
                .Maximizado = True
                .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Procedimiento
                .Datos = DtLlenarGrid
                .FormularioPadre = frmReporteVisualizador
                ' A non-top-level form can be hosted as a child inside FormularioPadre.
                .TopLevel = False
                .Iniciar(Nothing)
            End With

            ' ShowDialog blocks until the host closes, so both forms are disposed only after the
            ' user leaves the report.
            frmReporteVisualizador.ShowDialog()
            frmReporte.Dispose()
            frmReporteVisualizador.Dispose()
        End If

        If Nombre = "Nuevo" Then
            limpiar()
        End If
    End Sub

    ''' <summary>
    ''' Closing the embedded viewer also closes the modal host, ending the ShowDialog call above.
    ''' </summary>
    Private Sub frmReporte_FormClosing(sender As Object, e As FormClosingEventArgs) Handles frmReporte.FormClosing
        frmReporteVisualizador.Close()
    End Sub

    Private Sub dgResultados_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgResultados.CellContentClick
        ' The row comes from the current cell. Column 1 is read as the invoice number and column 2
        ' as its date.
        fila = dgResultados.CurrentCell.RowIndex
        FacturaPemex = dgResultados.Rows(fila).Cells(1).Value.ToString
        FechaFacturaPemex = dgResultados.Rows(fila).Cells(2).Value.ToString
        frmFacturasPemexOperacion.ShowDialog()
    End Sub
End Class
