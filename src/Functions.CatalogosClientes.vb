' Fills WinForms grids, and in one case two text boxes, with catalog and report data from the ws
' web-service proxy. Most calls are scoped by the module-level intdallavio_session. Each routine
' makes one ws call and copies the returned array into a new DataTable built column by column. It
' then binds that table as the grid's DataSource and only afterwards hides, aligns or colours
' columns, since the grid's columns are generated from the table at binding. The ITLOG and tank
' routines also add up module-level totals (LitrosITLOG, LitrosRemision, sumatoria_notas) that
' callers read after the call returns.
Imports Fenmebex.wsDallavio

Partial Module Functions
#Region "APOYO CATALOGOS CLIENTES"
    ''' <summary>
    ''' Client-condition catalog: a two-column ID/NOMBRE grid with no text filter, since the service
    ''' is given only the session value.
    ''' </summary>
    Public Sub catalogo_apoyo_CondicionesClientes(ByVal dg As DataGridView)
        Dim dt As New DataTable
        Dim ClientesCondiciones() As ClientesCondiciones
        Dim ClientesCondicion As ClientesCondiciones
        ' An empty array from the service leaves a grid with just the two headers; the loop
        ' assumes the call returns an array object.
        ClientesCondiciones = ws.ClientesCondiciones(intdallavio_session)
        ' Columns added by name alone are String-typed, so every numeric key is stored as text and
        ' grid sorting on ID is alphabetical, for example "10" before "9".
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        For Each ClientesCondicion In ClientesCondiciones
            Dim r As DataRow
            r = dt.NewRow
            r(0) = ClientesCondicion.intCondicion
            r(1) = ClientesCondicion.nombre
            dt.Rows.Add(r)
        Next
        ' Assigning a new DataSource replaces whatever the grid showed before, so calling the
        ' routine again simply refreshes it.
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <param name="dg">datagrid</param>
    ''' <param name="descripcion">Se envia vacio para llenado inicial</param>
    Public Sub catalogo_apoyo_ciudadesClientes(ByVal dg As DataGridView, ByVal descripcion As String)
        ' Same shape as the condition catalog, but the city list is narrowed by descripcion, and
        ' all filtering happens inside the service call.
        Dim dt As New DataTable
        Dim listaCiudades() As ClientesCiudades
        Dim clientesCiudad As ClientesCiudades
        listaCiudades = ws.ClientesCiudades(intdallavio_session, descripcion)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        For Each clientesCiudad In listaCiudades
            Dim r As DataRow
            r = dt.NewRow
            r(0) = clientesCiudad.intCiudad
            r(1) = clientesCiudad.nombre
            dt.Rows.Add(r)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Differs from the client-city routine only in calling ws.Ciudades instead of
    ''' ws.ClientesCiudades; both return the same element type and produce the same two columns.
    ''' </summary>
    Public Sub catalogo_apoyo_solo_ciudades(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim dt As New DataTable
        Dim listaCiudades() As ClientesCiudades
        Dim clientesCiudad As ClientesCiudades
        listaCiudades = ws.Ciudades(intdallavio_session, descripcion)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        For Each clientesCiudad In listaCiudades
            Dim r As DataRow
            r = dt.NewRow
            r(0) = clientesCiudad.intCiudad
            r(1) = clientesCiudad.nombre
            dt.Rows.Add(r)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub


    ''' <param name="dg">Datagrid explota al centro</param>
    ''' <param name="descripcion">Se envia vacio para el llenado inicial</param>
    Public Sub catalogo_apoyo_EstadosClientes(ByVal dg As DataGridView, ByVal descripcion As String)
        ' States are read from the Estados type, whose name text comes from strDescripcion rather
        ' than a nombre field.
        Dim dt As New DataTable
        Dim ClientesEstados() As Estados
        Dim ClientesEstado As Estados
        ClientesEstados = ws.ClientesEstados(intdallavio_session, descripcion)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        For Each ClientesEstado In ClientesEstados
            Dim r As DataRow
            r = dt.NewRow
            r(0) = ClientesEstado.intEstado
            r(1) = ClientesEstado.strDescripcion
            dt.Rows.Add(r)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Writes balances into the two boxes instead of a grid.
    ''' </summary>
    Public Sub catalogo_apoyo_SaldosCteDeptoArea(ByVal intCliente As Integer, ByVal intarea As Integer, ByRef txtSaldo As TextBox, ByRef txtAnticipo As TextBox)
        Dim clsSaldos() As SaldosCteDeptoArea
        Dim clsSaldo As SaldosCteDeptoArea
        clsSaldos = ws.SaldosCteDeptoArea(intdallavio_session, intCliente, intarea)
        ' Each pass overwrites both boxes, so with several records only the last one's values
        ' remain, and with none the boxes keep whatever text they already had.
        For Each clsSaldo In clsSaldos
            txtSaldo.Text = clsSaldo.SaldoFact
            ' The anticipo box receives SaldoAnterior, not a field named for advances.
            txtAnticipo.Text = clsSaldo.SaldoAnterior
        Next
    End Sub
