Imports System.Reflection

''' <summary>
''' Each test runs inside EnPantalla after Sesion and drives a form as a user would. Lookups are
''' answered by setting AlAbrirDialogo before the key that opens them. Results are checked through
''' the strings gathered in Mensajes, the form's grid, and the rows in Servidor.Almacen.
''' </summary>
Public Class PistoleosTests

    ''' <summary>In the lookup (frmCatalogo), clicks the row whose column holds that value.</summary>
    Private Shared Function Elegir(ByVal columna As String, ByVal valor As String) As Action(Of Form)
        Return Sub(d)
                   Try
                       Dim dg = Controles(d).OfType(Of DataGridView)().First()
                       Dim fila = dg.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(columna).Value) = valor)
                       ' CurrentCell is set to the first visible cell because WinForms throws when
                       ' CurrentCell is set to a hidden cell.
                       dg.CurrentCell = fila.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                       d.GetType().GetMethod("dgResultados_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, {dg, New DataGridViewCellEventArgs(dg.CurrentCell.ColumnIndex, fila.Index)})
                   Catch ex As Exception
                       ' The failure is added to Mensajes rather than thrown, so the test sees it
                       ' only through its later assertions. Closing the dialog lets the key press
                       ' that opened it return.
                       Mensajes.Add("sin elegir " & valor & ": " & ex.Message)
                       d.Close()
                   End Try
               End Sub
    End Function

    ''' <summary>
    ''' Reads one column of every grid row as strings, in row order, for Contains, DoesNotContain
    ''' and sequence comparisons.
    ''' </summary>
    Private Shared Function Celdas(ByVal dg As DataGridView, ByVal columna As String) As List(Of String)
        Return dg.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(columna).Value)).ToList()
    End Function

    ''' <summary>
    ''' Opens the notes form and loads remisión 501 through the F4 lookup. It asserts the ID box was
    ''' filled, so every test built on it starts from that remisión. AlAbrirDialogo must be set
    ''' before Tecla, because the key is what opens the lookup.
    ''' </summary>
    Private Shared Function NotasCapturadas() As frmCapturaNotas
        Dim f As New frmCapturaNotas
        f.Show()
        AlAbrirDialogo = Elegir("Salida", "501")
        Tecla(f, Keys.F4)
        Assert.Equal("501", f.txtIDRemision.Text)
        Return f
    End Function

    <Fact>
    Public Sub J42_NotaDePistoleoSeAgregaAlGridYLaQueExcedeLaRemisionSeRechaza()
        EnPantalla(Sub()
                       Sesion()
                       Dim f = NotasCapturadas()
                       Assert.Equal("10000", f.txtLitrosRemision.Text)
                       ' F5 opens the well lookup, picked here by NOMBRE.
                       AlAbrirDialogo = Elegir("NOMBRE", "POZO NORTE 7")
                       Tecla(f, Keys.F5)
                       Assert.Equal("POZO NORTE 7", f.txtIDPozo.Text)
                       f.txtFolio.Text = "7101"
                       f.txtLitros.Text = "250"
                       Pulsar(f, "Guardar")
                       Assert.Contains("PISTOLEO REGISTRADO", Mensajes)
                       Assert.Contains("7101", Celdas(f.dgResultados, "FOLIO"))
                       Dim antes = f.dgResultados.Rows.Count
                       f.txtFolio.Text = "7102"
                       ' sumatoria_notas is read after the first save, so it holds the notes
                       ' already on the remisión including this 250. If it holds 250, this writes
                       ' 9751, and 250 + 9751 = 10001 is one litre over 10000.
                       f.txtLitros.Text = CStr(10000 - sumatoria_notas + 1)
                       Pulsar(f, "Guardar")
                       Assert.Equal("Las notas capturadas superan el total de la remision!", Mensajes.Last())
                       ' An unchanged row count together with the missing folio shows the refused
                       ' note was not added to the grid.
                       Assert.Equal(antes, f.dgResultados.Rows.Count)
                       Assert.DoesNotContain("7102", Celdas(f.dgResultados, "FOLIO"))
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J43_XClienteFacturaLasNotasDelClienteYXNotasRegresa()
        EnPantalla(Sub()
                       Sesion()
                       Dim f = NotasCapturadas()
                       ' A ticket picked before switching views is not the one the next Guardar writes.
                       Dim nota = f.dgResultados.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("FOLIO").Value) = "07001")
                       ' Loading folio 07001 by calling the grid handler directly makes it the
                       ' note the form has picked before the view changes.
                       f.dgResultados.CurrentCell = nota.Cells("FOLIO")
                       f.GetType().GetMethod("dgResultados_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.dgResultados, New DataGridViewCellEventArgs(f.dgResultados.CurrentCell.ColumnIndex, nota.Index)})
                       Pulsar(f, "X Cliente")
                       ' In the customer view, folio entry is disabled.
                       Assert.False(f.txtFolio.Enabled)
                       ' Uninvoiced customers are listed with the "X FACTURAR: " prefix. Checking
                       ' the row's Facturar cell is what the Facturar button acts on.
                       Dim fila = f.dgResultados.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("NOMBRECLIENTE").Value) = "X FACTURAR: TRANSPORTES DEL NORTE SA DE CV")
                       fila.Cells("Facturar").Value = CheckState.Checked
                       Pulsar(f, "Facturar")
                       Assert.Contains(Mensajes, Function(m) m.StartsWith("NOTAS FACTURADAS: "))
                       ' After invoicing, the same customer is listed with the "[FACTURADO]"
                       ' prefix instead.
                       Assert.Contains("[FACTURADO]   TRANSPORTES DEL NORTE SA DE CV", Celdas(f.dgResultados, "NOMBRECLIENTE"))
                       Assert.DoesNotContain("X FACTURAR: TRANSPORTES DEL NORTE SA DE CV", Celdas(f.dgResultados, "NOMBRECLIENTE"))
                       ' No pistoleo of remisión 501 is left with estatus 1 in the store.
                       Assert.Empty(Servidor.Almacen.Filas("Pistoleos", Function(r) r!intRemision = 501 AndAlso r!estatus = 1))
                       Pulsar(f, "X Notas")
                       Assert.True(f.txtFolio.Enabled)
                       Assert.True(f.dgResultados.Columns("FOLIO").Visible)
                       Assert.Contains("07001", Celdas(f.dgResultados, "FOLIO"))
                       ' The status box stays disabled after returning to the notes view.
                       Assert.False(f.chkEstatus.Enabled)
                       f.txtFolio.Text = "7301"
                       f.txtLitros.Text = "10"
                       Pulsar(f, "Guardar")
                       Assert.Contains("PISTOLEO REGISTRADO", Mensajes)
                       ' Equal compares order as well, so 07001 must still be there, followed by
                       ' the new 7301. A save that overwrote the loaded note would leave only one
                       ' of them.
                       Assert.Equal({"07001", "7301"}, Celdas(f.dgResultados, "FOLIO").Where(Function(c) c = "07001" OrElse c = "7301"))
                       f.Close()
                   End Sub)
    End Sub

    ''' <summary>
    ''' Shows the given form and picks the Las Palmas tank through F4. It checks that the shared
    ''' intTanqueDestino and intcliente became 3 and 2. Callers assign the returned Form to a
    ''' narrower form type, which compiles only with Option Strict Off.
    ''' </summary>
    Private Shared Function TanqueElegido(ByVal f As Form) As Form
        f.Show()
        AlAbrirDialogo = Elegir("DESCRIPCION", "TANQUE ESTACION LAS PALMAS")
        Tecla(f, Keys.F4)
        Assert.Equal(3, intTanqueDestino)
        Assert.Equal(2, intcliente)
        Return f
    End Function

    <Fact>
    Public Sub J44_PistoleoDeAutoconsumoSeAgregaAlGrid()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As frmCapturasAutoconsumo = TanqueElegido(New frmCapturasAutoconsumo)
                       Assert.Equal("ESTACION LAS PALMAS", f.txtCliente.Text)
                       f.txtFolio.Text = "8101"
                       f.txtTicket.Text = "55101"
                       f.txtLitrosAutorizados.Text = "200"
                       f.txtLitros.Text = "180.5"
                       f.txtUnidad.Text = "ECO-20"
                       f.txtOperador.Text = "LUIS MORA"
                       Pulsar(f, "Guardar")
                       Assert.Contains("SE REGISTRO EL AUTOCONSUMO", Mensajes)
                       Dim fila = f.dgResultados.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("FOLIO").Value) = "8101")
                       Assert.Equal("55101", fila.Cells("TICKET").Value)
                       Assert.Equal("ECO-20", fila.Cells("UNIDAD").Value)
                       ' FormatNumber gives three decimals with grouping in the current culture,
                       ' which is the text the grid cell holds.
                       Assert.Equal(FormatNumber(180.5, 3), fila.Cells("LITROS").Value)
                       ' A cleared folio shows the form was reset after the save.
                       Assert.Equal("", f.txtFolio.Text)
                       ' A ticket loaded from the grid and saved again; the next one is new.
                       f.dgResultados.CurrentCell = fila.Cells("FOLIO")
                       ' Nothing is passed as the event arguments, so only CurrentCell tells the
                       ' handler which row to load.
                       f.GetType().GetMethod("dgResultados_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.dgResultados, Nothing})
                       Pulsar(f, "Guardar")
                       f.txtFolio.Text = "8102" : f.txtTicket.Text = "55102" : f.txtLitrosAutorizados.Text = "50" : f.txtLitros.Text = "50" : f.txtUnidad.Text = "ECO-21" : f.txtOperador.Text = "LUIS MORA"
                       Pulsar(f, "Guardar")
                       ' The last two messages must be an update (the reloaded ticket) followed by
                       ' a registration (8102). A loaded ticket that stayed selected would turn
                       ' the second save into an update.
                       Assert.Equal({"SE ACTUALIZO EL AUTOCONSUMO", "SE REGISTRO EL AUTOCONSUMO"}, Mensajes.Skip(Mensajes.Count - 2).ToArray())
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J45_PeriodoConsultaYFacturaLasNotasElegidasSinElegirloDice()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As frmCapturasAutoconsumo = TanqueElegido(New frmCapturasAutoconsumo)
                       Pulsar(f, "Periodo")
                       f.dtFechaInicial.Value = New Date(2024, 6, 1)
                       f.dtFechaFinal.Value = New Date(2024, 6, 30)
                       Pulsar(f, "Consulta")
                       ' The June 2024 range returns only folio 08001 for this tank.
                       Assert.Equal({"08001"}, Celdas(f.dgResultados, "FOLIO").ToArray())
                       Pulsar(f, "Facturar")
                       Assert.Equal("Debe seleccionar al menos una nota para facturar", Mensajes.Last())
                       f.dgResultados.Rows(0).Cells("Facturar").Value = CheckState.Checked
                       Pulsar(f, "Facturar")
                       ' The message gives the count and the litres with two decimals.
                       Assert.Equal("NOTAS FACTURADAS: 1 (120.50 LITROS)", Mensajes.Last())
                       ' An invoiced row shows estatus 5 and its checkbox becomes read-only. A
                       ' third Facturar therefore finds nothing to invoice and repeats the
                       ' warning.
                       Assert.Equal("5", f.dgResultados.Rows(0).Cells("ESTATUS").Value)
                       Assert.True(f.dgResultados.Rows(0).Cells("Facturar").ReadOnly)
                       Pulsar(f, "Facturar")
                       Assert.Equal("Debe seleccionar al menos una nota para facturar", Mensajes.Last())
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J46_DisposicionDeEfectivoSeAgregaAlGridYSinMontoSeMarca()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As frmDisposicionEfectivo = TanqueElegido(New frmDisposicionEfectivo)
                       f.txtTicket.Text = "92001"
                       f.txtOperador.Text = "PEDRO SALAS"
                       f.txtUnidad.Text = "ECO-15"
                       f.txtEfectivo.Text = "mil"
                       Pulsar(f, "Guardar")
                       ' The refusal appears only on the form's ErrorProvider for the amount box.
                       Assert.Equal("Favor de indicar el monto de la dispsoción de efectivo", f.MensajeError.GetError(f.txtEfectivo))
                       f.txtEfectivo.Text = "2500"
                       Pulsar(f, "Guardar")
                       Assert.Contains("SE REGISTRO LA DISPOSICION DE EFECTIVO", Mensajes)
                       Dim fila = f.dgResultados.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("TICKET").Value) = "92001")
                       ' The amount is shown with three decimals, the same format as the litres in
                       ' the self-consumption grid.
                       Assert.Equal(FormatNumber(2500, 3), fila.Cells("MONTO").Value)
                       Assert.Equal("PEDRO SALAS", fila.Cells("OPERADOR").Value)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J47_AutoconsumoSeRegistraYAbreSuValeYLosLitrosExcesivosSeRechazan()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmAutoconsumos
                       f.Show()
                       ' The column name is matched exactly as the lookup spells it.
                       AlAbrirDialogo = Elegir("ECNONOMICO", "CAM-02")
                       Tecla(f, Keys.F5)
                       Assert.Equal("CAMIONETA NISSAN", f.txtVehiculo.Text)
                       f.txtKilometraje.Text = "40500"
                       AlAbrirDialogo = Elegir("DESCRIPCION", "DIESEL")
                       Tecla(f, Keys.F6)
                       AlAbrirDialogo = Elegir("NOMINA", "N-002")
                       Tecla(f, Keys.F7)
                       Assert.Equal("MARIA GARZA RUIZ", f.txtOperador.Text)
                       f.txtConsecutivo.Text = "1600"
                       ' 100000 is one over the 99,999 limit in the message.
                       f.txtLitros.Text = "100000"
                       Pulsar(f, "Guardar")
                       Assert.Equal("Favor de proporcionar los Litros del Autoconsumo (Tampoco puede ser mayor a 99,999)", f.MensajeError.GetError(f.txtLitros))
                       ' The refusal goes only to the ErrorProvider; nothing is added to Mensajes.
                       Assert.Empty(Mensajes)
                       f.txtLitros.Text = "75"
                       Pulsar(f, "Guardar")
                       Assert.Equal({"AUTOCONSUMO REGISTRADO"}, Mensajes.ToArray())
                       ' The voucher's data comes from the last report viewer. IdRemision reads "#
                       ' n", and Substring(2) drops "# " to give the Salidas id.
                       Dim vale = DirectCast(RG.Reports.frmViewer.Ultimo.Datos, DataTable).Rows(0)
                       Dim id = CInt(CStr(vale!IdRemision).Substring(2))
                       Dim guardado = Servidor.Almacen.Filas("Salidas", Function(r) r!intSalida = id).Single()
                       ' A self-consumption is stored as remisión type 5, with its litres as a
                       ' number; the voucher shows them as "75.00".
                       Assert.Equal(5, guardado!inttipoRemision)
                       Assert.Equal(75.0, guardado!litros)
                       Assert.Equal("MARIA GARZA RUIZ", vale!Operador)
                       Assert.Equal("75.00", vale!Litros)
                       ' The ID box goes back to "0" after saving.
                       Assert.Equal("0", f.txtID.Text)
                       RG.Reports.frmViewer.Ultimo.Close()
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J48_ImprimirReimprimeElAutoconsumoCargadoConF4YSinCargarloLoRechaza()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmAutoconsumos
                       f.Show()
                       Pulsar(f, "Imprimir")
                       Assert.Equal({"Numero de Autoconsumo Incorrecto!"}, Mensajes.ToArray())
                       AlAbrirDialogo = Elegir("Salida", "502")
                       Tecla(f, Keys.F4)
                       Assert.Equal("502", f.txtID.Text)
                       Pulsar(f, "Imprimir")
                       Dim vale = DirectCast(RG.Reports.frmViewer.Ultimo.Datos, DataTable).Rows(0)
                       ' Printing takes the loaded record's data, so the voucher shows 502's
                       ' litres and vehicle.
                       Assert.Equal("# 502", vale!IdRemision)
                       Assert.Equal("60.00", vale!Litros)
                       Assert.Equal("CAMIONETA NISSAN", vale!Unidad)
                       RG.Reports.frmViewer.Ultimo.Close()
                       f.Close()
                   End Sub)
    End Sub

End Class
