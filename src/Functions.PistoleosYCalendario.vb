' Fills WinForms grids, calendar cells, text boxes and report DataTables from the `ws` service,
' mostly keyed by `intdallavio_session`. `validacion_usuario` copies the login record into
' `Globales` fields that the other routines read later, such as the branch id, user name and
' branch name, so it has to run first. Some routines add to shared `Globales` totals.
' `sumatoria_notas` is reset on each call, but `sumatoria_mtto`, `sumatoria_nxc` and
' `sumatoria_nxr` are only ever added to, so the caller must clear them. The two calendar routines
' hand their counts to `llenar_fecha`. The report functions read their filters from module-level
' variables that must be set beforehand.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Net.Mail
Imports Tools




Partial Module Functions


    ''' <summary>
    ''' Rebuilds the grid with a "Facturar" checkbox column followed by the columns bound from the
    ''' service result. `tipo` selects both the service query and which columns are visible.
    ''' </summary>
    Public Sub catalogo_pistoleos(ByVal dg As DataGridView, ByVal intdallavio As Integer, ByVal intremision As Integer, ByVal tipo As String)

        Dim chk_Facturar As DataGridViewCheckBoxColumn
        Dim dt As New DataTable
        Dim dg_col As DataGridViewColumn

        ' Reset first so that, after the call, the total covers only the rows loaded here.
        Globales.sumatoria_notas = 0

        Dim Pistoleos() As wsDallavio.Pistoleos_x_remision = ws.Consulta_x_Psitoleosx_Remision(intdallavio_session, intremision, tipo)
        dt.Columns.Add("ID")
        dt.Columns.Add("FOLIO")
        dt.Columns.Add("OPERADOR")
        dt.Columns.Add("NOMBRECLIENTE")
        dt.Columns.Add("POZO")
        dt.Columns.Add("LITROS")
        dt.Columns.Add("INTCLIENTE")
        dt.Columns.Add("INTPOZO")
        dt.Columns.Add("INTOPERADOR")

        ' Each record becomes one row. NOMBRECLIENTE is display text whose prefix depends on the
        ' operator id. For example, with intoperador 5, operator "X1" and client "C1" the cell is
        ' "[X1]   C1". Any other operator id gives "X FACTURAR: C1".
        For Each x As wsDallavio.Pistoleos_x_remision In Pistoleos
            Dim coldt As DataRow
            coldt = dt.NewRow()
            coldt(0) = x.id
            coldt(1) = x.folio
            coldt(2) = x.operaodr
            If CInt(x.intoperador) = 5 Then
                coldt(3) = "[" & x.operaodr & "]   " & x.nombrecliente
            Else
                coldt(3) = "X FACTURAR: " & x.nombrecliente
            End If
            coldt(4) = x.pozo
            coldt(5) = x.litros
            coldt(6) = x.intcliente
            coldt(7) = x.intpozo
            coldt(8) = x.intoperador
            ' Adds the litres of every row, whatever its prefix, to the shared total.
            Globales.sumatoria_notas = Globales.sumatoria_notas + x.litros
            dt.Rows.Add(coldt)
        Next
        ' The checkbox column is added before DataSource is set, so it sits ahead of the bound
        ' columns. Clearing the grid's columns first stops a repeated call from leaving an earlier
        ' "Facturar" column behind.
        chk_Facturar = New DataGridViewCheckBoxColumn()
        chk_Facturar.Name = "Facturar"
        dg.Columns.Clear()
        ' ThreeState lets the cell hold checked, unchecked or indeterminate, so code reading it
        ' gets a CheckState value rather than a plain Boolean.
        chk_Facturar.ThreeState = True
        chk_Facturar.ReadOnly = False

        dg.Columns.Add(chk_Facturar)
        ' Binding generates one grid column per DataTable column, named after it. The lookups
        ' below by name depend on the names added above.
        dg.DataSource = dt
        ' The ids stay in the table but are hidden, so handlers can still read client, well and
        ' operator ids from a selected row.
        dg.Columns("INTCLIENTE").Visible = False
        dg.Columns("INTPOZO").Visible = False
        dg.Columns("INTOPERADOR").Visible = False

        ' The comparison is an exact string match. In "Cliente" mode only Facturar, NOMBRECLIENTE
        ' and LITROS show. Any other value hides the checkbox and shows ID, FOLIO, OPERADOR and
        ' POZO as well.
        If tipo = "Cliente" Then
            dg.Columns("Facturar").Visible = True
            dg.Columns("ID").Visible = False
            dg.Columns("FOLIO").Visible = False
            dg.Columns("OPERADOR").Visible = False
            dg.Columns("POZO").Visible = False
        Else
            dg.Columns("Facturar").Visible = False
            dg.Columns("ID").Visible = True
            dg.Columns("FOLIO").Visible = True
            dg.Columns("OPERADOR").Visible = True
            dg.Columns("POZO").Visible = True
        End If


        ' Sorting is turned off for every column. Every column except Facturar becomes read-only,
        ' so the checkbox is the only editable cell.
        For Each dg_col In dg.Columns
            dg_col.SortMode = DataGridViewColumnSortMode.NotSortable
            If dg_col.Name <> "Facturar" Then
                dg_col.ReadOnly = True
            End If
        Next
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Loads wells matching `descripcion` into the grid. Columns added without a type are String,
    ''' so every value, ids included, is stored as text.
    ''' </summary>
    Public Sub catalogo_apoyo_pozos(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim dt As New DataTable
        Dim Pozos() As wsDallavio.Pozos = ws.Pozos(intdallavio_session, descripcion)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        dt.Columns.Add("CLIENTE")
        dt.Columns.Add("IDCLIENTE")
        dt.Columns.Add("VALOR")
        dt.Columns.Add("COMISION")
        dt.Columns.Add("ESTATUS")

        For Each x As wsDallavio.Pozos In Pozos
            Dim coldt As DataRow
            coldt = dt.NewRow()
            coldt(0) = x.id
            coldt(1) = x.nombre
            coldt(2) = x.nombre_cliente
            coldt(3) = x.intcliente
            coldt(4) = x.valor
            coldt(5) = x.comision
            ' ESTATUS shows the raw `activo` value as returned, with no translation to a label.
            coldt(6) = x.activo
            dt.Rows.Add(coldt)
        Next

        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Same pattern as the well catalogue, for tyre models filtered by `descripcion`, with three
    ''' text columns.
    ''' </summary>
    Public Sub catalogo_apoyo_modelo_llantas(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim dt As New DataTable
        Dim modelo() As wsDallavio.ModelosLlantas = ws.ModelosLlantas(intdallavio_session, descripcion)
        dt.Columns.Add("ID")
        dt.Columns.Add("DESCRIPCION")
        dt.Columns.Add("ESTATUS")

        For Each x As wsDallavio.ModelosLlantas In modelo
            Dim coldt As DataRow
            coldt = dt.NewRow()
            coldt(0) = x.id
            coldt(1) = x.descripcion
            coldt(2) = x.intActivo
            dt.Rows.Add(coldt)
        Next

        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Each service entry for the date adds its maintenance, consignment and remission counts to
    ''' the shared totals. It then passes remisiones, porfacturar and canceladas to `llenar_fecha`
    ''' for the same date. Nothing here resets the totals, so successive days accumulate.
    ''' </summary>
    Public Sub dia_calendario(ByRef calendario As Object, ByVal fecha As Date)
        Dim dias() As wsDallavio.Calendario = ws.Calendario(intdallavio_session, fecha)
        For Each dia As wsDallavio.Calendario In dias
            Globales.sumatoria_mtto = Globales.sumatoria_mtto + dia.mtto
            Globales.sumatoria_nxc = Globales.sumatoria_nxc + dia.notas_consignacion
            Globales.sumatoria_nxr = Globales.sumatoria_nxr + dia.notas_remision
            llenar_fecha(calendario, dia.remisiones, dia.porfacturar, dia.canceladas, fecha)
        Next
    End Sub

    ''' <summary>
    ''' Counts units for the date with two queries that differ only in the fourth argument, 1 and
    ''' then 0. The results go into the module-level `unidades_moviles` and `unidades_inmoviles`.
    ''' </summary>
    Public Sub dia_calendario_unidad(ByRef calendario As Object, ByVal fecha As Date, intvehiculo As Integer, Salida As Integer, ByVal tipo As Integer)

        ' Zeroed first, so if a query fails before assignment the module variables read 0 rather
        ' than a previous date's count.
        unidades_moviles = 0
        unidades_inmoviles = 0

        Dim unidades() As wsDallavio.clsCalendarioUnidades = ws.Consulta_qry_Revision_Unidades(intdallavio_session, fecha, intvehiculo, 1, tipo)
        unidades_moviles = unidades.Count
        unidades = ws.Consulta_qry_Revision_Unidades(intdallavio_session, fecha, intvehiculo, 0, tipo)
        unidades_inmoviles = unidades.Count
        ' The first count slot is fixed at 0. With 3 units from the first query and 2 from the
        ' second, this becomes llenar_fecha(calendario, 0, 3, 2, fecha).
        llenar_fecha(calendario, 0, unidades_moviles, unidades_inmoviles, fecha)
    End Sub
    ''' <summary>
    ''' Writes nine summary figures for the date into the given text boxes, each with two decimals.
    ''' If the service returns several rows, each overwrites the boxes and the last one remains.
    ''' With none, the boxes keep their old text.
    ''' </summary>
    Public Sub resumen(ByVal intdallavio As Integer, ByVal fecha As Date, ByRef txtCalibraciones As TextBox, ByRef txtMantenimientos As TextBox, ByRef txtOtrosVehiculos As TextBox, ByRef txtMantenimiento As TextBox, ByRef txtCalibraciones2 As TextBox, ByRef txtComprasOtros As TextBox, ByRef txtTraspasos As TextBox, ByRef txtCalibracion As TextBox, ByRef txtInventarioFisico As TextBox)
        Dim [resume]() As wsDallavio.Resumen = ws.Resumen(intdallavio_session, fecha)
        For Each x As wsDallavio.Resumen In [resume]
            ' FormatNumber uses the current culture. In an en-US culture, 1234.5 shows as
            ' "1,234.50".
            txtCalibraciones.Text = FormatNumber(x.intCalibraciones, 2)
            txtMantenimientos.Text = FormatNumber(x.intMantenimiento, 2)
            txtOtrosVehiculos.Text = FormatNumber(x.intOtrosVehiculos, 2)
            txtMantenimiento.Text = FormatNumber(x.intMantenimientosAutoconsumos, 2)
            txtCalibraciones2.Text = FormatNumber(x.intCalibracionesAutoconsumos, 2)
            txtComprasOtros.Text = FormatNumber(x.intComprasOtros, 2)
            txtTraspasos.Text = FormatNumber(x.intTrapasosEntrada, 2)
            txtCalibracion.Text = FormatNumber(x.intDescargaCalibracion, 2)
            txtInventarioFisico.Text = FormatNumber(x.intInventarioFisico, 2)
        Next
    End Sub
    ''' <summary>
    ''' Returns "1" when the service returns at least one login row and "" otherwise. The function
    ''' has no As clause, so callers receive an Object holding that string.
    ''' </summary>
    Public Function validacion_usuario(ByVal usuario As String, ByVal contrasena As String)
        Dim resp As String = ""

        ' The typed user name and password are stored before the service call, so they stay in the
        ' globals even when the login fails.
        Globales.usuario_session = usuario
        Globales.contrasena_session = contrasena

        Dim usuarios() As wsDallavio.Login = ws.validacion_sio8(usuario, contrasena)
        ' On an empty result, the branch, user id and mail settings from any earlier successful
        ' login remain untouched.
        If usuarios.Length = 0 Then
            resp = ""
        Else
            ' Every row overwrites the same globals, so with several rows the last one wins.
            ' `usuario_session` is replaced by the server's `strusuario`.
            For Each elemento As wsDallavio.Login In usuarios
                Globales.intdallavio_session = elemento.intDallavio
                Globales.intusuario_session = elemento.intusuario
                Globales.usuario_session = elemento.strusuario
                Globales.dallavio_session = elemento.strdallavio
                Globales.nombre_usuario = elemento.nombre_usuario
                Globales.telefonoDallavio = elemento.telefono
                Globales.idgrupo_session = elemento.idgrupo
                Globales.correo_envio = elemento.correo_envio
                Globales.correo_password = elemento.correo_password
                Globales.correo_puerto = elemento.correo_puerto
                Globales.correo_titulo = elemento.correo_titulo
                Globales.correo_host = elemento.correo_host
                Globales.correos_copia = elemento.correos_copia
                ' `correo_cliente_envio` receives the same `correo_envio` value as `correo_envio`.
                Globales.correo_cliente_envio = elemento.correo_envio
                Globales.SIIC = elemento.SIIC
            Next

            resp = "1"
        End If

        Return resp
    End Function

    ''' <summary>
    ''' Loads vehicles into a 21-column grid. The column names keep their spellings, such as
    ''' "ECNONOMICO" and "DESCIRPCION", and any lookup by name must use them exactly.
    ''' </summary>
    Public Sub catalogo_apoyo_vehiculos(ByVal dg As DataGridView, ByVal intdallavio As Integer, ByVal descripcion As String)
        Dim dt As New DataTable
        ' Unlike the other catalogues, this query uses the intdallavio argument rather than the
        ' session value.
        Dim vehiculos() As wsDallavio.Vehiculos = ws.Vehiculo(intdallavio, descripcion)
        dt.Columns.Add("ID")
        dt.Columns.Add("ECNONOMICO")
        dt.Columns.Add("DESCIRPCION")
        dt.Columns.Add("MODELO")
        dt.Columns.Add("MARCA")
        dt.Columns.Add("PLACAS")
        dt.Columns.Add("ESTATUS")
        dt.Columns.Add("TIPOV")
        dt.Columns.Add("DESCRIPCIONV")
        dt.Columns.Add("SERIE")
        dt.Columns.Add("OBSERVACION")
        dt.Columns.Add("NOLLANTAS")
        dt.Columns.Add("RENDIMIENTO")
        dt.Columns.Add("KILOMETRAJE")
        dt.Columns.Add("CAPACIDAD")
        dt.Columns.Add("CAPACIDAD_TRANSPORTE")
        dt.Columns.Add("PEMEX")
        dt.Columns.Add("TIPOSERVICIO")
        dt.Columns.Add("ITLOG")
        dt.Columns.Add("AUTOTANQUE1")
        dt.Columns.Add("AUTOTANQUE2")

        For Each x As wsDallavio.Vehiculos In vehiculos
            Dim coldt As DataRow
            coldt = dt.NewRow()
            coldt(0) = x.intVehiculo
            coldt(1) = x.strEcnonmico
            coldt(2) = x.strDescripcion
            coldt(3) = x.strModelo
            coldt(4) = x.strMarca
            coldt(5) = x.strPlacas
            coldt(6) = x.intActivo
            coldt(7) = x.intTipoVehiculo
            coldt(8) = x.Tipo
            coldt(9) = x.Serie
            coldt(10) = x.Observacion
            coldt(11) = x.no_llantas
            coldt(12) = x.rendimiento
            coldt(13) = x.dblKilometraje
            coldt(14) = x.capacidad
            coldt(15) = x.capacidadtransporte
            coldt(16) = x.pemex
            coldt(17) = x.TipoServicio
            coldt(18) = x.itlog
            coldt(19) = x.AUTOTANQUE1
            coldt(20) = x.AUTITANQUE2
            dt.Rows.Add(coldt)
        Next

        dg.DataSource = dt
        ' Ten columns are hidden after binding, leaving eleven visible. The hidden ones stay in
        ' the table for handlers to read.
        dg.Columns("MODELO").Visible = False
        dg.Columns("PLACAS").Visible = False
        dg.Columns("TIPOV").Visible = False
        dg.Columns("ID").Visible = False
        dg.Columns("OBSERVACION").Visible = False
        dg.Columns("RENDIMIENTO").Visible = False
        dg.Columns("KILOMETRAJE").Visible = False
        dg.Columns("CAPACIDAD").Visible = False
        dg.Columns("ESTATUS").Visible = False
        dg.Columns("TIPOSERVICIO").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub
    ''' <summary>
    ''' Paints one tyre slot: the panel colour, the mileage label, the depth label and tooltips. It
    ''' records the tyre number in `idllantas(posicion)`, so `posicion` must be a valid index into
    ''' that array.
    ''' </summary>
    Public Sub revision_llantas_asignadas(ByVal intVehiculo As Integer, ByVal intdallavio As Integer, ByVal posicion As Integer, panel As Panel, Label As Label, Label_Prof As Label, mensaje As ToolTip)
        Dim dt As New DataTable
        Dim vehiculos() As wsDallavio.ConsultaLlantaXUnidad = ws.LlantasAsignadasXUnidad(intdallavio, intVehiculo, posicion)

        ' No assigned tyre gives a gray panel, "-----" and a tooltip, and the slot id becomes 0.
        ' `Label_Prof` is not touched in this branch, so it keeps whatever an earlier call wrote.
        If vehiculos.Length = 0 Then
            panel.BackColor = Color.Gray
            Label.Font = New System.Drawing.Font("Arial", 9, FontStyle.Bold)
            Label.Text = "-----"
            mensaje.SetToolTip(Label, "Llanta no asignada")
            idllantas(posicion) = 0
        Else
            For Each x As wsDallavio.ConsultaLlantaXUnidad In vehiculos
                Label.Text = x.km
                idllantas(posicion) = x.nollanta
                ' The tooltip shows the tyre number and serial separated by a comma. The depth
                ' tooltip repeats the depth with two decimals.
                mensaje.SetToolTip(Label, x.nollanta & "," & x.serie & "")

                mensaje.SetToolTip(Label_Prof, FormatNumber(x.profundidad, 2))
                Label.ForeColor = Color.Black
                ' Panel and depth colours come from colour names supplied by the service and
                ' resolved with Color.FromName.
                panel.BackColor = Color.FromName(x.color_km)
                Label_Prof.Text = "Prof:" & FormatNumber(x.profundidad, 2)
                Label_Prof.ForeColor = Color.FromName(x.color_profundidad)
                Label_Prof.BackColor = Color.Transparent
                Label.Font = New System.Drawing.Font("Arial", 9, FontStyle.Bold)
                Label_Prof.Font = New System.Drawing.Font("Arial", 9, FontStyle.Bold)
                Label_Prof.BackColor = Color.White
            Next
        End If
    End Sub
    ''' <summary>
    ''' Builds the "dtOperadores" table from every operator the service returns for an empty filter.
    ''' Column names match the fields the report binds to.
    ''' </summary>
    Public Function reporte_operadores()
        Dim dt As New DataTable
        Dim operadores() As wsDallavio.Operadores
        dt.TableName = "dtOperadores"
        With dt
            .Columns.Add("Nomina")
            .Columns.Add("Nombre")
            .Columns.Add("Fecha")
            .Columns.Add("Sueldo")
            .Columns.Add("Planta")
            .Columns.Add("RFC")
            .Columns.Add("CURP")
            .Columns.Add("Unidad")
            .Columns.Add("Estatus")
            .Columns.Add("Observaciones")
            .Columns.Add("fecha_reporte")
        End With

        operadores = ws.Operadores(intdallavio_session, "")
        For Each element As wsDallavio.Operadores In operadores
            Dim coldt As DataRow
            coldt = dt.NewRow()
            With element
                coldt("Nomina") = .nomina
                ' The full name joins the three parts with single spaces. An empty maternal
                ' surname therefore leaves a trailing space.
                coldt("Nombre") = .nombre & " " & .paterno & " " & .materno
                coldt("Fecha") = .fecha_ingreso
                coldt("Sueldo") = .sueldo
                coldt("Planta") = .planta
                coldt("RFC") = .rfc
                coldt("CURP") = .curp
                coldt("Unidad") = .vehiculo
                coldt("Estatus") = .intActivo
                coldt("Observaciones") = .observacion
                ' The query date is stored on every row as prefixed text, so the report can take
                ' it from any row.
                coldt("fecha_reporte") = "Fecha de Consulta:" & .fecha_reporte

            End With
            dt.Rows.Add(coldt)

        Next
        Return dt
    End Function
    ''' <summary>
    ''' Builds the "dtSalidas" table for the date range. The other filters (type, fuel, client,
    ''' operator, vehicle and status) come from module-level variables that the caller sets before
    ''' this call.
    ''' </summary>
    Public Function reporte_salidas(ByVal fecha_inicial As Date, ByVal fecha_final As Date)
        Dim dt As New DataTable
        Dim tipos() As wsDallavio.Salidas
        dt.TableName = "dtSalidas"
        With dt
            .Columns.Add("TipoRemision")
            .Columns.Add("FechaEntrega")
            .Columns.Add("FechaRemision")
            ' Only Litros is typed Decimal; the other columns hold text.
            .Columns.Add("Litros", GetType(Decimal))
            .Columns.Add("Combustible")
            .Columns.Add("Cliente")
            .Columns.Add("Operador")
            .Columns.Add("Vehiculo")
            .Columns.Add("EstatusRemision")
            .Columns.Add("SucursalDallavio")
            .Columns.Add("FechaReporte")
            .Columns.Add("Maquina")
            .Columns.Add("Usuario")
            .Columns.Add("Filtro1")
            .Columns.Add("Filtro2")
            .Columns.Add("Filtro3")
            .Columns.Add("NoRemision")
        End With

        tipos = ws.Salidas(intdallavio_session, fecha_inicial, fecha_final, inttipoRemision, intCombustible, intcliente, intoperador, idvehiculo, intestatus)
        For Each element As wsDallavio.Salidas In tipos
            Dim coldt As DataRow
            coldt = dt.NewRow()
            With element
                coldt("TipoRemision") = .nombre_remision
                ' Dates use a day, full month name and year pattern, upper-cased. The month name
                ' follows the current culture.
                coldt("FechaEntrega") = UCase(.fecha_entrega.ToString("dd-MMMM-yyyy"))
                coldt("FechaRemision") = UCase(.fecha_remision.ToString("dd-MMMM-yyyy"))
                coldt("Litros") = FormatNumber(.litros, 2)
                coldt("Combustible") = .nombre_combustible
                coldt("Cliente") = .nombre_cliente
                coldt("Operador") = .nombre_operador
                coldt("Vehiculo") = .nombre_vehiculo
                ' An invoiced remission shows its folio letter and invoice number in parentheses.
                ' For example, letter "A" and invoice 120 give "FACTURADA(A120)".
                If .estatus = "FACTURADA" Then
                    coldt("EstatusRemision") = .estatus & "(" & .strletrafolio & .dblfactura & ")"
                Else
                    coldt("EstatusRemision") = .estatus
                End If
                ' The header texts repeat on every row. `Now()` is evaluated per row, so the
                ' generation time can differ slightly between rows.
                coldt("FechaReporte") = "Fecha de generación:" & Now()
                coldt("Maquina") = "Maquina que procesó: " & maquina_session
                coldt("Usuario") = "Usuario en sessión:" & usuario_session
                coldt("SucursalDallavio") = "Sucursal:" & dallavio_session
                coldt("Filtro1") = "Periodo:" & fecha_inicial.ToString("dd-MM-yyyy") & " al " & fecha_final.ToString("dd-MM-yyyy")
                ' A client filter of 0 means all clients. Otherwise the header shows the numeric
                ' client id, not the client's name.
                If intcliente = 0 Then
                    coldt("Filtro2") = " Cliente : TODOS"
                Else
                    coldt("Filtro2") = " Cliente : " & intcliente
                End If
                coldt("Filtro3") = "Tipo de Reporte: Remisiones"
                coldt("NoRemision") = .intSalida
            End With
            dt.Rows.Add(coldt)
        Next
        Return dt
    End Function
    ''' <summary>
    ''' Same columns, table name and row formatting as `reporte_salidas`. It differs only in calling
    ''' `ws.Salidas_Reporte`, so both must stay in step wherever a layout binds to "dtSalidas".
    ''' </summary>
    Public Function reporte_salidas_reporte(ByVal fecha_inicial As Date, ByVal fecha_final As Date)
        Dim dt As New DataTable
        Dim tipos() As wsDallavio.Salidas
        dt.TableName = "dtSalidas"
        With dt
            .Columns.Add("TipoRemision")
            .Columns.Add("FechaEntrega")
            .Columns.Add("FechaRemision")
            .Columns.Add("Litros", GetType(Decimal))
            .Columns.Add("Combustible")
            .Columns.Add("Cliente")
            .Columns.Add("Operador")
            .Columns.Add("Vehiculo")
            .Columns.Add("EstatusRemision")
            .Columns.Add("SucursalDallavio")
            .Columns.Add("FechaReporte")
            .Columns.Add("Maquina")
            .Columns.Add("Usuario")
            .Columns.Add("Filtro1")
            .Columns.Add("Filtro2")
            .Columns.Add("Filtro3")
            .Columns.Add("NoRemision")
        End With

        tipos = ws.Salidas_Reporte(intdallavio_session, fecha_inicial, fecha_final, inttipoRemision, intCombustible, intcliente, intoperador, idvehiculo, intestatus)
        For Each element As wsDallavio.Salidas In tipos
            Dim coldt As DataRow
            coldt = dt.NewRow()
            With element
                coldt("TipoRemision") = .nombre_remision
                coldt("FechaEntrega") = UCase(.fecha_entrega.ToString("dd-MMMM-yyyy"))
                coldt("FechaRemision") = UCase(.fecha_remision.ToString("dd-MMMM-yyyy"))
                coldt("Litros") = FormatNumber(.litros, 2)
                coldt("Combustible") = .nombre_combustible
                coldt("Cliente") = .nombre_cliente
                coldt("Operador") = .nombre_operador
                coldt("Vehiculo") = .nombre_vehiculo
                ' The invoice suffix is added only when the status text is exactly "FACTURADA".
                If .estatus = "FACTURADA" Then
                    coldt("EstatusRemision") = .estatus & "(" & .strletrafolio & .dblfactura & ")"
                Else
                    coldt("EstatusRemision") = .estatus
                End If
                coldt("FechaReporte") = "Fecha de generación:" & Now()
                coldt("Maquina") = "Maquina que procesó: " & maquina_session
                coldt("Usuario") = "Usuario en sessión:" & usuario_session
                coldt("SucursalDallavio") = "Sucursal:" & dallavio_session
                coldt("Filtro1") = "Periodo:" & fecha_inicial.ToString("dd-MM-yyyy") & " al " & fecha_final.ToString("dd-MM-yyyy")
                If intcliente = 0 Then
                    coldt("Filtro2") = " Cliente : TODOS"
                Else
                    coldt("Filtro2") = " Cliente : " & intcliente
                End If
                coldt("Filtro3") = "Tipo de Reporte: Remisiones"
                coldt("NoRemision") = .intSalida
            End With
            dt.Rows.Add(coldt)
        Next
        Return dt
    End Function


End Module