#End Region
#Region "CATALOGOS"
    ''' <summary>
    ''' Bank catalog keyed by intBanco with strnombre as the visible name.
    ''' </summary>
    Public Sub catalogo_apoyo_Bancos(ByVal dg As DataGridView)
        Dim dt As New DataTable
        Dim Bancos() As Bancos
        Dim Banco As Bancos
        Bancos = ws.Bancos(intdallavio_session)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        For Each Banco In Bancos
            Dim r As DataRow
            r = dt.NewRow
            r(0) = Banco.intBanco
            r(1) = Banco.strnombre
            dt.Rows.Add(r)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Payment-type catalog; same ID/NOMBRE layout as the bank catalog.
    ''' </summary>
    Public Sub catalogo_apoyo_TiposPagos(ByVal dg As DataGridView)
        Dim dt As New DataTable
        Dim TiposPagos() As TiposPagos
        Dim TipoPago As TiposPagos

        TiposPagos = ws.TiposPagos(intdallavio_session)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        For Each TipoPago In TiposPagos
            Dim r As DataRow
            r = dt.NewRow
            r(0) = TipoPago.intTipoPago
            r(1) = TipoPago.strnombre
            dt.Rows.Add(r)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    Public Sub catalogo_apoyo_TiposClientes(ByVal dg As DataGridView)
        Dim dt As New DataTable
        Dim TiposClientes() As clsTiposClientes
        Dim TipoCliente As clsTiposClientes

        ' Called without the session value, so this client-type list is the same for every
        ' session.
        TiposClientes = ws.TiposClientes
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        For Each TipoCliente In TiposClientes
            Dim r As DataRow
            r = dt.NewRow
            r(0) = TipoCliente.Tipo
            r(1) = TipoCliente.strTipo
            dt.Rows.Add(r)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub
