Imports System.Reflection
Imports Fenmebex.wsDallavio

''' <summary>
''' Drives the reading, inventory, refill, daily-summary, purchase, consignment and tank forms
''' against the server store. It checks validation messages, the rows saved, and the values shown
''' again on reload.
''' </summary>
Public Class LecturasTests

    ''' <summary>Clicks the grid row whose column holds valor, as a user picks it, through the form's click handler.</summary>
    Private Shared Sub ClicFila(ByVal f As Form, ByVal dg As DataGridView, ByVal columna As String, ByVal valor As String)
        ' First throws if no row holds valor. CStr lets numeric cells be compared as text.
        Dim fila = dg.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(columna).Value) = valor)
        dg.CurrentCell = fila.Cells(columna)
        ' The handler is private, so it is found with NonPublic Or Instance. Its event args carry
        ' the same column and row as the current cell set just above.
        f.GetType().GetMethod("dgResultados_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {dg, New DataGridViewCellEventArgs(dg.CurrentCell.ColumnIndex, fila.Index)})
    End Sub

    ''' <summary>Next lookup dialog: pick the row whose column holds valor, then close it.</summary>
    Private Shared Sub Elegir(ByVal columna As String, ByVal valor As String)
        ' The hook only takes effect on the next dialog to open, so Elegir must be called before
        ' the key that opens the catalog.
        AlAbrirDialogo = Sub(d)
                             Dim cat = CType(d, frmCatalogo)
                             ClicFila(cat, cat.dgResultados, columna, valor)
                             cat.Close()
                         End Sub
    End Sub

    <Fact>
    Public Sub J49_J50_TotalizadoresGuardaLecturaYAbreElResumen()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmLecturaTotalizadores
                       f.Show()
                       f.dtFecha.Value = #6/10/2024#
                       ' Selecting the second pump loads its last final reading, 50900, as the new
                       ' initial value.
                       f.cboGarzas.SelectedIndex = 1
                       Assert.Equal("50900", f.txtTotalizadorInicial.Text)
                       f.txtTotalizadorInicial.Text = "51000"
                       ' An initial of 51000 above a final of 50950 must be rejected on the
                       ' initial field. After that, a final of 51400 lets the save go through.
                       f.txtTotalizadorFinal.Text = "50950"
                       Pulsar(f, "Guardar")
                       Assert.Equal("El totalizador inicial no puede ser mayor al final!", f.MensajeError.GetError(f.txtTotalizadorInicial))
                       f.txtTotalizadorFinal.Text = "51400"
                       Pulsar(f, "Guardar")
                       Assert.Matches("^LECTURA \d+ GUARDADA$", Mensajes.Single())
                       ' Single also asserts that exactly one row exists for pump 1 on that date.
                       Dim fila = Servidor.Almacen.Filas("LecturasGarza", Function(r) r!garza = 1 AndAlso r!fecha = #6/10/2024#).Single()
                       Assert.Equal({51000, 51400}, {CInt(fila!intInicial), CInt(fila!intFinal)})
                       ' Reselecting the pump reloads it from the store, so the saved final 51400
                       ' now appears.
                       f.cboGarzas.SelectedIndex = 1
                       Assert.Equal("51400", f.txtTotalizadorFinal.Text)
                       Assert.Equal("Garza", f.lblTipo.Text)
                       Dim fechaResumen = ""
                       AlAbrirDialogo = Sub(d)
                                            fechaResumen = CType(d, frmResumenMovimientos).lblFecha.Text
                                            d.Close()
                                        End Sub
                       Pulsar(f, "Reporte")
                       Assert.Equal(#6/10/2024#.ToShortDateString, fechaResumen)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J51_InventarioDeTanqueSeGuardaYSeMuestraAlRecargar()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmTanqueInventario
                       f.Show()
                       CType(Controles(f).First(Function(c) c.Name = "dtFecha"), DateTimePicker).Value = #6/11/2024#
                       ' Index 1 maps to tank id 2, as the store query below shows.
                       f.cboTanque.SelectedIndex = 1
                       Pulsar(f, "Guardar")
                       Assert.Equal("Capture el inventario!", f.MensajeError.GetError(f.txtInventario))
                       f.txtInventario.Text = "28000"
                       Pulsar(f, "Guardar")
                       Assert.Matches("^INVENTARIO \d+ GUARDADO$", Mensajes.Single())
                       Assert.Equal(28000, CInt(Servidor.Almacen.Filas("LecturasInventario", Function(r) r!intTanque = 2 AndAlso r!fecha = #6/11/2024#).Single()!intInicial))
                       ' Switching to a tank with no reading for the date clears the field;
                       ' switching back shows the saved 28000 again.
                       f.cboTanque.SelectedIndex = 0
                       Assert.Equal("", f.txtInventario.Text)
                       f.cboTanque.SelectedIndex = 1
                       Assert.Equal("28000", f.txtInventario.Text)
                       f.Close()
                       ' A tank whose id has two digits keeps its own readings.
                       Dim tanque = Servidor.Almacen.Inserta("Tanques", New With {.id = 12, .intDallavio = 1, .descripcion = "TANQUE DIESEL 12", .foraneo = 0})
                       Try
                           f = New frmTanqueInventario
                           f.Show()
                           CType(Controles(f).First(Function(c) c.Name = "dtFecha"), DateTimePicker).Value = #6/11/2024#
                           ' Combo items read "id - description", so a two-digit id must be kept
                           ' whole when the tank is parsed.
                           f.cboTanque.SelectedItem = "12 - TANQUE DIESEL 12"
                           f.txtInventario.Text = "9000"
                           Pulsar(f, "Guardar")
                           Assert.Equal(9000, CInt(Servidor.Almacen.Filas("LecturasInventario", Function(r) r!intTanque = 12 AndAlso r!fecha = #6/11/2024#).Single()!intInicial))
                           f.Close()
                       Finally
                           tanque.Table.Rows.Remove(tanque)
                       End Try
                   End Sub)
    End Sub

    <Fact>
    Public Sub J52_RellenoSeRegistraYF4LoCargaDeNuevo()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmRellenos
                       f.Show()
                       f.txtLitros.Text = "15000"
                       Pulsar(f, "Guardar")
                       Assert.Equal("Seleccione el vehiculo", f.MensajeError.GetError(f.txtEconomico))
                       ' The catalog column name is used exactly as the grid defines it, spelling
                       ' included. F5 is the key that opens this vehicle catalog.
                       Elegir("ECNONOMICO", "PIPA-01")
                       Tecla(f, Keys.F5)
                       Assert.Equal("PIPA-01", f.txtEconomico.Text)
                       f.cboTipos.SelectedItem = "Carga"
                       ' The masked hour is typed as "0830" and read back as "08:30" after reload.
                       f.MkHora.Text = "0830"
                       f.txtTemperatura.Text = "21.5"
                       f.txtCMS.Text = "140.5"
                       f.txtSellos.Text = "S-10,S-11"
                       Pulsar(f, "Guardar")
                       ' The refill number is the second word of "RELLENO n GUARDADO".
                       Dim numero = Mensajes.Single().Split(" "c)(1)
                       Assert.Equal("RELLENO " & numero & " GUARDADO", Mensajes.Single())
                       Assert.Equal("", f.txtEconomico.Text)
                       ' After a save the form clears; choosing the saved number and pressing F4
                       ' must restore every field.
                       Elegir("INTRELLENO", numero)
                       Tecla(f, Keys.F4)
                       Assert.Equal({numero, "PIPA-01", "15000", "21.5", "140.5", "S-10,S-11", "Carga", "08:30"},
                                    {f.txtIDRelleno.Text, f.txtEconomico.Text, f.txtLitros.Text, f.txtTemperatura.Text, f.txtCMS.Text, f.txtSellos.Text, f.cboTipos.Text, f.MkHora.Text})
                       ' Loading the refill also sets the global idvehiculo to the chosen vehicle.
                       Assert.Equal(1, idvehiculo)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J53_ResumenDelDiaCalculaYGuardaLosCamposManuales()
        EnPantalla(Sub()
                       Sesion()
                       Dim dia = #5/30/2024#
                       ' Seed data: pump 1 sells 124000 − 121500 = 2500 and pump 2 sells 8600 −
                       ' 8000 = 600. Tanks 60000 + 25000 plus a 15000 refill make an inventory of
                       ' 100000.
                       ws.GuardaLecturaGarza(0, 1, 0, dia, 121500, 124000, 1, "PRUEBA", "USUARIO_DEMO")
                       ws.GuardaLecturaGarza(0, 1, 2, dia, 8000, 8600, 1, "PRUEBA", "USUARIO_DEMO")
                       ws.GuardaLecturaInventario(0, 1, 1, dia, 60000, 1, "USUARIO_DEMO", "PRUEBA")
                       ws.GuardaLecturaInventario(0, 1, 2, dia, 25000, 1, "USUARIO_DEMO", "PRUEBA")
                       ws.GuardaRelleno(0, 1, "Carga", dia, "23:59", 1, "PIPA-01", 15000, 20, 100, "S-1", 1, "USUARIO_DEMO", "PRUEBA")
                       ' The summary form reads its date from this global, so it must be set
                       ' before Show.
                       fecha_resumen = dia
                       Dim f As frmResumenMovimientos = Fenmebex.My.MyProject.Forms.frmResumenMovimientos
                       f.Show()
                       Assert.Equal({"121,500.00", "124,000.00", "2,500.00", "600.00"}, {f.lblInicialDispensario.Text, f.lblFinalDispensario.Text, f.lblVentaDispensario.Text, f.lblVentaGarza2.Text})
                       Assert.Equal({"60,000.00", "25,000.00", "15,000.00", "100,000.00"}, {f.lblT1.Text, f.lblT2.Text, f.lblPipas.Text, f.lblSumaInventario.Text})
                       Assert.Equal({"35,750.00", "1,500.50"}, {f.lblCompras.Text, f.lblSumaITLOG.Text})
                       f.txtComprasOtros.Text = "250"
                       f.txtInventarioFisico.Text = "134000"
                       ' A non-numeric maintenance value is reported on lbl2 and blocks the save.
                       f.txtMantenimientos.Text = "x"
                       Pulsar(f, "Guardar")
                       Assert.Equal("Proporcione dato correcto!", f.MensajeError.GetError(f.lbl2))
                       f.txtMantenimientos.Text = "40"
                       Pulsar(f, "Guardar")
                       Assert.Matches("^RESUMEN \d+ GUARDADO$", Mensajes.Single())
                       Assert.Equal(134000.0, CDbl(Servidor.Almacen.Filas("Resumenes", Function(r) r!fecha = dia).Single()!intInventarioFisico))
                       ' Entradas is 35750 + 250 = 36000. The theoretical final is 100000 + 36000
                       ' − 1500.50 = 134499.50, and the difference is 134000 − 134499.50 =
                       ' −499.50. Typed fields come back formatted to two decimals.
                       Assert.Equal({"250.00", "40.00", "36,000.00", "134,499.50", "-499.50"}, {f.txtComprasOtros.Text, f.txtMantenimientos.Text, f.lblSumaEntradas.Text, f.lblFinalTeorico.Text, f.lblGranDiferencia.Text})
                       Dim abierto As Form = Nothing
                       AlAbrirDialogo = Sub(d)
                                            abierto = d
                                            d.Close()
                                        End Sub
                       ' Clicking the purchases label must open the purchases report dialog.
                       f.GetType().GetMethod("lblCompras_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.lblCompras, EventArgs.Empty})
                       Assert.IsType(Of frmReportePipasPemex)(abierto)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J54_J55_ComprasPemexFiltraAbreElVisorYLaFactura()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As frmReportePipasPemex = Fenmebex.My.MyProject.Forms.frmReportePipasPemex
                       f.Show()
                       f.dtFechainicial.Value = #5/20/2024#
                       ' 20 to 30 May spans more than 7 days, so the error goes on the final date
                       ' and no report runs.
                       f.dtFechaFinal.Value = #5/30/2024#
                       Pulsar(f, "Reporte")
                       Assert.Equal("La diferencia de dias no puede ser mayor a 7 dias", f.MensajeError.GetError(f.dtFechaFinal))
                       f.dtFechainicial.Value = #5/30/2024#
                       ' Each lookup key has its own catalog: F5 for product, F6 for SIIC and F8
                       ' for TAD, each armed by Elegir just before.
                       Elegir("DESCRIPCIONPEMEX", "DIESEL")
                       Tecla(f, Keys.F5)
                       Elegir("SIIC", "0001234")
                       Tecla(f, Keys.F6)
                       Elegir("DESCRIPCION", "TAD SANTA CATARINA")
                       Tecla(f, Keys.F8)
                       Assert.Equal({"DIESEL", "0001234", "TAD SANTA CATARINA"}, {f.txtProducto.Text, f.txtSIIC.Text, f.txtTAD.Text})
                       ' The report opens a viewer dialog, and this hook closes it so the grid can
                       ' be checked.
                       AlAbrirDialogo = Sub(d) d.Close()
                       Pulsar(f, "Reporte")
                       Dim facturas = f.dgResultados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("NumeroFactura").Value)).ToArray()
                       Assert.Equal({"PX7001", "PX7003"}, facturas)
                       ' The viewer's last data table must hold the same two invoices, whose
                       ' volumes add up to 51.5.
                       Dim datos = CType(RG.Reports.frmViewer.Ultimo.Datos, DataTable)
                       Assert.Equal(2, datos.Rows.Count)
                       Assert.Equal(51.5D, datos.Rows.Cast(Of DataRow).Sum(Function(r) CDec(r("VolumenFacturadoM3"))))
                       Dim lista As String() = Nothing
                       AlAbrirDialogo = Sub(d)
                                            lista = CType(d, frmFacturasPemexOperacion).dgResultados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("NumeroFactura").Value) & " " & CStr(r.Cells("ClaveVehiculo").Value)).ToArray()
                                            d.Close()
                                        End Sub
                       ' Clicking an invoice row opens the operations dialog, which lists only
                       ' that invoice with its vehicle.
                       ClicFila(f, f.dgResultados, "NumeroFactura", "PX7003")
                       Assert.Equal({"PX7003 TR-900"}, lista)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J56_SaldosConsignacionMuestraTresClientesYConsultarRecarga()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmSaldosConsignacion
                       f.Show()
                       Assert.Equal({"TRANSPORTES DEL NORTE SA DE CV", "ESTACION LAS PALMAS", "AUTOCONSUMO SUCURSAL DEMO"}, {f.lblCliente1.Text, f.lblCliente2.Text, f.lblCliente3.Text})
                       Assert.Equal("40,000.00 Lts", f.lblCapacidadMaxima2.Text)
                       ' The label reads "n Lts", so the suffix is stripped before parsing.
                       Dim antes = CDbl(Replace(f.lblLitrosRemision2.Text, " Lts", ""))
                       Dim id = Servidor.Almacen.SiguienteId("Salidas", "intSalida")
                       ' A new 6000-litre delivery for client 2 must raise the shown total by
                       ' exactly 6000 after Consultar; the comparison uses 2 decimal places.
                       Servidor.Almacen.Inserta("Salidas", New With {.intSalida = id, .intDallavio = 1, .fecha_remision = #6/1/2024#, .litros = 6000.0, .intcliente = 2, .dblfactura = 0.0, .dblprecio = 21.8})
                       Pulsar(f, "Consultar")
                       Assert.Equal(antes + 6000, CDbl(Replace(f.lblLitrosRemision2.Text, " Lts", "")), 2)
                       Assert.Equal(CStr(id), f.lblUltimaRemision2.Text)
                       ' The last-delivery number must sit in the same layout row as Label4.
                       Assert.Equal(f.TableLayoutPanel4.GetPositionFromControl(f.Label4).Row, f.TableLayoutPanel4.GetPositionFromControl(f.lblUltimaRemision2).Row)
                       Assert.NotNull(f.tlp2.BackgroundImage)
                       f.Close()
                       ' With two clients in consignment the third panel is hidden and the form still opens.
                       Dim tercera = Servidor.Almacen.Filas("Consignaciones", Function(r) r!id = 3).First()
                       ' Setting the third consignment to location 0 leaves two clients. It is
                       ' restored in Finally so the shared store stays unchanged for other tests.
                       tercera!intDallavio = 0
                       Try
                           Dim g As New frmSaldosConsignacion
                           g.Show()
                           Assert.False(g.TableLayoutPanel6.Visible)
                           Assert.True(g.TableLayoutPanel4.Visible)
                           g.Close()
                       Finally
                           tercera!intDallavio = 1
                       End Try
                   End Sub)
    End Sub

    <Fact>
    Public Sub J57_TanquesDibujaInventarioYDisponiblePorTanque()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmTanques
                       f.Show()
                       Dim grafica As Object = Controles(f).First(Function(c) c.Name = "Chart1")
                       ' The chart is reached through late binding on Object, so its series and
                       ' points are read without a typed reference.
                       Dim inv As Object = grafica.Series("INVENTARIO").Points, disp As Object = grafica.Series("DISPONIBLE").Points
                       Assert.Equal(2, CInt(inv.Count))
                       ' Inventory plus available for each tank must equal that tank's total:
                       ' 100000 for the first and 60000 for the second.
                       Assert.Equal({100000.0, 60000.0}, {inv(0).YValues(0) + disp(0).YValues(0), inv(1).YValues(0) + disp(1).YValues(0)})
                       ' The inventory series must be drawn in RGB (0,128,0); both sides are
                       ' compared as ARGB integers.
                       Assert.Equal(Drawing.Color.FromArgb(0, 128, 0).ToArgb(), CInt(grafica.Series("INVENTARIO").Color.ToArgb()))
                       f.Close()
                   End Sub)
    End Sub

End Class
