''' <summary>
''' Builds a daily fuel movement summary for the branch and date held in Globales, and lets the user
''' save its editable figures. On load and after every save, limpiar resets the figures to 0.00. It
''' then pulls readings, tank inventories, tanker fills and purchases through shared helpers, fills
''' the editable boxes with resumen, and derives totals from the control texts. Each total is parsed
''' back from a formatted control, so the steps that fill those controls must run before the sums
''' that read them. Globales.acceso_resumen is set to 1 while the purchase report is open and back
''' to 0 when this form closes.
''' </summary>
Public Class frmResumenMovimientos

    Private Sub frmResumenMovimientos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        limpiar()
    End Sub

    Private Sub limpiar()
        lblAutoconsumos.Text = "0.00"
        lblSucursal.Text = Globales.dallavio_session
        lblFecha.Text = Globales.fecha_resumen.ToShortDateString
        txtCalibracion.Text = "0.00"
        txtCalibraciones.Text = "0.00"
        txtCalibraciones2.Text = "0.00"
        txtComprasOtros.Text = "0.00"
        txtInventarioFisico.Text = "0.00"
        txtMantenimiento.Text = "0.00"
        txtMantenimientos.Text = "0.00"
        txtOtrosVehiculos.Text = "0.00"
        txtTraspasos.Text = "0.00"
        lblFinalDispensario.Text = "0.00"
        lblFinalGarza.Text = "0.00"
        lblFinalGarza2.Text = "0.00"
        lblInicialDispensario.Text = "0.00"
        lblInicialGarza.Text = "0.00"
        lblInicialGarza2.Text = "0.00"
        lblRemisiones.Text = "0.00"
        lblRemisionesConsignacion.Text = "0.00"
        lblRemisionesFacturadas.Text = "0.00"
        lblRemisionesporFacturar.Text = "0.00"
        lblTraspasos.Text = "0.00"
        lblVentaDispensario.Text = "0.00"
        lblVentaGarza1.Text = "0.00"
        lblVentaGarza2.Text = "0.00"
        ' consulta_informacion runs here, after the sale and remission labels are zeroed but
        ' before the tank labels are. Its sums read lblSumaA, lblSumaR and the remission labels as
        ' they stand once Functions.lecturas_movimientos has run.
        consulta_informacion()
        lblT1.Text = "0.00"
        lblT2.Text = "0.00"
        lblTao.Text = "0.00"
        lblSantaRosa.Text = "0.00"
        lblFMCH.Text = "0.00"
        lblMovil.Text = "0.00"
        lblPipas.Text = "0.00"
        lblCompras.Text = "0.00"
        lblFinalTeorico.Text = "0.00"
        lblGranDiferencia.Text = "0.00"

        Rellenos_pasivos(Globales.intdallavio_session, "", Globales.fecha_resumen, lblPipas)

        catalogo_Lectura_inventario_resumen(Globales.intdallavio_session, 1, Globales.fecha_resumen, lblT1)
        catalogo_Lectura_inventario_resumen(Globales.intdallavio_session, 2, Globales.fecha_resumen, lblT2)
        catalogo_Lectura_inventario_resumen(Globales.intdallavio_session, 5, Globales.fecha_resumen, lblTao)
        catalogo_Lectura_inventario_resumen(Globales.intdallavio_session, 4, Globales.fecha_resumen, lblSantaRosa)
        catalogo_Lectura_inventario_resumen(Globales.intdallavio_session, 3, Globales.fecha_resumen, lblFMCH)
        ' The purchase figure is multiplied by 1000 before formatting, so 1.25 returned by
        ' reporte_compra_pipas_dallavio shows as 1,250.00. The same date is passed as both ends of
        ' the range, which limits it to one day.
        lblCompras.Text = FormatNumber(reporte_compra_pipas_dallavio(Globales.intdallavio_session, Globales.fecha_resumen, Globales.fecha_resumen, "", "FZ", Globales.SIIC, "", "", "") * 1000, 2)
        ' Only T1, T2 and the tanker amount form the starting inventory; lblTao, lblSantaRosa and
        ' lblFMCH are shown but not summed. Example: 1,000 + 500 + 250 gives 1,750.00.
        lblSumaInventario.Text = FormatNumber(CDbl(lblT1.Text) + CDbl(lblT2.Text) + CDbl(lblPipas.Text), 2)

        'configuracion barra menu
        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Gris
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        BarraMenu.MinimizarVisible = False
        BarraMenu.CerrarVisible = True
        BarraMenu.Titulo = "Resumen"

        ' resumen fills the nine editable boxes, and it must run before the totals below because
        ' they parse those boxes.
        resumen(Globales.intdallavio_session, Globales.fecha_resumen, txtCalibraciones, txtMantenimientos, txtOtrosVehiculos, txtMantenimiento, txtCalibraciones2, txtComprasOtros, txtTraspasos, txtCalibracion, txtInventarioFisico)


        lblDiferenciasLecturas.Text = FormatNumber(CDbl(lblVentaGarza1.Text) + CDbl(lblVentaGarza2.Text), 2)

        '====== Formula totales de salida
        lblSumaSalidas.Text = FormatNumber(CDbl(lblRemisiones.Text) + CDbl(lblAutoconsumos.Text) + CDbl(txtOtrosVehiculos.Text) + CDbl(lblTraspasos.Text) + CDbl(txtCalibraciones.Text) + CDbl(txtCalibraciones2.Text) + CDbl(txtMantenimiento.Text) + CDbl(txtMantenimientos.Text), 2)
        ' Entries are the purchases plus the three editable inflow boxes. Example: 1,250
        ' purchased, 0 other purchases, 50 calibration and 0 transfers give 1,300.00.
        Me.lblSumaEntradas.Text = FormatNumber(CDbl(Me.lblCompras.Text) + CDbl(Me.txtComprasOtros.Text) + CDbl(Me.txtCalibracion.Text) + CDbl(Me.txtTraspasos.Text), 2)
        ' The theoretical close subtracts lblSumaITLOG, computed in consulta_informacion. Example:
        ' inventory 1,750, entries 1,300 and ITLOG 400 give 2,650.00.
        Me.lblFinalTeorico.Text = FormatNumber(CDbl(Me.lblSumaInventario.Text) + CDbl(Me.lblSumaEntradas.Text) - CDbl(Me.lblSumaITLOG.Text), 2)
        Me.lblGranDiferencia.Text = FormatNumber(CDbl(Me.txtInventarioFisico.Text) - CDbl(Me.lblFinalTeorico.Text), 2)
        ' A physical count of 2,630 against a theoretical 2,650 gives -20.00, which turns dark
        ' red; zero or above stays black.
        If CDbl(lblGranDiferencia.Text) < 0 Then
            lblGranDiferencia.ForeColor = Drawing.Color.DarkRed

        Else
            lblGranDiferencia.ForeColor = Drawing.Color.Black
        End If

    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        ' The name must match the caption given to AgregarBoton in limpiar, or the save never
        ' runs.
        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
    End Sub

    Private Sub guardar_informacion()
        MensajeError.Clear()
        ' Boxes are checked in screen order and only the first bad one is flagged, on its matching
        ' label lbl1 to lbl9. MensajeError.Clear above removes marks left by a previous attempt.
        If txtCalibraciones.Text = "" Or Not IsNumeric(txtCalibraciones.Text) Then
            MensajeError.SetError(lbl1, "Proporcione dato correcto!")
            Exit Sub
        End If

        If txtMantenimientos.Text = "" Or Not IsNumeric(txtMantenimientos.Text) Then
            MensajeError.SetError(lbl2, "Proporcione dato correcto!")
            Exit Sub
        End If

        If txtOtrosVehiculos.Text = "" Or Not IsNumeric(txtOtrosVehiculos.Text) Then
            MensajeError.SetError(lbl3, "Proporcione dato correcto!")
            Exit Sub
        End If

        If txtMantenimiento.Text = "" Or Not IsNumeric(txtMantenimiento.Text) Then
            MensajeError.SetError(lbl4, "Proporcione dato correcto!")
            Exit Sub
        End If

        If txtCalibraciones2.Text = "" Or Not IsNumeric(txtCalibraciones2.Text) Then
            MensajeError.SetError(lbl5, "Proporcione dato correcto!")
            Exit Sub
        End If

        If txtComprasOtros.Text = "" Or Not IsNumeric(txtComprasOtros.Text) Then
            MensajeError.SetError(lbl6, "Proporcione dato correcto!")
            Exit Sub
        End If

        If txtTraspasos.Text = "" Or Not IsNumeric(txtTraspasos.Text) Then
            MensajeError.SetError(lbl7, "Proporcione dato correcto!")
            Exit Sub
        End If

        If txtCalibracion.Text = "" Or Not IsNumeric(txtCalibracion.Text) Then
            MensajeError.SetError(lbl8, "Proporcione dato correcto!")
            Exit Sub
        End If

        If Me.txtInventarioFisico.Text = "" Or Not IsNumeric(Me.txtInventarioFisico.Text) Then
            MensajeError.SetError(lbl9, "Proporcione dato correcto!")
            Exit Sub
        End If

        ' CInt rounds to the nearest whole number with ties to even, so 12.5 is saved as 12 and
        ' 13.5 as 14. The web service reply is shown as text, and limpiar then reloads every
        ' figure.
        MessageBox.Show(CStr(Globales.ws.GuardaResumen(0, Globales.intdallavio_session, Globales.fecha_resumen, CInt(txtCalibraciones.Text), CInt(txtMantenimientos.Text), CInt(txtOtrosVehiculos.Text), CInt(txtMantenimiento.Text), CInt(txtCalibraciones2.Text), CInt(txtComprasOtros.Text), CInt(txtTraspasos.Text), CInt(txtCalibracion.Text), CInt(txtInventarioFisico.Text), 1, Globales.usuario_session, Globales.maquina_session)), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        limpiar()
    End Sub

    Private Sub frmMarcasLlantas_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into a Tab press so focus moves to the next control.
            SendKeys.Send("{TAB}")   'MOVERSE ENTRE LOS CONTORLES AL OPRIMIR ENTER
        End If

        If e.KeyCode = Keys.Escape Then
            ' Clearing acceso_resumen here matches the Cerrar handler, so both exit paths leave
            ' the flag at 0.
            Globales.acceso_resumen = 0
            Me.Close()
        End If
    End Sub

    Private Sub consulta_informacion()
        Functions.lecturas_movimientos(Globales.intdallavio_session, Globales.fecha_resumen)
        ' lblSumaITLOG adds lblSumaA and lblSumaR, while the sale total is lblSumaR alone. The
        ' sales difference is remissions minus that total; for example, 900 remitted against 950
        ' sold gives -50.00.
        Me.lblSumaITLOG.Text = FormatNumber(CDbl(Me.lblSumaA.Text) + CDbl(Me.lblSumaR.Text), 2)
        Me.lblVentaTotal.Text = FormatNumber(CDbl(Me.lblSumaR.Text), 2)
        Me.lblTotalRemisiones.Text = FormatNumber(CDbl(Me.lblRemisionesFacturadas.Text) + CDbl(Me.lblRemisionesporFacturar.Text), 2)
        Me.lblDiferenciaVentas.Text = FormatNumber(CDbl(Me.lblTotalRemisiones.Text) - CDbl(Me.lblVentaTotal.Text), 2)

    End Sub
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar

        Globales.acceso_resumen = 0

        Me.Close()

    End Sub

    Private Sub lblCompras_Click(sender As Object, e As EventArgs) Handles lblCompras.Click
        ' The flag is raised before the modal report opens and is lowered only when this form
        ' closes.
        Globales.acceso_resumen = 1

        frmReportePipasPemex.ShowDialog()

    End Sub
End Class