#End Region
#Region "ITLOG"
    ''' <param name="accion">accion=0 reporte nocturno,accion=1 consulta particular,accion=2 consulta masiva,accion=3 reporte ITLOG details</param>
    Public Sub catalogo_apoyo_itlog(ByVal dg As DataGridView, ByVal dallavio As Integer, ByVal accion As Integer, ByVal autoconsumos As Integer, ByVal correo As Integer, ByVal unidad As String)
        ' The accion code is passed through to the service and, after binding, decides which
        ' columns are hidden and whether rows are coloured.
        Dim dt As New DataTable
        Dim ITLOG() As ITLOG
        Dim ITLOG_CLS As ITLOG
        ' Uses the dallavio argument rather than intdallavio_session, so the caller chooses the
        ' scope.
        ITLOG = ws.ITLOG(dallavio, accion, autoconsumos, correo, unidad)
        ' Thirteen columns; the positional r(0) to r(12) assignments below depend on this exact
        ' order.
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE_SITIO")
        dt.Columns.Add("POSICION")
        dt.Columns.Add("FECHA")
        dt.Columns.Add("ID_CONDUCTOR")
        dt.Columns.Add("CONDUCTOR")
        dt.Columns.Add("NUMERO_VEHICULO")
        dt.Columns.Add("VEHICULO")
        dt.Columns.Add("ITLOGREM")
        dt.Columns.Add("NoREM")
        dt.Columns.Add("LTS_REMISION")
        dt.Columns.Add("LTS_SURTIDOS")
        dt.Columns.Add("LTS_DIF")
        For Each ITLOG_CLS In ITLOG
            Dim r As DataRow
            r = dt.NewRow
            r(0) = ITLOG_CLS.ID_REGISTRO
            r(1) = ITLOG_CLS.NOMBRE_SITIO
            ' POSICION is filled from NUMERO_BOMBA, and CONDUCTOR (index 5) from ID_CONDUCTOR1.
            r(2) = ITLOG_CLS.NUMERO_BOMBA
            r(3) = ITLOG_CLS.FECHA_TRANSACCION
            r(4) = ITLOG_CLS.ID_CONDUCTOR
            r(5) = ITLOG_CLS.ID_CONDUCTOR1
            r(6) = ITLOG_CLS.NUMERO_VEHICULO
            r(7) = ITLOG_CLS.VEHICULO_REGISTRADO

            ' When DATO_ENTRADA1 is one of these two literal codes and ID_REMISION is "0", both
            ' folio columns are blanked. Any other combination, such as a matching code with a
            ' non-zero remision, shows both raw values.
            If (ITLOG_CLS.DATO_ENTRADA1 = "12345" Or ITLOG_CLS.DATO_ENTRADA1 = "0000") And ITLOG_CLS.ID_REMISION = "0" Then
                r(8) = "" 'sin folio
                r(9) = ""
            Else
                r(8) = ITLOG_CLS.DATO_ENTRADA1
                r(9) = ITLOG_CLS.ID_REMISION
            End If

            ' FormatNumber turns the litres into culture-formatted text with two decimals, for
            ' example 1234.5 becomes "1,234.50" under an en-US culture; columns 10 to 12 are
            ' filled out of order but land in the right slots.
            r(11) = FormatNumber(ITLOG_CLS.LITROS_SURTIDOS, 2)
            r(10) = FormatNumber(ITLOG_CLS.LITROS_REMISION, 2)
            r(12) = FormatNumber(ITLOG_CLS.DIFERENCIA_LITROS, 2)
            ' The running totals use the unformatted service values and are only ever added to
            ' here. A caller that wants per-query totals must zero LitrosITLOG and LitrosRemision
            ' before calling.
            LitrosITLOG += ITLOG_CLS.LITROS_SURTIDOS
            LitrosRemision += ITLOG_CLS.LITROS_REMISION


            dt.Rows.Add(r)
        Next

        dg.DataSource = dt

        ' ITLOGREM is hidden only for accion 0 and 3, yet it is still right-aligned below for
        ' every accion.
        If accion = 3 Or accion = 0 Then
            dg.Columns("ITLOGREM").Visible = False
        End If
        ' Hiding by name works only after the DataSource assignment, because those grid columns
        ' exist only once the table is bound.
        dg.Columns("ID").Visible = False
        dg.Columns("NOMBRE_SITIO").Visible = False
        dg.Columns("ID_CONDUCTOR").Visible = False
        dg.Columns("NUMERO_VEHICULO").Visible = False
        dg.Columns("ITLOGREM").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg.Columns("NoREM").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg.Columns("LTS_SURTIDOS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg.Columns("LTS_REMISION").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg.Columns("LTS_DIF").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        ' Only the accion 3 view is coloured. Each row's formatted litre strings are parsed back
        ' with CDbl under the current culture: surtidos "50.00" against remision "45.00" turns the
        ' row yellow, while equal or smaller surtidos set it white.
        If accion = 3 Then
            For Each rw As DataGridViewRow In dg.Rows
                If CDbl(rw.Cells("LTS_SURTIDOS").Value) > CDbl(rw.Cells("LTS_REMISION").Value) Then
                    rw.DefaultCellStyle.BackColor = Color.Yellow
                Else
                    rw.DefaultCellStyle.BackColor = Color.White
                End If
            Next
        End If
    End Sub
#End Region
#Region "CATALOGOS"
    ''' <summary>
    ''' Seller catalog keyed by intid.
    ''' </summary>
    Public Sub catalogo_apoyo_vendedores(ByVal dg As DataGridView)
        Dim dt As New DataTable
        Dim vendedores() As ClientesVendedores
        Dim vendedor As ClientesVendedores
        vendedores = ws.Vendedores(intdallavio_session)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        For Each vendedor In vendedores
            Dim r As DataRow
            r = dt.NewRow
            r(0) = vendedor.intid
            r(1) = vendedor.nombre
            dt.Rows.Add(r)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Collection-zone catalog; same ID/NOMBRE layout, keyed by intid.
    ''' </summary>
    Public Sub catalogo_apoyo_zonaCobranza(ByVal dg As DataGridView)
        Dim dt As New DataTable
        Dim ZonaCobranza() As ClientesZonaCobranza
        Dim ZonaCobranzaA As ClientesZonaCobranza
        ZonaCobranza = ws.ZonaCobranza(intdallavio_session)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        For Each ZonaCobranzaA In ZonaCobranza
            Dim r As DataRow
            r = dt.NewRow
            r(0) = ZonaCobranzaA.intid
            r(1) = ZonaCobranzaA.nombre
            dt.Rows.Add(r)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Self-consumption client catalog; the ID and NOMBRE fields map straight onto the two columns.
    ''' </summary>
    Public Sub catalogo_apoyo_autoconsumos_cliente(ByVal dg As DataGridView)
        Dim dt As New DataTable
        Dim AutoConsumosCliente() As AutoConsumosCliente
        Dim ItemAutoconsumo As AutoConsumosCliente
        AutoConsumosCliente = ws.AutoconsumosCliente(intdallavio_session)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        For Each ItemAutoconsumo In AutoConsumosCliente
            Dim r As DataRow
            r = dt.NewRow
            r(0) = ItemAutoconsumo.ID
            r(1) = ItemAutoconsumo.NOMBRE
            dt.Rows.Add(r)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Groups are fetched by descripcion alone, with no session value.
    ''' </summary>
    Public Sub catalogo_apoyo_grupos(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim dt As New DataTable
        Dim Grupos() As Grupos
        Dim Grupo As Grupos
        Grupos = ws.Grupos(descripcion)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        ' PERMISOS is stored in the table but hidden after binding, so code handling a selected
        ' row can still read it from the cell or the bound DataRow.
        dt.Columns.Add("PERMISOS")
        For Each Grupo In Grupos
            Dim r As DataRow
            r = dt.NewRow
            r(0) = Grupo.ID
            r(1) = Grupo.NOMBRE
            r(2) = Grupo.PERMISOS
            dt.Rows.Add(r)
        Next
        dg.DataSource = dt
        dg.Columns("PERMISOS").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

#End Region
#Region "FACTURAS_NOTASCREDITO"
    ''' <summary>
    ''' Every filter argument is a String and is handed to the service unchanged; FACTURA and TOTAL
    ''' are shown without number formatting.
    ''' </summary>
    Public Sub catalogo_apoyo_facturas_notasCredito(ByVal dg As DataGridView, ByVal dallavio As String, ByVal letrafolio As String, ByVal intCliente As String, ByVal intArea As String)
        Dim dt As New DataTable
        Dim FacturaNotaCredito() As FacturaNotaCredito
        Dim FacturaNotaCredito_CLS As FacturaNotaCredito
        FacturaNotaCredito = ws.qrySIE_SEL_FacturaNotaCredito(dallavio, letrafolio, intCliente, intArea)
        dt.Columns.Add("LETRAFOLIO")
        dt.Columns.Add("FACTURA")
        dt.Columns.Add("FECHA")
        dt.Columns.Add("TOTAL")

        For Each FacturaNotaCredito_CLS In FacturaNotaCredito
            Dim r As DataRow
            r = dt.NewRow
            r(0) = FacturaNotaCredito_CLS.strLetrafolio
            r(1) = FacturaNotaCredito_CLS.dblFactura
            r(2) = FacturaNotaCredito_CLS.datFecha
            r(3) = FacturaNotaCredito_CLS.dblTotal
            dt.Rows.Add(r)
        Next

        dg.DataSource = dt

        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub
#End Region
#Region "DIRECCIONES DE ENTREGA"
    ''' <summary>
    ''' Fourteen columns are built, and seven are hidden after binding. That leaves NOMBRECORTO,
    ''' CALLE, NOINTERIOR, COLONIA, MUNICIPIO, ESTADO and CODIGO visible, while the hidden IDs stay
    ''' available in each row.
    ''' </summary>
    Public Sub catalogo_apoyo_DireccionEntrega(ByVal dg As DataGridView, ByVal dallavio As String, ByVal Descripcion As String)
        Dim dt As New DataTable
        Dim Direcciones_Entrega() As clsDireccionesEntrega
        Dim Direccion_Entrega As clsDireccionesEntrega
        Direcciones_Entrega = ws.Direcciones_Entrega(dallavio, Descripcion)
        dt.Columns.Add("INTDIRECCION")
        dt.Columns.Add("INTCLIENTE")
        dt.Columns.Add("NOMBRECORTO")
        dt.Columns.Add("CALLE")
        dt.Columns.Add("NOINTERIOR")
        dt.Columns.Add("NOEXTERIOR")
        dt.Columns.Add("COLONIA")
        dt.Columns.Add("MUNICIPIO")
        dt.Columns.Add("ESTADO")
        dt.Columns.Add("PAIS")
        dt.Columns.Add("LOCALIDAD")
        dt.Columns.Add("REFERENCIA")
        dt.Columns.Add("ACTIVO")
        dt.Columns.Add("CODIGO")
        For Each Direccion_Entrega In Direcciones_Entrega
            Dim r As DataRow
            r = dt.NewRow
            r(0) = Direccion_Entrega.intID
            r(1) = Direccion_Entrega.lngCliente
            r(2) = Direccion_Entrega.strNombreCorto
            r(3) = Direccion_Entrega.strCalle
            r(4) = Direccion_Entrega.strNoInterior
            r(5) = Direccion_Entrega.strNoExterior
            r(6) = Direccion_Entrega.strColonia
            r(7) = Direccion_Entrega.strMunicipio
            r(8) = Direccion_Entrega.strEstado
            r(9) = Direccion_Entrega.strPais
            r(10) = Direccion_Entrega.strLocalidad
            r(11) = Direccion_Entrega.strReferencia
            r(12) = Direccion_Entrega.intActivo
            ' CODIGO, the last column, carries strCodigoPostal.
            r(13) = Direccion_Entrega.strCodigoPostal
            dt.Rows.Add(r)
        Next

        dg.DataSource = dt
        dg.Columns("ACTIVO").Visible = False
        dg.Columns("INTCLIENTE").Visible = False
        dg.Columns("INTDIRECCION").Visible = False
        dg.Columns("LOCALIDAD").Visible = False
        dg.Columns("REFERENCIA").Visible = False
        dg.Columns("PAIS").Visible = False
        dg.Columns("NOEXTERIOR").Visible = False

        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub
