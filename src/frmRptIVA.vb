Imports RG.Reports

Public Class frmRptIVA

    Private WithEvents frmReporte As New frmViewer
    Dim frmReporteVisualizador As New frmReporteMain

    Private Sub frmRptIVA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'INICIALIZA EL BOTONERA
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "IVA"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = 8
        BarraMenu.ColorLtras = 0
        BarraMenu.AgregarBoton("Reporte", My.Resources.proceso, Nothing)
        BarraMenu.AgregarBoton("Limpiar", My.Resources.nuevo, Nothing)

        Me.Name = "frmRptIVA"
        Me.limpiar()
    End Sub


    Private Sub limpiar()
        Me.txtCliente.Text = ""
        Me.dtFechaFinal.Value = Now
        Me.dtFechainicial.Value = Now
        Me.txtCliente.Text = "TODOS"
        intcliente = 0
        Me.cboTipoFactura.Items.Clear()
        Me.cboTipoFactura.Items.Add("0 TODOS")
        Me.cboTipoFactura.Items.Add("3 Creditos")
        Me.cboTipoFactura.Items.Add("5 Otros")
        Me.cboTipoFactura.Items.Add("6 Credito FR")
        Me.cboTipoFactura.Items.Add("9 Adicional 1%")
        Me.cboTipoFactura.SelectedIndex = 0
        Me.cboTipoFactura.Focus()

    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Reporte" Then
            Me.validacion_generar_reporte()

        End If

        If Nombre = "Limpiar" Then
            Me.limpiar()
        End If
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub


    Private Sub validacion_generar_reporte()


        Call generar_reporte()
    End Sub


    Private Sub frmRptListadoVentasXLitros_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F4 Then
            formulario_origen = "frmRptIVA_Cliente"
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If


        If e.KeyCode = Keys.Enter Then
            ' KeyPreview lets the form catch Enter and move focus to the next control.
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub generar_reporte()

        ' "6 Credito FR" splits into {"6","Credito","FR"}, and CInt(array(0)) then gives 6; text
        ' whose first word is not a number makes CInt throw.
        Dim array As String() = Me.cboTipoFactura.Text.Split(New Char() {" "c})
        Dim dt As New DataTable

        ' Dates are sent as yyyy-MM-dd text, so the time part of each picker is dropped.
        dt = reporte_ListadoIVACobrado(intdallavio_session, Format(Me.dtFechainicial.Value, "yyyy-MM-dd"), Format(Me.dtFechaFinal.Value, "yyyy-MM-dd"), intcliente, intcliente, CInt(array(0)))

        ' Because the field is WithEvents, assigning the new viewer moves the FormClosing handler
        ' onto it.
        frmReporte = New frmViewer
        frmReporteVisualizador = New frmReporteMain

        With frmReporte
            .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptIVACobrado.rdlc"
            .Maximizado = True
            .Tipo_Consulta = frmViewer.TipoConsulta.KardexOSinacofi
            .Datos = dt
            .FormularioPadre = frmReporteVisualizador
            ' TopLevel must be False for the viewer to sit inside another form.
            .TopLevel = False

            .Iniciar(Nothing)
        End With
        ' ShowDialog blocks until the host closes, so the disposals below run only after the
        ' report is dismissed.
        frmReporteVisualizador.ShowDialog()
        frmReporte.Dispose()
        frmReporteVisualizador.Dispose()
    End Sub

    ''' <summary>
    ''' Closing the viewer also closes its host dialog, so ShowDialog in generar_reporte returns.
    ''' </summary>
    Private Sub frmRptIVA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles frmReporte.FormClosing
        frmReporteVisualizador.Close()
    End Sub
End Class
