Imports RG.Reports
Imports System.Drawing.Printing
Imports RG.Controls
Public Class frmRptAntiguedad

    Private WithEvents frmReporte As New RG.Reports.frmViewer
    Dim frmReporteVisualizador As New frmReporteMain
    Private Sub frmRptAntiguedad_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        limpiar()
    End Sub

    Private Sub limpiar()
        txtCliente.Text = "TODOS"

        rdTodos.Checked = True
        intcliente = 0

        With BarraMenu
            .QuitarBotones()
            .ColorFondo = Fondo.G1
            .ColorLtras = ColorLetras.Blanco
            .AgregarBoton("Reporte", My.Resources.diskette, Nothing)
            .Titulo = "Antigüedad"
            .CerrarVisible = True
        End With

    End Sub


    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        Select Case Nombre
            ' Must match the name given to AgregarBoton in limpiar.
            Case "Reporte"
                reporte()
        End Select
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub frmRptAntiguedad_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' This fires even when a child control has focus, because KeyPreview is on in the
        ' designer.
        If e.KeyCode = Keys.F4 Then
            ' Both values are set before ShowDialog, and ShowDialog blocks until the catalog
            ' closes.
            formulario_origen = "frmClientes"
            Fenmebex.frmCatalogo.formulario = Me
            Fenmebex.frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    Private Sub reporte()
        Dim nom_impresora As String

        Dim PrintDoc As New System.Drawing.Printing.PrinterSettings()
        ' A new PrinterSettings holds the system default printer.
        nom_impresora = PrintDoc.PrinterName

        Dim ptr As New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)

        ' A new viewer is created on every run, replacing the one from the previous click.
        frmReporte = New frmViewer

        Dim tipo_cliente As String
        tipo_cliente = ""

        Dim codigo_cliente As String
        codigo_cliente = ""

        If txtCliente.Text = "TODOS" Then
            codigo_cliente = "" : 
        Else
            codigo_cliente = txtCliente.Text : 
        End If

        ' If rdDistribuidor is not checked, which includes the rdTodos default, tipo_cliente stays
        ' empty.
        If rdDistribuidor.Checked = True Then
            tipo_cliente = "ESTACIONES"
        End If

        With frmReporte
            .PathReporte = "C:\ZalriVan\Reportes\ECN_rptReporteAntiguedad.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.SinDefinir
            .Impresora = nom_impresora
            .Datos = reporte_antiguedad_saldos(0, codigo_cliente, tipo_cliente, "")

            ' Tested after the query call above, so an empty result shows a message instead of
            ' opening the viewer.
            If Reporte_Vacio = True Then
                MsgBox("No hay resultados")
            Else

                .Iniciar(Nothing)
            End If
        End With

    End Sub

End Class