#End Region
#Region "PISTOLEOS Y AUTOCONSUMO"
    ''' <summary>
    ''' Shows the readings for one tank, either for a single Fecha or for a date range, with an
    ''' editable Facturar checkbox column in front.
    ''' </summary>
    Public Sub catalogo_pistoleos_autoconsumo(ByVal dg As DataGridView, ByVal intdallavio As Integer, ByVal intTanque As Integer, ByVal Fecha As Date, ByVal Tipo As String, ByVal Fecha_inicial As Date, ByVal fecha_final As Date)
        Dim dtpistoleos As New DataTable
        Dim arrpistoleos() As Pistoleos_x_Tanque
        Dim pistoleo_x_Cliente As Pistoleos_x_Tanque
        ' sumatoria_notas is zeroed first, so after the call it holds only this query's litre
        ' total.
        sumatoria_notas = 0
        arrpistoleos = ws.Consulta_x_Psitoleosx_Tanque(intdallavio_session, intTanque, Fecha, Tipo, Fecha_inicial, fecha_final)

        dtpistoleos.Columns.Add("ID")
        dtpistoleos.Columns.Add("FOLIO")
        dtpistoleos.Columns.Add("FECHA")
        dtpistoleos.Columns.Add("NOMBRECLIENTE")
        dtpistoleos.Columns.Add("TANQUE")
        dtpistoleos.Columns.Add("LITROS")
        dtpistoleos.Columns.Add("INTCLIENTE")
        dtpistoleos.Columns.Add("INTTANQUE")
        dtpistoleos.Columns.Add("ESTATUS")
        dtpistoleos.Columns.Add("DBLLITROSAUTORIZADOS")
        dtpistoleos.Columns.Add("UNIDAD")
        dtpistoleos.Columns.Add("OPERADOR")
        dtpistoleos.Columns.Add("TICKET")

        For Each pistoleo_x_Cliente In arrpistoleos
            Dim r As DataRow
            r = dtpistoleos.NewRow
            r(0) = pistoleo_x_Cliente.intPistoleo
            r(1) = pistoleo_x_Cliente.strFolio
            r(2) = pistoleo_x_Cliente.datFecha
            r(3) = pistoleo_x_Cliente.NombreCliente
            r(4) = pistoleo_x_Cliente.Tanque
            ' Litres are shown with three decimals, while the total below adds the raw values.
            r(5) = FormatNumber(pistoleo_x_Cliente.dblLitros, 3)
            r(6) = pistoleo_x_Cliente.intCliente
            r(7) = pistoleo_x_Cliente.inttanque
            r(8) = pistoleo_x_Cliente.intActivo
            r(9) = pistoleo_x_Cliente.dbllitrosautorizados
            r(10) = pistoleo_x_Cliente.unidad
            r(11) = pistoleo_x_Cliente.operador
            r(12) = pistoleo_x_Cliente.ticket
            sumatoria_notas += pistoleo_x_Cliente.dblLitros
            dtpistoleos.Rows.Add(r)
        Next

        ' The no-results message depends on the litre total, not the row count. Rows of +5 and -5
        ' litres would also trigger it. A Tipo of "Detalle" reports the single Fecha; any other
        ' value reports the range.
        If sumatoria_notas = 0 Then
            If Tipo = "Detalle" Then
                MsgBox("No hay resultados en la fecha: " & Fecha.ToShortDateString)
            Else
                MsgBox("No se encontraron resultados en el periodo seleccionado!: " & Fecha_inicial.ToShortDateString & " a " & fecha_final.ToShortDateString)
            End If
        End If
        ' The checkbox column is unbound, so it is added before binding, and the bound table
        ' columns are generated after it.
        Dim col As New System.Windows.Forms.DataGridViewCheckBoxColumn
        col.Name = "Facturar"

        ' Clearing first removes the Facturar column left by a previous call, which would
        ' otherwise remain alongside the new one under the same name.
        dg.Columns.Clear()

        col.ThreeState = True   'allows None, True and False
        col.ReadOnly = False

        dg.Columns.Add(col)

        dg.DataSource = dtpistoleos
        dg.Columns("INTCLIENTE").Visible = False
        dg.Columns("INTTANQUE").Visible = False
        Tipo = "Detalle"
        dg.Columns("Facturar").Visible = True
        dg.Columns("ESTATUS").Visible = False

        ' Every column is made unsortable and read-only except Facturar, so the checkbox is the
        ' only editable cell and rows stay in the order the service returned.
        For Each columna As DataGridViewColumn In dg.Columns
            columna.SortMode = DataGridViewColumnSortMode.NotSortable
            If columna.Name <> "Facturar" Then
                columna.ReadOnly = True
            End If
        Next

        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Follows the same steps as the tank-reading grid, but draws from
    ''' Consulta_x_Disposicion_Tanque and hides more columns.
    ''' </summary>
    Public Sub catalogo_disposicion_autoconsumo(ByVal dg As DataGridView, ByVal intdallavio As Integer, ByVal intTanque As Integer, ByVal Fecha As Date, ByVal Tipo As String, ByVal Fecha_inicial As Date, ByVal fecha_final As Date)
        Dim dtpistoleos As New DataTable
        Dim arrpistoleos() As Pistoleos_x_Tanque
        Dim pistoleo_x_Cliente As Pistoleos_x_Tanque
        sumatoria_notas = 0
        arrpistoleos = ws.Consulta_x_Disposicion_Tanque(intdallavio_session, intTanque, Fecha, Tipo, Fecha_inicial, fecha_final)

        dtpistoleos.Columns.Add("ID")
        dtpistoleos.Columns.Add("FOLIO")
        dtpistoleos.Columns.Add("FECHA")
        dtpistoleos.Columns.Add("NOMBRECLIENTE")
        dtpistoleos.Columns.Add("TANQUE")
        ' MONTO is filled from dblLitros with three decimals, and the same value feeds
        ' sumatoria_notas.
        dtpistoleos.Columns.Add("MONTO")
        dtpistoleos.Columns.Add("INTCLIENTE")
        dtpistoleos.Columns.Add("INTTANQUE")
        dtpistoleos.Columns.Add("ESTATUS")
        dtpistoleos.Columns.Add("DBLLITROSAUTORIZADOS")
        dtpistoleos.Columns.Add("UNIDAD")
        dtpistoleos.Columns.Add("OPERADOR")
        dtpistoleos.Columns.Add("TICKET")

        For Each pistoleo_x_Cliente In arrpistoleos
            Dim r As DataRow
            r = dtpistoleos.NewRow
            r(0) = pistoleo_x_Cliente.intPistoleo
            r(1) = pistoleo_x_Cliente.strFolio
            r(2) = pistoleo_x_Cliente.datFecha
            r(3) = pistoleo_x_Cliente.NombreCliente
            r(4) = pistoleo_x_Cliente.Tanque
            r(5) = FormatNumber(pistoleo_x_Cliente.dblLitros, 3)
            r(6) = pistoleo_x_Cliente.intCliente
            r(7) = pistoleo_x_Cliente.inttanque
            r(8) = pistoleo_x_Cliente.intActivo
            r(9) = pistoleo_x_Cliente.dbllitrosautorizados
            r(10) = pistoleo_x_Cliente.unidad
            r(11) = pistoleo_x_Cliente.operador
            r(12) = pistoleo_x_Cliente.ticket
            sumatoria_notas += pistoleo_x_Cliente.dblLitros
            dtpistoleos.Rows.Add(r)
        Next

        If sumatoria_notas = 0 Then
            If Tipo = "Detalle" Then
                MsgBox("No hay resultados en la fecha: " & Fecha.ToShortDateString)
            Else
                MsgBox("No se encontraron resultados en el periodo seleccionado!: " & Fecha_inicial.ToShortDateString & " a " & fecha_final.ToShortDateString)
            End If
        End If
        Dim col As New System.Windows.Forms.DataGridViewCheckBoxColumn
        col.Name = "Facturar"

        dg.Columns.Clear()

        col.ThreeState = True   'allows None, True and False
        col.ReadOnly = False

        dg.Columns.Add(col)

        dg.DataSource = dtpistoleos
        dg.Columns("INTCLIENTE").Visible = False
        dg.Columns("INTTANQUE").Visible = False
        ' DBLLITROSAUTORIZADOS and FOLIO are hidden in this view only.
        dg.Columns("DBLLITROSAUTORIZADOS").Visible = False
        dg.Columns("FOLIO").Visible = False
        Tipo = "Detalle"
        ' Facturar is created and left editable but hidden, so this grid shows no editable column.
        dg.Columns("Facturar").Visible = False
        dg.Columns("ESTATUS").Visible = False

        ' The same non-sortable, read-only pass as the tank-reading grid; it affects only visible
        ' behaviour because Facturar is hidden.
        For Each columna As DataGridViewColumn In dg.Columns
            columna.SortMode = DataGridViewColumnSortMode.NotSortable
            If columna.Name <> "Facturar" Then
                columna.ReadOnly = True
            End If
        Next

        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

#End Region

End Module
