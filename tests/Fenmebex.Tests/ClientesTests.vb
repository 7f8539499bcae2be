Imports System.Reflection
Imports Servidor

''' <summary>
''' Tests that drive the customer, product, per-km rate and monthly period forms through their
''' F-keys and toolbar buttons. Each body runs through EnPantalla on the user-interface thread and
''' calls Sesion first. Each then checks the result both on the form and in the rows of Almacen's
''' tables.
''' </summary>
Public Class ClientesTests

    ''' <summary>Clicks, in the open frmCatalogo, the row whose cell in columna holds valor: on the cell in column clicEn, else on that cell, else on the row's first visible one.</summary>
    Private Shared Sub Clic(ByVal d As Form, ByVal columna As String, ByVal valor As String, Optional ByVal clicEn As String = Nothing)
        ' The cast throws if the modal form is not a frmCatalogo. Elegir catches that and disposes
        ' the dialog, so the test fails with a message instead of leaving a modal form open.
        Dim cat = CType(d, frmCatalogo)
        ' First throws when no row matches, so a missing catalogue entry surfaces as an error.
        ' Values are compared as strings, so numeric keys are matched as text, for example "2027"
        ' or an id returned by NuevoCliente.
        Dim fila = cat.dgResultados.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(columna).Value) = valor)
        ' Cell choice: clicEn wins when given. Otherwise the matched cell is used if visible, else
        ' the row's first visible cell, so a hidden ID column still yields a cell a user could
        ' click.
        Dim celda = If(clicEn IsNot Nothing, fila.Cells(clicEn), If(fila.Cells(columna).Visible, fila.Cells(columna), fila.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)))
        ' Setting CurrentCell first leaves the grid's current row on the clicked row, as a real
        ' mouse click would, before the handler runs.
        cat.dgResultados.CurrentCell = celda
        ' The handler is private, so it is invoked by reflection with the cell's column and row
        ' indexes, the same arguments a click on that cell raises.
        GetType(frmCatalogo).GetMethod("dgResultados_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cat, {cat.dgResultados, New DataGridViewCellEventArgs(celda.ColumnIndex, fila.Index)})
    End Sub

    ''' <summary>Presses the F-key and picks the row in the lookup it opens.</summary>
    Private Shared Sub Elegir(ByVal forma As Form, ByVal k As Keys, ByVal columna As String, ByVal valor As String)
        ' Holds an exception raised inside the dialog callback; it is read once Tecla returns,
        ' after the lookup has been handled.
        Dim fallo As Exception = Nothing
        ' AlAbrirDialogo is one-shot because Revisar clears it before running it, so each Elegir
        ' answers exactly one lookup.
        AlAbrirDialogo = Sub(d)
                             Try
                                 Clic(d, columna, valor)
                             Catch ex As Exception
                                 fallo = ex
                                 ' Disposing the dialog ends its modal wait, so Tecla can return
                                 ' and the failure be rethrown with the key in front, as in
                                 ' "lookup F5: ...".
                                 d.Dispose()
                             End Try
                         End Sub
        ' Tecla calls the form's OnKeyDown directly, so the lookup opens as if the key had been
        ' pressed.
        Tecla(forma, k)
        If fallo IsNot Nothing Then Throw New Exception("lookup " & k.ToString() & ": " & fallo.Message, fallo)
    End Sub

    ''' <summary>A customer with no branches, saved through the program's proxy; the cache reloaded as the menu loads it.</summary>
    Private Shared Function NuevoCliente(ByVal nombre As String) As String
        ' Saves through the program's web service proxy ws, using positional arguments that
        ' include the name, a well-formed RFC and the demo user. The result is kept as a string to
        ' compare with grid cells.
        Dim id = CStr(ws.GuardaCliente_V3(1, 1, 0, 1, 1000, 1, 1, nombre, "NCL010101AA1", 1, 1, "USUARIO_DEMO", "PC", 0, 100D, "TRANSPORTISTA", "F-1", 10, Date.Today.ToShortDateString, "", ""))
        ' Emptying clientes and calling clase_clientes("") reloads the customer cache, so the new
        ' id is listed in the F4 lookup the caller opens next.
        clientes = Nothing
        clase_clientes("")
        Return id
    End Function

    ''' <summary>
    ''' Polls every 50 ms, pumping messages, until clientes is set again. It has no limit of its
    ''' own, so a cache that never reloads is caught by EnPantalla's 180-second wait.
    ''' </summary>
    Private Shared Sub EsperarClientes()
        Do While clientes Is Nothing
            Esperar(50)
        Loop
    End Sub

    ''' <summary>
    ''' Single throws on zero matches and on several, so every caller also proves that exactly one
    ''' matching row exists.
    ''' </summary>
    Private Shared Function Fila(ByVal tabla As String, ByVal filtro As Func(Of DataRow, Boolean)) As DataRow
        Return Almacen.Filas(tabla, filtro).Single()
    End Function

    <Fact>
    Public Sub J11_F4ListaLosClientesFiltraAlEscribirYElClicLlenaElFormulario()
        EnPantalla(Sub()
                       Sesion()
                       clase_clientes("")
                       Dim f As New frmClientes
                       f.Show()
                       Esperar()
                       ' These are filled inside the dialog callback and asserted only after Tecla
                       ' returns, once the lookup has closed.
                       Dim todos = 0, filtrados = 0, ancho = 0, cat As frmCatalogo = Nothing
                       AlAbrirDialogo = Sub(d)
                                            cat = d
                                            todos = cat.dgResultados.RowCount
                                            ancho = cat.dgResultados.Columns("NOMBRE").Width
                                            ' The text is lower case while the row holds "ESTACION
                                            ' LAS PALMAS"; the assertion of one row expects the
                                            ' filter to ignore case.
                                            cat.txtDescripcion.Text = "palmas"
                                            filtrados = cat.dgResultados.RowCount
                                            Clic(d, "NOMBRE", "ESTACION LAS PALMAS")
                                        End Sub
                       Tecla(f, Keys.F4)
                       ' At least three rows before filtering and exactly one after, showing that
                       ' typing narrows the list.
                       Assert.True(todos >= 3)
                       Assert.True(ancho > 100, "NOMBRE is " & ancho & " px wide")
                       Assert.Equal(1, filtrados)
                       ' The click must close and dispose the lookup, not merely hide it.
                       Assert.True(cat.IsDisposed)
                       Assert.Equal("2", f.txtIDCliente.Text)
                       Assert.Equal("EST030303EF3", f.txtRFC.Text)
                       Assert.Equal("ESTACIONES", f.txtTipoCliente.Text)
                       Assert.Equal("ESTACION LAS PALMAS CARRETERA", f.txtSucursal.Text)
                       Assert.Equal("E01234", f.txtEESS.Text)
                       Assert.Equal("0.15", f.lblEstatusActivo.Text)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J12_GuardarDaDeAltaUnClienteYMuestraSuNumero()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmClientes
                       f.Show()
                       Esperar()
                       f.txtNombreCliente.Text = "COMBUSTIBLES DEL BAJIO"
                       f.txtRFC.Text = "CBA050505XY1"
                       ' F5, F6 and F1 pick the status, credit condition and customer type; the
                       ' saved row is checked below in nombre_estatus, nombre_condicion and
                       ' TipoCliente.
                       Elegir(f, Keys.F5, "NOMBRE", "ACTIVO")
                       f.txtCredito.Text = "75000"
                       Elegir(f, Keys.F6, "NOMBRE", "CREDITO 30 DIAS")
                       f.txtConsumoAProximado.Text = "12000"
                       Elegir(f, Keys.F1, "NOMBRE", "TRANSPORTISTA")
                       f.txtFolioFianza.Text = "F-200"
                       f.txtMontoFianza.Text = "30000"
                       Pulsar(f, "Guardar")
                       ' Exactly one message box is expected. Mensajes was emptied by EnPantalla
                       ' before the body started, so earlier tests cannot add to it.
                       Assert.Equal({"Cliente guardado"}, Mensajes.ToArray())
                       ' The number the form shows after saving is the key used to find the new
                       ' row.
                       Dim c = Fila("Clientes", Function(r) CStr(r!id) = f.txtIDCliente.Text)
                       Assert.Equal("COMBUSTIBLES DEL BAJIO", c!nombre)
                       Assert.Equal("CBA050505XY1", c!rfc)
                       Assert.Equal("ACTIVO", c!nombre_estatus)
                       Assert.Equal("CREDITO 30 DIAS", c!nombre_condicion)
                       Assert.Equal("TRANSPORTISTA", c!TipoCliente)
                       Assert.Equal(75000.0, CDbl(c!dblCreditoAutorizado))
                       Assert.Equal(12000.0, CDbl(c!ConsumoAproximado))
                       Assert.Equal(30000.0, CDbl(c!dblMontoFianza))
                       ' Waits until the customer cache has been filled again before closing the
                       ' form.
                       EsperarClientes()
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J12_UnRFCCortoOMalFormadoSeRechazaConSuMensaje()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmClientes
                       f.Show()
                       Esperar()
                       Dim antes = Almacen.Tabla("Clientes").Rows.Count
                       f.txtNombreCliente.Text = "RFC CORTO"
                       ' "ABC0101" has seven characters and is expected to fail the length check
                       ' with "RFC invalido!".
                       f.txtRFC.Text = "ABC0101"
                       Pulsar(f, "Guardar")
                       Assert.Equal("RFC invalido!", f.MensajeError.GetError(f.txtRFC))
                       ' Here the length is right but the letters are lower case, so the error
                       ' expected is the format message instead.
                       f.txtRFC.Text = "abc010101ab1"
                       Pulsar(f, "Guardar")
                       Assert.Equal("El formato del RFC porporcionado no es correcto.", f.MensajeError.GetError(f.txtRFC))
                       ' Neither rejected attempt may add a customer row.
                       Assert.Equal(antes, Almacen.Tabla("Clientes").Rows.Count)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J13_GuardarConClienteCargadoGuardaLaSucursalYElClicEnLaListaLaMuestra()
        EnPantalla(Sub()
                       Sesion()
                       ' NuevoCliente creates a customer with no branches, which is why the branch
                       ' grid starts empty below.
                       Dim id = NuevoCliente("FLETES DEL GOLFO")
                       Dim f As New frmClientes
                       f.Show()
                       Esperar()
                       Elegir(f, Keys.F4, "ID", id)
                       Assert.Equal(0, f.dgSucursales.RowCount)
                       f.txtSucursal.Text = "PATIO TAMPICO" : f.txtFilial.Text = "MATRIZ" : f.txtNombrefiscal.Text = "FLETES DEL GOLFO SA"
                       f.txtDireccion.Text = "AV. PUERTO 5" : f.txtEntreCalle.Text = "CALLE A" : f.txtYCalle.Text = "CALLE B"
                       ' The postal code holds a space, "89 000"; the stored value asserted later
                       ' is "89000", so the space is expected to be removed on save.
                       f.txtColonia.Text = "CENTRO" : f.txtCodigoPostal.Text = "89 000" : f.txtTelefono.Text = "833-100-2000"
                       f.txtFormaPago.Text = "TRANSFERENCIA" : f.txtCuentaPago.Text = "9876" : f.txtContacto.Text = "RAUL PEREZ" : f.txtMail.Text = "raul@golfo.local"
                       f.txtCentrifugo.Text = "0" : f.txtFlete.Text = "0.45" : f.txtManiobras.Text = "0" : f.txtComision.Text = "0"
                       ' F8 to F11 fill the branch's lookups; SANTIAGO later reappears in
                       ' txtCiudad, so F8 sets the city.
                       Elegir(f, Keys.F8, "NOMBRE", "SANTIAGO")
                       Elegir(f, Keys.F9, "NOMBRE", "BANCO NORTE")
                       Elegir(f, Keys.F10, "NOMBRE", "PEDRO SALAS")
                       Elegir(f, Keys.F11, "NOMBRE", "ZONA NORTE")
                       Pulsar(f, "Guardar")
                       ' With a customer loaded, one Guardar is expected to produce two messages
                       ' in this order: customer saved, then branch added.
                       Assert.Equal({"Cliente guardado", "Sucursal agregada"}, Mensajes.ToArray())
                       Assert.Equal(1, f.dgSucursales.RowCount)
                       Assert.Equal("PATIO TAMPICO", f.dgSucursales.Rows(0).Cells("strNomarea").Value)
                       Dim s = Fila("ClientesAreas", Function(r) CStr(r!intCliente) = id)
                       Assert.Equal("89000", CStr(s!strCP))
                       Assert.Equal("BANCO NORTE", s!nombre_banco)
                       ' These fields are cleared first, so the values asserted after the grid
                       ' click can only come from the saved branch.
                       f.txtSucursal.Text = "" : f.txtCiudad.Text = "" : f.txtFlete.Text = ""
                       f.dgSucursales.Rows(0).Selected = True
                       ' dgSucursales_Click is private and is invoked by reflection after row 0 is
                       ' selected, as a click on that row would.
                       GetType(frmClientes).GetMethod("dgSucursales_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.dgSucursales, EventArgs.Empty})
                       Assert.Equal("PATIO TAMPICO", f.txtSucursal.Text)
                       Assert.Equal("SANTIAGO", f.txtCiudad.Text)
                       Assert.Equal("0.45", f.txtFlete.Text)
                       EsperarClientes()
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J14_AgregarSucursalAnadeUnaSucursalAlCliente()
        EnPantalla(Sub()
                       Sesion()
                       Dim id = NuevoCliente("GASERA DEL SUR")
                       Dim f As New frmClientes
                       f.Show()
                       Esperar()
                       Elegir(f, Keys.F4, "ID", id)
                       Assert.True(f.cmdAgregarsucursal.Enabled)
                       f.txtSucursal.Text = "BODEGA OAXACA"
                       f.txtDireccion.Text = "CARRETERA 190 KM 3"
                       ' Finds the tab page whose descendants include the add-branch button.
                       ' PerformClick does nothing unless the button can be selected, which needs
                       ' its tab page shown.
                       Dim pestana = Controles(f).OfType(Of TabPage)().First(Function(t) Controles(t).Contains(f.cmdAgregarsucursal))
                       CType(pestana.Parent, TabControl).SelectedTab = pestana
                       f.cmdAgregarsucursal.PerformClick()
                       Assert.Equal({"Sucursal agregada"}, Mensajes.ToArray())
                       Assert.Equal(1, f.dgSucursales.RowCount)
                       ' The entered branch name stays in the field after adding.
                       Assert.Equal("BODEGA OAXACA", f.txtSucursal.Text)
                       Assert.Equal("CARRETERA 190 KM 3", Fila("ClientesAreas", Function(r) CStr(r!intCliente) = id)!direccion)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J15_KMsEligeEstacionYTADGuardaLaDistanciaYLaListaLaMuestra()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmClientes
                       f.Show()
                       Esperar()
                       Dim tad = "", eess = "", antes = "", vista = ""
                       ' Handlers are nested because each is one-shot. The first answers the
                       ' station/terminal catalogue, the second answers frmEESSTAD, which opens
                       ' from the click, and the third answers the catalogue opened after saving.
                       AlAbrirDialogo = Sub(d)
                                            AlAbrirDialogo = Sub(e)
                                                                 Dim k = CType(e, frmEESSTAD)
                                                                 tad = k.txtTAD.Text : eess = k.txtEESS.Text : antes = k.txtDistancia.Text
                                                                 k.txtDistancia.Text = "42.5"
                                                                 ' Pressed after this timer tick, so the tick can answer the message box.
                                                                 k.BeginInvoke(New MethodInvoker(Sub()
                                                                                   Pulsar(k, "Guardar")
                                                                                   ' Installed only after Guardar, so it cannot fire on
                                                                                   ' the message box or on frmEESSTAD itself. It
                                                                                   ' applies to the next modal form, cast to
                                                                                   ' frmCatalogo.
                                                                                   AlAbrirDialogo = Sub(g)
                                                                                                        Dim cat = CType(g, frmCatalogo)
                                                                                                        Try
                                                                                                            ' Reads the stored distance at the crossing of row
                                                                                                            ' E01234 and column TAD CADEREYTA.
                                                                                                            vista = CStr(cat.dgResultados.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("EESS").Value) = "E01234").Cells("TAD CADEREYTA").Value)
                                                                                                        Finally
                                                                                                            ' Close and Dispose sit in Finally so the modal wait
                                                                                                            ' ends even when the row lookup throws.
                                                                                                            cat.Close() : cat.Dispose()
                                                                                                        End Try
                                                                                                    End Sub
                                                                               End Sub))
                                                             End Sub
                                            ' clicEn picks the TAD CADEREYTA cell, so the station
                                            ' comes from the row and the terminal from the clicked
                                            ' column.
                                            Clic(d, "EESS", "E01234", "TAD CADEREYTA")
                                        End Sub
                       Pulsar(f, "KMs")
                       Assert.Equal("TAD CADEREYTA", tad)
                       Assert.Equal("E01234", eess)
                       ' "0" shows no distance was stored for that pair before this test.
                       Assert.Equal("0", antes)
                       Assert.Equal({"Distancia guardada: E01234 - TAD CADEREYTA"}, Mensajes.ToArray())
                       Assert.Equal("42.5", vista)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J16_ProductoSeAgregaSeCargaConF4SeEditaYSeGuarda()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmProductos
                       f.Show()
                       Esperar()
                       f.txtDescripcion.Text = "BIODIESEL"
                       Elegir(f, Keys.F5, "DESCRIPCION", "LITRO")
                       f.txtPrecio.Text = "23.4" : f.txtIeps.Text = "0.4" : f.txtIEPSAcreditable.Text = "0.3"
                       f.txtImpuestoAmbiental.Text = "0.1" : f.txtMerma.Text = "0.2"
                       Pulsar(f, "Guardar")
                       ' Found by description because the new id is known only from the saved row;
                       ' the message text is then built from that id.
                       Dim p = Fila("Productos", Function(r) r!descripcion = "BIODIESEL")
                       Assert.Equal({"Producto " & CStr(p!id) & " guardado"}, Mensajes.ToArray())
                       ' After a save the id field is back to "0", ready for a new product.
                       Assert.Equal("0", f.txtID.Text)
                       Elegir(f, Keys.F4, "DESCRIPCION", "BIODIESEL")
                       Assert.Equal(CStr(p!id), f.txtID.Text)
                       Assert.Equal("23.4", f.txtPrecio.Text)
                       Assert.Equal("LITRO", f.txtUnidad.Text)
                       f.txtPrecio.Text = "24.9"
                       Pulsar(f, "Guardar")
                       ' The second save runs with the product loaded, so it must update the same
                       ' row. Fila's Single would throw if a second BIODIESEL row had been added.
                       Assert.Equal(24.9, CDbl(Fila("Productos", Function(r) r!descripcion = "BIODIESEL")!precio))
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J16_UnPrecioNoNumericoSeRechaza()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmProductos
                       f.Show()
                       Esperar()
                       f.txtDescripcion.Text = "ADITIVO"
                       Elegir(f, Keys.F5, "DESCRIPCION", "LITRO")
                       f.txtPrecio.Text = "doce"
                       Pulsar(f, "Guardar")
                       Assert.Equal("Favor de indicar el precio del producto!", f.MensajeError.GetError(f.txtPrecio))
                       ' A rejected price must leave no product row at all.
                       Assert.Empty(Almacen.Filas("Productos", Function(r) r!descripcion = "ADITIVO"))
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J17_TarifaPorKmSeGuardaYSeCargaConF4ConElLitroAlMilesimoDelM3()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmKMSPemex
                       f.Show()
                       Esperar()
                       f.txtKMS.Text = "250"
                       f.txtValorM3.Text = "12500"
                       Pulsar(f, "Guardar")
                       ' CDbl makes the match numeric, so 250 is found whatever form the column
                       ' stores it in.
                       Dim t = Fila("KMSPemex", Function(r) CDbl(r!intKMS) = 250)
                       Assert.Equal({"Registro " & CStr(t!intID) & " guardado"}, Mensajes.ToArray())
                       ' After saving, the km field is reset to "0.00".
                       Assert.Equal("0.00", f.txtKMS.Text)
                       Elegir(f, Keys.F4, "KMS", "250")
                       Assert.Equal(CStr(t!intID), f.txtID.Text)
                       Assert.Equal("12500", f.txtValorM3.Text)
                       ' The litre value is the m³ value divided by 1000: 12500 / 1000 = 12.5.
                       Assert.Equal("12.5", f.txtValorLitro.Text)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J18_PeriodoMensualGuardaLosMesesYAlRecargarLosMuestra()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmPeriodoMensual
                       f.Show()
                       Esperar()
                       Pulsar(f, "Guardar")
                       ' Saving before any branch or year is picked leaves an error on txtAnio.
                       Assert.Equal("Favor de seleccionar el periodo!", f.MensajeError.GetError(f.txtAnio))
                       Elegir(f, Keys.F4, "DALLAVIO", "SUCURSAL DEMO")
                       Elegir(f, Keys.F5, "ID", "2027")
                       ' The month boxes are expected to be enabled once both the branch and the
                       ' year have been picked.
                       Assert.True(f.chk3.Enabled)
                       f.chk3.Checked = True : f.chk7.Checked = True
                       Pulsar(f, "Guardar")
                       Assert.Equal({"Periodo 2027 guardado"}, Mensajes.ToArray())
                       ' A save clears the month boxes, so the checks after reloading can only
                       ' come from stored data.
                       Assert.False(f.chk3.Checked)
                       Elegir(f, Keys.F4, "DALLAVIO", "SUCURSAL DEMO")
                       Elegir(f, Keys.F5, "ID", "2027")
                       Dim marcados = {f.chk1, f.chk2, f.chk3, f.chk4, f.chk5, f.chk6, f.chk7, f.chk8, f.chk9, f.chk10, f.chk11, f.chk12}.Select(Function(c) c.Checked).ToArray()
                       ' Only months 3 and 7 were ticked, so only positions 3 and 7 may be True
                       ' after reloading.
                       Assert.Equal({False, False, True, False, False, False, True, False, False, False, False, False}, marcados)
                       f.Close()
                   End Sub)
    End Sub

End Class
