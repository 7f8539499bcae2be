' Looks up an invoice by series letter and folio number, then lets the user cancel it, save its
' XML and email it in the background, print or resend it, print its linked remission, or open a
' price-structure dialog for it. buscar_factura fills the text boxes and the shared fields
' numero_cliente_cancelacion and inttipoRemision, and the menu actions read them back. Cancel,
' print and save refuse to run until a search has filled txtCliente. limpiar resets both the boxes
' and the shared fields after cancelling or printing.
Imports RG.Reports
Imports Microsoft.Win32
Imports System.Drawing.Printing

Public Class frmFacturaCancelacion
    ''' <summary>
    ''' Declared WithEvents so the FormClosing handler below follows whichever viewer is currently
    ''' assigned. Each print assigns a new instance, and VB moves the handler to the new object.
    ''' </summary>
    Private WithEvents frmReporte As New RG.Reports.frmViewer
    ''' <summary>
    ''' Host form that embeds the viewer. It is recreated on every print.
    ''' </summary>
    Dim frmReporteVisualizador As New frmReporteMain

    Private Sub frmFacturaCancelacion_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Facturas"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Transparente
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro
        ' InStr returns the 1-based position of the substring or 0, and any nonzero position
        ' counts as True. So a group string containing "42" anywhere shows Cancelar, and the same
        ' applies to "43" below.
        If InStr(idgrupo_session, "42") Then
            BarraMenu.AgregarBoton("Cancelar", My.Resources.close, Nothing)
        End If

        If InStr(idgrupo_session, "43") Then
            BarraMenu.AgregarBoton("Imprimir", My.Resources.imprimir, Nothing)
            BarraMenu.AgregarBoton("Archivos", My.Resources.proceso, Nothing)
        End If
        ' Added with no group check, so every user gets this button.
        BarraMenu.AgregarBoton("Est.Precio", My.Resources.proceso, Nothing)
        limpiar()

    End Sub

    Private Sub limpiar()
        ' Printing reads these shared fields, so they must be reset along with the boxes.
        numero_cliente_cancelacion = 0
        inttipoRemision = 0
        txtCliente.Text = ""
        txtFecha.Text = ""
        txtFolio.Text = ""
        txtLetraFolio.Text = ""
        txtMonto.Text = ""
        txtRemision.Text = ""
        txtTipoFactura.Text = ""
        ' The box is cleared and then set to this fixed text, so after every reset it shows "3 -
        ' Credito" rather than staying empty.
        txtTipoFactura.Text = "3 - Credito"
        txtCorreo.Text = ""

        Serie_Estructura_Precio = ""
        Factura_Estructura_Precio = 0
        txtFolio.Select()

    End Sub

    Private Sub frmFacturaCancelacion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Set on every key press, so it is already in place when F4 opens the catalog.
        frmCatalogo.formulario = Me

        If e.KeyCode = Keys.Enter Then
            ' VB's And evaluates all three operands. The search runs only when both boxes are
            ' filled and the folio box has focus; any other Enter moves focus forward like Tab.
            If txtLetraFolio.Text <> "" And txtFolio.Text <> "" And txtFolio.Focused = True Then
                buscar_factura()
            Else
                SendKeys.Send("{TAB}")
            End If
        End If

        If e.KeyCode = Keys.F4 Then

            ' The origin marker is assigned before the modal catalog opens, so it holds for the
            ' whole dialog.
            formulario_origen = "frmCancelacionFactura_LetraFolio"
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.Escape Then
            Close()
        End If

    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs on a thread-pool thread, so the warning is marshalled to the UI thread through Invoke.
    ''' Email is attempted only when correo_cliente_envio passes IsValidEmail.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        If IsValidEmail(correo_cliente_envio) Then
            envio_correo(Globales.file_direccion)
        Else
            Me.Invoke(New MethodInvoker(Sub() MessageBox.Show("No cumple el formato el correo", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)))
        End If


    End Sub
    ''' <summary>
    ''' An exception thrown in DoWork, for example by envio_correo, arrives here in e.Error instead
    ''' of escaping the worker thread.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton

        ' A new worker is built and wired on every click, but only the Archivos branch starts it.
        ' The other buttons leave it idle.
        Dim bw As New System.ComponentModel.BackgroundWorker()
        'añadiendo procedimientos a realizar
        AddHandler bw.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler bw.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted

        If Nombre = "Archivos" Then
            MensajeError.Clear()
            ' Cancelar and Imprimir share these three checks: series, numeric folio, then a filled
            ' txtCliente. Only buscar_factura fills txtCliente, so an empty box means no search
            ' has succeeded.
            If txtLetraFolio.Text = "" Then
                MensajeError.SetError(txtLetraFolio, "Favor de seleccionar el Folio!")
                Exit Sub
            End If

            If txtFolio.Text = "" Or IsNumeric(txtFolio.Text) = False Then
                MensajeError.SetError(txtFolio, "Favor de proporcionar un numero de factura correcto!")
                Exit Sub
            End If

            If txtCliente.Text = "" Then
                MensajeError.SetError(txtFolio, "Debe buscar primero la factura")
                txtFolio.Focus()
                Exit Sub
            End If
            Try
                Dim SaveFileDialog1 As New SaveFileDialog
                SaveFileDialog1.Filter = "XML|*.xml"
                SaveFileDialog1.DefaultExt = ".xml"
                SaveFileDialog1.AddExtension = True
                ' Captured on the UI thread before the worker starts, because DoWork reads this
                ' shared field and not the text box.
                correo_cliente_envio = txtCorreo.Text
                ' The suggested name joins a fixed prefix, the series and the folio: series A and
                ' folio 15 give "XAXX010101000-A-15".
                SaveFileDialog1.FileName = "XAXX010101000-" + txtLetraFolio.Text + "-" + txtFolio.Text
                file_direccion = SaveFileDialog1.FileName
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    obtener_xml(SaveFileDialog1.FileName, txtFolio.Text, txtLetraFolio.Text, "XAXX010101000")
                    ' Drops the extension, so "C:\Temp\XAXX010101000-A-15.xml" becomes
                    ' "C:\Temp\XAXX010101000-A-15". This is set after obtener_xml writes the file
                    ' and before the worker starts.
                    file_direccion = IO.Path.ChangeExtension(SaveFileDialog1.FileName, Nothing)
                    bw.RunWorkerAsync()
                    ' Shown as soon as RunWorkerAsync returns, so it can appear while the email is
                    ' still being sent.
                    MessageBox.Show("Archivo guardado exitosamente!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                SaveFileDialog1.Dispose()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If


        If Nombre = "Cancelar" Then
            MensajeError.Clear()
            If txtLetraFolio.Text = "" Then
                MensajeError.SetError(txtLetraFolio, "Favor de seleccionar el Folio!")
                Exit Sub
            End If

            If txtFolio.Text = "" Or IsNumeric(txtFolio.Text) = False Then
                MensajeError.SetError(txtFolio, "Favor de proporcionar un numero de factura correcto!")
                Exit Sub
            End If

            If txtCliente.Text = "" Then
                MensajeError.SetError(txtFolio, "Debe buscar primero la factura")
                txtFolio.Focus()
                Exit Sub
            End If
            ' The text returned by the cancellation call is shown as is. The form is cleared
            ' whatever that text says.
            MessageBox.Show(ws.Cancelacion_Factura(intdallavio_session, CInt(txtFolio.Text), txtLetraFolio.Text, maquina_session, usuario_session), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            limpiar()
        End If

        If Nombre = "Est.Precio" Then
            MensajeError.Clear()
            ' Unlike the other actions, this checks the folio before the series and needs no prior
            ' search.
            If txtFolio.Text = "" Or IsNumeric(txtFolio.Text) = False Then
                MensajeError.SetError(txtFolio, "Favor de seleccionar el Folio!")
                Exit Sub
            End If

            If txtLetraFolio.Text = "" Then
                MensajeError.SetError(txtLetraFolio, "Favor de seleccionar la serie!")
                Exit Sub
            End If

            ' CInt rounds to even, so a folio of "12.5" passes IsNumeric and is stored as 12.
            Factura_Estructura_Precio = CInt(txtFolio.Text)
            Serie_Estructura_Precio = txtLetraFolio.Text

            frmEstructuraPrecio.ShowDialog()
        End If

        If Nombre = "Imprimir" Then
            MensajeError.Clear()
            If txtLetraFolio.Text = "" Then
                MensajeError.SetError(txtLetraFolio, "Favor de seleccionar el Folio!")
                Exit Sub
            End If

            If txtFolio.Text = "" Or IsNumeric(txtFolio.Text) = False Then
                MensajeError.SetError(txtFolio, "Favor de proporcionar un numero de factura correcto!")
                Exit Sub
            End If

            If txtCliente.Text = "" Then
                MensajeError.SetError(txtFolio, "Debe buscar primero la factura")
                txtFolio.Focus()
                Exit Sub
            End If

            ' When an address is present, the resend runs before printing, and printing goes ahead
            ' either way.
            If txtCorreo.Text <> "" Then
                MessageBox.Show(CStr(ws.Reenvio_Factura_Dallavio(txtLetraFolio.Text, CInt(txtFolio.Text), txtCorreo.Text)), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Dim tb As New DataTable
            Dim pstts As PrinterSettings = New PrinterSettings
            Dim strImpresora As String
            strImpresora = pstts.PrinterName
            Dim pp As RG.Reports.Papel = New RG.Reports.Papel(27.94, 26.0, 0.5, 0.5, 0.5, 0.5)
            ' The client number comes from the last successful search.
            tb = Functions.imprimir_factura(CInt(txtFolio.Text), txtLetraFolio.Text, "XAXX010101000", numero_cliente_cancelacion)
            frmReporte = New RG.Reports.frmViewer
            frmReporteVisualizador = New frmReporteMain

            With frmReporte
                ' The remission type saved by the search picks the template: 7 or 9 selects the
                ' distributor layout. Any other value, including 0 after limpiar, selects the
                ' standard one.
                If inttipoRemision = 7 Or inttipoRemision = 9 Then
                    .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptFacturaCFDIECN_Distribuidor.rdlc"
                Else
                    .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptFacturaCFDIECN.rdlc"

                End If
                .Maximizado = True
                ' With TopLevel off, the viewer can sit as a child inside frmReporteVisualizador,
                ' its FormularioPadre.
                .TopLevel = False
                .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.DataTable
                .FormularioPadre = frmReporteVisualizador
                .Datos = tb
                .Iniciar(Nothing)
            End With
            ' ShowDialog blocks until the host closes; only then are both forms disposed and the
            ' fields cleared.
            frmReporteVisualizador.ShowDialog()
            frmReporte.Dispose()
            frmReporteVisualizador.Dispose()
            limpiar()
        End If

    End Sub

    ''' <summary>
    ''' Closing the viewer also closes its host, which ends the ShowDialog in the Imprimir branch.
    ''' </summary>
    Private Sub frmReporte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles frmReporte.FormClosing
        frmReporteVisualizador.Close()
    End Sub

    Private Sub buscar_factura()
        MensajeError.Clear()
        ' The series is not checked here because the Enter path calls this only when both boxes
        ' are filled.
        If txtFolio.Text = "" Or IsNumeric(txtFolio.Text) = False Then
            MensajeError.SetError(txtFolio, "Favor de proporcionar un numero de factura correcto!")
            txtFolio.Select()
            Exit Sub
        End If

        Dim datos() As wsDallavio.ConsultaCancelacionesFacturas = ws.Consulta_Cancelacion_Facturas(intdallavio_session, CInt(txtFolio.Text), txtLetraFolio.Text)
        If datos.Length > 0 Then

            ' Each row overwrites the boxes, so the last row's values remain.
            For Each info As wsDallavio.ConsultaCancelacionesFacturas In datos
                txtCliente.Text = info.strnombrefiscal
                txtMonto.Text = CStr(info.dbltotal)
                txtFecha.Text = CStr(info.datfecha)
                numero_cliente_cancelacion = info.numerocliente
                txtCorreo.Text = info.correo_cliente
                txtRemision.Text = CStr(info.remision)
                inttipoRemision = info.intTipoRemision

                ' Clears the boxes, including txtCliente, so the guarded actions stay blocked.
                ' numero_cliente_cancelacion and inttipoRemision keep the values this row just
                ' assigned.
                If info.pagos_factura > 0 Then
                    MsgBox("La factura tiene pagos, por tal motivo no se pueden cancelar!")
                    txtCliente.Text = ""
                    txtFolio.Text = ""
                    txtLetraFolio.Text = ""
                    txtMonto.Text = ""
                    txtRemision.Text = ""
                    txtFecha.Text = ""
                    txtCorreo.Text = ""
                    Exit Sub
                End If

            Next
        Else
            MessageBox.Show("No se encontraron resultados!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            limpiar()
        End If

    End Sub

    ''' <summary>
    ''' Prints the remission numbered valor, using the same template rule on inttipoRemision as
    ''' Imprimir.
    ''' </summary>
    Private Sub imprimir(ByVal valor As String)
        Dim tb As New DataTable
        Dim pstts As PrinterSettings = New PrinterSettings
        Dim strImpresora As String
        strImpresora = pstts.PrinterName
        Dim pp As RG.Reports.Papel = New RG.Reports.Papel(27.94, 21.59, 0.5, 0.5, 0.5, 0.5)
        tb = CType(impresion_remision(CInt(valor)), DataTable)
        frmReporte = New RG.Reports.frmViewer
        frmReporteVisualizador = New frmReporteMain
        ' This viewer stays top-level and on top, and this method does not show or dispose the
        ' host.
        frmReporte.TopMost = True
        With frmReporte
            If inttipoRemision = 7 Or inttipoRemision = 9 Then
                .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptFacturaCFDIECN_Distribuidor.rdlc"
            Else
                .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptFacturaCFDIECN.rdlc"

            End If
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.DataTable
            .FormularioPadre = frmReporteVisualizador
            .Datos = tb
            .Iniciar(Nothing)
        End With
        MensajeError.Clear()
    End Sub

    Private Sub btnRemision_Click(sender As Object, e As EventArgs) Handles btnRemision.Click
        ' The search fills txtRemision. "0" and an empty box both mean there is no remission to
        ' print.
        If txtRemision.Text <> "0" And txtRemision.Text <> "" Then
            imprimir(txtRemision.Text)
        Else
            MessageBox.Show("Seleccione la factura!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If


    End Sub
End Class
