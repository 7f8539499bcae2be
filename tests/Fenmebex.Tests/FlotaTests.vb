Imports System.Reflection
Imports Servidor

Public Class FlotaTests

    ''' <summary>
    ''' Matches only non-public instance members. That covers the protected Control.OnMouseDown and
    ''' the forms' private handlers; public methods are not found with these flags.
    ''' </summary>
    Private Shared ReadOnly Privado As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Clicks, in the lookup dialog, the row whose column holds valor.</summary>
    Private Shared Sub Elegir(ByVal dialogo As Form, ByVal columna As String, ByVal valor As String)
        Dim grid = CType(dialogo, frmCatalogo).dgResultados
        Dim fila = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(columna).Value) = valor)
        ' The first visible cell becomes current because DataGridView refuses a hidden cell as
        ' CurrentCell. The row is still matched on the named column, even when that column is
        ' hidden.
        Dim celda = fila.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        grid.CurrentCell = celda
        ' Invokes the lookup's private click handler with that cell's indexes, as a real click on
        ' it would.
        GetType(frmCatalogo).GetMethod("dgResultados_CellContentClick", Privado).Invoke(dialogo, {grid, New DataGridViewCellEventArgs(celda.ColumnIndex, fila.Index)})
    End Sub

    ''' <summary>Runs the steps on the next modal form. A failure closes the form; Comprobar throws it afterwards.</summary>
    Private Shared Sub EnDialogo(ByVal pasos As Action(Of Form))
        ' fallo is cleared when the hook is armed, so a failure from an earlier dialog is not
        ' reported again.
        fallo = Nothing
        AlAbrirDialogo = Sub(d)
                             Try
                                 pasos(d)
                                 ' A dialog the steps leave open counts as a failure, because the
                                 ' steps are expected to end with the click that closes it.
                                 If Not d.IsDisposed AndAlso d.Visible Then Throw New Exception("the dialog stayed open")
                             Catch ex As Exception
                                 ' The exception is stored and the dialog closed, so ShowDialog
                                 ' returns to the test instead of waiting. Comprobar rethrows it
                                 ' afterwards.
                                 fallo = ex
                                 d.Close()
                             End Try
                         End Sub
    End Sub

    ''' <summary>
    ''' Shared by EnDialogo and Comprobar and by every test in this class, so Comprobar must follow
    ''' the action that opened the dialog.
    ''' </summary>
    Private Shared fallo As Exception

    Private Shared Sub Comprobar()
        ' The stored exception is wrapped with its message up front and kept as the inner
        ' exception.
        If fallo IsNot Nothing Then Throw New Exception("in the dialog: " & fallo.Message, fallo)
    End Sub

    Private Shared Function Llanta(ByVal id As Integer) As DataRow
        ' First() throws if no tyre has that id.
        Return Almacen.Filas("Llantas", Function(r) r!intLlanta = id).First()
    End Function

    ''' <summary>frmAsignaciones as the menu opens it, with PIPA-01 (10 tyres, Torton) found through "Buscar".</summary>
    Private Shared Function Asignaciones() As frmAsignaciones
        Sesion()
        ' This is the My.Forms default instance, the same one the menu shows.
        Dim f = Fenmebex.My.MyProject.Forms.frmAsignaciones
        f.Show()
        ' Buscar opens a lookup, and the hook picks the unit through its ECNONOMICO column.
        AlAbrirDialogo = Sub(d) Elegir(d, "ECNONOMICO", "PIPA-01")
        Pulsar(f, "Buscar")
        Return f
    End Function

    ''' <summary>Right-clicks the Torton position and chooses the menu item.</summary>
    Private Shared Sub Menu(ByVal f As frmAsignaciones, ByVal pos As Integer, ByVal opcion As ToolStripMenuItem)
        ' Find with True searches nested containers, so the panel is found inside the Torton
        ' layout; the (0) index fails if that position does not exist.
        Dim panel = f.Controls.Find("TortonLlanta" & pos, True)(0)
        ' OnMouseDown is protected, so it is reached by reflection. A right click at (3,3) raises
        ' MouseDown on the panel, as the mouse would before its menu opens.
        GetType(Control).GetMethod("OnMouseDown", Privado).Invoke(panel, {New MouseEventArgs(MouseButtons.Right, 1, 3, 3, 0)})
        ' The menu is shown anchored to the panel, which makes the panel its SourceControl, and
        ' then the item is clicked.
        f.Menu_llantas.Show(panel, New System.Drawing.Point(3, 3))
        opcion.PerformClick()
    End Sub

    <Fact>
    Public Sub J58_BuscarMuestraLaUnidadYLasLlantasColoreadasPorSusCondiciones()
        EnPantalla(Sub()
                       Dim f = Asignaciones()
                       Assert.Equal("PIPA-01", f.lblEconomico.Text)
                       Assert.Equal("10", f.lblNoLlantas.Text)
                       Assert.True(f.Unidad_Torton.Visible)
                       Assert.False(f.Unidad_Rabon.Visible)
                       ' MCH-0001: 35000 km (NUEVA, YellowGreen), 12.5 mm (BUENA, Gold); position 10 has none.
                       Assert.Equal("35000", f.TortonlblLlanta1.Text)
                       Assert.Equal(System.Drawing.Color.YellowGreen.ToArgb(), f.TortonLlanta1.BackColor.ToArgb())
                       Assert.Equal("Prof:" & FormatNumber(12.5, 2), f.TortonlblProf1.Text)
                       Assert.Equal(System.Drawing.Color.Gold.ToArgb(), f.TortonlblProf1.ForeColor.ToArgb())
                       ' The tooltip holds the tyre id and its series, separated by a comma.
                       Assert.Equal("1,MCH-0001", f.Mensaje_cursor.GetToolTip(f.TortonlblLlanta1))
                       Assert.Equal("-----", f.TortonlblLlanta10.Text)
                       ' An empty position is gray and shows dashes, but it keeps the tyre menu so
                       ' a tyre can be assigned there.
                       Assert.Equal(System.Drawing.Color.Gray.ToArgb(), f.TortonLlanta10.BackColor.ToArgb())
                       Assert.Same(f.Menu_llantas, f.TortonLlanta10.ContextMenuStrip)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J59_KmUnidadTomaLaLecturaNuevaYLaEtiquetaLaMuestra()
        EnPantalla(Sub()
                       Dim f = Asignaciones()
                       AlAbrirDialogo = Sub(d)
                                            Dim k = CType(d, frmLecturaKMUnidad)
                                            Assert.Equal("PIPA-01", k.lblEconomico.Text)
                                            ' Non-numeric km is refused through the error provider
                                            ' and the dialog stays open; a valid reading then
                                            ' saves and closes it.
                                            k.txtKM.Text = "abc"
                                            k.cmdGuardar.PerformClick()
                                            Assert.Equal("Los KM deben ser numericos!", k.MensajeError.GetError(k.txtKM))
                                            k.txtKM.Text = "151000"
                                            k.cmdGuardar.PerformClick()
                                        End Sub
                       Pulsar(f, "KM Unidad")
                       ' CStr(151000.0) formats with the current culture, which matches how the
                       ' form shows the reading.
                       Assert.Equal(CStr(151000.0), f.lblKilometraje.Text)
                       Assert.True(f.Unidad_Torton.Visible)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J60_AsignarMontaLaLlantaElegidaConF4EnLaPosicion()
        EnPantalla(Sub()
                       Dim f = Asignaciones()
                       ' The Asignar dialog opens its own lookup with F4. The inner hook is set
                       ' inside the outer handler so it answers that nested modal, and the mounted
                       ' MCH-0001 must not be offered there.
                       EnDialogo(Sub(d)
                                            AlAbrirDialogo = Sub(c)
                                                                 Assert.DoesNotContain("MCH-0001", CType(c, frmCatalogo).dgResultados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("SERIE").Value)))
                                                                 Elegir(c, "SERIE", "BRG-0006")
                                                             End Sub
                                            Tecla(d, Keys.F4)
                                            Assert.Equal("6", CType(d, frmAsignarLlanta).txtIDLlanta.Text)
                                            Pulsar(d, "Guardar")
                                        End Sub)
                       ' Opening the menu on the empty position 6 launches the dialog armed by
                       ' EnDialogo; Comprobar then rethrows any failure from inside it.
                       Menu(f, 6, f.Asignar)
                       Comprobar()
                       ' Exactly one message must appear, the success one.
                       Assert.Equal({"LLANTA ASIGNADA CORRECTAMENTE"}, Mensajes.ToArray())
                       ' Tyre 6 ends with status 2 on vehicle 1 at position 6.
                       Assert.Equal({2, 1, 6}, {CInt(Llanta(6)!intEstatus), CInt(Llanta(6)!intVehiculo), CInt(Llanta(6)!intPosicion)})
                       Assert.Equal("6,BRG-0006", f.Mensaje_cursor.GetToolTip(f.TortonlblLlanta6))
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J61_LecturaKmGuardaKmYProfundidadYRechazaUnaProfundidadMayor()
        EnPantalla(Sub()
                       Dim f = Asignaciones()
                       EnDialogo(Sub(d)
                                            Dim l = CType(d, frmLecturaKM)
                                            ' The dialog is prefilled from position 2: vehicle 1,
                                            ' tyre 3 (MCH-0003), 60000 km and depth 9.00.
                                            Assert.Equal({"1", "2", "3", "MCH-0003", "60000", FormatNumber(9, 2)}, {l.txtIDVehiculo.Text, l.txtIDPosicion.Text, l.txtIDLlanta.Text, l.txtLlanta.Text, l.txtKM.Text, l.txtProfundidad.Text})
                                            l.txtKmFinal.Text = "65000"
                                            l.txtProfundidadFinal.Text = "12"
                                            l.txtPSI.Text = "100"
                                            l.txtObservacion.Text = "REVISION"
                                            l.dtFecha.Value = Date.Today
                                            Pulsar(l, "Guardar")
                                            ' A final depth of 12, above the stored 9, is refused
                                            ' with the dialog still open; 8.5 then saves.
                                            Assert.Equal("La Profundiad final no puede ser mayor al actual en el sistema!", l.MensajeError.GetError(l.txtProfundidad))
                                            l.txtProfundidadFinal.Text = "8.5"
                                            Pulsar(l, "Guardar")
                                        End Sub)
                       Menu(f, 2, f.LecturaKM)
                       Comprobar()
                       Assert.Equal({"LECTURA GUARDADA CORRECTAMENTE"}, Mensajes.ToArray())
                       Assert.Equal({65000.0, 8.5}, {CDbl(Llanta(3)!intKM), CDbl(Llanta(3)!dblProfundidad)})
                       Assert.Equal("65000", f.TortonlblLlanta2.Text)
                       ' The panel is recoloured from the new values: 65000 km gives Gold and 8.5
                       ' mm gives Orange.
                       Assert.Equal(System.Drawing.Color.Gold.ToArgb(), f.TortonLlanta2.BackColor.ToArgb())
                       Assert.Equal(System.Drawing.Color.Orange.ToArgb(), f.TortonlblProf2.ForeColor.ToArgb())
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J62_DesmontarQuitaLaLlantaYLaPosicionQuedaVacia()
        EnPantalla(Sub()
                       Dim f = Asignaciones()
                       Assert.Equal("120000", f.TortonlblLlanta3.Text)
                       ' Respuesta answers the confirmation prompt with OK.
                       Respuesta = "OK"
                       Menu(f, 3, f.Desmontar)
                       Assert.Equal({"LLANTA DESMONTADA CORRECTAMENTE"}, Mensajes.ToArray())
                       ' Unmounting returns tyre 4 to status 1 with vehicle 0.
                       Assert.Equal({1, 0}, {CInt(Llanta(4)!intEstatus), CInt(Llanta(4)!intVehiculo)})
                       Assert.Equal("-----", f.TortonlblLlanta3.Text)
                       ' A second unmount on the now empty position only adds LA LLANTA NO EXISTE.
                       Menu(f, 3, f.Desmontar)
                       Assert.Equal({"LLANTA DESMONTADA CORRECTAMENTE", "LA LLANTA NO EXISTE"}, Mensajes.ToArray())
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J63_DesechoConOperadorPorF4DesechaLaLlanta()
        EnPantalla(Sub()
                       Dim f = Asignaciones()
                       EnDialogo(Sub(d)
                                            Dim l = CType(d, frmDesechoLlantas)
                                            ' Position 4 holds tyre 5.
                                            Assert.Equal({"5", "BRG-0005"}, {l.txtIDLlanta.Text, l.txtLlanta.Text})
                                            AlAbrirDialogo = Sub(c) Elegir(c, "NOMBRE", "MARIA")
                                            ' F4 opens the operator lookup, and picking the row
                                            ' whose NOMBRE is MARIA fills id 2 and the full name.
                                            Tecla(l, Keys.F4)
                                            Assert.Equal({"2", "MARIA GARZA RUIZ"}, {l.txtIDOperador.Text, l.txtOperador.Text})
                                            l.txtKmFinal.Text = "21000"
                                            l.txtProfundidadFinal.Text = "17"
                                            l.txtPSI.Text = "90"
                                            l.txtObservacion.Text = "CORTADA"
                                            l.dtFecha.Value = Date.Today
                                            Pulsar(l, "Guardar")
                                            ' A final depth of 17 is refused; 3 then saves.
                                            Assert.Equal("La Profundidad Final incorrecto!", l.MensajeError.GetError(l.txtProfundidadFinal))
                                            l.txtProfundidadFinal.Text = "3"
                                            Pulsar(l, "Guardar")
                                        End Sub)
                       Menu(f, 4, f.Desecho)
                       Comprobar()
                       Assert.Equal({"LLANTA DESECHADA CORRECTAMENTE"}, Mensajes.ToArray())
                       ' Tyre 5 is written with status 3 and the final 21000 km.
                       Assert.Equal({3, 21000}, {CInt(Llanta(5)!intEstatus), CInt(Llanta(5)!intKM)})
                       ' Single() requires exactly one DESECHO history row for tyre 5, and that
                       ' row carries the operator picked with F4.
                       Assert.Equal(2, CInt(Almacen.Filas("HistoricoLlantas", Function(r) r!intLlanta = 5 AndAlso r!descripcion = "DESECHO").Single()!intOperador))
                       Assert.Equal("-----", f.TortonlblLlanta4.Text)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J64_HistoricoMuestraLosMovimientosYElCostoPorKmYPorMes()
        EnPantalla(Sub()
                       Sesion()
                       Dim f = Fenmebex.My.MyProject.Forms.frmLlantaHistorico
                       f.Show()
                       AlAbrirDialogo = Sub(c) Elegir(c, "SERIE", "MCH-0001")
                       Tecla(f, Keys.F4)
                       Assert.Equal("MCH-0001", f.txtDescripcion.Text)
                       Assert.Equal("ASIGNACION", CStr(f.dgResultados.Rows(0).Cells("DESCRIPCION").Value))
                       Assert.Equal("PIPA-01", CStr(f.dgResultados.Rows(0).Cells("VEHICULO").Value))
                       Assert.Equal(FormatNumber(7500, 2), f.lblPrecioLlanta.Text)
                       ' Worked figures: 7500 / 35000 = 0.2143 per km, shown as 0.21; 2.18 months
                       ' of life give 7500 / 2.18 = 3440.37 per month.
                       Assert.Equal(FormatNumber(7500 / 35000, 2), f.lblCostoXKM.Text)
                       Assert.Equal(FormatNumber(2.18, 2), f.lblMesesVida.Text)
                       Assert.Equal(FormatNumber(7500 / 2.18, 2), f.lblPrecioMeses.Text)
                       Dim fila = Function(c As Control) f.TableLayoutPanel1.GetPositionFromControl(c).Row
                       ' Each label sits on its value's layout row: Label4 with lblMesesVida, and
                       ' lblCosto with lblPrecioLlanta.
                       Assert.Equal({fila(f.Label4), fila(f.lblCosto)}, {fila(f.lblMesesVida), fila(f.lblPrecioLlanta)})
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J65_TiposDeVehiculoGuardaCargaConF4YEdita()
        EnPantalla(Sub()
                       Sesion()
                       Dim f = Fenmebex.My.MyProject.Forms.frmTiposVehiculos
                       f.Show()
                       f.txtDescripcion.Text = "GONDOLA PRUEBA"
                       f.txtNoLlantas.Text = "0"
                       Pulsar(f, "Guardar")
                       ' A tyre count of zero is refused through the error provider before
                       ' anything is saved.
                       Assert.Equal("Dato No.Llantas no puede ser 0 (cero)!", f.MensajeError.GetError(f.txtNoLlantas))
                       f.txtNoLlantas.Text = "18"
                       f.txtCapacidad.Text = "30000"
                       f.txtRendimiento.Text = "2.1"
                       Pulsar(f, "Guardar")
                       ' Single() proves the first save added exactly one row, and the message
                       ' carries that row's new id.
                       Dim fila = Almacen.Filas("TiposVehiculo", Function(r) r!descripcion = "GONDOLA PRUEBA").Single()
                       Assert.Equal({"TIPO DE VEHICULO " & fila!id & " GUARDADO CORRECTAMENTE"}, Mensajes.ToArray())
                       AlAbrirDialogo = Sub(c) Elegir(c, "DESCRIPCION", "GONDOLA PRUEBA")
                       Tecla(f, Keys.F4)
                       ' F4 reloads the saved type into the form's fields.
                       Assert.Equal({CStr(fila!id), "18", "30000"}, {f.txtID.Text, f.txtNoLlantas.Text, f.txtCapacidad.Text})
                       f.txtDescripcion.Text = "GONDOLA EDITADA"
                       Pulsar(f, "Guardar")
                       ' The second Guardar edits the same row in place, so the fila already held
                       ' shows the new description.
                       Assert.Equal({"GONDOLA EDITADA", "ACTIVO"}, {CStr(fila!descripcion), CStr(fila!intActivo)})
                       Assert.Equal(18, CInt(fila!intnoLllanta))
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J66_CondicionesKmGuardaCargaConF4YEdita()
        EnPantalla(Sub()
                       Sesion()
                       Dim f As New frmCondicionesKM
                       f.Show()
                       f.txtDescripcion.Text = "PRUEBA KM"
                       f.txtKMInicial.Text = "400000"
                       f.txtKMFinal.Text = "300001"
                       Pulsar(f, "Guardar")
                       ' A final km below the initial one is refused; after the values are
                       ' swapped, rdRojo saves.
                       Assert.Equal("El Km Final no puede ser menor al inicial", f.MensajeError.GetError(f.txtKMFinal))
                       f.txtKMInicial.Text = "300001"
                       f.txtKMFinal.Text = "400000"
                       f.rdRojo.Checked = True
                       Pulsar(f, "Guardar")
                       Dim fila = Almacen.Filas("CondicionesKM", Function(r) r!descripcion = "PRUEBA KM").Single()
                       Assert.Equal({"CONDICION " & fila!id & " GUARDADA CORRECTAMENTE"}, Mensajes.ToArray())
                       AlAbrirDialogo = Sub(c) Elegir(c, "DESCRIPCION", "PRUEBA KM")
                       Tecla(f, Keys.F4)
                       Assert.Equal(CStr(fila!id), f.txtID.Text)
                       Assert.True(f.rdRojo.Checked)
                       ' Loading an existing condition leaves the status check box checked and
                       ' enabled.
                       Assert.True(f.chkEstatus.Checked AndAlso f.chkEstatus.Enabled)
                       f.txtDescripcion.Text = "PRUEBA KM EDITADA"
                       Pulsar(f, "Guardar")
                       ' rdRojo is stored as the color name Tomato.
                       Assert.Equal({"PRUEBA KM EDITADA", "Tomato", "ACTIVO"}, {CStr(fila!descripcion), CStr(fila!strcolor), CStr(fila!intActivo)})
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J67_CondicionesProfundidadGuardaCargaConF4YEdita()
        EnPantalla(Sub()
                       Sesion()
                       Dim f = Fenmebex.My.MyProject.Forms.frmCondicionesProfundidad
                       f.Show()
                       f.txtDescripcion.Text = "PRUEBA PROF"
                       f.txtProf_inicial.Text = "31"
                       f.txtProf_final.Text = "40"
                       Pulsar(f, "Guardar")
                       ' For depth the rule is the reverse of km: the final value may not exceed
                       ' the initial one.
                       Assert.Equal("La Profundidad Final no puede ser mayor al inicial", f.MensajeError.GetError(f.txtProf_final))
                       f.txtProf_inicial.Text = "40"
                       f.txtProf_final.Text = "31"
                       f.rdAmarillo.Checked = True
                       Pulsar(f, "Guardar")
                       Dim fila = Almacen.Filas("CondicionesProfundidad", Function(r) r!descripcion = "PRUEBA PROF").Single()
                       AlAbrirDialogo = Sub(c) Elegir(c, "DESCRIPCION", "PRUEBA PROF")
                       Tecla(f, Keys.F4)
                       Assert.Equal({CStr(fila!id), "40", "31"}, {f.txtID.Text, f.txtProf_inicial.Text, f.txtProf_final.Text})
                       Assert.True(f.rdAmarillo.Checked)
                       f.txtDescripcion.Text = "PRUEBA PROF EDITADA"
                       Pulsar(f, "Guardar")
                       ' rdAmarillo is stored as the color name Gold.
                       Assert.Equal({"PRUEBA PROF EDITADA", "Gold", "ACTIVO"}, {CStr(fila!descripcion), CStr(fila!strcolor), CStr(fila!intActivo)})
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J68_CalendarioDeUnidadesMuestraMovidasEInmovilesPorDiaYFiltra()
        EnPantalla(Sub()
                       Sesion()
                       ' PIPA-01 (ITLOG number 1) loads fuel today; CAM-02 does not.
                       Almacen.Inserta("ITLOG", New With {.ID_REGISTRO = 9001, .intDallavio = 1, .FECHA_TRANSACCION = Date.Now, .NUMERO_VEHICULO = 1})
                       ' A remisión opened and closed first leaves the thread in en-US.
                       Dim remision As New frmRemision
                       remision.Show()
                       remision.Close()
                       Dim f = Fenmebex.My.MyProject.Forms.frmCatalogo_Unidades
                       f.Show()
                       ' hoy looks up today's day control again on every call, so checks made
                       ' after a filter or month change read whatever control is there at that
                       ' moment.
                       Dim hoy = Function() Controles(f.UCalendar1).OfType(Of UDia)().First(Function(d) d.Dia = Date.Today.Day)
                       Assert.Equal({1.0, 1.0}, {hoy().Terminados, hoy().Cancelados})
                       ' Mono draws a count's text only in a label as wide as the text: at the right of its row, and tall enough.
                       Assert.Equal({"1.00", hoy().Label6.PreferredWidth, hoy().Label6.Parent.Width - hoy().Label6.Margin.Right, True}, {hoy().Label6.Text, hoy().Label6.Width, hoy().Label6.Right, hoy().Label6.Height >= hoy().Label6.Font.Height})
                       ' Clicking today's cell lists the units for the day, and only PIPA-01 must
                       ' appear.
                       hoy().GetType().GetMethod("TableLayoutPanel1_Click", Privado).Invoke(hoy(), {hoy(), EventArgs.Empty})
                       Assert.Equal({"PIPA-01"}, f.dgResultados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Economico").Value)).ToArray())
                       f.Button1.PerformClick()
                       ' Button1 moves the calendar one month forward and Button2 one back;
                       ' AddMonths wraps December to January.
                       Assert.Equal(Date.Today.AddMonths(1).Month, f.UCalendar1.Mes)
                       f.Button2.PerformClick()
                       Assert.Equal(Date.Today.Month, f.UCalendar1.Mes)
                       AlAbrirDialogo = Sub(c) Elegir(c, "DESCRIPCION", "CAMIONETA")
                       Tecla(f, Keys.F5)
                       ' Filtering by the CAMIONETA type changes today's counts to 0 and 1.
                       Assert.Equal({0.0, 1.0}, {hoy().Terminados, hoy().Cancelados})
                       f.GetType().GetMethod("Label10_Click", Privado).Invoke(f, {f.Label10, EventArgs.Empty})
                       AlAbrirDialogo = Sub(c) Elegir(c, "ECNONOMICO", "PIPA-01")
                       Tecla(f, Keys.F4)
                       Assert.Equal("PIPA-01", f.txtVID.Text)
                       ' After Label10's handler runs, picking PIPA-01 with F4 changes the counts
                       ' to 1 and 0.
                       Assert.Equal({1.0, 0.0}, {hoy().Terminados, hoy().Cancelados})
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub J69_GraficaDibujaElPastelDelCatalogoElegido()
        EnPantalla(Sub()
                       Sesion()
                       ' Mono cannot build frmReporteGrafica (Chart.BeginInit is not implemented there), so the combo's handler
                       ' is run on a stand-in with the form's series "Series1" (the helper reaches the chart late-bound).
                       Dim grafica As New Grafica
                       Dim etiqueta As New Label With {.Text = "REPORTE DE:"}
                       ' The series holds its points as Object, so LegendText and YValues are read
                       ' late-bound.
                       Dim leyendas = Function() grafica.Series("Series1").Points.Select(Function(p) CStr(CType(p, Object).LegendText)).ToArray()
                       consulta_reporte_pie(grafica, "TIPOS_VEHICULOS", etiqueta, etiqueta.Text)
                       ' Expected legends: the vehicles of intDallavio 1, grouped by Tipo and
                       ' sorted by it, each written "Tipo=count" with two decimals. A type with
                       ' three vehicles gives "=3.00" after its name.
                       Dim esperado = Almacen.Filas("Vehiculos", Function(r) r!intDallavio = 1).GroupBy(Function(r) CStr(r!Tipo)).OrderBy(Function(g) g.Key).Select(Function(g) g.Key & "=" & FormatNumber(g.Count(), 2)).ToArray()
                       Assert.Equal(esperado, leyendas())
                       consulta_reporte_pie(grafica, "MARCAS_LLANTAS", etiqueta, etiqueta.Text)
                       Assert.Equal({"BRIDGESTONE", "MICHELIN"}, leyendas().Select(Function(t) Split(t, "=")(0)).ToArray())
                       ' The pie's values add up to the number of tyre rows, so every tyre is
                       ' counted once under some brand.
                       Assert.Equal(Almacen.Filas("Llantas", Function(r) True).Count, CInt(grafica.Series("Series1").Points.Sum(Function(p) CDbl(CType(p, Object).YValues(0)))))
                   End Sub)
    End Sub

    ''' <summary>The chart as consulta_reporte_pie uses it: Series(name).Points with Clear and Add.</summary>
    Public Class Grafica
        ''' <summary>
        ''' Only the key Series1 exists, so any other name throws KeyNotFoundException.
        ''' </summary>
        Public ReadOnly Puntos As New Dictionary(Of String, Serie) From {{"Series1", New Serie}}
        Public Function Series(ByVal nombre As String) As Serie
            Return Puntos(nombre)
        End Function
    End Class

    Public Class Serie
        ''' <summary>
        ''' A plain List(Of Object) supplies the Clear and Add the late-bound helper calls, and it
        ''' accepts whatever point objects the helper adds.
        ''' </summary>
        Public ReadOnly Property Points As New List(Of Object)
    End Class

End Class
