' Loads records returned by calls on ws into Windows Forms grids and check boxes, and forwards two
' verification calls. Each grid routine takes the same path: fetch an array of records, add named
' columns to a new DataTable, copy each record's fields into a row by position, bind the table to
' the grid passed in, then hide columns by name and set the sizing mode. Most calls pass
' intdallavio_session first. The two verification functions overwrite resultado, and the
' consignacion loader adds into two running sums; all three are declared outside these routines.
' Column hiding only works after binding, because the grid creates its columns when DataSource is
' set.
Imports Tools.Tools

Partial Module Functions

    ''' <summary>
    ''' Declared without an As clause, so it returns Object. The value from ws.Verifica_Serie for
    ''' serie and id_llanta is stored in resultado before being returned, so resultado keeps the
    ''' last answer from either verification function.
    ''' </summary>
    Public Function valida_serie(ByVal serie As String, ByVal id_llanta As Integer)
        resultado = ws.Verifica_Serie(intdallavio_session, serie, id_llanta)
        Return resultado
    End Function

    ''' <summary>
    ''' Follows the same pattern as valida_serie: fecha and id_llanta go to
    ''' ws.Verifica_fecha_movimiento_llanta, and the result replaces whatever resultado held before
    ''' it is returned as Object.
    ''' </summary>
    Public Function valida_fecha_movimiento_llanta(ByVal fecha As Date, ByVal id_llanta As Integer)
        resultado = ws.Verifica_fecha_movimiento_llanta(intdallavio_session, fecha, id_llanta)
        Return resultado
    End Function

    ''' <summary>
    ''' Binds the wsDallavio.TiposVehiculo records returned by ws.Vehiculos to the grid; descripcion
    ''' is only passed on to that call. Only MOSTRAR_WEB is hidden.
    ''' </summary>
    Public Sub catalogo_apoyo_tipos_vehiculos(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.TiposVehiculo()
        Dim fila As DataRow
        registros = ws.Vehiculos(intdallavio_session, descripcion)
        ' Columns.Add with only a name creates String columns, so every value below is stored as
        ' text and grid sorting is textual: "10" sorts before "9".
        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("# LLANTAS")
        tabla.Columns.Add("ESTATUS")
        tabla.Columns.Add("CAPACIDAD")
        tabla.Columns.Add("RENDIMIENTO X LITRO")
        tabla.Columns.Add("MOSTRAR_WEB")
        ' An empty array leaves the table with headers and no rows, and the grid still binds and
        ' shows the column titles.
        For Each registro As wsDallavio.TiposVehiculo In registros
            ' Row cells are filled by index, so the indexes must follow the order in which the
            ' columns were added above; inserting a column shifts every later index.
            fila = tabla.NewRow()
            fila(0) = registro.id
            fila(1) = registro.descripcion
            fila(2) = registro.intnoLllanta
            fila(3) = registro.intActivo
            fila(4) = registro.intCapacidad
            ' FormatNumber with 2 rounds to two decimals and applies the current culture's
            ' grouping, so 7.5 becomes "7.50" and 1234.567 becomes "1,234.57" under a culture that
            ' groups with commas.
            fila(5) = FormatNumber(registro.dblKmXLitro, 2)
            fila(6) = registro.mostrar_WEB
            tabla.Rows.Add(fila)
        Next
        ' With the grid's default automatic column generation, binding creates the grid columns
        ' from the table, so the hide below must come after this line. A name lookup that finds no
        ' column returns Nothing, and setting Visible on it then throws.
        dg.DataSource = tabla
        ' MOSTRAR_WEB stays in the bound table, so its value can still be read from the row even
        ' though the user cannot see it.
        dg.Columns("MOSTRAR_WEB").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub


    ''' <summary>
    ''' Loads every ws.Salidas record for one tipo_remision and estatus_remision into a 33-column
    ''' table. It shows 11 columns and keeps the rest as hidden fields of each row.
    ''' </summary>
    Public Sub catalogo_apoyo_remisiones(ByVal dg As DataGridView, ByVal tipo_remision As Integer, ByVal estatus_remision As Integer)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.Salidas()
        Dim fila As DataRow
        ' The date bounds are fixed strings and the four zero arguments are constants, so only the
        ' two parameters vary between calls and the caller cannot narrow or widen the date window.
        registros = ws.Salidas(intdallavio_session, "2000-01-01", "2099-01-01", tipo_remision, 0, 0, 0, 0, estatus_remision)

        With tabla
            .Columns.Add("Salida")
            .Columns.Add("TipoRemision")
            .Columns.Add("FechaEntrega")
            .Columns.Add("FechaRemision")
            .Columns.Add("Litros")
            .Columns.Add("Combustible")
            .Columns.Add("Cliente")
            .Columns.Add("Operador")
            .Columns.Add("Vehiculo")
            .Columns.Add("EstatusRemision")
            .Columns.Add("intoperador")
            .Columns.Add("intmecanico")
            .Columns.Add("intcombustible")
            .Columns.Add("lectura")
            .Columns.Add("odometro")
            .Columns.Add("inttipoRemision")
            .Columns.Add("intvehiculo")
            .Columns.Add("intEstatusRemision")
            .Columns.Add("strSellos")
            .Columns.Add("strdireccion")
            .Columns.Add("dblfactura")
            .Columns.Add("strletrafolio")
            .Columns.Add("intCliente")
            .Columns.Add("nombre_mecanico")
            .Columns.Add("intTanqueDestino")
            .Columns.Add("nombre_tanque_destino")
            .Columns.Add("IEPS")
            ' PRECIO is the only column given an explicit type, and that type is String, the same
            ' type the name-only overload gives the others.
            .Columns.Add("PRECIO", GetType(String))
            .Columns.Add("IVA")
            .Columns.Add("RetencionFlete")
            .Columns.Add("intTAD")
            .Columns.Add("Nombre_TAD")
            .Columns.Add("intPedido")
        End With

        For Each registro As wsDallavio.Salidas In registros
            fila = tabla.NewRow()
            fila(0) = registro.intSalida
            fila(1) = registro.nombre_remision
            ' In a custom format the slash stands for the culture's date separator, so another
            ' separator may appear under some cultures; the time part of the date is dropped.
            fila(2) = registro.fecha_entrega.ToString("dd/MM/yyyy")
            fila(3) = registro.fecha_remision.ToString("dd/MM/yyyy")
            fila(4) = registro.litros
            fila(5) = registro.nombre_combustible
            fila(6) = registro.nombre_cliente
            fila(7) = registro.nombre_operador
            fila(8) = registro.nombre_vehiculo
            fila(9) = registro.estatus
            fila(10) = registro.intOperador
            fila(11) = registro.intMecanico
            fila(12) = registro.intCombustible
            fila(13) = registro.lectura_dispensario
            fila(14) = registro.odometro
            fila(15) = registro.inttipoRemision
            fila(16) = registro.intVehiculo
            fila(17) = registro.intestatusremision
            fila(18) = registro.strsellos
            fila(19) = registro.strdireccion
            fila(20) = registro.dblfactura
            fila(21) = registro.strletrafolio
            fila(22) = registro.intcliente
            fila(23) = registro.nombre_mecanico
            fila(24) = registro.inttanque_destino
            fila(25) = registro.nombre_tanquedestino
            fila(26) = registro.dblieps
            ' dblprecio is converted to text with the current culture and any comma is replaced by
            ' a dot, so under a decimal-comma culture 21,35 becomes "21.35". Conversion without a
            ' format adds no grouping separators, so the only comma can be the decimal one.
            fila(27) = Replace(registro.dblprecio, ",", ".")
            fila(28) = registro.dblIVA
            fila(29) = registro.dblRetencionflete
            fila(30) = registro.intTAD
            fila(31) = registro.strTAD
            fila(32) = registro.intPedido

            tabla.Rows.Add(fila)
        Next

        ' After the lines below, only Salida, TipoRemision, FechaRemision, Litros, Combustible,
        ' Cliente, Operador, Vehiculo, EstatusRemision, strdireccion and Nombre_TAD remain
        ' visible. Each name must match a column added above or the lookup fails.
        dg.DataSource = tabla
        dg.Columns("RetencionFlete").Visible = False
        dg.Columns("intPedido").Visible = False
        dg.Columns("lectura").Visible = False
        dg.Columns("odometro").Visible = False
        dg.Columns("intoperador").Visible = False
        dg.Columns("intmecanico").Visible = False
        dg.Columns("intcombustible").Visible = False
        dg.Columns("inttipoRemision").Visible = False
        dg.Columns("intvehiculo").Visible = False
        dg.Columns("intEstatusRemision").Visible = False
        dg.Columns("strSellos").Visible = False
        ' strdireccion is kept visible here, unlike in catalogo_apoyo_remisiones_pistoleos, which
        ' hides the same column.
        dg.Columns("strdireccion").Visible = True
        dg.Columns("dblfactura").Visible = False
        dg.Columns("strletrafolio").Visible = False
        dg.Columns("intCliente").Visible = False
        dg.Columns("nombre_mecanico").Visible = False
        dg.Columns("intTanqueDestino").Visible = False
        dg.Columns("nombre_tanque_destino").Visible = False
        dg.Columns("IVA").Visible = False
        dg.Columns("FechaEntrega").Visible = False
        dg.Columns("IEPS").Visible = False
        dg.Columns("PRECIO").Visible = False
        dg.Columns("intTAD").Visible = False

        ' Fill stretches the visible columns across the grid width, so every hidden column leaves
        ' more room for the ones still shown.
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub


    ''' <summary>
    ''' Loads ws.Salidas_consignacion records for tipo_remision, estatus_remision and intcliente
    ''' into a ten-column table with money columns at two decimals. It also adds each record's
    ''' totals to two running sums kept outside this routine.
    ''' </summary>
    Public Sub catalogo_apoyo_remisiones_consignacion(ByVal dg As DataGridView, ByVal tipo_remision As Integer, ByVal estatus_remision As Integer, ByVal intcliente As Integer)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.Salidas()
        Dim fila As DataRow
        ' intcliente goes in the fifth argument, the slot catalogo_apoyo_remisiones fills with
        ' zero; the other arguments follow that call.
        registros = ws.Salidas_consignacion(intdallavio_session, "2000-01-01", "2099-01-01", tipo_remision, 0, intcliente, 0, 0, estatus_remision)

        With tabla
            .Columns.Add("Salida")
            .Columns.Add("TipoRemision")
            .Columns.Add("FechaEntrega")
            .Columns.Add("FechaRemision")
            .Columns.Add("Litros")
            .Columns.Add("Combustible")
            .Columns.Add("Cliente")
            ' All ten columns stay visible, since nothing is hidden after binding.
            .Columns.Add("TotalPesosRemision")
            .Columns.Add("TotalPesosFaturados")
            .Columns.Add("TotalPesosPendientes")
        End With

        For Each registro As wsDallavio.Salidas In registros
            fila = tabla.NewRow()
            fila(0) = registro.intSalida
            fila(1) = registro.nombre_remision
            fila(2) = registro.fecha_entrega.ToString("dd/MM/yyyy")
            fila(3) = registro.fecha_remision.ToString("dd/MM/yyyy")
            fila(4) = registro.litros
            fila(5) = registro.nombre_combustible
            fila(6) = registro.nombre_cliente
            fila(7) = FormatNumber(registro.dblTotalPesosRemision, 2)
            fila(8) = FormatNumber(registro.dblTotalPesosFacturados, 2)
            ' The pending amount is computed from the unformatted doubles and rounded once, so
            ' dblTotalPesosRemision 1500 and dblTotalPesosFacturados 1000.5 give "499.50". A
            ' larger invoiced total shows as a negative amount.
            fila(9) = FormatNumber(registro.dblTotalPesosRemision - registro.dblTotalPesosFacturados, 2)
            ' Neither sum is declared or reset here, so each call adds onto their previous values.
            ' sumatoria_pesos_remisiones_consignacion receives dblTotalPesosFacturados and
            ' sumatoria_remisiones_consignacion receives dblTotalPesosRemision, so a caller
            ' wanting the totals of one load must zero both first.
            sumatoria_pesos_remisiones_consignacion = sumatoria_pesos_remisiones_consignacion + CDbl(registro.dblTotalPesosFacturados)
            sumatoria_remisiones_consignacion = sumatoria_remisiones_consignacion + CDbl(registro.dblTotalPesosRemision)
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla

        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub


    ''' <summary>
    ''' Uses the catalogo_apoyo_remisiones layout without intTAD, Nombre_TAD and intPedido, and adds
    ''' cuenta_pago and forma_pago, giving 32 columns filled from ws.Salidas_Pistoleos. Unlike that
    ''' loader it shows FechaEntrega, IEPS and PRECIO and hides strdireccion.
    ''' </summary>
    Public Sub catalogo_apoyo_remisiones_pistoleos(ByVal dg As DataGridView, ByVal tipo_remision As Integer, ByVal estatus_remision As Integer)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.Salidas()
        Dim fila As DataRow


        registros = ws.Salidas_Pistoleos(intdallavio_session, "2000-01-01", "2099-01-01", tipo_remision, 0, 0, 0, 0, estatus_remision)

        With tabla
            .Columns.Add("Salida")
            .Columns.Add("TipoRemision")
            .Columns.Add("FechaEntrega")
            .Columns.Add("FechaRemision")
            .Columns.Add("Litros")
            .Columns.Add("Combustible")
            .Columns.Add("Cliente")
            .Columns.Add("Operador")
            .Columns.Add("Vehiculo")
            .Columns.Add("EstatusRemision")
            .Columns.Add("intoperador")
            .Columns.Add("intmecanico")
            .Columns.Add("intcombustible")
            .Columns.Add("lectura")
            .Columns.Add("odometro")
            .Columns.Add("inttipoRemision")
            .Columns.Add("intvehiculo")
            .Columns.Add("intEstatusRemision")
            .Columns.Add("strSellos")
            .Columns.Add("strdireccion")
            .Columns.Add("dblfactura")
            .Columns.Add("strletrafolio")
            .Columns.Add("intCliente")
            .Columns.Add("nombre_mecanico")
            .Columns.Add("intTanqueDestino")
            .Columns.Add("nombre_tanque_destino")
            .Columns.Add("IEPS")
            .Columns.Add("PRECIO", GetType(String))
            .Columns.Add("IVA")
            .Columns.Add("RetencionFlete")
            .Columns.Add("cuenta_pago")
            .Columns.Add("forma_pago")
        End With

        For Each registro As wsDallavio.Salidas In registros
            fila = tabla.NewRow()
            fila(0) = registro.intSalida
            fila(1) = registro.nombre_remision
            fila(2) = registro.fecha_entrega.ToString("dd/MM/yyyy")
            fila(3) = registro.fecha_remision.ToString("dd/MM/yyyy")
            fila(4) = registro.litros
            fila(5) = registro.nombre_combustible
            fila(6) = registro.nombre_cliente
            fila(7) = registro.nombre_operador
            fila(8) = registro.nombre_vehiculo
            fila(9) = registro.estatus
            fila(10) = registro.intOperador
            fila(11) = registro.intMecanico
            fila(12) = registro.intCombustible
            fila(13) = registro.lectura_dispensario
            fila(14) = registro.odometro
            fila(15) = registro.inttipoRemision
            fila(16) = registro.intVehiculo
            fila(17) = registro.intestatusremision
            fila(18) = registro.strsellos
            fila(19) = registro.strdireccion
            fila(20) = registro.dblfactura
            fila(21) = registro.strletrafolio
            fila(22) = registro.intcliente
            fila(23) = registro.nombre_mecanico
            fila(24) = registro.inttanque_destino
            fila(25) = registro.nombre_tanquedestino
            fila(26) = registro.dblieps
            ' Applies the same comma-to-dot conversion as catalogo_apoyo_remisiones; here PRECIO
            ' stays visible, so the user sees the dot form.
            fila(27) = Replace(registro.dblprecio, ",", ".")
            fila(28) = registro.dblIVA
            fila(29) = registro.dblRetencionflete

            tabla.Rows.Add(fila)
        Next

        ' Twelve columns stay visible: Salida through EstatusRemision, plus IEPS and PRECIO.
        dg.DataSource = tabla
        dg.Columns("RetencionFlete").Visible = False
        dg.Columns("lectura").Visible = False
        dg.Columns("odometro").Visible = False
        dg.Columns("intoperador").Visible = False
        dg.Columns("intmecanico").Visible = False
        dg.Columns("intcombustible").Visible = False
        dg.Columns("inttipoRemision").Visible = False
        dg.Columns("intvehiculo").Visible = False
        dg.Columns("intEstatusRemision").Visible = False
        dg.Columns("strSellos").Visible = False
        dg.Columns("strdireccion").Visible = False
        dg.Columns("dblfactura").Visible = False
        dg.Columns("strletrafolio").Visible = False
        dg.Columns("intCliente").Visible = False
        dg.Columns("nombre_mecanico").Visible = False
        dg.Columns("intTanqueDestino").Visible = False
        dg.Columns("nombre_tanque_destino").Visible = False
        dg.Columns("IVA").Visible = False
        dg.Columns("cuenta_pago").Visible = False
        dg.Columns("forma_pago").Visible = False

        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Loads ws.Autoconsumos records into a 26-column table. Unlike the other Salidas loaders it
    ''' takes no filter from the caller and writes dates with the month name.
    ''' </summary>
    Public Sub catalogo_apoyo_autoconsumos(ByVal dg As DataGridView)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.Salidas()
        Dim fila As DataRow
        ' The 5 and the 1 are literals placed where catalogo_apoyo_remisiones passes tipo_remision
        ' and estatus_remision.
        registros = ws.Autoconsumos(intdallavio_session, "2000-01-01", "2099-01-01", 5, 0, 0, 0, 0, 1)

        With tabla
            .Columns.Add("Salida")
            .Columns.Add("TipoRemision")
            .Columns.Add("FechaEntrega")
            .Columns.Add("FechaRemision")
            .Columns.Add("Litros")
            .Columns.Add("Combustible")
            .Columns.Add("Cliente")
            .Columns.Add("Operador")
            .Columns.Add("Vehiculo")
            .Columns.Add("EstatusRemision")
            .Columns.Add("intoperador")
            .Columns.Add("intmecanico")
            .Columns.Add("intcombustible")
            .Columns.Add("lectura")
            .Columns.Add("odometro")
            .Columns.Add("inttipoRemision")
            .Columns.Add("intvehiculo")
            .Columns.Add("intEstatusRemision")
            .Columns.Add("strSellos")
            .Columns.Add("strdireccion")
            .Columns.Add("dblfactura")
            .Columns.Add("strletrafolio")
            .Columns.Add("intCliente")
            .Columns.Add("nombre_mecanico")
            .Columns.Add("intTanqueDestino")
            .Columns.Add("nombre_tanque_destino")
        End With

        For Each registro As wsDallavio.Salidas In registros
            fila = tabla.NewRow()
            fila(0) = registro.intSalida
            fila(1) = registro.nombre_remision
            ' MMMM writes the current culture's full month name and UCase upper-cases the whole
            ' string. The text therefore depends on the user's language settings, and the grid
            ' sorts it alphabetically rather than by date.
            fila(2) = UCase(registro.fecha_entrega.ToString("dd-MMMM-yyyy"))
            fila(3) = UCase(registro.fecha_remision.ToString("dd-MMMM-yyyy"))
            ' Litros is rounded to two decimals here, while the other Salidas loaders store the
            ' raw value.
            fila(4) = FormatNumber(registro.litros, 2)
            fila(5) = registro.nombre_combustible
            fila(6) = registro.nombre_cliente
            fila(7) = registro.nombre_operador
            fila(8) = registro.nombre_vehiculo
            fila(9) = registro.estatus
            fila(10) = registro.intOperador
            fila(11) = registro.intMecanico
            fila(12) = registro.intCombustible
            fila(13) = registro.lectura_dispensario
            fila(14) = registro.odometro
            fila(15) = registro.inttipoRemision
            fila(16) = registro.intVehiculo
            fila(17) = registro.intestatusremision
            fila(18) = registro.strsellos
            fila(19) = registro.strdireccion
            fila(20) = registro.dblfactura
            fila(21) = registro.strletrafolio
            fila(22) = registro.intcliente
            fila(23) = registro.nombre_mecanico
            fila(24) = registro.inttanque_destino
            fila(25) = registro.nombre_tanquedestino

            tabla.Rows.Add(fila)
        Next

        ' Eight columns remain visible. Cliente and FechaEntrega are hidden here on top of the
        ' columns the other Salidas loaders also hide.
        dg.DataSource = tabla

        dg.Columns("Cliente").Visible = False
        dg.Columns("FechaEntrega").Visible = False

        dg.Columns("lectura").Visible = False
        dg.Columns("odometro").Visible = False
        dg.Columns("intoperador").Visible = False
        dg.Columns("intmecanico").Visible = False
        dg.Columns("intcombustible").Visible = False
        dg.Columns("inttipoRemision").Visible = False
        dg.Columns("intvehiculo").Visible = False
        dg.Columns("intEstatusRemision").Visible = False
        dg.Columns("strSellos").Visible = False
        dg.Columns("strdireccion").Visible = False
        dg.Columns("dblfactura").Visible = False
        dg.Columns("strletrafolio").Visible = False
        dg.Columns("intCliente").Visible = False
        dg.Columns("nombre_mecanico").Visible = False
        dg.Columns("intTanqueDestino").Visible = False
        dg.Columns("nombre_tanque_destino").Visible = False

        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Binds ws.ReportesCombustibles records for descripcion into six columns, all left visible.
    ''' </summary>
    Public Sub catalogo_apoyo_combustibles(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.Combustibles()
        Dim fila As DataRow


        registros = ws.ReportesCombustibles(intdallavio_session, descripcion)

        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("ESTATUS")
        tabla.Columns.Add("DESCRIPCIONPEMEX")
        tabla.Columns.Add("PRECIO")
        tabla.Columns.Add("IEPS")


        For Each registro As wsDallavio.Combustibles In registros
            fila = tabla.NewRow()
            fila(0) = registro.intCombustible
            fila(1) = registro.strDescripcion
            fila(2) = registro.activo
            fila(3) = registro.strDescripcionPemex
            ' dblprecio is stored without the comma-to-dot replacement used in the Salidas
            ' loaders, so its text carries the current culture's decimal separator.
            fila(4) = registro.dblprecio
            fila(5) = registro.dblieps
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub


    ''' <summary>
    ''' Builds a two-column list of ws.TADS records for descripcion, with intTAD under ID and
    ''' Descripcion under DESCRIPCION.
    ''' </summary>
    Public Sub catalogo_apoyo_tads(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.TADS()
        Dim fila As DataRow


        registros = ws.TADS(intdallavio_session, descripcion)

        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")

        For Each registro As wsDallavio.TADS In registros
            fila = tabla.NewRow()
            fila(0) = registro.intTAD
            fila(1) = registro.Descripcion
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Uses the same two-column pattern for ws.SIICS, keeping SIIC and Nombre.
    ''' </summary>
    Public Sub catalogo_apoyo_siic(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.SIICS()
        Dim fila As DataRow


        registros = ws.SIICS(intdallavio_session, descripcion)

        tabla.Columns.Add("SIIC")
        tabla.Columns.Add("NOMBRE")

        For Each registro As wsDallavio.SIICS In registros
            fila = tabla.NewRow()
            fila(0) = registro.SIIC
            fila(1) = registro.Nombre
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Passes fecha, vehiculo, salida and tipo straight to ws.Consulta_qry_Revision_Unidades. It
    ''' lists each returned clsCalendarioUnidades with its Fecha, intVehiculo, strEconomico and
    ''' strDescripcion.
    ''' </summary>
    Public Sub rastreo_unidades(ByVal dg As DataGridView, ByVal fecha As Date, ByVal vehiculo As Integer, ByVal salida As Integer, ByVal tipo As Integer)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.clsCalendarioUnidades()
        Dim fila As DataRow


        registros = ws.Consulta_qry_Revision_Unidades(intdallavio_session, fecha, vehiculo, salida, tipo)

        tabla.Columns.Add("Fecha")
        tabla.Columns.Add("Vehiculo")
        tabla.Columns.Add("Economico")
        tabla.Columns.Add("Descripcion")

        For Each registro As wsDallavio.clsCalendarioUnidades In registros
            fila = tabla.NewRow()
            ' ToShortDateString follows the current culture's short date pattern, so the text and
            ' its field order can differ between machines, and the time part is dropped.
            fila(0) = registro.Fecha.ToShortDateString
            fila(1) = registro.intVehiculo
            fila(2) = registro.strEconomico
            fila(3) = registro.strDescripcion
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub


    ''' <summary>
    ''' Lists ws.MarcasLlantas records for descripcion with id, descripcion and intActivo, all left
    ''' visible.
    ''' </summary>
    Public Sub catalogo_apoyo_marca_llantas(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.MarcasLlantas()
        Dim fila As DataRow


        registros = ws.MarcasLlantas(intdallavio_session, descripcion)

        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("ESTATUS")


        For Each registro As wsDallavio.MarcasLlantas In registros
            fila = tabla.NewRow()
            fila(0) = registro.id
            fila(1) = registro.descripcion
            fila(2) = registro.intActivo
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub


    ''' <summary>
    ''' Lists ws.KMSPEMEX records for descripcion. dblImporteM3 and dblImporteLitro are stored
    ''' unrounded, as text in the current culture's number form.
    ''' </summary>
    Public Sub catalogo_apoyo_KMSPEMEX(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.clsqryKMSPEMEX()
        Dim fila As DataRow


        registros = ws.KMSPEMEX(intdallavio_session, descripcion)

        tabla.Columns.Add("ID")
        tabla.Columns.Add("KMS")
        tabla.Columns.Add("IMPORTE_M3")
        tabla.Columns.Add("IMPORTE_LITRO")

        For Each registro As wsDallavio.clsqryKMSPEMEX In registros
            fila = tabla.NewRow()
            fila(0) = registro.intID
            fila(1) = registro.intKMS
            fila(2) = registro.dblImporteM3
            fila(3) = registro.dblImporteLitro
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Builds the table from XML text instead of typed records. Unlike the other loaders, it sends
    ''' descripcion without intdallavio_session.
    ''' </summary>
    Public Sub catalogo_apoyo_KMS(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable


        ' Wrapping the returned text in a Datos element gives it a single root, which well-formed
        ' XML needs when the text holds several sibling elements. The empty table created above is
        ' replaced by the value XmltoDT returns.
        tabla = XmltoDT("<Datos>" & ws.qryKMS_X_Estacion_TADS(descripcion) & "</Datos>", 0)


        dg.DataSource = tabla
        ' DisplayedCells sizes each column to the content currently shown instead of stretching to
        ' the grid width, and CellSelect selects single cells rather than rows. The column set
        ' comes from the XML, not from this code.
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        dg.SelectionMode = DataGridViewSelectionMode.CellSelect

    End Sub

    ''' <summary>
    ''' Lists every record returned by ws.Dallavios, which is called with no arguments, as
    ''' intDallavio and strDescripcion.
    ''' </summary>
    Public Sub catalogo_apoyo_dallavios(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.Dallavios()
        Dim fila As DataRow
        registros = ws.Dallavios()

        tabla.Columns.Add("ID")
        tabla.Columns.Add("DALLAVIO")

        For Each registro As wsDallavio.Dallavios In registros
            fila = tabla.NewRow()
            fila(0) = registro.intDallavio
            fila(1) = registro.strDescripcion
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Reads ws.Permisos_Periodo_Cobranza for intdallavio and intaño and ticks a CheckBox for each
    ''' permisoN field that equals 1, pairing permiso1 with c1 through permiso12 with c12.
    ''' </summary>
    Public Sub catalogo_apoyo_permisos_cobranza(ByVal intdallavio As Integer, ByVal intaño As Integer, ByRef c1 As CheckBox, ByRef c2 As CheckBox, ByRef c3 As CheckBox, ByRef c4 As CheckBox, ByRef c5 As CheckBox, ByRef c6 As CheckBox, ByRef c7 As CheckBox, ByRef c8 As CheckBox, ByRef c9 As CheckBox, ByRef c10 As CheckBox, ByRef c11 As CheckBox, ByRef c12 As CheckBox)
        Dim tabla As New DataTable
        Dim registros As wsDallavio.PeriodoPermisos()
        registros = ws.Permisos_Periodo_Cobranza(intdallavio, intaño)

        ' Boxes are only ever checked, never cleared: a field other than 1 leaves its box as it
        ' was, so the caller must uncheck all twelve first. With several records, a box ends
        ' checked if any record has 1 in that slot, and an empty result changes nothing.
        For Each registro As wsDallavio.PeriodoPermisos In registros
            If registro.permiso1 = 1 Then c1.Checked = True
            If registro.permiso2 = 1 Then c2.Checked = True
            If registro.permiso3 = 1 Then c3.Checked = True
            If registro.permiso4 = 1 Then c4.Checked = True
            If registro.permiso5 = 1 Then c5.Checked = True
            If registro.permiso6 = 1 Then c6.Checked = True
            If registro.permiso7 = 1 Then c7.Checked = True
            If registro.permiso8 = 1 Then c8.Checked = True
            If registro.permiso9 = 1 Then c9.Checked = True
            If registro.permiso10 = 1 Then c10.Checked = True
            If registro.permiso11 = 1 Then c11.Checked = True
            If registro.permiso12 = 1 Then c12.Checked = True

        Next

    End Sub


End Module
