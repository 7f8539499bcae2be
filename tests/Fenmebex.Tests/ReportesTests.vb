Imports Servidor
Imports RG.Reports

''' <summary>
''' UI tests that open each report form or menu entry, seed invoices in the in-memory store when
''' needed, and check the file and rows the resulting frmViewer receives.
''' </summary>
Public Class ReportesTests

    ''' <summary>
    ''' Shared across every test in the class and incremented before each use, so the first seeded
    ''' invoice gets 9101 and later ones never reuse a folio within a run.
    ''' </summary>
    Private Shared siguiente As Integer = 9100

    ''' <summary>An invoice in the store, as invoicing leaves it; returns its folio.</summary>
    Private Shared Function Factura(cliente As Integer, vencidaDias As Integer, total As Double, saldo As Double, Optional tipo As Integer = 3) As Integer
        ' Incremented first so that id and folio both take the new value and the caller gets back
        ' the same number.
        siguiente += 1
        ' First throws if no client has that id, so callers may only pass ids already present in
        ' Clientes.
        Dim c = Almacen.Filas("Clientes", Function(r) r!id = cliente).First()
        ' vencimiento lies vencidaDias before today, so 45 means 45 days overdue. The tax split
        ' assumes 16%: a total of 5800 gives subtotal 5000 and montoiva 800. Client 2 is tagged
        ' ESTACIONES and every other client TRANSPORTISTA. cancelado starts at 0 and intTipo
        ' defaults to 3.
        Almacen.Inserta("Facturas", New With {.id = siguiente, .intDallavio = 1, .rfcemisor = "DEM010101AB1", .serie = "A", .folio = siguiente, .intCliente = cliente,
            .cliente = CStr(c!nombre), .rfc = CStr(c!rfc), .TipoCliente = If(cliente = 2, "ESTACIONES", "TRANSPORTISTA"), .fecha = Date.Today, .vencimiento = Date.Today.AddDays(-vencidaDias),
            .subtotal = total / 1.16, .montoiva = total - total / 1.16, .total = total, .saldopendiente = saldo, .cancelado = 0, .intTipo = tipo})
        Return siguiente
    End Function

    Private Shared Function Renglones(v As frmViewer) As List(Of DataRow)
        ' Throws an invalid cast if the viewer's Datos is not a DataTable.
        Return CType(v.Datos, DataTable).Rows.Cast(Of DataRow).ToList()
    End Function

    ''' <summary>On the next lookup dialog, clicks the row whose column has that value.</summary>
    Private Shared Sub Elegir(columna As String, valor As String)
        ' The hook runs when the next dialog opens, so Elegir must be called before the key press
        ' that opens the catalog.
        AlAbrirDialogo = Sub(d)
                             Dim c = CType(d, frmCatalogo)
                             ' First throws if no row in the results has that value in the column,
                             ' which makes the test fail at the lookup rather than later.
                             c.dgResultados.CurrentCell = c.dgResultados.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(columna).Value) = valor).Cells(columna)
                             ' The private click handler is called through reflection with cell
                             ' (0,0) in the event arguments. The chosen row is carried only by
                             ' CurrentCell, which is set on the line above.
                             GetType(frmCatalogo).GetMethod("dgResultados_CellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {c, New DataGridViewCellEventArgs(0, 0)})
                         End Sub
    End Sub

    ''' <summary>Presses "Reporte" on a form whose viewer opens in a modal frmReporteMain, closes that host and returns the viewer.</summary>
    Private Shared Function ReporteEnVisor(f As Form) As frmViewer
        ' Cleared so that a viewer left over from an earlier test cannot be returned.
        frmViewer.Ultimo = Nothing
        Dim anfitrion As Form = Nothing, habilitado = False
        ' Inside the hook the host is recorded and the viewer's Enabled state is read while the
        ' modal host is open. Closing the host lets Pulsar return. frmViewer.Ultimo must already
        ' be set by the time the host is shown, or the Enabled read fails.
        AlAbrirDialogo = Sub(d)
                             anfitrion = d
                             habilitado = frmViewer.Ultimo.Enabled
                             d.Close()
                         End Sub
        Pulsar(f, "Reporte")
        Assert.IsType(Of frmReporteMain)(anfitrion)
        Assert.True(habilitado, "the viewer can't be used (scrolled) inside its host")
        Return frmViewer.Ultimo
    End Function

    Private Shared Function DesdeMenu(nombre As String) As frmViewer
        Dim menu As New frmMenu
        menu.Show()
        ' Searches only the drop-down items one level under the top menus. First throws if no item
        ' has that name.
        Dim item = menu.MenuPrincipal.Items.Cast(Of ToolStripMenuItem).SelectMany(Function(i) i.DropDownItems.Cast(Of ToolStripItem)).First(Function(i) i.Name = nombre)
        frmViewer.Ultimo = Nothing
        item.PerformClick()
        ' The menu is closed after the click. The return value is Nothing if the click opened no
        ' viewer.
        menu.Close()
        Return frmViewer.Ultimo
    End Function

    <Fact>
    Public Sub J04_ElGridDeSaldosPorAntiguedadAbreElReporteDelRango()
        EnPantalla(Sub()
                       Sesion()
                       ' A 5800 balance that is 45 days overdue belongs to the 31–60 day bucket,
                       ' which the grid labels "60".
                       Dim folio = Factura(1, 45, 5800, 5800)
                       Dim menu As New frmMenu
                       menu.Show()
                       Esperar()
                       Dim fila = menu.dgResultados.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("NODIAS").Value) = "60")
                       ' The check is "at least" because other open invoices in the store may fall
                       ' in the same bucket.
                       Assert.True(CDbl(fila.Cells("SALDO").Value) >= 5800)
                       ' Wrapped in a lambda because the same row is clicked twice: once with
                       ' balances and once after they are hidden.
                       Dim clic = Sub()
                                      menu.dgResultados.CurrentCell = fila.Cells("DIAS")
                                      GetType(frmMenu).GetMethod("dgResultados_CellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu, {menu, New DataGridViewCellEventArgs(0, fila.Index)})
                                  End Sub
                       frmViewer.Ultimo = Nothing
                       clic()
                       Dim visor = frmViewer.Ultimo
                       Assert.EndsWith("ECN_rptReporteAntiguedad.rdlc", visor.PathReporte)
                       Assert.Contains(Renglones(visor), Function(r) r!folio = folio)
                       Assert.All(Renglones(visor), Sub(r) Assert.Equal("60", r!NODIAS))
                       visor.Close()
                       ' Once those balances are paid, the same row has nothing left to show.
                       Dim abiertas = Almacen.Filas("Facturas", Function(r) r!saldopendiente > 0 AndAlso (Date.Today - CDate(r!vencimiento)).Days > 30 AndAlso (Date.Today - CDate(r!vencimiento)).Days <= 60)
                       ' Adding 10 makes cancelado non-zero on each matching row. The Finally
                       ' block subtracts the same amount, so the shared store is restored even if
                       ' the click throws.
                       abiertas.ForEach(Sub(r) r!cancelado = r!cancelado + 10)
                       Try
                           frmViewer.Ultimo = Nothing
                           clic()
                       Finally
                           abiertas.ForEach(Sub(r) r!cancelado = r!cancelado - 10)
                       End Try
                       ' Exactly one message must have been shown, and no viewer may be opened.
                       Assert.Equal({"No hay resultados"}, Mensajes.ToArray())
                       Assert.Null(frmViewer.Ultimo)
                       menu.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J07_ReporteDesechoDeLlantasDesdeElMenu()
        EnPantalla(Sub()
                       Sesion()
                       Dim visor = DesdeMenu("ReporteDesechoLlantas")
                       Assert.EndsWith("ECN_rptReporteDesechoLlanta.rdlc", visor.PathReporte)
                       Assert.Contains(Renglones(visor), Function(r) r!NoEcnonmico = "PIPA-01" AndAlso r!Marca = "KENWORTH")
                       visor.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J08_ReporteDeOperadoresDesdeElMenu()
        EnPantalla(Sub()
                       Sesion()
                       Dim visor = DesdeMenu("CatalogoOperadores")
                       Assert.EndsWith("ECN_rptReporteOperadores.rdlc", visor.PathReporte)
                       Assert.Contains(Renglones(visor), Function(r) r!Nombre = "JUAN PEREZ LOPEZ" AndAlso r!Unidad = "PIPA-01")
                       visor.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J09_ReporteDeUnidadesDesdeElMenu()
        EnPantalla(Sub()
                       Sesion()
                       Dim visor = DesdeMenu("CatalogoUnidades")
                       Assert.EndsWith("ECN_rptReporteUnidades.rdlc", visor.PathReporte)
                       Assert.Contains(Renglones(visor), Function(r) r!NoEcnonmico = "CAM-02" AndAlso r!Placas = "RK-98-765")
                       visor.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J70_AntiguedadDeTodosODeUnaEstacion()
        EnPantalla(Sub()
                       Sesion()
                       ' Client 1, total 1160, fully unpaid and 10 days overdue.
                       Dim transportes = Factura(1, 10, 1160, 1160)
                       ' Client 2, total 2320 with 1000 still open, so the station report must
                       ' show 1000 rather than the total.
                       Dim estacion = Factura(2, 10, 2320, 1000)
                       Dim f As New frmRptAntiguedad
                       f.Show()
                       ' With no client chosen, the report covers all clients and includes the
                       ' transport invoice.
                       Pulsar(f, "Reporte")
                       Assert.Contains(Renglones(frmViewer.Ultimo), Function(r) r!folio = transportes)
                       frmViewer.Ultimo.Close()
                       ' Armed before F4 so that the catalog opened by that key picks the station.
                       Elegir("NOMBRE", "ESTACION LAS PALMAS")
                       Tecla(f, Keys.F4)
                       Assert.Equal("ESTACION LAS PALMAS", f.txtCliente.Text)
                       f.rdDistribuidor.Checked = True
                       Pulsar(f, "Reporte")
                       Dim filas = Renglones(frmViewer.Ultimo)
                       Assert.Contains(filas, Function(r) r!folio = estacion AndAlso r!saldopendiente = 1000)
                       Assert.All(filas, Sub(r) Assert.Equal("ESTACION LAS PALMAS", r!cliente))
                       frmViewer.Ultimo.Close()
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J71_ListadoDeFacturasDeCadaTipo()
        EnPantalla(Sub()
                       Sesion()
                       ' Type 5 invoice of 580 with its whole balance open.
                       Dim otros = Factura(2, 0, 580, 580, tipo:=5)
                       ' Default type 3, fully paid. Its folio is otros + 1, so the folio range
                       ' set below covers exactly these two invoices.
                       Dim credito = Factura(2, 0, 1160, 0)
                       Dim f As New frmRptFacturas
                       f.Show()
                       Elegir("DALLAVIO", "SUCURSAL DEMO")
                       Tecla(f, Keys.F3)
                       Elegir("NOMBRE", "ESTACION LAS PALMAS")
                       Tecla(f, Keys.F4)
                       Elegir("NOMBRE", "OTROS")
                       Tecla(f, Keys.F5)
                       Elegir("NOMBRE", "VIGENTE")
                       Tecla(f, Keys.F6)
                       Elegir("NOMBRE", "FECHA")
                       Tecla(f, Keys.F7)
                       Assert.Equal({"SUCURSAL DEMO", "ESTACION LAS PALMAS", "OTROS", "VIGENTE", "FECHA"}, {f.txtDallavio.Text, f.txtCliente.Text, f.txtTipoDocumento.Text, f.txtEstatus.Text, f.txtOrdenado.Text})
                       f.txtFolioInicial.Text = CStr(otros)
                       f.txtFolioFinal.Text = CStr(credito)
                       Dim filas = Renglones(ReporteEnVisor(f))
                       ' With the type and status filters chosen above, only the type 5 invoice is
                       ' left in the range.
                       Assert.Equal({CStr(otros)}, filas.Select(Function(r) CStr(r!Factura)).ToArray())
                       Assert.Equal("ESTACION LAS PALMAS", filas(0)!Cliente)
                       f.rdDistribuidor.Checked = True
                       Dim visor = ReporteEnVisor(f)
                       Assert.EndsWith("ECN_rptListadoFacturas_PEMEX.rdlc", visor.PathReporte)
                       Assert.Contains(Renglones(visor), Function(r) r!folio = credito)
                       f.rdVentasXEntrega.Checked = True
                       visor = ReporteEnVisor(f)
                       Assert.EndsWith("ECN_rptVentasPorEntregaDelDistribuidor_PEMEX.rdlc", visor.PathReporte)
                       ' Aggregated per client: the two seeded invoices alone give 2 invoices and
                       ' 580 + 1160 = 1740, so the checks are "at least".
                       Assert.Contains(Renglones(visor), Function(r) r!cliente = "ESTACION LAS PALMAS" AndAlso r!facturas >= 2 AndAlso r!total >= 1740)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J71_FechaInicialMayorALaFinalSeRechaza()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmRptFacturas
                       f.Show()
                       ' Tomorrow as the start date must be rejected before any viewer opens.
                       f.dtFechainicial.Value = Date.Today.AddDays(1)
                       frmViewer.Ultimo = Nothing
                       Pulsar(f, "Reporte")
                       Assert.Equal("La fecha inicial no puede ser mayor a la final!", f.MensajeError.GetError(f.dtFechainicial))
                       Assert.Null(frmViewer.Ultimo)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J72_ReporteIEPSDeLasFechas()
        EnPantalla(Sub()
                       Sesion()
                       ' Seeds one invoice through the service. The assertion below expects 1000
                       ' litres of diesel and 500 of magna from it.
                       ws.FacturacionDirectaV2(1, 0, 0, 0, 1, True, "", "", "", "EFECTIVO", "1234", 1, 0, 0, "1000", "500", "0", "0", "0", "1", "2", "0", "0", "0", "", "", "", "", Date.Today)
                       ' Takes the newest series F invoice, which is the one just created.
                       Dim folio = CStr(Almacen.Filas("Facturas", Function(r) r!serie = "F").Last()!folio)
                       Dim f As New frmRptIEPS
                       f.Show()
                       Dim visor = ReporteEnVisor(f)
                       Assert.EndsWith("ECN_rptReporteIEPS.rdlc", visor.PathReporte)
                       ' The expected totals add up: 400 for diesel plus 250 for magna gives IEPS
                       ' 650.
                       Assert.Contains(Renglones(visor), Function(r) r!dblFactura = folio AndAlso r!LitrosDiesel = 1000 AndAlso r!dblIEPSDIESEL = 400 AndAlso r!LitrosMagna = 500 AndAlso r!dblIEPSMAGNA = 250 AndAlso r!IEPS = 650)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J73_IVACobradoDeUnClienteYTipo()
        EnPantalla(Sub()
                       Sesion()
                       ' Total 1160 with 580 still owed, so 580 has been paid. The IVA in that
                       ' payment is 580 − 580 / 1.16 = 80.
                       Dim pagada = Factura(2, 0, 1160, 580)
                       ' Type 9 invoice for the same client. It must be left out once a type is
                       ' selected.
                       Dim adicional = Factura(2, 0, 1160, 0, tipo:=9)
                       Dim f As New frmRptIVA
                       f.Show()
                       Elegir("NOMBRE", "ESTACION LAS PALMAS")
                       Tecla(f, Keys.F4)
                       ' Selects the second type in the combo. The type 3 invoice must pass this
                       ' filter and the type 9 one must not.
                       f.cboTipoFactura.SelectedIndex = 1
                       Dim visor = ReporteEnVisor(f)
                       Assert.EndsWith("ECN_rptIVACobrado.rdlc", visor.PathReporte)
                       Dim filas = Renglones(visor)
                       Assert.Contains(filas, Function(r) r!dblFactura = CStr(pagada) AndAlso r!Monto = 580D AndAlso r!IvaCobrado = 80D)
                       Assert.All(filas, Sub(r) Assert.Equal("2", r!lngCliente))
                       Assert.DoesNotContain(filas, Function(r) r!dblFactura = CStr(adicional))
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub AntiguedadSinSaldosDiceNoHayResultados()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmRptAntiguedad
                       f.Show()
                       ' This client has no open invoices, so the report must show only the "No
                       ' hay resultados" message and open no viewer.
                       f.txtCliente.Text = "AUTOCONSUMO SUCURSAL DEMO"
                       frmViewer.Ultimo = Nothing
                       Pulsar(f, "Reporte")
                       Assert.Equal({"No hay resultados"}, Mensajes.ToArray())
                       Assert.Null(frmViewer.Ultimo)
                       f.Close()
                   End Sub)
    End Sub

End Class
