' Fills Windows Forms DataGridView controls with catalog and invoice data fetched through ws. Each
' method builds an untyped DataTable, binds it as the grid's DataSource, and then hides internal
' id or tax columns by name. Every ws call passes intdallavio_session as its first argument. The
' grid-filling invoice methods share state in Globales: they reset suma_iva and suma_subtotal, add
' each returned line's Total IVA and Subtotal to them, and leave retencion_flete at the last
' line's retention, so callers should read those values only after the fill returns.
' Facturacion_Consignacion instead returns the service's string reply and touches no grid.
Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Math

Partial Module Functions
    ''' <summary>
    ''' Lists the operators that ws.Operadores returns for descripcion, one row per operator. SUELDO
    ''' and INTVEHICULO remain in each row's data but are hidden from view.
    ''' </summary>
    Public Sub catalogo_apoyo_operador(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim cat As wsDallavio.Operadores

        Dim lista_productos() As wsDallavio.Operadores
        lista_productos = ws.Operadores(intdallavio_session, descripcion)

        ' Columns added by name only are String columns, so every value assigned below is stored
        ' as text. Grid sorting on them is therefore alphabetical, for example "10" sorts before
        ' "9".
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        dt.Columns.Add("PATERNO")
        dt.Columns.Add("MATERNO")
        dt.Columns.Add("NOMINA")
        dt.Columns.Add("FECHA")
        dt.Columns.Add("ESTATUS")
        dt.Columns.Add("SUELDO")
        dt.Columns.Add("CURP")
        dt.Columns.Add("RFC")
        dt.Columns.Add("OBSERVACION")
        dt.Columns.Add("INTVEHICULO")
        dt.Columns.Add("NOMBREVEHICULO")
        ' Rows are added in the order the service returned them. An empty array leaves the grid
        ' with its columns but no rows.
        For Each cat In lista_productos
            dr = dt.NewRow
            dr(0) = cat.id
            dr(1) = cat.nombre
            dr(2) = cat.paterno
            dr(3) = cat.materno
            dr(4) = cat.nomina
            ' FECHA receives fecha_ingreso and ESTATUS receives intActivo, so the header names
            ' differ from the source fields.
            dr(5) = cat.fecha_ingreso
            dr(6) = cat.intActivo
            dr(7) = cat.sueldo
            dr(8) = cat.curp
            dr(9) = cat.rfc
            dr(10) = cat.observacion
            dr(11) = cat.intvehiculo
            dr(12) = cat.vehiculo


            dt.Rows.Add(dr)
        Next
        ' The grid generates its columns from dt when DataSource is set, so the Visible changes
        ' must come after this line. A name that matches no column added above makes Columns(...)
        ' return Nothing, and the Visible assignment then throws.
        dg.DataSource = dt
        dg.Columns("SUELDO").Visible = False
        dg.Columns("INTVEHICULO").Visible = False

        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub
    ''' <summary>
    ''' Fills dg with maintenance records from the service. The id columns INTDALLAVIO, INTUNIDAD
    ''' and INTCLIENTE stay in the rows for later lookups but are hidden.
    ''' </summary>
    Public Sub catalogo_apoyo_mantenimientos(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim cat As wsDallavio.Mantenimientos

        Dim lista_productos() As wsDallavio.Mantenimientos
        lista_productos = ws.Mantenimientos(intdallavio_session, descripcion)

        dt.Columns.Add("INTMANTENIMIENTO")
        dt.Columns.Add("INTDALLAVIO")
        dt.Columns.Add("INTUNIDAD")
        dt.Columns.Add("FECHA")
        dt.Columns.Add("UNIDAD")
        dt.Columns.Add("CLIENTE")
        dt.Columns.Add("COMENTARIO")
        dt.Columns.Add("STRTIPOMANTENIMIENTO")
        dt.Columns.Add("MONTO")
        dt.Columns.Add("INTACTIVO")
        dt.Columns.Add("INTCLIENTE")
        For Each cat In lista_productos
            dr = dt.NewRow
            ' Each index matches the column order added above. INTMANTENIMIENTO and INTACTIVO stay
            ' visible, unlike the other id columns.
            dr(0) = cat.intMantenimiento
            dr(1) = cat.intDallavio
            dr(2) = cat.intunidad
            dr(3) = cat.datfecha
            dr(4) = cat.strDescripcion
            dr(5) = cat.strCliente
            dr(6) = cat.strComentario
            dr(7) = cat.strTipoMantenimiento
            ' MONTO takes dblTotal, stored as text like every other value here.
            dr(8) = cat.dblTotal
            dr(9) = cat.intActivo
            dr(10) = cat.intCliente
            dt.Rows.Add(dr)
        Next
        dg.DataSource = dt
        dg.Columns("INTDALLAVIO").Visible = False
        dg.Columns("INTUNIDAD").Visible = False
        dg.Columns("INTCLIENTE").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Lists the refill records that ws.Rellenos returns for descripcion. Only ID_VEHICULO is
    ''' hidden; the value from strnoeconomico stays visible as STRECONOMICO.
    ''' </summary>
    Public Sub catalogo_apoyo_rellenos(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim cat As wsDallavio.Rellenos

        Dim lista_productos() As wsDallavio.Rellenos
        lista_productos = ws.Rellenos(intdallavio_session, descripcion)

        dt.Columns.Add("INTRELLENO")
        dt.Columns.Add("TIPO")
        dt.Columns.Add("FECHA")
        dt.Columns.Add("HORA")
        dt.Columns.Add("ID_VEHICULO")
        dt.Columns.Add("STRECONOMICO")
        dt.Columns.Add("DBLLITROS")
        dt.Columns.Add("DBLTEMPERATURA")
        dt.Columns.Add("DBLINVENTARIOACTUAL")
        dt.Columns.Add("STRSELLOS")

        For Each cat In lista_productos
            dr = dt.NewRow
            dr(0) = cat.intRelleno
            dr(1) = cat.strTipo
            ' FECHA and HORA come from the separate fields fecha and hora and are stored as given,
            ' not merged into one value.
            dr(2) = cat.fecha
            dr(3) = cat.hora
            dr(4) = cat.id_vehiculo
            dr(5) = cat.strnoeconomico
            dr(6) = cat.litros
            dr(7) = cat.temperatura
            dr(8) = cat.inventario
            dr(9) = cat.sellos

            dt.Rows.Add(dr)
        Next
        dg.DataSource = dt
        dg.Columns("ID_VEHICULO").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Shows three columns and hides none. The header "TIPO POSICION" contains a space, so any code
    ''' looking up that column must use this exact string.
    ''' </summary>
    Public Sub catalogo_apoyo_posicion(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim cat As wsDallavio.Posiciones
        Dim lista_productos() As wsDallavio.Posiciones
        lista_productos = ws.Posiciones(intdallavio_session, descripcion)
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        dt.Columns.Add("TIPO POSICION")
        For Each cat In lista_productos
            dr = dt.NewRow
            dr(0) = cat.id
            dr(1) = cat.descripcion
            dr(2) = cat.tipo
            dt.Rows.Add(dr)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub
    ''' <summary>
    ''' Lists orders from ws.ListaPedidos, called with the fixed arguments 0, Now, Now, 0, 0, so the
    ''' same current time is passed twice. It then tints each grid row by its status.
    ''' </summary>
    Public Sub catalogo_apoyo_pedidos(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim lista As wsDallavio.ListaPedidos
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim p() As wsDallavio.ListaPedidos
        p = ws.ListaPedidos(intdallavio_session, 0, Now, Now, 0, 0)
        dt.Columns.Add("INTDALLAVIO")
        dt.Columns.Add("INTCLIENTE")
        dt.Columns.Add("CLIENTE")
        dt.Columns.Add("INTAREA")
        dt.Columns.Add("SUCURSAL")
        dt.Columns.Add("DBLLITROS")
        dt.Columns.Add("INTPRODUCTO")
        dt.Columns.Add("PRODUCTO")
        dt.Columns.Add("FECHA_SOLICITADA")
        dt.Columns.Add("DOMICLIO")
        dt.Columns.Add("COMENTARIO")
        dt.Columns.Add("IEPS")
        dt.Columns.Add("PRECIO")
        dt.Columns.Add("INTPEDIDO")
        dt.Columns.Add("INTESTATUS")
        For Each lista In p
            dr = dt.NewRow
            dr(0) = lista.intDallavio
            dr(1) = lista.intcliente
            dr(2) = lista.nombre_cliente
            dr(3) = lista.intArea
            dr(4) = lista.nombre_sucursal
            ' Numbers are formatted to text here: litros and PRECIO with 2 decimals and IEPS with
            ' 4. For example, 1500 becomes "1,500.00" under a culture that groups with commas. The
            ' date is cut to dd/MM/yyyy, which drops the time.
            dr(5) = FormatNumber(lista.intLitros, 2)
            dr(6) = lista.intProducto
            dr(7) = lista.nombre_producto
            dr(8) = Format(lista.datFechaSolicitadaEntrega, "dd/MM/yyyy")
            dr(9) = lista.strDomicilioentrega
            dr(10) = lista.strcomentario
            dr(11) = FormatNumber(lista.IEPS, 4)
            dr(12) = FormatNumber(lista.PRECIO, 2)
            ' INTPEDIDO is filled from intfolio.
            dr(13) = lista.intfolio
            dr(14) = lista.intestatus
            dt.Rows.Add(dr)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' Eight of the fifteen columns are hidden. CLIENTE, SUCURSAL, DBLLITROS, PRODUCTO,
        ' FECHA_SOLICITADA, DOMICLIO and COMENTARIO remain visible.
        dg.Columns("INTDALLAVIO").Visible = False
        dg.Columns("IEPS").Visible = False
        dg.Columns("PRECIO").Visible = False
        dg.Columns("INTCLIENTE").Visible = False
        dg.Columns("INTAREA").Visible = False
        dg.Columns("INTPRODUCTO").Visible = False
        dg.Columns("INTPEDIDO").Visible = False
        dg.Columns("INTESTATUS").Visible = False
        ' Colouring walks dg.Rows, so it must follow the DataSource assignment. Hidden cells still
        ' hold their values, which is what lets INTESTATUS drive the colour.
        For Each r As DataGridViewRow In dg.Rows
            ' The cell holds text, so the test compares against the string "1". Status 1 gives a
            ' white row; any other value, such as "0" or "2", gives light yellow.
            If r.Cells("INTESTATUS").Value <> "1" Then
                r.DefaultCellStyle.BackColor = Color.LightYellow
            Else
                r.DefaultCellStyle.BackColor = Color.White
            End If
        Next
    End Sub
    'LLENA FACTURADOS REMISION
    Public Sub llenar_factura_remision(ByVal dg As DataGridView, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivaretencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer)
        ' Requests the invoice lines for remision idremision and shows them in dg. Which service
        ' method is used depends on inttipoRemision; every other argument is passed through
        ' unchanged.
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim f As wsDallavio.FacturacionXRemision
        ' The totals are reset before the service call. A failure before any line is read
        ' therefore leaves them at zero instead of holding a previous invoice's sums.
        Globales.suma_iva = 0
        Globales.suma_subtotal = 0
        Try
            Dim facturadass() As wsDallavio.FacturacionXRemision
            ' inttipoRemision is shared state, not a parameter. Values 7 and 9 route to
            ' ws.FacturacionDistribuidor and any other value to ws.FacturacionXRemisionV5, both
            ' with the same argument list.
            If inttipoRemision <> 7 And inttipoRemision <> 9 Then
                facturadass = ws.FacturacionXRemisionV5(intdallavio_session, retencion, maniobra, ivaretencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente)
            Else
                facturadass = ws.FacturacionDistribuidor(intdallavio_session, retencion, maniobra, ivaretencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente)

            End If

            dt.Columns.Add("Partida")
            dt.Columns.Add("Descripcion")
            dt.Columns.Add("Unidad")
            dt.Columns.Add("Cantidad")
            dt.Columns.Add("Precio")
            dt.Columns.Add("IEPS")
            dt.Columns.Add("IVA")
            dt.Columns.Add("Precio SIN IVA")
            dt.Columns.Add("Total IVA")
            dt.Columns.Add("Subtotal")
            dt.Columns.Add("Retencion")
            dt.Columns.Add("Accion")
            For Each f In facturadass
                dr = dt.NewRow
                dr(0) = f.partida
                dr(1) = f.descripcion
                dr(2) = f.unidad
                dr(3) = f.cantidad
                dr(4) = f.precio
                dr(5) = f.ieps
                dr(6) = f.iva
                dr(7) = f.precio_siniva
                dr(8) = f.totaliva
                dr(9) = f.subtotal
                dr(10) = f.retencion
                dr(11) = f.accion
                ' CType converts each line's subtotal and totaliva to Double before adding them.
                ' For example, subtotals 100 and 50.5 make suma_subtotal 150.5. A value that
                ' cannot convert throws and lands in the Catch with the sums only partly built.
                Globales.suma_subtotal += CType(f.subtotal, Double)
                Globales.suma_iva += CType(f.totaliva, Double)
                ' retencion_flete is overwritten, not summed, so after the loop it holds the last
                ' line's retention. With no lines it keeps whatever value it had before.
                Globales.retencion_flete = CType(f.retencion, Double)
                dt.Rows.Add(dr)
            Next
            ' Unidad stays visible here, unlike in llenar_factura_directa and
            ' facturacion_condignacion, which hide it.
            dg.DataSource = dt
            dg.Columns("IEPS").Visible = False
            dg.Columns("Retencion").Visible = False
            dg.Columns("Accion").Visible = False
            dg.Columns("Partida").Visible = False
            dg.Columns("Precio").Visible = False
            dg.Columns("IVA").Visible = False
            dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the string from ws.FacturacionConsignacion without parsing or checking it. It
    ''' touches neither a grid nor the Globales totals, and facturar is passed as a Double here
    ''' rather than a Boolean.
    ''' </summary>
    Public Function Facturacion_Consignacion(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Double, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal Fecha As Date)
        Dim respuesta As String = ""

        respuesta = ws.FacturacionConsignacion(intdallavio_session, intCliente, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, operador, unidad, sellos, entrega.ToString, Fecha)
        Return respuesta
    End Function

    ''' <summary>
    ''' Builds a direct invoice from five quantity/product slots through ws.FacturacionDirectaV3,
    ''' which also receives Frontera, and shows the returned lines. There is no Try, so a service or
    ''' conversion error reaches the caller after the totals have already been reset.
    ''' </summary>
    Public Sub llenar_factura_directa(ByVal dg As DataGridView, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivaretencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As String, ByVal cant2 As String, ByVal cant3 As String, ByVal cant4 As String, ByVal cant5 As String, ByVal prod1 As String, ByVal prod2 As String, ByVal prod3 As String, ByVal prod4 As String, ByVal prod5 As String, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal fecha As Date, ByVal Frontera As Integer)
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim f As wsDallavio.FacturacionXRemision
        Globales.suma_iva = 0
        Globales.suma_subtotal = 0

        ' Each product slot strips only its own prefix, F3: through F7: for slots 1 to 5. For
        ' example, "F3:12" in prod1 becomes "12", but "F4:12" in prod1 is left unchanged. Replace
        ' removes every occurrence of the prefix, not only a leading one.
        prod1 = Replace(prod1, "F3:", "")
        prod2 = Replace(prod2, "F4:", "")
        prod3 = Replace(prod3, "F5:", "")
        prod4 = Replace(prod4, "F6:", "")
        prod5 = Replace(prod5, "F7:", "")
        ' Stripping runs first, so a slot that held only its prefix also ends up as "0". Empty
        ' products and quantities are sent as "0"; only the empty string is replaced, so a value
        ' of spaces passes through unchanged.
        If prod1 = "" Then
            prod1 = "0"
        End If

        If prod2 = "" Then
            prod2 = "0"
        End If

        If prod3 = "" Then
            prod3 = "0"
        End If

        If prod4 = "" Then
            prod4 = "0"
        End If
        If prod5 = "" Then
            prod5 = "0"
        End If

        If cant1 = "" Then
            cant1 = "0"
        End If

        If cant2 = "" Then
            cant2 = "0"
        End If
        If cant3 = "" Then
            cant3 = "0"
        End If
        If cant4 = "" Then
            cant4 = "0"
        End If
        If cant5 = "" Then
            cant5 = "0"
        End If

        Dim facturadass() As wsDallavio.FacturacionXRemision
        ' Quantities and products are passed as strings in slot order, pairing cant1 with prod1
        ' and so on through the fifth slot.
        facturadass = ws.FacturacionDirectaV3(intdallavio_session, retencion, maniobra, ivaretencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega.ToString, fecha, Frontera)
        dt.Columns.Add("Partida")
        dt.Columns.Add("Descripcion")
        dt.Columns.Add("Unidad")
        dt.Columns.Add("Cantidad")
        dt.Columns.Add("Precio")
        dt.Columns.Add("IEPS")
        dt.Columns.Add("IVA")
        dt.Columns.Add("Precio SIN IVA")
        dt.Columns.Add("Total IVA")
        dt.Columns.Add("Subtotal")
        dt.Columns.Add("Retencion")
        dt.Columns.Add("Accion")
        For Each f In facturadass
            dr = dt.NewRow
            dr(0) = f.partida
            dr(1) = f.descripcion
            dr(2) = f.unidad
            dr(3) = f.cantidad
            dr(4) = f.precio
            dr(5) = f.ieps
            dr(6) = f.iva
            dr(7) = f.precio_siniva
            dr(8) = f.totaliva
            dr(9) = f.subtotal
            dr(10) = f.retencion
            dr(11) = f.accion
            ' Each line adds to the totals reset at the top of the method, while retencion_flete
            ' ends at the last line's retention.
            Globales.suma_subtotal += CType(f.subtotal, Double)
            Globales.suma_iva += CType(f.totaliva, Double)
            Globales.retencion_flete = CType(f.retencion, Double)
            dt.Rows.Add(dr)
        Next
        dg.DataSource = dt
        ' Unidad is also hidden here, so only Descripcion, Cantidad, Precio SIN IVA, Total IVA and
        ' Subtotal stay visible.
        dg.Columns("Unidad").Visible = False
        dg.Columns("IEPS").Visible = False
        dg.Columns("Retencion").Visible = False
        dg.Columns("Accion").Visible = False
        dg.Columns("Partida").Visible = False
        dg.Columns("Precio").Visible = False
        dg.Columns("IVA").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Prepares the inputs and displays the result the same way as llenar_factura_directa, but
    ''' calls ws.FacturacionDirectaV2, which takes no Frontera argument. As there, there is no Try.
    ''' </summary>
    Public Sub facturacion_condignacion(ByVal dg As DataGridView, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivaretencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As String, ByVal cant2 As String, ByVal cant3 As String, ByVal cant4 As String, ByVal cant5 As String, ByVal prod1 As String, ByVal prod2 As String, ByVal prod3 As String, ByVal prod4 As String, ByVal prod5 As String, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal fecha As Date)
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim f As wsDallavio.FacturacionXRemision
        Globales.suma_iva = 0
        Globales.suma_subtotal = 0

        ' The same slot-specific prefix stripping applies: "F5:" is removed only from prod3. The
        ' empty-to-"0" substitution that follows also matches llenar_factura_directa.
        prod1 = Replace(prod1, "F3:", "")
        prod2 = Replace(prod2, "F4:", "")
        prod3 = Replace(prod3, "F5:", "")
        prod4 = Replace(prod4, "F6:", "")
        prod5 = Replace(prod5, "F7:", "")
        If prod1 = "" Then
            prod1 = "0"
        End If

        If prod2 = "" Then
            prod2 = "0"
        End If

        If prod3 = "" Then
            prod3 = "0"
        End If

        If prod4 = "" Then
            prod4 = "0"
        End If
        If prod5 = "" Then
            prod5 = "0"
        End If

        If cant1 = "" Then
            cant1 = "0"
        End If

        If cant2 = "" Then
            cant2 = "0"
        End If
        If cant3 = "" Then
            cant3 = "0"
        End If
        If cant4 = "" Then
            cant4 = "0"
        End If
        If cant5 = "" Then
            cant5 = "0"
        End If

        Dim facturadass() As wsDallavio.FacturacionXRemision
        ' Quantities and products go to the service in slot order, each cant paired with the prod
        ' of the same number.
        facturadass = ws.FacturacionDirectaV2(intdallavio_session, retencion, maniobra, ivaretencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega.ToString, fecha)
        dt.Columns.Add("Partida")
        dt.Columns.Add("Descripcion")
        dt.Columns.Add("Unidad")
        dt.Columns.Add("Cantidad")
        dt.Columns.Add("Precio")
        dt.Columns.Add("IEPS")
        dt.Columns.Add("IVA")
        dt.Columns.Add("Precio SIN IVA")
        dt.Columns.Add("Total IVA")
        dt.Columns.Add("Subtotal")
        dt.Columns.Add("Retencion")
        dt.Columns.Add("Accion")
        For Each f In facturadass
            dr = dt.NewRow
            dr(0) = f.partida
            dr(1) = f.descripcion
            dr(2) = f.unidad
            dr(3) = f.cantidad
            dr(4) = f.precio
            dr(5) = f.ieps
            dr(6) = f.iva
            dr(7) = f.precio_siniva
            dr(8) = f.totaliva
            dr(9) = f.subtotal
            dr(10) = f.retencion
            dr(11) = f.accion
            ' Totals accumulate as in the other invoice fills, so suma_subtotal and suma_iva
            ' describe only this call's lines.
            Globales.suma_subtotal += CType(f.subtotal, Double)
            Globales.suma_iva += CType(f.totaliva, Double)
            Globales.retencion_flete = CType(f.retencion, Double)
            dt.Rows.Add(dr)
        Next
        dg.DataSource = dt
        dg.Columns("Unidad").Visible = False
        dg.Columns("IEPS").Visible = False
        dg.Columns("Retencion").Visible = False
        dg.Columns("Accion").Visible = False
        dg.Columns("Partida").Visible = False
        dg.Columns("Precio").Visible = False
        dg.Columns("IVA").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Shows invoice lines from ws.FacturacionXRemision_galones, passing facturada in the position
    ''' where llenar_factura_remision passes dia_siguiente. There is no inttipoRemision branch and
    ''' no Try, so errors reach the caller.
    ''' </summary>
    Public Sub llenar_factura_remision_galones(ByVal dg As DataGridView, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivaretencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal facturada As Integer)
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim f As wsDallavio.FacturacionXRemision
        Globales.suma_iva = 0
        Globales.suma_subtotal = 0
        Dim facturadass() As wsDallavio.FacturacionXRemision
        facturadass = ws.FacturacionXRemision_galones(intdallavio_session, retencion, maniobra, ivaretencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, facturada)
        dt.Columns.Add("Partida")
        dt.Columns.Add("Descripcion")
        dt.Columns.Add("Unidad")
        dt.Columns.Add("Cantidad")
        dt.Columns.Add("Precio")
        dt.Columns.Add("IEPS")
        dt.Columns.Add("IVA")
        dt.Columns.Add("Precio SIN IVA")
        dt.Columns.Add("Total IVA")
        dt.Columns.Add("Subtotal")
        dt.Columns.Add("Retencion")
        dt.Columns.Add("Accion")
        For Each f In facturadass
            dr = dt.NewRow
            dr(0) = f.partida
            dr(1) = f.descripcion
            dr(2) = f.unidad
            dr(3) = f.cantidad
            dr(4) = f.precio
            dr(5) = f.ieps
            dr(6) = f.iva
            dr(7) = f.precio_siniva
            dr(8) = f.totaliva
            dr(9) = f.subtotal
            dr(10) = f.retencion
            dr(11) = f.accion
            ' suma_subtotal and suma_iva are cleared before the service call, so they hold only
            ' this invoice's lines.
            Globales.suma_subtotal += CType(f.subtotal, Double)
            Globales.suma_iva += CType(f.totaliva, Double)
            ' Only the last line's retention survives the loop. For example, retentions 4 then 0
            ' leave retencion_flete at 0.
            Globales.retencion_flete = CType(f.retencion, Double)
            dt.Rows.Add(dr)
        Next
        ' Unidad stays visible, as in llenar_factura_remision. The hidden set is otherwise the
        ' same as in the other invoice fills.
        dg.DataSource = dt
        dg.Columns("IEPS").Visible = False
        dg.Columns("Retencion").Visible = False
        dg.Columns("Accion").Visible = False
        dg.Columns("Partida").Visible = False
        dg.Columns("Precio").Visible = False
        dg.Columns("IVA").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

End Module
