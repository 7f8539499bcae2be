Imports System.Reflection
Imports RG.Reports

''' <summary>
''' Drives the remisión forms through keys, buttons and their dialogs, then checks the Salidas and
''' Pedidos rows and the last report viewer. A failure inside a dialog is kept in Fallo and rethrown
''' by Revisado in the test.
''' </summary>
Public Class RemisionesTests

    ''' <summary>Raises a protected On... event method of a control, as the user's key, click or focus change does.</summary>
    Private Shared Sub Disparar(c As Control, metodo As String, e As EventArgs)
        c.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>Runs a dialog's action; what fails inside it closes the dialog and is raised in the test (Revisado).</summary>
    Private Shared Function Dialogo(accion As Action(Of Form)) As Action(Of Form)
        Return Sub(d)
                   Try
                       accion(d)
                   Catch ex As Exception
                       Fallo = ex
                       If Not d.IsDisposed Then d.Close()
                   End Try
               End Sub
    End Function

    ''' <summary>Picks in frmCatalogo the row whose columna holds valor (after typing buscar, if given), clicking it.</summary>
    Private Shared Function Elegir(columna As String, valor As String, Optional buscar As String = Nothing) As Action(Of Form)
        ' Text typed into the first TextBox may filter the catalog before the row is looked for.
        ' The grid's own OnCellContentClick is raised, so whatever handler the catalog attaches
        ' runs. The catalog is closed afterwards if the handler left it open.
        Return Dialogo(Sub(cat)
                   If buscar IsNot Nothing Then Controles(cat).OfType(Of TextBox)().First().Text = buscar
                   Dim g = Controles(cat).OfType(Of DataGridView)().First()
                   Dim fila = g.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(columna).Value) = valor)
                   ' CurrentCell must be a visible cell, or WinForms throws.
                   g.CurrentCell = fila.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                   Disparar(g, "OnCellContentClick", New DataGridViewCellEventArgs(g.CurrentCell.ColumnIndex, fila.Index))
                   If Not cat.IsDisposed Then cat.Close()
               End Sub)
    End Function

    ''' <summary>
    ''' Sets the dialog action before pressing the key that opens the dialog. It then rethrows
    ''' anything that failed inside it, so every lookup step fails the test at its own line.
    ''' </summary>
    Private Shared Sub Con(forma As Form, k As Keys, pick As Action(Of Form))
        AlAbrirDialogo = pick
        Tecla(forma, k)
        Revisado()
    End Sub

    ''' <summary>What failed inside a dialog (which is then closed), raised in the test.</summary>
    Private Shared Fallo As Exception

    ''' <summary>
    ''' Fallo is cleared before rethrowing, so a stale failure can't surface in a later step or
    ''' test. ExceptionDispatchInfo keeps the original stack trace.
    ''' </summary>
    Private Shared Sub Revisado()
        Dim ex = Fallo
        Fallo = Nothing
        If ex IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex).Throw()
    End Sub

    ''' <summary>Type VENTA A CLIENTE (F2), DIESEL (F3, unless an order gave the fuel), position 1 (F4), totalizer, operator 1 (F6), vehicle 1 (F7).</summary>
    Private Shared Sub Llenar(r As frmRemision, Optional combustible As Boolean = True)
        Con(r, Keys.F2, Elegir("ID", "2"))
        If combustible Then Con(r, Keys.F3, Elegir("ID", "1"))
        Con(r, Keys.F4, Elegir("ID", "1"))
        r.txtTotalizador.Text = "123456"
        Con(r, Keys.F6, Elegir("ID", "1"))
        Con(r, Keys.F7, Elegir("ID", "1"))
    End Sub

    ''' <summary>F8: each customer (id, part of its name, litres) in its slot through F1..F7, the first one's delivery address, "Listo".</summary>

    Private Shared Sub Clientes(r As frmRemision, ParamArray clientes As String()())
        ' Runs inside the F8 dialog. Each nested Con reassigns AlAbrirDialogo and calls Revisado,
        ' so a failed pick rethrows into this Dialogo, which records it and closes the dialog.
        AlAbrirDialogo = Dialogo(Sub(m)
                             Dim multi = CType(m, frmRemisionMultiple)
                             For i = 0 To clientes.Length - 1
                                 ' Slot i is opened with F1 + i, so the third customer (i = 2)
                                 ' uses F3. The customer is searched for by part of its name and
                                 ' picked by ID.
                                 Con(multi, Keys.F1 + i, Elegir("ID", clientes(i)(0), clientes(i)(1)))
                                 ' Find searches nested controls. Indexing (0) throws if the
                                 ' slot's litres box doesn't exist.
                                 Dim litros = CType(multi.Controls.Find("txtLitros" & (i + 1), True)(0), TextBox)
                                 litros.Text = clientes(i)(2)
                                 ' Setting Text does not move focus, so the lost-focus handlers
                                 ' are raised by hand to make the form take in the litres.
                                 Disparar(litros, "OnLostFocus", EventArgs.Empty)
                             Next
                             ' Clicking the first delivery box opens a lookup, answered with the
                             ' first customer's address.
                             AlAbrirDialogo = Elegir("INTCLIENTE", clientes(0)(0))
                             Disparar(multi.txtEntrega1, "OnClick", EventArgs.Empty)
                             Pulsar(multi, "Listo")
                         End Sub)
        Tecla(r, Keys.F8)
        Revisado()
    End Sub

    ''' <summary>
    ''' Single throws when the id matches no row or more than one.
    ''' </summary>
    Private Shared Function Salida(id As Integer) As DataRow
        Return Servidor.Almacen.Filas("Salidas", Function(s) s!intSalida = id).Single()
    End Function

    ''' <summary>The number the last report shows ("# 12" -> 12).</summary>
    Private Shared Function Reportada() As Integer
        Return CInt(CStr(CType(frmViewer.Ultimo.Datos, DataTable).Rows(0)!IdRemision).Substring(2))
    End Function

    ''' <summary>
    ''' Creates a remisión with one customer taking all the litres. It returns the id read from the
    ''' report that the save opens.
    ''' </summary>
    Private Shared Function Nueva(r As frmRemision, litros As String) As Integer
        Llenar(r)
        r.txtLitros.Text = litros
        Clientes(r, {"1", "TRANSPORTES", litros})
        Pulsar(r, "Guardar")
        Return Reportada()
    End Function

    ''' <summary>F1: picks remisión id in the lookup, as a user does to load it.</summary>
    Private Shared Sub Cargar(r As frmRemision, id As Integer)
        Con(r, Keys.F1, Elegir("Salida", CStr(id)))
        ' The ID box holding the picked id shows the remisión was loaded.
        Assert.Equal(CStr(id), r.txtID.Text)
    End Sub

    ''' <summary>
    ''' Also closes the last report viewer, so no viewer opened by this test is left open.
    ''' </summary>
    Private Shared Sub Cerrar(r As Form)
        If frmViewer.Ultimo IsNot Nothing Then frmViewer.Ultimo.Close()
        r.Close()
        r.Dispose()
    End Sub

    <Fact>
    Public Sub J19_GuardarRegistraLaRemisionYLaAbreEnElVisorSinTipoOFechaDeEntregaAnteriorSeRechaza()
        EnPantalla(Sub()
                       Sesion()
                       Dim r As New frmRemision
                       r.Show()
                       Pulsar(r, "Guardar")
                       Assert.Equal("Favor de indicar el tipo de Remisión!", r.MensajeError.GetError(r.txtTipoRemision))
                       Con(r, Keys.F2, Elegir("ID", "2"))
                       Con(r, Keys.F3, Elegir("ID", "1"))
                       r.txtLitros.Text = "5000"
                       r.txtTotalizador.Text = "123456"
                       Pulsar(r, "Guardar")
                       Assert.Equal("Se tiene que indicar la posicion de carga!", r.MensajeError.GetError(r.txtPosicionCarga))
                       Llenar(r)
                       ' Once type and fuel are picked, price and IEPS are filled in, and they are
                       ' later stored as dblprecio and dblieps.
                       Assert.Equal({"22.5", "0.4"}, {r.txtPrecio.Text, r.txtIEPS.Text})
                       r.txtLitros.Text = "5000"
                       Clientes(r, {"1", "TRANSPORTES", "5000"})
                       Assert.Equal("TRANSPORTES DEL NORTE SA DE CV", r.txtCliente.Text)
                       ' A delivery date of yesterday is earlier than the remisión date, which
                       ' triggers the message on dtFechaRemision.
                       r.dtFechaEntrega.Value = Now.AddDays(-1)
                       Pulsar(r, "Guardar")
                       Assert.Equal("La fecha de remisión no puede ser mayor a la fecha de entrega!", r.MensajeError.GetError(r.dtFechaRemision))
                       r.dtFechaEntrega.Value = Now.AddDays(1)
                       Pulsar(r, "Guardar")
                       Dim s = Salida(Reportada())
                       ' Stored values are compared as strings in this order: type, fuel, litres,
                       ' intMecanico (from the F4 pick), totalizer reading, operator, vehicle,
                       ' customer, price, IEPS and status 1.
                       Assert.Equal({"2", "1", "5000", "1", "123456", "1", "1", "1", "22.5", "0.4", "1"},
                                    {s!inttipoRemision, s!intCombustible, s!litros, s!intMecanico, s!lectura_dispensario, s!intOperador, s!intVehiculo, s!intcliente, s!dblprecio, s!dblieps, s!intestatusremision}.Select(Function(v) CStr(v)))
                       Assert.StartsWith("AV. INDUSTRIAL", s!strdireccion)
                       Assert.Equal("ECN_rptReporteRemision.rdlc", frmViewer.Ultimo.Text)
                       Assert.Equal("TRANSPORTES DEL NORTE SA DE CV", CType(frmViewer.Ultimo.Datos, DataTable).Rows(0)!Cliente)
                       ' The form resets its ID to "0" after a new remisión is saved.
                       Assert.Equal("0", r.txtID.Text)
                       Cerrar(r)
                   End Sub)
    End Sub

    <Fact>
    Public Sub J20_PedidosConvierteUnPedidoPendienteEnRemision()
        EnPantalla(Sub()
                       Sesion()
                       Dim r As New frmRemision
                       r.Show()
                       AlAbrirDialogo = Elegir("INTPEDIDO", "3")
                       Pulsar(r, "Pedidos")
                       Revisado()
                       Assert.Equal({"GASOLINA PREMIUM", "8,000.00", "ESTACION LAS PALMAS", "24.10", "0.4500"}, {r.txtCombustible.Text, r.txtLitros.Text, r.txtCliente.Text, r.txtPrecio.Text, r.txtIEPS.Text})
                       Assert.Equal(New Date(2024, 6, 5), r.dtFechaEntrega.Value.Date)
                       Llenar(r, combustible:=False)
                       ' The order's delivery date is in the past. J19 shows a delivery date
                       ' earlier than the remisión date is refused, so it is moved to now before
                       ' saving.
                       r.dtFechaEntrega.Value = Now
                       Clientes(r, {"2", "PALMAS", "8000"})
                       Pulsar(r, "Guardar")
                       Dim s = Salida(Reportada())
                       Assert.Equal({"3", "2", "8000", "3", "24.1"}, {s!intPedido, s!intcliente, s!litros, s!intCombustible, s!dblprecio}.Select(Function(v) CStr(v)))
                       Assert.Equal(2, Servidor.Almacen.Filas("Pedidos", Function(p) p!intfolio = 3).Single()!intestatus)
                       Cerrar(r)
                   End Sub)
    End Sub

    <Fact>
    Public Sub J21_F1CargaUnaRemisionYGuardarLaModifica()
        EnPantalla(Sub()
                       Sesion()
                       Dim r As New frmRemision
                       r.Show()
                       Dim id = Nueva(r, "5000")
                       Dim antes = Servidor.Almacen.Tabla("Salidas").Rows.Count
                       Cargar(r, id)
                       Assert.Equal({"VENTA A CLIENTE", "DIESEL", "5000", "TRANSPORTES DEL NORTE SA DE CV"}, {r.txtTipoRemision.Text, r.txtCombustible.Text, r.txtLitros.Text, r.txtCliente.Text})
                       Dim botones = Controles(r.BarraMenu).OfType(Of Button)().Select(Function(b) b.Text).ToList()
                       ' Only requires these three buttons to be present after loading. Other
                       ' buttons may also be on the bar.
                       Assert.Subset(botones.ToHashSet(), {"Revisión", "Cancelar", "Imprimir"}.ToHashSet())
                       r.txtLitros.Text = "4500"
                       Pulsar(r, "Guardar")
                       ' An unchanged row count shows Guardar updated the loaded remisión.
                       Assert.Equal(antes, Servidor.Almacen.Tabla("Salidas").Rows.Count)
                       Assert.Equal(4500.0, Salida(id)!litros)
                       Cerrar(r)
                   End Sub)
    End Sub

    <Fact>
    Public Sub J22_RevisionMarcaEntregadaYConDevolucionRegistraElRelleno_LaSumaDebeCuadrar()
        EnPantalla(Sub()
                       Sesion()
                       Dim r As New frmRemision
                       r.Show()
                       Dim id = Nueva(r, "5000")
                       Cargar(r, id)
                       Dim descuadre = ""
                       AlAbrirDialogo = Dialogo(Sub(d)
                                            Dim rev = CType(d, frmRecepcionRemision)
                                            rev.txtLitros1.Text = "4800"
                                            Pulsar(rev, "Guardar")
                                            descuadre = rev.MensajeError.GetError(rev.txtLitros)
                                            rev.txtDevolucion.Text = "200"
                                            Pulsar(rev, "Guardar")
                                        End Sub)
                       Pulsar(r, "Revisión")
                       Revisado()
                       Assert.Equal("No cuadra la suma de los litros con el total de la remisión!", descuadre)
                       Assert.Equal({"2", "4800", "200"}, {Salida(id)!intestatusremision, Salida(id)!litros, Salida(id)!devolucion}.Select(Function(v) CStr(v)))
                       ' IsDBNull is checked first, and AndAlso skips the comparison for rows with
                       ' no related remisión.
                       Dim relleno = Servidor.Almacen.Filas("Salidas", Function(s) Not IsDBNull(s!idRemisionRelacionada) AndAlso s!idRemisionRelacionada = id).Single()
                       Assert.Equal(8, relleno!inttipoRemision)
                       Assert.Equal("ECN_rptReporteRelleno.rdlc", frmViewer.Ultimo.Text)
                       Assert.Equal(CInt(relleno!intSalida), Reportada())
                       Assert.Contains("REMISION # " & id & " MARCADA COMO REVISADA, LISTA PARA FACTURAR", Mensajes)
                       Cerrar(r)
                   End Sub)
    End Sub

    <Fact>
    Public Sub J22_LitrosConDecimalesQueCuadranSeAceptan()
        EnPantalla(Sub()
                       Sesion()
                       Dim r As New frmRemision
                       r.Show()
                       Dim id = Nueva(r, "1000.3")
                       Cargar(r, id)
                       AlAbrirDialogo = Dialogo(Sub(d)
                                            Dim rev = CType(d, frmRecepcionRemision)
                                            rev.txtLitros1.Text = "1000.1"
                                            rev.txtDevolucion.Text = "0.2"
                                            Pulsar(rev, "Guardar")
                                            ' Closes the dialog if saving left it open, so Pulsar
                                            ' on "Revisión" returns.
                                            If Not rev.IsDisposed Then rev.Close()
                                        End Sub)
                       Pulsar(r, "Revisión")
                       Revisado()
                       Assert.Equal({"2", "1000.1", "0.2"}, {Salida(id)!intestatusremision, Salida(id)!litros, Salida(id)!devolucion}.Select(Function(v) CStr(v)))
                       Cerrar(r)
                   End Sub)
    End Sub

    <Fact>
    Public Sub J23_CancelarPideMotivoDeAlMenos10CaracteresYCancela()
        EnPantalla(Sub()
                       Sesion()
                       Dim r As New frmRemision
                       r.Show()
                       Dim id = Nueva(r, "3000")
                       Cargar(r, id)
                       Dim corto = ""
                       AlAbrirDialogo = Dialogo(Sub(d)
                                            Dim c = CType(d, frmCancelacionRemision)
                                            c.txtMotivoCancelacion.Text = "NO QUISO"
                                            Pulsar(c, "Listo")
                                            corto = c.MensajeError.GetError(c.txtMotivoCancelacion)
                                            c.txtMotivoCancelacion.Text = "NO RECIBIO"
                                            Pulsar(c, "Listo")
                                        End Sub)
                       Pulsar(r, "Cancelar")
                       Revisado()
                       Assert.Equal("Indique el Motivo de Cancelacion! o al menos 10 caracteres", corto)
                       ' The expected message is matched exactly as the form writes it, including
                       ' the trailing space.
                       Assert.Contains("REMISIÓN N° " & id & " CANCELADA EXITOSAMENTE ", Mensajes)
                       Assert.Equal({"4", "NO RECIBIO"}, {Salida(id)!intestatusremision, Salida(id)!motivoCancelacion}.Select(Function(v) CStr(v)))
                       Cerrar(r)
                   End Sub)
    End Sub

    <Fact>
    Public Sub J24_ImprimirReimprimeLaRemisionCargada()
        EnPantalla(Sub()
                       Sesion()
                       Dim r As New frmRemision
                       r.Show()
                       Dim id = Nueva(r, "2500")
                       ' The viewer from the save is closed first, so the Visible check below
                       ' passes only for a viewer that Imprimir itself opened.
                       frmViewer.Ultimo.Close()
                       Cargar(r, id)
                       Pulsar(r, "Imprimir")
                       Assert.Equal(id, Reportada())
                       Assert.Equal("2,500.00", CType(frmViewer.Ultimo.Datos, DataTable).Rows(0)!Litros)
                       Assert.True(frmViewer.Ultimo.Visible)
                       Cerrar(r)
                   End Sub)
    End Sub

    <Fact>
    Public Sub J25_F8RepartePorClienteYGuardarRegistraUnaRemisionPorCliente()
        EnPantalla(Sub()
                       Sesion()
                       Dim r As New frmRemision
                       r.Show()
                       Llenar(r)
                       r.txtLitros.Text = "5000"
                       ' The next id before saving marks where the new rows start, so intSalida >=
                       ' antes selects only rows made by this save.
                       Dim antes = Servidor.Almacen.SiguienteId("Salidas", "intSalida")
                       Clientes(r, {"1", "TRANSPORTES", "3000"}, {"2", "PALMAS", "2000"})
                       ' The total is shown as the sum of the slots, 3000 + 2000 = 5,000.00, and
                       ' the customer names are joined with commas.
                       Assert.Equal("5,000.00", r.txtLitros.Text)
                       Assert.Equal("TRANSPORTES DEL NORTE SA DE CV,ESTACION LAS PALMAS", r.txtCliente.Text)
                       Pulsar(r, "Guardar")
                       Dim nuevas = Servidor.Almacen.Filas("Salidas", Function(s) s!intSalida >= antes).Select(Function(s) s!intcliente & ":" & s!litros & ":" & s!nombre_cliente)
                       Assert.Equal({"1:3000:TRANSPORTES DEL NORTE SA DE CV", "2:2000:ESTACION LAS PALMAS"}, nuevas)
                       Cerrar(r)
                   End Sub)
    End Sub

End Class
