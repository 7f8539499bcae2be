' Turns results from the Dallavio web service into DataTables for printed reports, with one
' function per report. Each table builder first names its columns, then calls one method on the
' shared Globales.ws client, then copies every returned record into a new row, so an empty result
' gives a table with its columns and no rows. Most builders also stamp each row with caption text
' from the session globals and their own arguments: generation time, machine, user, branch and up
' to three filter lines. One function returns only a summed volume, and the notes and station
' reports hand the service result to ConvertToDataTable and just rename the table. No function
' catches exceptions, so service faults and unparsable date strings reach the caller.
Imports System.Math
Imports RG.Controls.Util.RGNumber
Imports Fenmebex.wsDallavio
Imports System.Web.Services.Protocols

Partial Module Functions

    ''' <summary>
    ''' Builds the vehicle list for the logged-in branch. With no As clause the caller receives an
    ''' Object holding the DataTable. Every column here is added without a type, so each holds
    ''' String values; intActivo, for example, lands in Estatus as its text form rather than as a
    ''' number.
    ''' </summary>
    Function reporte_unidades()
        Dim ws_unidades() As wsDallavio.Vehiculos
        Dim dt_unidades As New DataTable
        Dim rows_unidades As DataRow

        dt_unidades.TableName = "dtUnidades"
        With dt_unidades
            .Columns.Add("NoEcnonmico")
            .Columns.Add("TipoUnidad")
            .Columns.Add("Marca")
            .Columns.Add("Modelo")
            .Columns.Add("Serie")
            .Columns.Add("Placas")
            .Columns.Add("Estatus")
            .Columns.Add("Planta")
            .Columns.Add("Observaciones")
            .Columns.Add("fecha_reporte")
        End With

        ' The branch comes from Globales.intdallavio_session and not from an argument, so this
        ' list always follows the session. If the call returned Nothing, the For Each below would
        ' throw a NullReferenceException rather than yield an empty table.
        ws_unidades = Globales.ws.Vehiculo(Globales.intdallavio_session, "")


        For Each unidad As wsDallavio.Vehiculos In ws_unidades
            rows_unidades = dt_unidades.NewRow
            With unidad
                rows_unidades("NoEcnonmico") = .strEcnonmico
                rows_unidades("TipoUnidad") = .Tipo
                rows_unidades("Marca") = .strMarca
                rows_unidades("Modelo") = .strModelo
                rows_unidades("Serie") = .Serie
                rows_unidades("Placas") = .strPlacas
                rows_unidades("Estatus") = .intActivo
                rows_unidades("Planta") = .planta
                rows_unidades("Observaciones") = .Observacion
                ' This caption uses the service's own fecha_reporte for each record, not the local
                ' clock that the other reports read with Now, and it has no space after the colon.
                rows_unidades("fecha_reporte") = "Fecha de Consulta:" & .fecha_reporte
            End With

            dt_unidades.Rows.Add(rows_unidades)
        Next
        Return dt_unidades

    End Function

    ''' <summary>
    ''' Builds the fuel purchase list and also binds it to dg, so the grid shows the returned table
    ''' itself and edits made through the grid land in that same table. The filter arguments are
    ''' forwarded unchanged; only dg is used locally.
    ''' </summary>
    Function reporte_compra_pipas(ByVal dallavio As Integer, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal producto As String, ByVal vehiculo As String, ByVal siic As String, ByVal operador As String, ByVal tad As String, dg As DataGridView, ByVal numerofactura As String)
        Dim ws_compras_pemex() As wsDallavio.ComprasPemex
        Dim dt_compras_pemex As New DataTable
        Dim rows_compras_pemex As DataRow

        dt_compras_pemex.TableName = "dtComprasPemex"
        With dt_compras_pemex
            .Columns.Add("NumeroRemision")
            .Columns.Add("NumeroFactura")
            .Columns.Add("FechaFactura")
            ' Only VolumenFacturadoM3 is typed Decimal, so it is the one column that sorts and
            ' totals as a number; every other column holds text.
            .Columns.Add("VolumenFacturadoM3", GetType(Decimal))
            .Columns.Add("Nombrechofer")
            .Columns.Add("ClaveVehiculo")
            .Columns.Add("fecha_reporte")
            .Columns.Add("producto")
            .Columns.Add("Cliente")
            .Columns.Add("Maquina")
            .Columns.Add("Usuario")
            .Columns.Add("SucursalDallavio")
            .Columns.Add("Filtro1")
            .Columns.Add("Filtro2")
            .Columns.Add("Filtro3")

        End With

        ' reporte_compra_pipas_dallavio makes the identical call, so the table here and the total
        ' there describe the same rows only while both receive the same arguments.
        ws_compras_pemex = Globales.ws.ComprasPemex(dallavio, fecha1, fecha2, producto, vehiculo, siic, operador, tad, numerofactura)

        For Each compra As wsDallavio.ComprasPemex In ws_compras_pemex
            rows_compras_pemex = dt_compras_pemex.NewRow
            With compra
                rows_compras_pemex("NumeroRemision") = .numeroremision
                rows_compras_pemex("NumeroFactura") = .numerofactura
                rows_compras_pemex("FechaFactura") = .fechafactura
                rows_compras_pemex("VolumenFacturadoM3") = .volumen
                rows_compras_pemex("Nombrechofer") = .chofer
                rows_compras_pemex("ClaveVehiculo") = .clave
                rows_compras_pemex("fecha_reporte") = "Fecha de generación:" & .fecha_reporte
                rows_compras_pemex("producto") = .producto
                rows_compras_pemex("Cliente") = .siic
                ' These three captions are the same on every row. The branch caption uses
                ' Globales.dallavio_session, not the dallavio argument, so it can name a different
                ' branch from the one queried.
                rows_compras_pemex("Maquina") = "Maquina que procesó: " & Globales.maquina_session
                rows_compras_pemex("Usuario") = "Usuario en sessión:" & Globales.usuario_session
                rows_compras_pemex("SucursalDallavio") = "Sucursal:" & Globales.dallavio_session
                ' Both dates are written as dd-MM-yyyy, giving Periodo: followed by the start
                ' date, " al " and the end date, with no space after the colon. Filtro2 and
                ' Filtro3 stay empty for this report.
                rows_compras_pemex("Filtro1") = "Periodo:" & fecha1.ToString("dd-MM-yyyy") & " al " & fecha2.ToString("dd-MM-yyyy")
                rows_compras_pemex("Filtro2") = ""
                rows_compras_pemex("Filtro3") = ""

            End With

            dt_compras_pemex.Rows.Add(rows_compras_pemex)
        Next

        ' Binding comes first because the columns looked up below exist in dg only once it has
        ' generated them from the table, and their names must match those added above. Ten are
        ' hidden, leaving NumeroFactura, FechaFactura, VolumenFacturadoM3, Nombrechofer and
        ' ClaveVehiculo visible.
        dg.DataSource = dt_compras_pemex
        dg.Columns("NumeroRemision").Visible = False
        dg.Columns("Filtro3").Visible = False
        dg.Columns("Filtro2").Visible = False
        dg.Columns("Filtro1").Visible = False
        dg.Columns("SucursalDallavio").Visible = False
        dg.Columns("Usuario").Visible = False
        dg.Columns("Maquina").Visible = False
        dg.Columns("Cliente").Visible = False
        dg.Columns("producto").Visible = False
        dg.Columns("fecha_reporte").Visible = False
        ' Fill stretches the five visible columns to share the full grid width instead of sizing
        ' each one to its content.
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Return dt_compras_pemex

    End Function
    ''' <summary>
    ''' Sums volumen over every purchase that matches the same filters as reporte_compra_pipas and
    ''' returns the total as a Double inside an Object. No table is built.
    ''' </summary>
    Function reporte_compra_pipas_dallavio(ByVal dallavio As Integer, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal producto As String, ByVal vehiculo As String, ByVal siic As String, ByVal operador As String, ByVal tad As String, ByVal numerofactura As String)
        Dim ws_compras_pemex() As wsDallavio.ComprasPemex
        Dim total As Double = 0

        ws_compras_pemex = Globales.ws.ComprasPemex(dallavio, fecha1, fecha2, producto, vehiculo, siic, operador, tad, numerofactura)

        For Each compra As wsDallavio.ComprasPemex In ws_compras_pemex
            ' Example: volumes of 10.5, 4.25 and 0 give 14.75. An empty result leaves total at its
            ' starting 0.
            total += compra.volumen
        Next

        Return total

    End Function
    ''' <summary>
    ''' Builds the invoice list. The two date strings go to the service unparsed, while the Filtro1
    ''' caption parses them with CDate inside the loop, so an unparsable date throws here only when
    ''' at least one row comes back.
    ''' </summary>
    Function reporte_listado_facturas(ByVal dallavio As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal intcliente As Integer, ByVal factura_inicial As Double, ByVal factura_final As Double, ByVal tipo As String, ByVal intestatus As Integer, ByVal orden As Integer, ByVal fecha_inicial As String, ByVal fecha_final As String)
        Dim ws_listado_facturas() As wsDallavio.ListadoFacturas
        Dim dt_listado_facturas As New DataTable
        Dim rows_listado_facturas As DataRow

        dt_listado_facturas.TableName = "dtListadoFacturas"
        With dt_listado_facturas
            .Columns.Add("intEmpresa")
            .Columns.Add("strEmpresa")
            .Columns.Add("Fecha")
            .Columns.Add("intTipoConsumo")
            .Columns.Add("strTipoConsumo")
            .Columns.Add("LetraFolio")
            .Columns.Add("Factura")
            .Columns.Add("Cliente")
            .Columns.Add("Subtotal")
            .Columns.Add("MontoIVA")
            ' Only Total and SaldoPendiente are typed Decimal. Subtotal and MontoIVA are text
            ' columns, so numeric sorting and totals work only on the first two.
            .Columns.Add("Total", GetType(Decimal))
            .Columns.Add("SaldoPendiente", GetType(Decimal))
            .Columns.Add("intEstatus")
            .Columns.Add("SucursalDallavio")
            .Columns.Add("FechaReporte")
            .Columns.Add("Maquina")
            .Columns.Add("Usuario")
            .Columns.Add("Filtro1")
            .Columns.Add("Filtro2")
            .Columns.Add("Filtro3")
        End With

        ws_listado_facturas = Globales.ws.ListadoFacturas(dallavio, intempresa, intcliente, factura_inicial, factura_final, tipo, intestatus, orden, fecha_inicial, fecha_final)


        For Each listado As wsDallavio.ListadoFacturas In ws_listado_facturas
            rows_listado_facturas = dt_listado_facturas.NewRow
            With listado
                rows_listado_facturas("intEmpresa") = .intempresa
                rows_listado_facturas("strEmpresa") = .strempresa
                ' Fecha is stored as dd-MM-yyyy text, so sorting this column orders rows by day
                ' before month and not by date.
                rows_listado_facturas("Fecha") = .fecha.ToString("dd-MM-yyyy")
                ' Now is read again for each row, so rows from one run can carry different times.
                ' The date is turned into text using the current culture's default format.
                rows_listado_facturas("FechaReporte") = "Fecha de generación:" & Now
                rows_listado_facturas("intTipoConsumo") = .inttipoconsumo
                rows_listado_facturas("strTipoConsumo") = .strtipoconsumo
                rows_listado_facturas("LetraFolio") = .strletrafolio
                rows_listado_facturas("Factura") = .dblfactura
                rows_listado_facturas("Cliente") = .cliente
                rows_listado_facturas("Subtotal") = .subtotal
                rows_listado_facturas("MontoIVA") = .montoiva
                rows_listado_facturas("Total") = .total
                rows_listado_facturas("SaldoPendiente") = .saldopendiente
                rows_listado_facturas("intEstatus") = .estatus
                rows_listado_facturas("Maquina") = "Maquina que procesó: " & Globales.maquina_session
                rows_listado_facturas("Usuario") = "Usuario en sessión:" & Globales.usuario_session
                ' The branch caption comes from each invoice's strempresa rather than the session,
                ' so a result that spans several companies shows a different branch on different
                ' rows.
                rows_listado_facturas("SucursalDallavio") = "Sucursal:" & .strempresa
                ' CDate parses the strings with the current culture, so the same text can give a
                ' different date, or fail, on a machine with other regional settings.
                rows_listado_facturas("Filtro1") = "Periodo:" & CDate(fecha_inicial).ToString("dd-MM-yyyy") & " al " & CDate(fecha_final).ToString("dd-MM-yyyy")
                rows_listado_facturas("Filtro2") = ""
                rows_listado_facturas("Filtro3") = ""

            End With
            dt_listado_facturas.Rows.Add(rows_listado_facturas)
        Next
        Return dt_listado_facturas
    End Function
    ''' <summary>
    ''' nombre_dallavio is used only for the branch caption. The branch id sent to the service is
    ''' dallavio.
    ''' </summary>
    Function reporte_ventas_x_litro(ByVal dallavio As Integer, ByVal fecha_inicial As String, ByVal fecha_final As String, ByVal producto As Integer, ByVal cliente As Integer, ByVal nombre_dallavio As String)
        Dim ws_ventas As wsDallavio.ReporteVentasXLitro()
        Dim dt_ventas As New DataTable
        Dim rows_ventas As DataRow

        dt_ventas.TableName = "dtVentasXLitro"
        With dt_ventas
            .Columns.Add("Factura")
            .Columns.Add("Fecha")
            .Columns.Add("Cliente")
            .Columns.Add("Producto")
            .Columns.Add("Cantidad", GetType(Decimal))
            .Columns.Add("Precio")
            .Columns.Add("TotalCIVA", GetType(Decimal))
            .Columns.Add("TipoFact")
            .Columns.Add("SucursalDallavio")
            .Columns.Add("FechaReporte")
            .Columns.Add("Maquina")
            .Columns.Add("Usuario")
            .Columns.Add("Filtro1")
            .Columns.Add("Filtro2")
            .Columns.Add("Filtro3")

        End With

        ' Both strings are parsed with CDate before the call, so a malformed date throws
        ' InvalidCastException before the service is reached. They are parsed again for Filtro1 on
        ' every row.
        ws_ventas = Globales.ws.VentasXLitro(dallavio, CDate(fecha_inicial), CDate(fecha_final), producto, cliente)

        For Each x As wsDallavio.ReporteVentasXLitro In ws_ventas
            rows_ventas = dt_ventas.NewRow
            With x
                rows_ventas("Factura") = .factura
                rows_ventas("Fecha") = .fecha
                rows_ventas("Cliente") = .cliente
                rows_ventas("Producto") = .producto
                rows_ventas("Cantidad") = .cantidad
                rows_ventas("Precio") = .precio
                rows_ventas("TotalCIVA") = .totalCIVA
                rows_ventas("TipoFact") = .TipoFac
                rows_ventas("FechaReporte") = "Fecha de generación:" & Now
                rows_ventas("Maquina") = "Maquina que procesó: " & Globales.maquina_session
                rows_ventas("Usuario") = "Usuario en sessión:" & Globales.usuario_session
                rows_ventas("SucursalDallavio") = "Sucursal:" & nombre_dallavio
                rows_ventas("Filtro1") = "Periodo:" & CDate(fecha_inicial).ToString("dd-MM-yyyy") & " al " & CDate(fecha_final).ToString("dd-MM-yyyy")
                If cliente = 0 Then
                    rows_ventas("Filtro2") = " Cliente : TODOS"
                Else
                    rows_ventas("Filtro2") = " Cliente : " & cliente
                End If
                rows_ventas("Filtro3") = "Tipo de Reporte: Ventas X Litro"

            End With
            dt_ventas.Rows.Add(rows_ventas)
        Next

        Return dt_ventas


    End Function

    ''' <summary>
    ''' Builds the collected-VAT listing for a client range. Both client bounds and intTipo go to
    ''' ReportesIVACobrado, but only the initial client appears in the captions. All of the amount
    ''' columns are typed Decimal.
    ''' </summary>
    Function reporte_ListadoIVACobrado(ByVal dallavio As Integer, ByVal fecha_inicial As String, ByVal fecha_final As String, ByVal lngClienteInicial As Integer, ByVal lngClienteFinal As Integer, ByVal intTipo As Integer)
        Dim ws_Listado_IVA As wsDallavio.ReporteIVACobrado()
        Dim dt_ListadoIVA As New DataTable
        Dim rows_ListadoIVA As DataRow

        dt_ListadoIVA.TableName = "dtIVACobrado"
        With dt_ListadoIVA
            .Columns.Add("dblFactura")
            .Columns.Add("LF")
            .Columns.Add("Documento")
            .Columns.Add("lngCliente")
            .Columns.Add("Cliente")
            .Columns.Add("Fecha")
            .Columns.Add("Monto", GetType(Decimal))
            .Columns.Add("IvaCobrado", GetType(Decimal))
            .Columns.Add("TotalFact", GetType(Decimal))
            .Columns.Add("IvaFact", GetType(Decimal))
            .Columns.Add("DifIVA", GetType(Decimal))
            .Columns.Add("MontoFlete", GetType(Decimal))
            .Columns.Add("Retencionflete", GetType(Decimal))
            .Columns.Add("SucursalDallavio")
            .Columns.Add("FechaReporte")
            .Columns.Add("Maquina")
            .Columns.Add("Usuario")
            .Columns.Add("Filtro1")
            .Columns.Add("Filtro2")
            .Columns.Add("Filtro3")

        End With

        ' As in the other builders that take string dates, CDate runs before the call, so a bad
        ' date fails before any service traffic.
        ws_Listado_IVA = Globales.ws.ReportesIVACobrado(dallavio, CDate(fecha_inicial), CDate(fecha_final), lngClienteInicial, lngClienteFinal, intTipo)


        For Each x As wsDallavio.ReporteIVACobrado In ws_Listado_IVA
            rows_ListadoIVA = dt_ListadoIVA.NewRow
            With x
                rows_ListadoIVA("dblFactura") = .dblfactura
                rows_ListadoIVA("LF") = .LF
                rows_ListadoIVA("Documento") = .Documento
                rows_ListadoIVA("lngCliente") = .lngCliente
                rows_ListadoIVA("Cliente") = .Cliente
                rows_ListadoIVA("Fecha") = .Fecha
                rows_ListadoIVA("Monto") = .Monto
                rows_ListadoIVA("IvaCobrado") = .IvaCobrado
                rows_ListadoIVA("TotalFact") = .TotalFact
                rows_ListadoIVA("IvaFact") = .IvaFact
                rows_ListadoIVA("DifIVA") = .DifIVA
                rows_ListadoIVA("MontoFlete") = .MontoFlete
                ' The column was added as Retencionflete. This differently cased name still
                ' resolves because DataColumnCollection falls back to a case-insensitive match
                ' when no exact name exists, but adding a second column whose name differs only in
                ' case would make this lookup ambiguous.
                rows_ListadoIVA("RetencionFlete") = .RetencionFlete
                rows_ListadoIVA("FechaReporte") = "Fecha de generación:" & Now
                rows_ListadoIVA("Maquina") = "Maquina que procesó: " & Globales.maquina_session
                rows_ListadoIVA("Usuario") = "Usuario en sessión:" & Globales.usuario_session
                rows_ListadoIVA("SucursalDallavio") = "Sucursal:" & Globales.dallavio_session
                rows_ListadoIVA("Filtro1") = "Periodo:" & CDate(fecha_inicial).ToString("dd-MM-yyyy") & " al " & CDate(fecha_final).ToString("dd-MM-yyyy")
                If lngClienteInicial = 0 Then
                    rows_ListadoIVA("Filtro2") = " Cliente : TODOS"
                Else
                    rows_ListadoIVA("Filtro2") = " Cliente : " & lngClienteInicial
                End If
                rows_ListadoIVA("Filtro3") = "Tipo de Reporte: Listado de Iva Cobrado"

            End With
            dt_ListadoIVA.Rows.Add(rows_ListadoIVA)
        Next

        Return dt_ListadoIVA
    End Function


    ''' <summary>
    ''' Builds the general collections listing from Reporte_ListadoCobranza, using the same
    ''' arguments and captions as the VAT listing. Monto is the only Decimal column; bank, cheque
    ''' and type fields are kept as text.
    ''' </summary>
    Function reporte_Cartera(ByVal dallavio As Integer, ByVal fecha_inicial As String, ByVal fecha_final As String, ByVal lngClienteInicial As Integer, ByVal lngClienteFinal As Integer, ByVal intTipo As Integer)
        Dim ws_Listado_Cartera As wsDallavio.ReporteListadoCobranza()
        Dim dt_Cartera As New DataTable
        Dim rows_Cartera As DataRow

        dt_Cartera.TableName = "dtCartera"
        With dt_Cartera
            .Columns.Add("dblFactura")
            .Columns.Add("LF")
            .Columns.Add("Documento")
            .Columns.Add("lngCliente")
            .Columns.Add("Cliente")
            .Columns.Add("Fecha")
            .Columns.Add("Monto", GetType(Decimal))
            .Columns.Add("strTipoCyC")
            .Columns.Add("Tipo")
            .Columns.Add("intBanco")
            .Columns.Add("Banco")
            .Columns.Add("Cheque")
            .Columns.Add("SucursalDallavio")
            .Columns.Add("FechaReporte")
            .Columns.Add("Maquina")
            .Columns.Add("Usuario")
            .Columns.Add("Filtro1")
            .Columns.Add("Filtro2")
            .Columns.Add("Filtro3")

        End With

        ' The string dates are parsed here before the call and again for every row's Filtro1, so
        ' both parses must succeed under the current culture.
        ws_Listado_Cartera = Globales.ws.Reporte_ListadoCobranza(dallavio, CDate(fecha_inicial), CDate(fecha_final), lngClienteInicial, lngClienteFinal, intTipo)


        For Each x As wsDallavio.ReporteListadoCobranza In ws_Listado_Cartera
            rows_Cartera = dt_Cartera.NewRow
            With x
                rows_Cartera("dblFactura") = .dblfactura
                rows_Cartera("LF") = .LF
                rows_Cartera("Documento") = .Documento
                rows_Cartera("lngCliente") = .lngCliente
                rows_Cartera("Cliente") = .Cliente
                rows_Cartera("Fecha") = .Fecha
                rows_Cartera("Monto") = .Monto
                rows_Cartera("strTipoCyC") = .strTipoCyC
                rows_Cartera("Tipo") = .Tipo
                rows_Cartera("intBanco") = .intBanco
                rows_Cartera("Banco") = .Banco
                rows_Cartera("Cheque") = .Cheque
                rows_Cartera("FechaReporte") = "Fecha de generación:" & Now
                rows_Cartera("Maquina") = "Maquina que procesó: " & Globales.maquina_session
                rows_Cartera("Usuario") = "Usuario en sessión:" & Globales.usuario_session
                rows_Cartera("SucursalDallavio") = "Sucursal:" & Globales.dallavio_session
                rows_Cartera("Filtro1") = "Periodo:" & CDate(fecha_inicial).ToString("dd-MM-yyyy") & " al " & CDate(fecha_final).ToString("dd-MM-yyyy")
                If lngClienteInicial = 0 Then
                    rows_Cartera("Filtro2") = " Cliente : TODOS"
                Else
                    rows_Cartera("Filtro2") = " Cliente : " & lngClienteInicial
                End If
                rows_Cartera("Filtro3") = "Tipo de Reporte: Listado Cobranza General"

            End With
            dt_Cartera.Rows.Add(rows_Cartera)
        Next

        Return dt_Cartera
    End Function


    ''' <summary>
    ''' Builds the fuel-consumption report for one unit, or for all units when unidad is 0. The date
    ''' strings go to ReporteAutconsumos unparsed and are parsed with CDate only for Filtro1. pipa,
    ''' tanque, max_odometro, Odometro, Litros and Total are typed Decimal, while min_odometro and
    ''' Precio stay text.
    ''' </summary>
    Function reporte_Rendimientos(ByVal dallavio As Integer, ByVal unidad As Integer, ByVal fecha_inicial As String, ByVal fecha_final As String)
        Dim ws_ventas As wsDallavio.ReporteAutoconsumos()
        Dim dt_ventas As New DataTable
        Dim rows_ventas As DataRow

        dt_ventas.TableName = "dtRendimientos"

        With dt_ventas
            .Columns.Add("fecha")
            .Columns.Add("unidad")
            .Columns.Add("strDescripcion")
            .Columns.Add("pipa", GetType(Decimal))
            .Columns.Add("tanque", GetType(Decimal))
            .Columns.Add("Operador")
            .Columns.Add("min_odometro")
            .Columns.Add("max_odometro", GetType(Decimal))
            .Columns.Add("Odometro", GetType(Decimal))
            .Columns.Add("Litros", GetType(Decimal))
            .Columns.Add("Precio")
            .Columns.Add("Total", GetType(Decimal))
            .Columns.Add("SucursalDallavio")
            .Columns.Add("FechaReporte")
            .Columns.Add("Maquina")
            .Columns.Add("Usuario")
            .Columns.Add("Filtro1")
            .Columns.Add("Filtro2")
            .Columns.Add("Filtro3")

        End With

        ws_ventas = Globales.ws.ReporteAutconsumos(dallavio, unidad, fecha_inicial, fecha_final)

        For Each x As wsDallavio.ReporteAutoconsumos In ws_ventas
            rows_ventas = dt_ventas.NewRow
            With x
                rows_ventas("fecha") = .fecha
                rows_ventas("unidad") = .unidad
                rows_ventas("strDescripcion") = .descripcion
                rows_ventas("pipa") = .pipa
                rows_ventas("tanque") = .tanque
                rows_ventas("Operador") = .operador
                rows_ventas("min_odometro") = .min_odometro
                ' FormatNumber rounds max_odometro to two decimal places and returns text, unlike
                ' min_odometro, which is copied as it arrives.
                rows_ventas("max_odometro") = FormatNumber(.max_odometro, 2)
                rows_ventas("Odometro") = .odometro
                rows_ventas("Litros") = .litros
                rows_ventas("Precio") = .Precio
                rows_ventas("Total") = .total
                rows_ventas("FechaReporte") = "Fecha de generación:" & Now
                rows_ventas("Maquina") = "Maquina que procesó: " & Globales.maquina_session
                rows_ventas("Usuario") = "Usuario en sessión:" & Globales.usuario_session
                rows_ventas("SucursalDallavio") = "Sucursal:" & Globales.dallavio_session
                rows_ventas("Filtro1") = "Periodo:" & CDate(fecha_inicial).ToString("dd-MM-yyyy") & " al " & CDate(fecha_final).ToString("dd-MM-yyyy")
                ' Example: unidad 0 gives " Unidades : TODAS" in the plural, and unidad 12 gives "
                ' Unidad : 12".
                If unidad = 0 Then
                    rows_ventas("Filtro2") = " Unidades : TODAS"
                Else
                    rows_ventas("Filtro2") = " Unidad : " & unidad
                End If
                rows_ventas("Filtro3") = "Tipo de Reporte: Reporte de Rendimientos"

            End With
            dt_ventas.Rows.Add(rows_ventas)
        Next

        Return dt_ventas
    End Function


    ''' <summary>
    ''' Builds the collections-by-month listing. It has the same shape as reporte_Cartera plus
    ''' FechaMovto and a Decimal dblTotal, comes from Reporte_ListadoCobranzaMes and names its table
    ''' dtCartera_mes.
    ''' </summary>
    Function reporte_Cartera_mes(ByVal dallavio As Integer, ByVal fecha_inicial As String, ByVal fecha_final As String, ByVal lngClienteInicial As Integer, ByVal lngClienteFinal As Integer, ByVal intTipo As Integer)
        Dim ws_Listado_Cartera As wsDallavio.ReporteListadoCobranza_Mes()
        Dim dt_Cartera As New DataTable
        Dim rows_Cartera As DataRow

        dt_Cartera.TableName = "dtCartera_mes"
        With dt_Cartera
            .Columns.Add("dblFactura")
            .Columns.Add("LF")
            .Columns.Add("Documento")
            .Columns.Add("lngCliente")
            .Columns.Add("Cliente")
            .Columns.Add("Fecha")
            .Columns.Add("FechaMovto")
            .Columns.Add("Monto", GetType(Decimal))
            .Columns.Add("strTipoCyC")
            .Columns.Add("Tipo")
            .Columns.Add("intBanco")
            .Columns.Add("Banco")
            .Columns.Add("Cheque")
            .Columns.Add("dblTotal", GetType(Decimal))
            .Columns.Add("SucursalDallavio")
            .Columns.Add("FechaReporte")
            .Columns.Add("Maquina")
            .Columns.Add("Usuario")
            .Columns.Add("Filtro1")
            .Columns.Add("Filtro2")
            .Columns.Add("Filtro3")

        End With

        ws_Listado_Cartera = Globales.ws.Reporte_ListadoCobranzaMes(dallavio, CDate(fecha_inicial), CDate(fecha_final), lngClienteInicial, lngClienteFinal, intTipo)


        For Each x As wsDallavio.ReporteListadoCobranza_Mes In ws_Listado_Cartera
            rows_Cartera = dt_Cartera.NewRow
            With x
                rows_Cartera("dblFactura") = .dblfactura
                rows_Cartera("LF") = .LF
                rows_Cartera("Documento") = .Documento
                rows_Cartera("lngCliente") = .lngCliente
                rows_Cartera("Cliente") = .Cliente
                rows_Cartera("Fecha") = .Fecha
                rows_Cartera("Monto") = .Monto
                rows_Cartera("strTipoCyC") = .strTipoCyC
                rows_Cartera("Tipo") = .Tipo
                rows_Cartera("intBanco") = .intBanco
                rows_Cartera("Banco") = .Banco
                rows_Cartera("Cheque") = .Cheque
                ' dblTotal is the second Decimal column next to Monto, so both can be summed
                ' numerically in the report.
                rows_Cartera("dblTotal") = .dblTotal
                rows_Cartera("FechaMovto") = .FechaMovto
                rows_Cartera("FechaReporte") = "Fecha de generación:" & Now
                rows_Cartera("Maquina") = "Maquina que procesó: " & Globales.maquina_session
                rows_Cartera("Usuario") = "Usuario en sessión:" & Globales.usuario_session
                rows_Cartera("SucursalDallavio") = "Sucursal:" & Globales.dallavio_session
                rows_Cartera("Filtro1") = "Periodo:" & CDate(fecha_inicial).ToString("dd-MM-yyyy") & " al " & CDate(fecha_final).ToString("dd-MM-yyyy")
                If lngClienteInicial = 0 Then
                    rows_Cartera("Filtro2") = " Cliente : TODOS"
                Else
                    rows_Cartera("Filtro2") = " Cliente : " & lngClienteInicial
                End If
                rows_Cartera("Filtro3") = "Tipo de Reporte: Listado Cobranza x MES Facturado"

            End With
            dt_Cartera.Rows.Add(rows_Cartera)
        Next

        Return dt_Cartera
    End Function

    ''' <summary>
    ''' Returns whatever table ConvertToDataTable builds from the service's notes. The empty
    ''' DataTable created first is discarded when dtNotas is reassigned, and no caption columns are
    ''' added.
    ''' </summary>
    Function reporte_Notas_Remision(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal lngcliente As Integer, ByVal intestatus As String, ByVal maquina As String, ByVal usuario As String)
        Dim dtNotas As New DataTable

        ' The service gets the session branch, machine and user, not the dallavio, maquina and
        ' usuario arguments. Rows therefore follow the logged-in session whatever the caller
        ' passes.
        dtNotas = ConvertToDataTable(Globales.ws.Notas_x_remision(intdallavio_session, fecha_inicial, fecha_final, lngcliente, intestatus, maquina_session, usuario_session))
        ' The name is set after conversion, so it replaces any name the converted table carried.
        dtNotas.TableName = "dsDatos"

        Return dtNotas


    End Function

    ''' <summary>
    ''' Builds the tank notes list the same way as reporte_Notas_Remision, from Notas_x_tanque, and
    ''' names the result dsPistoleo.
    ''' </summary>
    Function reporte_Notas_Tanque(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal lngcliente As Integer, ByVal intestatus As String, ByVal maquina As String, ByVal usuario As String)
        Dim dtNotas As New DataTable

        ' As in reporte_Notas_Remision, the session values go to the service in place of the
        ' dallavio, maquina and usuario arguments.
        dtNotas = ConvertToDataTable(Globales.ws.Notas_x_tanque(intdallavio_session, fecha_inicial, fecha_final, lngcliente, intestatus, maquina_session, usuario_session))
        dtNotas.TableName = "dsPistoleo"

        Return dtNotas

    End Function

    ''' <summary>
    ''' Converts the station invoice list for the date range. dallavio is passed through to the
    ''' service.
    ''' </summary>
    Function reporte_EESS_PEMEX(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date)
        Dim dtEESS As New DataTable

        ' Unlike the notes reports, the dallavio argument itself reaches the service. No caption
        ' columns are added, so the table holds only what ConvertToDataTable produces.
        dtEESS = ConvertToDataTable(Globales.ws.ListadoFacturas_PEMEX(dallavio, fecha_inicial, fecha_final))
        dtEESS.TableName = "DataSet1"

        Return dtEESS


    End Function
    ''' <summary>
    ''' Works like reporte_EESS_PEMEX but calls ListadoFacturas_PEMEX_V2. Both name the table
    ''' DataSet1, so code that looks the table up by that name gets the same name from either
    ''' function.
    ''' </summary>
    Function reporte_EESS_PEMEX_V2(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date)
        Dim dtEESS As New DataTable

        dtEESS = ConvertToDataTable(Globales.ws.ListadoFacturas_PEMEX_V2(dallavio, fecha_inicial, fecha_final))
        dtEESS.TableName = "DataSet1"

        Return dtEESS


    End Function
End Module
