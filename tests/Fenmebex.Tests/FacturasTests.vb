Imports System.Reflection
Imports Servidor

Public Class FacturasTests

    ''' <summary>A remisión waiting to be invoiced (status 2) for customer 1, diesel.</summary>
    Private Function NuevaRemision(litros As Double, Optional tipo As Integer = 2) As Integer
        ' The id is the table's next free intSalida, so each call adds a new row, even when one
        ' test calls it more than once.
        Dim id = Almacen.SiguienteId("Salidas", "intSalida")
        ' The anonymous object's member names become the row's columns, and litros takes its name
        ' from the parameter. A dblfactura of 0 and an empty strletrafolio mean no invoice yet;
        ' invoicing later sets status 3 and writes the folio into dblfactura.
        Almacen.Inserta("Salidas", New With {.intSalida = id, .intDallavio = 1, litros, .intCombustible = 1, .intcliente = 1, .inttipoRemision = tipo, .intestatusremision = 2, .dblfactura = 0.0, .strletrafolio = "", .fecha_remision = Date.Today, .fecha_entrega = Date.Today, .nombre_cliente = "TRANSPORTES DEL NORTE SA DE CV", .nombre_combustible = "DIESEL", .dblRetencionflete = 4.0})
        Return id
    End Function

    Private Function Remision(id As Integer) As DataRow
        ' First() throws when no row has that id, so a missing remisión fails the test here. The !
        ' access and the = comparison are late-bound on the row's column values.
        Return Almacen.Filas("Salidas", Function(r) r!intSalida = id).First()
    End Function

    Private Function Factura(serie As String, folio As Integer) As DataRow
        ' Both series and folio must match, because each series keeps its own folio count; First()
        ' throws if the invoice row was never written.
        Return Almacen.Filas("Facturas", Function(r) r!serie = serie AndAlso r!folio = folio).First()
    End Function

    ''' <summary>Calls a form's private handler as its event would.</summary>
    Private Sub Llamar(objeto As Object, metodo As String, ParamArray args As Object())
        ' GetMethod finds the handler whether it is private or public. A name with overloads makes
        ' the lookup ambiguous, and an exception inside the handler comes out wrapped in
        ' TargetInvocationException. args must match the handler's parameters in count and order.
        objeto.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(objeto, args)
    End Sub

    ''' <summary>Next modal: the report host (checked and closed), then the save dialog answered with ruta.</summary>
    Private Sub VerReporteYGuardar(ruta As String, filas As Action(Of DataTable))
        ' Sets a two-step chain on the shared AlAbrirDialogo hook. The first modal is taken as the
        ' report viewer and its table goes to filas; only then is the hook pointed at the save
        ' dialog. The hook is rearmed before visor.Close(), so the handler is ready when the next
        ' modal opens. If filas throws, the chain stops before the save.
        AlAbrirDialogo = Sub(visor)
                             ' The rows come from the viewer's last shown instance; a report bound
                             ' to something other than a DataTable fails at this cast.
                             filas(CType(RG.Reports.frmViewer.Ultimo.Datos, DataTable))
                             AlAbrirDialogo = Sub(d) Guardar(d, ruta)
                             visor.Close()
                         End Sub
    End Sub

    ''' <summary>Mono's save dialog is a Form: type the path in its file name box and accept.</summary>
    Private Sub Guardar(d As Form, ruta As String)
        ' The file name box is the first ComboBox with DropDown style, which means it is editable.
        ' It receives the whole ruta, directory included.
        Controles(d).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = ruta
        ' Clicking the AcceptButton submits the typed path as Enter would; the cast fails if the
        ' dialog's AcceptButton is not a Button.
        CType(d.AcceptButton, Button).PerformClick()
    End Sub

    Private Function Carpeta() As String
        ' A GUID in N format (32 hex digits, no hyphens) makes each call's folder unique, so the
        ' XML and PDF files written by one test never collide with another's.
        Dim c = IO.Path.Combine(IO.Path.GetTempPath(), "fenmebex-facturas-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(c)
        Return c
    End Function

    <Fact>
    Public Sub J26_FacturaUnaRemisionEnLitrosLaMuestraYGuardaSuXmlYPdf()
        ' Steps: pick the remisión with F4 and the branch with F5, check the grid lines, predict
        ' the folio, arm the viewer-then-save chain, and invoice. The checks then cover the
        ' message, the report, the stored totals, the remisión's new status and both files.
        EnPantalla(Sub()
                       Sesion()
                       ' generar_factura is shared state: J27 sets it to "1" through the config
                       ' dialog. Fixing it at "0" gives the path this test expects, where the
                       ' report viewer and save dialog appear.
                       generar_factura = "0"
                       Dim id = NuevaRemision(1000)
                       Dim f As New frmFacturacionXRemision
                       f.Show()
                       Con(f, Keys.F4, "Salida", CStr(id))
                       Con(f, Keys.F5, "strNomarea", "TRANSPORTES DEL NORTE PATIO MONTERREY")
                       ' The branch pick adds the FLETE and MANIOBRA lines after the fuel line, in
                       ' that order.
                       Assert.Equal({"DIESEL", "FLETE", "MANIOBRA"}, CType(f.dgFactura.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r!Descripcion)).ToArray())
                       ' The folio is predicted as series A's ultimo_folio + 1 and must be read
                       ' before Pulsar runs the invoicing.
                       Dim folio = CInt(Almacen.Filas("LetraFolios", Function(r) r!letrafolio = "A").First()!ultimo_folio) + 1
                       Dim dir = Carpeta()
                       Dim reporte As DataTable = Nothing
                       ' The XML name joins the RFC, series and folio with hyphens; the PDF is
                       ' expected beside it under the same base name.
                       VerReporteYGuardar(IO.Path.Combine(dir, "AAA010101AAA-A-" & folio & ".xml"), Sub(t) reporte = t)
                       Pulsar(f, "Fact.Litros")
                       Assert.Contains("Remision " & id & " Facturada en Documento Serie: A Factura " & folio, Mensajes)
                       ' The report's NoFactura holds the folio as text, hence CStr.
                       Assert.Equal(CStr(folio), reporte.Rows(0)!NoFactura)
                       Assert.Equal(3, reporte.Rows.Count)
                       Dim fac = Factura("A", folio)
                       ' 1000 L at 22.5 with IVA -> 19396.60 + the branch's freight 0.50 and handling 0.25; retention 4% of the freight.
                       Assert.Equal(19396.6 + 0.75, CDbl(fac!subtotal), 2)
                       ' The total is compared to one decimal. Worked example: 19397.35 × 1.16 =
                       ' 22500.926, and subtracting the 0.02 retention gives 22500.906.
                       Assert.Equal((19396.6 + 0.75) * 1.16 - 0.02, CDbl(fac!total), 1)
                       ' Once invoiced, the remisión moves from status 2 to 3, and dblfactura
                       ' carries the new folio.
                       Assert.Equal(3, CInt(Remision(id)!intestatusremision))
                       Assert.Equal(folio, CInt(Remision(id)!dblfactura))
                       Assert.Contains("<Comprobante", IO.File.ReadAllText(IO.Path.Combine(dir, "AAA010101AAA-A-" & folio & ".xml")))
                       ' Every PDF file starts with the %PDF header, so this checks that a real
                       ' PDF was written next to the XML.
                       Assert.StartsWith("%PDF", IO.File.ReadAllText(IO.Path.Combine(dir, "AAA010101AAA-A-" & folio & ".pdf")))
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J26_SinSucursalNoFactura()
        EnPantalla(Sub()
                       Sesion()
                       Dim id = NuevaRemision(500)
                       Dim f As New frmFacturacionXRemision
                       f.Show()
                       Con(f, Keys.F4, "Salida", CStr(id))
                       ' The invoicing buttons only appear once a branch is picked.
                       Llamar(f, "CtrBarraMenusDinamico1_ClickBoton", "Fact.Litros")
                       ' The handler is called directly to reach the branch check. With no F5 pick
                       ' it shows this message, and the remisión stays in status 2.
                       Assert.Contains("Favor de seleccionar la sucursal", Mensajes)
                       Assert.Equal(2, CInt(Remision(id)!intestatusremision))
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J28_J29_CorregirLitrosYDesmarcarLaRemision()
        EnPantalla(Sub()
                       Sesion()
                       Dim id = NuevaRemision(800)
                       Dim f As New frmFacturacionXRemision
                       f.Show()
                       Con(f, Keys.F4, "Salida", CStr(id))
                       f.txtLitros.Text = "750"
                       ' Label7's click handler stores the edited litros on the remisión row, so
                       ' 800 becomes 750.
                       Llamar(f, "Label7_Click", f, EventArgs.Empty)
                       Assert.Equal(750, CDbl(Remision(id)!litros))
                       ' Canc Remisión unmarks the remisión and leaves it in status 1, not the 2
                       ' it was created with.
                       Pulsar(f, "Canc Remisión")
                       Assert.Contains("Remisión " & id & " desmarcada", Mensajes)
                       Assert.Equal(1, CInt(Remision(id)!intestatusremision))
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J30_FacturaDirectaDeDosProductosEnLaSerieDeLaSucursal()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmFacturacionDirecta
                       f.Show()
                       ' F1 picks the customer, F2 its branch, and F3 and F4 the two products;
                       ' each product pick adds a grid row.
                       Con(f, Keys.F1, "NOMBRE", "ESTACION LAS PALMAS")
                       Con(f, Keys.F2, "strNomarea", "ESTACION LAS PALMAS CARRETERA")
                       Con(f, Keys.F3, "DESCRIPCION", "DIESEL")
                       f.txtCantidad1.Text = "100"
                       Con(f, Keys.F4, "DESCRIPCION", "GASOLINA MAGNA")
                       Assert.Equal(2, CType(f.dgFactura.DataSource, DataTable).Rows.Count)
                       f.txtCantidad2.Text = "200"
                       ' This branch invoices in series F, so the folio is predicted from F's
                       ' counter.
                       Dim folio = CInt(Almacen.Filas("LetraFolios", Function(r) r!letrafolio = "F").First()!ultimo_folio) + 1
                       Dim dir = Carpeta()
                       Dim reporte As DataTable = Nothing
                       VerReporteYGuardar(IO.Path.Combine(dir, "directa.xml"), Sub(t) reporte = t)
                       Pulsar(f, "Fact.Litros")
                       Assert.Contains("Factura realizada en Documento Serie: F Factura " & folio, Mensajes)
                       Assert.Equal(2, reporte.Rows.Count)
                       Dim fac = Factura("F", folio)
                       ' Customer 2 comes from the F1 pick, not from a remisión.
                       Assert.Equal(2, CInt(fac!intCliente))
                       ' Each line is the quantity times the unit price net of 16% IVA, rounded to
                       ' 4 places, and the line total is then rounded to 2. Worked: 100 × 19.3966
                       ' = 1939.66 and 200 × 18.7931 = 3758.62, so the subtotal is 5698.28.
                       Assert.Equal(Math.Round(100 * Math.Round(22.5 / 1.16, 4), 2) + Math.Round(200 * Math.Round(21.8 / 1.16, 4), 2), CDbl(fac!subtotal), 2)
                       Assert.True(IO.File.Exists(IO.Path.Combine(dir, "directa.pdf")))
                       f.Close()
                   End Sub)
    End Sub

    ''' <summary>Invoices remisión id as frmFacturacionXRemision does and answers its folio in series A.</summary>
    Private Function Facturada(id As Integer) As Integer
        ' Calls the web service directly with the remisión id and fixed payment data, bypassing
        ' the form. The folio is then read back from the remisión's dblfactura, which the
        ' invoicing fills.
        ws.FacturacionXRemisionV5(1, 0, 0, 0, id, True, "", "", "", "EFECTIVO", "1234", 1, 0, 0)
        Return CInt(Remision(id)!dblfactura)
    End Function

    <Fact>
    Public Sub J33_J34_J37_BuscarUnaFacturaVerSuEstructuraYCancelarla()
        EnPantalla(Sub()
                       Sesion()
                       Dim id = NuevaRemision(300)
                       Dim folio = Facturada(id)
                       Dim f As New frmFacturaCancelacion
                       f.Show()
                       ' F4 lists the series (LetraFolio); the pick fills txtLetraFolio.
                       AlAbrirDialogo = Sub(d)
                                            Dim c = CType(d, frmCatalogo)
                                            c.dgResultados.CurrentCell = c.dgResultados.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "A").Cells(0)
                                            Llamar(c, "dgResultados_CellContentClick", c.dgResultados, New DataGridViewCellEventArgs(0, c.dgResultados.CurrentCell.RowIndex))
                                            d.Close()
                                        End Sub
                       Tecla(f, Keys.F4)
                       Assert.Equal("A", f.txtLetraFolio.Text)
                       f.txtFolio.Text = CStr(folio)
                       ' buscar_factura is run directly once the series and folio are in place, as
                       ' the search would run it.
                       Llamar(f, "buscar_factura")
                       Assert.Equal("TRANSPORTES DEL NORTE SA DE CV", f.txtCliente.Text)
                       Assert.Equal(CStr(id), f.txtRemision.Text)
                       Dim lineas As Object = Nothing
                       AlAbrirDialogo = Sub(d)
                                            ' The structure dialog's grid is bound to an
                                            ' EstructuraPrecio array, captured before the dialog
                                            ' closes so it can be checked afterwards.
                                            lineas = CType(d, frmEstructuraPrecio).dgResultados.DataSource
                                            d.Close()
                                        End Sub
                       Pulsar(f, "Est.Precio")
                       Assert.Equal("DIESEL", CType(lineas, wsDallavio.EstructuraPrecio())(0).descripcion)
                       Pulsar(f, "Cancelar")
                       Assert.Contains("Factura A-" & folio & " cancelada", Mensajes)
                       Assert.Equal(1, CInt(Factura("A", folio)!cancelado))
                       ' Cancelling sets cancelado to 1 and returns the remisión to status 2, so
                       ' it can be invoiced again.
                       Assert.Equal(2, CInt(Remision(id)!intestatusremision))
                       ' A cancelled invoice is no longer found.
                       f.txtLetraFolio.Text = "A"
                       f.txtFolio.Text = CStr(folio)
                       Llamar(f, "buscar_factura")
                       Assert.Contains("No se encontraron resultados!", Mensajes)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J35_ReimprimirReenviaAlCorreoDeLaFactura()
        EnPantalla(Sub()
                       Sesion()
                       Dim folio = Facturada(NuevaRemision(200))
                       ' The address is set on the stored invoice row; the reprint is expected to
                       ' send to it, as the message check shows.
                       Factura("A", folio)!correo = "compras@palmas.demo.local"
                       Dim f As New frmFacturaCancelacion
                       f.Show()
                       f.txtLetraFolio.Text = "A"
                       f.txtFolio.Text = CStr(folio)
                       Llamar(f, "buscar_factura")
                       Dim reporte As DataTable = Nothing
                       ' Only the viewer opens here; the reprint shows no save dialog, so the hook
                       ' is not rearmed.
                       AlAbrirDialogo = Sub(visor)
                                            reporte = CType(RG.Reports.frmViewer.Ultimo.Datos, DataTable)
                                            visor.Close()
                                        End Sub
                       Pulsar(f, "Imprimir")
                       Assert.Contains("Factura A-" & folio & " reenviada a compras@palmas.demo.local", Mensajes)
                       Assert.Equal("TRANSPORTES DEL NORTE SA DE CV", reporte.Rows(0)!NomCliente)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J39_J40_NotaDeCreditoSobreUnaFacturaYSuCancelacion()
        EnPantalla(Sub()
                       Sesion()
                       ' Invoice A-102 comes from the seeded data. Its pending balance is captured
                       ' before the note so that both the note and its cancellation can be
                       ' compared against it.
                       Dim saldo = CDbl(Factura("A", 102)!saldopendiente)
                       Dim f As New frmNotasCredito
                       f.Show()
                       ' What the customer, branch and invoice picks set:
                       f.txtIDCliente.Text = "2" : f.txtCliente.Text = "ESTACION LAS PALMAS"
                       f.txtIDSucursal.Text = "2"
                       f.cboLetraFolio.SelectedValue = "A"
                       f.txtFactura.Text = "102"
                       f.txtDescripcionNota.Text = "BONIFICACION POR VOLUMEN"
                       f.txtPrecioNota.Text = "1160"
                       ' agregar_registro adds the description and the 1160 amount as a line in
                       ' the note's grid.
                       Llamar(f, "agregar_registro", f.dgResultados)
                       Dim folio = CInt(Almacen.Filas("LetraFolios", Function(r) r!letrafolio = "NC").First()!ultimo_folio) + 1
                       Pulsar(f, "Guardar")
                       Assert.Contains("La nota de credito se ha emitido:NC-" & folio & ", descarguelo desde el Extractor de facturas!", Mensajes)
                       ' A note of 1160 lowers the invoice's saldopendiente by exactly 1160.
                       Assert.Equal(saldo - 1160, CDbl(Factura("A", 102)!saldopendiente), 2)
                       f.Close()

                       Dim c As New frmCancelarNotasCredito
                       c.Show()
                       c.txtFolio.Text = CStr(folio)
                       c.txtLetraFolio.Text = "NC"
                       Pulsar(c, "Consultar")
                       ' The amount is shown with a thousands separator and two decimals.
                       Assert.Equal("1,160.00", c.txtMontoNota.Text)
                       ' A folio that has no note leaves nothing to cancel.
                       c.txtFolio.Text = CStr(folio + 1)
                       Pulsar(c, "Consultar")
                       Pulsar(c, "Cancelar")
                       ' Mensajes.Last() ties this message to the latest Cancelar, not to an
                       ' earlier response.
                       Assert.Equal("Seleccione una nota de credito!", Mensajes.Last())
                       c.txtFolio.Text = CStr(folio)
                       Pulsar(c, "Consultar")
                       Pulsar(c, "Cancelar")
                       Assert.Contains("Nota NC-" & folio & " eliminada", Mensajes)
                       Assert.Equal(saldo, CDbl(Factura("A", 102)!saldopendiente), 2)
                       ' Cancelling a note restores the balance and removes its row entirely,
                       ' whereas a cancelled invoice keeps its row with cancelado set.
                       Assert.Empty(Almacen.Filas("NotasCredito", Function(r) r!folio = folio))
                       c.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub NotaDeCreditoSinFacturaSeRechaza()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmNotasCredito
                       f.Show()
                       f.txtIDCliente.Text = "2"
                       f.txtIDSucursal.Text = "2"
                       ' Customer and branch are set but no invoice is, so Guardar stops at the
                       ' invoice check.
                       Pulsar(f, "Guardar")
                       Assert.Contains("Seleccione una factura!", Mensajes)
                       f.Close()
                   End Sub)
    End Sub

    ''' <summary>Picks the lookup's row whose column holds valor, as a click on it does (the pick disposes the lookup).</summary>
    Private Sub Elegir(d As Form, columna As String, valor As String)
        Dim c = CType(d, frmCatalogo)
        ' The current cell is the matching cell in the named column. The same column and row
        ' indexes go into the event args, so the handler sees a click where the row was found.
        c.dgResultados.CurrentCell = c.dgResultados.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(columna).Value) = valor).Cells(columna)
        Llamar(c, "dgResultados_CellContentClick", c.dgResultados, New DataGridViewCellEventArgs(c.dgResultados.CurrentCell.ColumnIndex, c.dgResultados.CurrentCell.RowIndex))
    End Sub

    ''' <summary>Presses an F-key on the form and picks the lookup's row whose column holds valor.</summary>
    Private Sub Con(f As Form, tecla As Keys, columna As String, valor As String)
        ' The hook is set before the key is pressed, so the lookup that the key opens is answered
        ' at once.
        AlAbrirDialogo = Sub(d) Elegir(d, columna, valor)
        Try
            Apoyo.Tecla(f, tecla)
        Catch ex As Exception
            ' Any failure is rethrown with every message the app has shown so far, joined by " |
            ' ", so the reason a lookup failed travels with the exception.
            Throw New Exception(String.Join(" | ", Mensajes), ex)
        End Try
    End Sub

    Private Sub Hasta(condicion As Func(Of Boolean), Optional ms As Integer = 15000)
        ' Polls condicion every 50 ms until it is true or ms elapse (15 s by default). A timeout
        ' returns silently, so callers assert the condition afterwards.
        Dim fin = Date.Now.AddMilliseconds(ms)
        Do Until condicion() OrElse Date.Now > fin
            Esperar(50)
        Loop
    End Sub

    <Fact>
    Public Sub J27_J32_ConfigYFacturaEnGalonesParaElDiaSiguiente()
        EnPantalla(Sub()
                       Sesion()
                       ' 3785.411784 L is 1000 US gallons at 3.785411784 L each, so the gallon
                       ' invoice should show a quantity of 1000.
                       Dim id = NuevaRemision(3785.411784)
                       ' A branch of the customer invoiced in gallons.
                       Dim areas = Almacen.Tabla("ClientesAreas"), galones = areas.NewRow()
                       ' The new branch copies every column of branch 1, then gets a fresh id, its
                       ' own name and dblFacGalones = 1.
                       galones.ItemArray = Almacen.Filas("ClientesAreas", Function(r) r!id = 1).First().ItemArray
                       galones!id = Almacen.SiguienteId("ClientesAreas", "id") : galones!nombre = "TRANSPORTES DEL NORTE PATIO GALONES" : galones!dblFacGalones = 1
                       areas.Rows.Add(galones)
                       Dim f As New frmFacturacionXRemision
                       f.Show()
                       Con(f, Keys.F4, "Salida", CStr(id))
                       Con(f, Keys.F5, "strNomarea", "TRANSPORTES DEL NORTE PATIO GALONES")
                       Pulsar(f, "Config")
                       ' Config works on the default frmAdicionalFactura instance, so the test
                       ' reads and edits that same instance.
                       Dim config As frmAdicionalFactura = Fenmebex.My.MyProject.Forms.frmAdicionalFactura
                       Assert.Equal("Corresponde a Remisión: #" & id, config.txtObservacion.Text)
                       config.txtFormaPago.Text = "CHEQUE"
                       config.txtCuentaPago.Text = "9876"
                       config.txtSellos.Text = "S-1 S-2"
                       ' Choosing the next day sets generar_factura to "1", as checked next. It is
                       ' reset after invoicing because other tests share it.
                       config.rdSiguiente.Checked = True
                       Pulsar(config, "Listo")
                       Assert.Equal("1", generar_factura)
                       Dim folio = CInt(Almacen.Filas("LetraFolios", Function(r) r!letrafolio = "A").First()!ultimo_folio) + 1
                       Pulsar(f, "Fact.Galones")
                       generar_factura = "0"
                       Assert.Contains("Los archivos se mandaran por correo hasta que se emitan!", Mensajes)
                       Dim fac = Factura("A", folio)
                       ' The stored date is tomorrow, and the payment form and observation come
                       ' from the config dialog.
                       Assert.Equal(Date.Today.AddDays(1), CDate(fac!fecha))
                       Assert.Equal("CHEQUE", fac!formapago)
                       Assert.Equal("Corresponde a Remisión: #" & id, fac!observacion)
                       Dim linea = Almacen.Filas("FacturasDetalle", Function(r) r!serie = "A" AndAlso r!folio = folio).First()
                       Assert.Equal("GALON", linea!unidad)
                       ' Three decimals of tolerance absorb the rounding from litres to gallons.
                       Assert.Equal(1000, CDbl(linea!cantidad), 3)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J31_FacturaUnImporteDeLaConsignacionDelCliente()
        EnPantalla(Sub()
                       Sesion()
                       ' Both remisiones are of type 1 and are forced to status 3, the combination
                       ' the consignment list is expected to show.
                       Dim a = NuevaRemision(100, 1), b = NuevaRemision(200, 1)
                       Remision(a)!intestatusremision = 3
                       Remision(b)!intestatusremision = 3
                       Dim f As New frmFacturacionConsignacion
                       f.Show()
                       AlAbrirDialogo = Sub(d) Elegir(d, "NOMBRE", "TRANSPORTES DEL NORTE SA DE CV")
                       Tecla(f, Keys.F4)
                       Dim listadas = CType(f.dgResultados.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToList()
                       Assert.Contains(a, listadas)
                       Assert.Contains(b, listadas)
                       Con(f, Keys.F5, "strNomarea", "TRANSPORTES DEL NORTE PATIO MONTERREY")
                       f.txtImporteAFacturar.Text = "3000.40"
                       Dim folio = CInt(Almacen.Filas("LetraFolios", Function(r) r!letrafolio = "A").First()!ultimo_folio) + 1
                       VerReporteYGuardar(IO.Path.Combine(Carpeta(), "consigna.xml"), Sub(t) Assert.Equal(CStr(folio), t.Rows(0)!NoFactura))
                       Pulsar(f, "Facturar")
                       Assert.Contains("Factura Serie: A Factura " & folio, Mensajes)
                       Assert.Equal(3000.4, CDbl(Factura("A", folio)!total), 2)
                       Dim cargos = Almacen.Filas("ConsignacionFacturada", Function(r) r!folio = folio)
                       ' The 3000.40 is split into per-remisión charges: 2250.00, which is 100 L ×
                       ' 22.5, and the remaining 750.40. Together they make up the invoice total.
                       Assert.Equal({2250.0, 750.4}, cargos.Select(Function(r) Math.Round(CDbl(r!importe), 2)).ToArray())
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J36_ArchivosGuardaXmlYPdfYLosManda()
        EnPantalla(Sub()
                       Sesion()
                       Dim folio = Facturada(NuevaRemision(150))
                       Factura("A", folio)!correo = "compras@transnorte.com.mx"
                       ' Port 0 lets the OS pick a free port. It is read back into correo_puerto
                       ' so the app's mail reaches this listener.
                       Dim escucha As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
                       escucha.Start()
                       correo_puerto = CStr(CType(escucha.LocalEndpoint, Net.IPEndPoint).Port)
                       ' Smtp blocks in AcceptTcpClient, so it runs on a pool thread while the UI
                       ' thread drives the form.
                       Dim correo = Threading.Tasks.Task.Run(Function() Smtp(escucha))
                       Dim f As New frmFacturaCancelacion
                       f.Show()
                       f.txtLetraFolio.Text = "A"
                       f.txtFolio.Text = CStr(folio)
                       Llamar(f, "buscar_factura")
                       ' The pair is saved where the user picks, and the mail takes it from there.
                       Dim ruta = IO.Path.Combine(Carpeta(), "XAXX010101000-A-" & folio)
                       ' The save dialog gets the .xml path; the .pdf is written beside it under
                       ' the same base name.
                       AlAbrirDialogo = Sub(d) Guardar(d, ruta & ".xml")
                       Pulsar(f, "Archivos")
                       Assert.Contains("Archivo guardado exitosamente!", Mensajes)
                       ' Waits up to 15 s for the mail; if it times out, the joined messages
                       ' explain why.
                       Hasta(Function() correo.IsCompleted)
                       Assert.True(correo.IsCompleted, String.Join(" | ", Mensajes))
                       Dim texto = correo.Result
                       Assert.Contains("compras@transnorte.com.mx", texto)
                       Assert.Contains("XAXX010101000-A-" & folio & ".pdf", texto)
                       ' Both files sit in a fresh temp folder and are deleted here once their
                       ' names have been checked in the mail.
                       IO.File.Delete(ruta & ".xml")
                       IO.File.Delete(ruta & ".pdf")
                       f.Close()
                   End Sub)
    End Sub

    ''' <summary>A minimal SMTP receiver for one message: answers every command, returns the envelope and data.</summary>
    Private Function Smtp(escucha As Net.Sockets.TcpListener) As String
        Dim texto As New Text.StringBuilder
        ' Lines are written with CRLF endings and AutoFlush, so each reply reaches the client as
        ' soon as it is written.
        Using cliente = escucha.AcceptTcpClient(), flujo = cliente.GetStream(), lector As New IO.StreamReader(flujo), escritor As New IO.StreamWriter(flujo) With {.AutoFlush = True, .NewLine = vbCrLf}
            ' An SMTP client waits for a 220 greeting before sending its first command.
            escritor.WriteLine("220 localhost")
            Do
                Dim linea = lector.ReadLine()
                If linea Is Nothing Then Exit Do
                texto.AppendLine(linea)
                ' After DATA, the body is collected until the lone "." line that ends it, or until
                ' the stream closes and ReadLine returns Nothing.
                If linea.StartsWith("DATA") Then
                    escritor.WriteLine("354 fin con .")
                    Do
                        linea = lector.ReadLine()
                        texto.AppendLine(linea)
                    Loop Until linea = "." OrElse linea Is Nothing
                    escritor.WriteLine("250 ok")
                ElseIf linea.StartsWith("QUIT") Then
                    escritor.WriteLine("221 adios")
                    Exit Do
                Else
                    ' Every other command gets a plain 250, so envelope commands such as the
                    ' recipient are simply recorded in texto.
                    escritor.WriteLine("250 ok")
                End If
            Loop
        End Using
        ' The listener is stopped after one session, which frees the port.
        escucha.Stop()
        Return texto.ToString()
    End Function

    <Fact>
    Public Sub J41_ExtraeLosDocumentosDeUnaSerieYRangoDeFolios()
        EnPantalla(Sub()
                       Sesion()
                       Dim folio = Facturada(NuevaRemision(120))
                       Dim f As New frmExtractorFacturas
                       f.Show()
                       f.txtSerie.Text = "A"
                       f.txtFolioInicial.Text = CStr(folio)
                       f.txtFolioFinal.Text = CStr(folio)
                       f.btnExtraer.PerformClick()
                       ' Extraction finishes asynchronously, so the test polls for its completion
                       ' message.
                       Hasta(Function() Mensajes.Contains("Archivos creados"))
                       Assert.Contains("Archivos creados", Mensajes)
                       ' The label and the progress bar both report 2 processed.
                       Assert.Equal("Procesadas 2 de WS(1): 2", f.lblMensaje.Text)
                       Assert.Equal(2, f.ProgressBar1.Value)
                       Dim nombre = "DEM010101AB1-A-" & folio
                       For Each archivo In {"C:\GalnodorSystem\Temporales\XAXX010101AB1\KONESH\XML\ " & nombre & ".xml", "C:\GalnodorSystem\Temporales\XAXX010101AB1\KONESH\PDF\ " & nombre & ".pdf",
                                            "C:\GalnodorSystem\Temporales\EMP800101AB1\SIO8\" & nombre & ".xml", "C:\GalnodorSystem\Temporales\EMP800101AB1\SIO8\" & nombre & ".pdf"}
                           ' Each expected file must exist, and it is deleted right away so a
                           ' later run cannot pass on a leftover.
                           Assert.True(IO.File.Exists(archivo), archivo)
                           IO.File.Delete(archivo)
                       Next
                       ' An RFC value that fails validation stops the extraction with its own
                       ' message.
                       Dim rfc = "RFC MAL"
                       f.txtRFC.Text = rfc
                       f.btnExtraer.PerformClick()
                       Assert.Contains("RFC Cliente invalido!", Mensajes)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J38_ImprimeLaRemisionDeLaFactura()
        EnPantalla(Sub()
                       Sesion()
                       Dim id = NuevaRemision(640)
                       Dim folio = Facturada(id)
                       Dim f As New frmFacturaCancelacion
                       f.Show()
                       f.txtLetraFolio.Text = "A"
                       f.txtFolio.Text = CStr(folio)
                       Llamar(f, "buscar_factura")
                       ' The button handler runs directly. The resulting viewer is read through
                       ' frmViewer.Ultimo and closed explicitly below.
                       Llamar(f, "btnRemision_Click", f.btnRemision, EventArgs.Empty)
                       Dim datos = CType(RG.Reports.frmViewer.Ultimo.Datos, DataTable)
                       Assert.Equal("# " & id, datos.Rows(0)!IdRemision)
                       ' Litros appears in the remisión report as text with two decimals.
                       Assert.Equal("640.00", datos.Rows(0)!Litros)
                       Assert.Equal("TRANSPORTES DEL NORTE SA DE CV", datos.Rows(0)!Cliente)
                       ' FechaEntrega must equal the Dia, Mes and Anio fields joined by hyphens.
                       Assert.Equal(datos.Rows(0)!Dia & "-" & datos.Rows(0)!Mes & "-" & datos.Rows(0)!Anio, datos.Rows(0)!FechaEntrega)
                       RG.Reports.frmViewer.Ultimo.Close()
                       f.Close()
                   End Sub)
    End Sub

End Class
