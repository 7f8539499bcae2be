Partial Module Functions

#Region "Métodos de Inserción, Actualización, Eliminación."

    ''' <summary>
    ''' Fills dg with one row per area of client no_cliente, as returned by ClientesAreasV3 for the
    ''' current session and the descripcion filter. All 28 values are kept in the table, but only 12
    ''' stay visible: intArea, strNomarea, strNomDeto, strDireccion, strColonia, strCP, strTelefono,
    ''' strRFCref, forma_pago, cuenta_pago, dblFacGalones and strEESS. The other columns can still
    ''' be read from the cells of the selected row.
    ''' </summary>
    Public Sub catalogo_apoyo_clienteareas(ByVal dg As DataGridView, ByVal no_cliente As Integer, ByVal descripcion As String)
        ' A new table is built on each call and then bound, so calling again replaces the grid's
        ' contents rather than adding to them.
        Dim tabla As New DataTable
        ' An empty array gives an empty grid that still has its headers. If the service returns
        ' Nothing, the For Each below throws.
        Dim _datos As wsDallavio.ClientesAreas() = ws.ClientesAreasV3(intdallavio_session, no_cliente, descripcion)
        ' Columns added without a type are String columns, so every value, numeric ones included,
        ' is stored as text. Sorting in the grid is then by text, and "10" comes before "9".
        tabla.Columns.Add("intArea")
        tabla.Columns.Add("intDepto")
        tabla.Columns.Add("strNomarea")
        tabla.Columns.Add("strNomDeto")
        tabla.Columns.Add("strDireccion")
        tabla.Columns.Add("strColonia")
        tabla.Columns.Add("strCP")
        tabla.Columns.Add("strTelefono")
        tabla.Columns.Add("strRFCref")

        ' The block from Flete to dblFacGalones holds freight, handling and payment values. Of
        ' these, only forma_pago, cuenta_pago and dblFacGalones stay visible once the grid is
        ' bound.
        tabla.Columns.Add("Flete")
        tabla.Columns.Add("Maniobra")
        tabla.Columns.Add("forma_pago")
        tabla.Columns.Add("cuenta_pago")
        tabla.Columns.Add("dblManiobraFija")
        tabla.Columns.Add("dblManiobraAparte")
        tabla.Columns.Add("dblAvisoCancelacion")
        tabla.Columns.Add("dblFacGalones")

        ' The block from strEESS to suma_remisiones holds percentage discounts, margins and branch
        ' credit. All of it is hidden except strEESS.
        tabla.Columns.Add("strEESS")
        tabla.Columns.Add("dblDescuentoPorcentualFlete")
        tabla.Columns.Add("dblDescuentoPorcentualProducto")
        tabla.Columns.Add("dblDescuentoPorcentualProductoGasolina")
        tabla.Columns.Add("dblMargenComercial")
        tabla.Columns.Add("dblVariableCalidad")
        tabla.Columns.Add("dblMargenFijo")
        tabla.Columns.Add("strSIIC")
        tabla.Columns.Add("Credito_Sucursal")
        tabla.Columns.Add("suma_facturas")
        tabla.Columns.Add("suma_remisiones")


        ' The column names do not always match the property names. strNomDeto takes strnomdepto
        ' and strRFCref takes strrfc, so code that reads the grid must use the column names given
        ' above.
        Dim fila As DataRow
        For Each row As wsDallavio.ClientesAreas In _datos
            fila = tabla.NewRow()
            ' Values are placed by index, so the index order must follow the Columns.Add order.
            ' Inserting a column above without shifting these indices puts each later value under
            ' the wrong header.
            fila(0) = row.intArea
            fila(1) = row.intDepto
            fila(2) = row.strnomarea
            fila(3) = row.strnomdepto
            fila(4) = row.strDireccion
            fila(5) = row.strColonia
            fila(6) = row.strCP
            fila(7) = row.strTelefono
            fila(8) = row.strrfc


            fila(9) = row.flete
            fila(10) = row.maniobra
            fila(11) = row.forma_pago
            fila(12) = row.cuenta_pago
            fila(13) = row.dblManiobraFija
            fila(14) = row.dblManiobraAparte
            fila(15) = row.dblAvisoCancelacion
            fila(16) = row.dblFacGalones

            fila(17) = row.streess
            fila(18) = row.dblDescuentoPorcentualFlete
            fila(19) = row.dblDescuentoPorcentualProducto
            fila(20) = row.dblDescuentoPorcentualProductoGasolina
            fila(21) = row.dblMargenComercial
            fila(22) = row.dblVariableCalidad
            fila(23) = row.dblMargenFijo
            fila(24) = row.strSIIC
            fila(25) = row.Credito_sucursal


            fila(26) = row.suma_facturas
            fila(27) = row.suma_remisiones


            ' NewRow only creates a row that follows the table's schema. The row joins the table,
            ' and later the grid, only when it is added here.
            tabla.Rows.Add(fila)
        Next
        ' Binding generates the grid columns from the table, so the Visible settings below must
        ' come after this line. Before it, dg.Columns("...") finds nothing.
        dg.DataSource = tabla

        ' Fill shares the grid width among the visible columns, so hiding the 16 columns below
        ' leaves the remaining 12 to split the width.
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' Columns are looked up by the exact names given to Columns.Add. A name that does not
        ' match makes dg.Columns return Nothing, and setting Visible then throws.
        dg.Columns("dblDescuentoPorcentualFlete").Visible = False
        dg.Columns("dblDescuentoPorcentualProducto").Visible = False
        dg.Columns("dblDescuentoPorcentualProductoGasolina").Visible = False
        dg.Columns("dblMargenComercial").Visible = False
        dg.Columns("dblVariableCalidad").Visible = False
        dg.Columns("dblMargenFijo").Visible = False
        dg.Columns("strSIIC").Visible = False
        dg.Columns("Credito_Sucursal").Visible = False
        dg.Columns("Flete").Visible = False
        dg.Columns("Maniobra").Visible = False
        dg.Columns("dblManiobraFija").Visible = False
        dg.Columns("dblManiobraAparte").Visible = False
        dg.Columns("dblAvisoCancelacion").Visible = False
        dg.Columns("dblAvisoCancelacion").Visible = False
        ' intDepto is hidden while intArea stays visible, although both are still in each row for
        ' code that reads the selected area.
        dg.Columns("intDepto").Visible = False

        ' suma_remisiones and suma_facturas are filled from the service for each area but are
        ' never shown.
        dg.Columns("suma_remisiones").Visible = False
        dg.Columns("suma_facturas").Visible = False

    End Sub

    ''' <summary>
    ''' Uses the same ClientesAreasV3 call as catalogo_apoyo_clienteareas but builds a wider
    ''' 52-column table with address, contact, bank, salesperson and product fields. Once every
    ''' listed column is hidden, only intArea and strNomarea stay visible. The grid then works as a
    ''' short pick list whose hidden cells carry the rest of the branch record.
    ''' </summary>
    Public Sub catalogo_apoyo_clienteareas_sucursales(ByVal dg As DataGridView, ByVal no_cliente As Integer, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.ClientesAreas() = ws.ClientesAreasV3(intdallavio_session, no_cliente, descripcion)
        tabla.Columns.Add("intArea")
        tabla.Columns.Add("intDepto")
        tabla.Columns.Add("strNomarea")
        tabla.Columns.Add("strNomDeto")
        tabla.Columns.Add("strDireccion")
        tabla.Columns.Add("strColonia")
        tabla.Columns.Add("strCP")
        tabla.Columns.Add("strTelefono")
        tabla.Columns.Add("strRFCref")


        ' From here the layout differs from the 28-column grid. Index 11 is strycalle here, not
        ' forma_pago, so the two tables cannot be read with the same indices.
        tabla.Columns.Add("Flete")
        tabla.Columns.Add("Maniobra")
        tabla.Columns.Add("strycalle")
        ' strNomDepto is filled from the same strnomdepto property as strNomDeto at index 3, so
        ' both columns hold the same text.
        tabla.Columns.Add("strNomDepto")
        tabla.Columns.Add("strNombreFiscal")
        tabla.Columns.Add("strFax")
        tabla.Columns.Add("strEmail")
        tabla.Columns.Add("strCuenta")
        tabla.Columns.Add("strContacto")
        tabla.Columns.Add("intZonaCob")
        tabla.Columns.Add("intVendedor")
        tabla.Columns.Add("intCiudad")
        tabla.Columns.Add("intBanco")
        tabla.Columns.Add("strEntreCalle")
        tabla.Columns.Add("dblComision")
        tabla.Columns.Add("dblcentrifugado")
        tabla.Columns.Add("nombre_banco")
        tabla.Columns.Add("nombre_ciudad")
        tabla.Columns.Add("nombre_vendedor")
        tabla.Columns.Add("nombre_cobranza")
        tabla.Columns.Add("FormaPago")
        tabla.Columns.Add("FleteFijo")
        tabla.Columns.Add("dblManiobraFija")
        tabla.Columns.Add("dblManiobraAparte")
        tabla.Columns.Add("dblAvisoCancelacion")
        tabla.Columns.Add("dblFacGalones")
        tabla.Columns.Add("interior")
        tabla.Columns.Add("exterior")
        tabla.Columns.Add("strNoCuenta")
        tabla.Columns.Add("strCLABE")
        tabla.Columns.Add("strEESS")
        tabla.Columns.Add("dblDescuentoPorcentualFlete")
        tabla.Columns.Add("dblDescuentoPorcentualProducto")
        tabla.Columns.Add("dblDescuentoPorcentualProductoGasolina")
        tabla.Columns.Add("dblMargenComercial")
        tabla.Columns.Add("dblVariableCalidad")
        tabla.Columns.Add("dblMargenFijo")
        tabla.Columns.Add("strSIIC")
        tabla.Columns.Add("Credito_Sucursal")
        tabla.Columns.Add("producto_premium")
        tabla.Columns.Add("producto_magna")
        tabla.Columns.Add("producto_diesel")
        tabla.Columns.Add("producto_marino")

        ' Each index below must follow the Columns.Add order above, from 0 for intArea to 51 for
        ' producto_marino.
        Dim fila As DataRow
        For Each row As wsDallavio.ClientesAreas In _datos
            fila = tabla.NewRow()
            fila(0) = row.intArea
            fila(1) = row.intDepto
            fila(2) = row.strnomarea
            fila(3) = row.strnomdepto
            fila(4) = row.strDireccion
            fila(5) = row.strColonia
            fila(6) = row.strCP
            fila(7) = row.strTelefono
            fila(8) = row.strrfc


            fila(9) = row.flete
            fila(10) = row.maniobra
            fila(11) = row.ycalle
            fila(12) = row.strnomdepto
            fila(13) = row.strnombrefiscal
            fila(14) = row.strfax
            fila(15) = row.strEmail
            fila(16) = row.strcuenta
            fila(17) = row.strContacto
            fila(18) = row.intZonaCob
            fila(19) = row.intvendedor
            fila(20) = row.intciudad
            fila(21) = row.intbanco
            fila(22) = row.entrecalle
            fila(23) = row.comision
            fila(24) = row.centrifugado
            fila(25) = row.nombre_banco
            fila(26) = row.nombre_ciudad
            fila(27) = row.nombre_vendedor
            ' The column names nombre_cobranza and FormaPago take their values from
            ' nombre_zonacobranza and forma_pago.
            fila(28) = row.nombre_zonacobranza
            fila(29) = row.forma_pago
            fila(30) = row.FleteFijo
            fila(31) = row.dblManiobraFija
            fila(32) = row.dblManiobraAparte
            fila(33) = row.dblAvisoCancelacion
            fila(34) = row.dblFacGalones
            fila(35) = row.interior
            fila(36) = row.exterior
            fila(37) = row.strnumerocuenta
            fila(38) = row.strclabe
            fila(39) = row.streess
            fila(40) = row.dblDescuentoPorcentualFlete
            fila(41) = row.dblDescuentoPorcentualProducto
            fila(42) = row.dblDescuentoPorcentualProductoGasolina
            fila(43) = row.dblMargenComercial
            fila(44) = row.dblVariableCalidad
            fila(45) = row.dblMargenFijo
            fila(46) = row.strSIIC
            fila(47) = row.Credito_sucursal
            fila(48) = row.premium
            fila(49) = row.magna
            fila(50) = row.diesel
            fila(51) = row.marino
            tabla.Rows.Add(fila)
        Next
        ' Binding must come before the Visible settings, because the grid columns exist only after
        ' DataSource is set.
        dg.DataSource = tabla


        ' The four product columns hold the premium, magna, diesel and marino values for the
        ' branch. They are hidden like everything except intArea and strNomarea.
        dg.Columns("producto_premium").Visible = False
        dg.Columns("producto_magna").Visible = False
        dg.Columns("producto_diesel").Visible = False
        dg.Columns("producto_marino").Visible = False
        dg.Columns("nombre_banco").Visible = False
        dg.Columns("nombre_ciudad").Visible = False
        dg.Columns("nombre_vendedor").Visible = False
        dg.Columns("nombre_cobranza").Visible = False
        dg.Columns("FormaPago").Visible = False

        dg.Columns("intDepto").Visible = False
        dg.Columns("strNomDeto").Visible = False
        dg.Columns("strColonia").Visible = False
        dg.Columns("strCP").Visible = False
        dg.Columns("strTelefono").Visible = False
        dg.Columns("strRFCref").Visible = False
        dg.Columns("Flete").Visible = False
        dg.Columns("Maniobra").Visible = False
        dg.Columns("strycalle").Visible = False
        dg.Columns("strNomDepto").Visible = False
        dg.Columns("strNombreFiscal").Visible = False
        dg.Columns("strFax").Visible = False
        dg.Columns("strEmail").Visible = False
        dg.Columns("strDireccion").Visible = False
        dg.Columns("strCuenta").Visible = False
        dg.Columns("strContacto").Visible = False
        dg.Columns("intZonaCob").Visible = False
        dg.Columns("intVendedor").Visible = False
        dg.Columns("intCiudad").Visible = False
        dg.Columns("intBanco").Visible = False
        dg.Columns("strEntreCalle").Visible = False
        dg.Columns("dblComision").Visible = False
        dg.Columns("dblcentrifugado").Visible = False
        dg.Columns("dblManiobraFija").Visible = False
        dg.Columns("dblManiobraAparte").Visible = False
        dg.Columns("dblAvisoCancelacion").Visible = False
        dg.Columns("dblFacGalones").Visible = False
        dg.Columns("FleteFijo").Visible = False
        dg.Columns("interior").Visible = False
        dg.Columns("exterior").Visible = False
        dg.Columns("strNoCuenta").Visible = False
        dg.Columns("strCLABE").Visible = False
        dg.Columns("strEESS").Visible = False
        dg.Columns("dblDescuentoPorcentualFlete").Visible = False
        dg.Columns("dblDescuentoPorcentualProducto").Visible = False
        dg.Columns("dblDescuentoPorcentualProductoGasolina").Visible = False
        dg.Columns("dblMargenComercial").Visible = False
        dg.Columns("dblVariableCalidad").Visible = False
        dg.Columns("dblMargenFijo").Visible = False
        dg.Columns("strSIIC").Visible = False
        dg.Columns("Credito_Sucursal").Visible = False
        ' Here Fill is set after the columns are hidden, while catalogo_apoyo_clienteareas sets it
        ' before. In both cases Fill spreads the width over whichever columns are visible.
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub


    ''' <summary>
    ''' Fills dg with nine address columns for the areas that ClientesAreas returns. Of the
    ''' parameters, only remision and cantidad reach the service, and the grid shows every column.
    ''' </summary>
    Public Sub agregar_registro_facturacion(ByVal dg As DataGridView, ByVal remision As Integer, ByVal cantidad As Double, ByVal intproducto As Double, ByVal precio As Double, ByVal iva As Double, ByVal ieps As Double, ByVal total As Double)
        Dim tabla As New DataTable
        ' This calls ClientesAreas, not ClientesAreasV3, and passes cantidad as text. CStr follows
        ' the current culture, so 1.5 becomes "1.5" or "1,5" depending on the machine's decimal
        ' separator.
        Dim _datos As wsDallavio.ClientesAreas() = ws.ClientesAreas(intdallavio_session, remision, CStr(cantidad))
        tabla.Columns.Add("intArea")
        tabla.Columns.Add("intDepto")
        tabla.Columns.Add("strNomarea")
        tabla.Columns.Add("strNomDeto")
        tabla.Columns.Add("strDireccion")
        tabla.Columns.Add("strColonia")
        tabla.Columns.Add("strCP")
        tabla.Columns.Add("strTelefono")
        tabla.Columns.Add("strRFCref")

        ' Indices 0 to 8 match the nine columns above, in the same order as the first nine columns
        ' of the other two area grids.
        Dim fila As DataRow
        For Each row As wsDallavio.ClientesAreas In _datos
            fila = tabla.NewRow()
            fila(0) = row.intArea
            fila(1) = row.intDepto
            fila(2) = row.strnomarea
            fila(3) = row.strnomdepto
            fila(4) = row.strDireccion
            fila(5) = row.strColonia
            fila(6) = row.strCP
            fila(7) = row.strTelefono
            fila(8) = row.strrfc
            tabla.Rows.Add(fila)
        Next
        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub


#End Region

#Region "Catálogos de Apoyo"

    ''' <summary>
    ''' Lists the invoices of the module-level intcliente, not of a parameter, so the caller must
    ''' set intcliente before calling or the list will be for whichever client was last stored
    ''' there.
    ''' </summary>
    Public Sub catalogo_apoyo_facturas(ByVal dg As DataGridView)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.Facturas() = ws.Facturas(intdallavio_session, intcliente)
        ' All six columns are strings. TOTAL and FECHA show the service values as text and sort as
        ' text.
        tabla.Columns.Add("SERIE")
        tabla.Columns.Add("FACTURA")
        tabla.Columns.Add("FECHA")
        tabla.Columns.Add("TOTAL")
        tabla.Columns.Add("DIRECCION")
        tabla.Columns.Add("SELLOS")

        Dim fila As DataRow
        For Each row As wsDallavio.Facturas In _datos
            fila = tabla.NewRow()
            fila(0) = row.serie
            fila(1) = row.factura
            fila(2) = row.fecha
            fila(3) = row.total
            fila(4) = row.direccion
            fila(5) = row.sellos
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        ' Setting Fill on each column one by one has the same effect as Fill on the whole grid,
        ' because every column here is visible.
        dg.Columns("SERIE").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("FACTURA").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("FECHA").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("TOTAL").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("DIRECCION").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("SELLOS").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    ''' <summary>
    ''' The three simple invoice catalogs below call the service without the session value and fill
    ''' a two-column ID and NOMBRE grid from CatalogoSimple items.
    ''' </summary>
    Public Sub catalogo_apoyo_estatus_facturas(ByVal dg As DataGridView)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.CatalogoSimple() = ws.EstatusFacturas()
        tabla.Columns.Add("ID")
        tabla.Columns.Add("NOMBRE")

        Dim fila As DataRow
        For Each row As wsDallavio.CatalogoSimple In _datos
            fila = tabla.NewRow()
            fila(0) = row.ID
            fila(1) = row.NOMBRE
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub


    ''' <summary>
    ''' This has the same layout as the status catalog, but the rows come from TiposFacturas.
    ''' </summary>
    Public Sub catalogo_apoyo_tipos_facturas(ByVal dg As DataGridView)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.CatalogoSimple() = ws.TiposFacturas()
        tabla.Columns.Add("ID")
        tabla.Columns.Add("NOMBRE")

        Dim fila As DataRow
        For Each row As wsDallavio.CatalogoSimple In _datos
            fila = tabla.NewRow()
            fila(0) = row.ID
            fila(1) = row.NOMBRE
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' The rows come from FacturasOrdenadasPor. ID and NOMBRE are kept as text like the other
    ''' catalogs.
    ''' </summary>
    Public Sub catalogo_apoyo_ordenadox_facturas(ByVal dg As DataGridView)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.CatalogoSimple() = ws.FacturasOrdenadasPor()
        tabla.Columns.Add("ID")
        tabla.Columns.Add("NOMBRE")

        Dim fila As DataRow
        For Each row As wsDallavio.CatalogoSimple In _datos
            fila = tabla.NewRow()
            fila(0) = row.ID
            fila(1) = row.NOMBRE
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub


    ''' <summary>
    ''' Fills dg with remission types matching descripcion. The grid headers are ID and TIPO, while
    ''' the values come from id and descripcion.
    ''' </summary>
    Public Sub catalogo_apoyo_tiposremision(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.TipoRemision() = ws.TiposRemisiones(intdallavio_session, descripcion)
        tabla.Columns.Add("ID")
        tabla.Columns.Add("TIPO")

        Dim fila As DataRow
        For Each row As wsDallavio.TipoRemision In _datos
            fila = tabla.NewRow()
            fila(0) = row.id
            fila(1) = row.descripcion
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Fills dg with the tanks matching descripcion. NOCLIENTE and CLIENTE hold the owning client's
    ''' number and name and are hidden after binding, so code can still read them from the row.
    ''' </summary>
    Public Sub catalogo_apoyo_tanques(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.Tanques() = ws.Tanques(intdallavio_session, descripcion)
        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("CAPACIDAD")
        tabla.Columns.Add("INVENTARIO")
        tabla.Columns.Add("UBICACION")
        tabla.Columns.Add("NOCLIENTE")
        tabla.Columns.Add("CLIENTE")

        Dim fila As DataRow
        For Each row As wsDallavio.Tanques In _datos
            fila = tabla.NewRow()
            fila(0) = row.id
            fila(1) = row.descripcion
            fila(2) = row.capacidad
            fila(3) = row.inventario
            fila(4) = row.ubicacion
            ' intCliente goes to NOCLIENTE and strCliente to CLIENTE. Code that reads these cells
            ' must use the header names, not the property names.
            fila(5) = row.intCliente
            fila(6) = row.strCliente
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.Columns("NOCLIENTE").Visible = False
        dg.Columns("CLIENTE").Visible = False
        ' Only the five visible columns are set to Fill. The two hidden ones take no width.
        dg.Columns("ID").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("DESCRIPCION").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("CAPACIDAD").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("INVENTARIO").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("UBICACION").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    ''' <summary>
    ''' Loads tank descriptions into combo from Tanques_Inventario with an empty filter, and selects
    ''' the first one when there is any.
    ''' </summary>
    Public Sub catalogo_apoyo_tanques_inventarios(ByVal combo As ComboBox)
        ' Clearing first means repeated calls replace the list instead of appending duplicates.
        combo.Items.Clear()
        Dim _datos As wsDallavio.Tanques() = ws.Tanques_Inventario(intdallavio_session, "")
        For Each row As wsDallavio.Tanques In _datos
            ' Only the description is stored, so the selected text or index is all that links a
            ' choice back to a tank. Two tanks with the same description cannot be told apart.
            combo.Items.Add(row.descripcion)
        Next
        ' With no tanks, SelectedIndex stays at -1. Otherwise setting it to 0 raises
        ' SelectedIndexChanged on the combo while this method runs.
        If combo.Items.Count > 0 Then combo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Has the same five columns as catalogo_apoyo_tanques, but the data comes from
    ''' Tanques_Foraneos and there are no client columns, so nothing is hidden.
    ''' </summary>
    Public Sub catalogo_apoyo_tanques_foraneos(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.Tanques() = ws.Tanques_Foraneos(intdallavio_session, descripcion)
        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("CAPACIDAD")
        tabla.Columns.Add("INVENTARIO")
        tabla.Columns.Add("UBICACION")

        Dim fila As DataRow
        For Each row As wsDallavio.Tanques In _datos
            fila = tabla.NewRow()
            fila(0) = row.id
            fila(1) = row.descripcion
            fila(2) = row.capacidad
            fila(3) = row.inventario
            fila(4) = row.ubicacion
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        dg.Columns("ID").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("DESCRIPCION").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("CAPACIDAD").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("INVENTARIO").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("UBICACION").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    ''' <summary>
    ''' Uses the same 13-column layout as catalogo_apoyo_operador, but the rows come from
    ''' PersonalMantenimtieno.
    ''' </summary>
    Public Sub catalogo_apoyo_personalmantenimiento(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.PersonalMantenimiento() = ws.PersonalMantenimtieno(intdallavio_session, descripcion)
        tabla.Columns.Add("ID")
        tabla.Columns.Add("NOMBRE")
        tabla.Columns.Add("PATERNO")
        tabla.Columns.Add("MATERNO")
        tabla.Columns.Add("NOMINA")
        tabla.Columns.Add("FECHA")
        tabla.Columns.Add("ESTATUS")
        tabla.Columns.Add("SUELDO")
        tabla.Columns.Add("CURP")
        tabla.Columns.Add("RFC")
        tabla.Columns.Add("OBSERVACION")
        tabla.Columns.Add("INTVEHICULO")
        tabla.Columns.Add("NOMBREVEHICULO")

        Dim fila As DataRow
        For Each row As wsDallavio.PersonalMantenimiento In _datos
            fila = tabla.NewRow()
            fila(0) = row.id
            fila(1) = row.nombre
            fila(2) = row.paterno
            fila(3) = row.materno
            fila(4) = row.nomina
            fila(5) = row.fecha_ingreso
            ' ESTATUS shows the raw intActivo value as text, not a status name.
            fila(6) = row.intActivo
            fila(7) = row.sueldo
            fila(8) = row.curp
            fila(9) = row.rfc
            fila(10) = row.observacion
            ' INTVEHICULO keeps the vehicle id for code that reads the row, while NOMBREVEHICULO
            ' is the one shown.
            fila(11) = row.intvehiculo
            fila(12) = row.vehiculo
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        ' SUELDO and INTVEHICULO stay in each row but are hidden from view.
        dg.Columns("SUELDO").Visible = False
        dg.Columns("INTVEHICULO").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Fills dg with the users matching descripcion, showing the group name and hiding the password
    ''' and group id.
    ''' </summary>
    Public Sub catalogo_apoyo_usuarios(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.Usuarios() = ws.Usuarios(intdallavio_session, descripcion)

        tabla.Columns.Add("ID")
        tabla.Columns.Add("NOMBRE")
        tabla.Columns.Add("USUARIO")
        ' CONTRASENA is filled from the service like every other column and is only hidden, so it
        ' remains in the bound table.
        tabla.Columns.Add("CONTRASENA")
        tabla.Columns.Add("GRUPO")
        tabla.Columns.Add("USUARIO_ALTA")
        tabla.Columns.Add("FECHA_ALTA")
        tabla.Columns.Add("ESTATUS")
        tabla.Columns.Add("INTGRUPO")

        Dim fila As DataRow
        For Each row As wsDallavio.Usuarios In _datos
            fila = tabla.NewRow()
            fila(0) = row.id
            fila(1) = row.nombre
            fila(2) = row.usuario
            fila(3) = row.contrasena
            fila(4) = row.strgrupo
            fila(5) = row.usuario_alta
            fila(6) = row.fecha_alta
            ' ESTATUS shows intActivo as text, the same way as in the personnel and tire-size
            ' grids.
            fila(7) = row.intActivo
            fila(8) = row.intGrupo
            tabla.Rows.Add(fila)
        Next

        dg.DataSource = tabla
        ' INTGRUPO is the group id behind the visible GRUPO name and is kept for code that reads
        ' the selected row.
        dg.Columns("CONTRASENA").Visible = False
        dg.Columns("INTGRUPO").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Fills dg with tire sizes matching descripcion. All three columns are visible, with ESTATUS
    ''' taken from intActivo.
    ''' </summary>
    Public Sub catalogo_apoyo_medida_llantas(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.MedidaLlanta() = ws.MedidasLlantas(intdallavio_session, descripcion)
        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("ESTATUS")

        Dim fila As DataRow
        For Each row As wsDallavio.MedidaLlanta In _datos
            fila = tabla.NewRow()
            fila(0) = row.id
            fila(1) = row.descripcion
            fila(2) = row.intActivo
            tabla.Rows.Add(fila)
        Next
        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Reads the value and date stored for an EESS code into the module-level Variable_Calidad and
    ''' Variable_Fecha. Unlike the other lookups, this call passes no session value.
    ''' </summary>
    Public Sub Variable_EESS(ByVal EESS As String)
        Dim _datos As wsDallavio.Variables_EES() = ws.Consulta_Variable(EESS)
        For Each row As wsDallavio.Variables_EES In _datos
            ' Assigned, not accumulated: after the loop both variables hold the last row's values.
            ' If no rows come back, both keep whatever they held before the call.
            Variable_Calidad = row.variable
            Variable_Fecha = row.fecha

        Next
    End Sub

    ''' <summary>
    ''' Fills dg with client statuses for the session, putting intEstatus under ID and strNombre
    ''' under NOMBRE.
    ''' </summary>
    Public Sub catalogo_apoyo_EstatusClientes(ByVal dg As DataGridView)
        Dim tabla As New DataTable
        Dim _datos As wsDallavio.ClienteEstatus() = ws.ClientesEstatus(intdallavio_session)
        tabla.Columns.Add("ID")
        tabla.Columns.Add("NOMBRE")
        Dim fila As DataRow
        For Each row As wsDallavio.ClienteEstatus In _datos
            fila = tabla.NewRow()
            fila(0) = row.intEstatus
            fila(1) = row.strNombre
            tabla.Rows.Add(fila)
        Next
        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

#End Region

End Module
