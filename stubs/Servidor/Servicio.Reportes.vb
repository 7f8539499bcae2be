' Stand-in for the company's web services, which can't be had here: the reports (ageing, invoice listings, IEPS,
' VAT collected, operators and vehicles) and the catalogs of the invoice listing, computed from the store.
' Invoices may carry intTipo (invoice type, 3 when absent or 0); litres and IEPS come from their lines (FacturasDetalle).
Imports Fenmebex.wsDallavio

Partial Public Class Servicio

    ''' <summary>One row per open invoice of the branch, filtered as AntiguedadXDIA (dia is a NODIAS bucket).</summary>
    Public Function Antiguedad(intDallavio As Integer, detallado As Integer, cliente As String, tipoCliente As String, dato5 As Integer, dia As String) As Antiguedad()
        Return FacturasConSaldo(intDallavio, cliente, tipoCliente, dia).OrderBy(Function(r) r!cliente).ThenBy(Function(r) r!vencimiento).Select(Function(r) Almacen.Llena(New Antiguedad With {.NODIAS = CStr(Cubeta(r!vencimiento))}, r)).ToArray()
    End Function

    Public Function Vehiculo(intDallavio As Integer, descripcion As String) As Vehiculos()
        Return Almacen.ToArray(Of Vehiculos)(Almacen.Filas("Vehiculos", Function(r) r!intDallavio = intDallavio AndAlso (CStr(r!strEcnonmico) & " " & r!strDescripcion).Contains(UCase(descripcion))))
    End Function

    Public Function Operadores(intDallavio As Integer, descripcion As String) As Operadores()
        Return Almacen.ToArray(Of Operadores)(Almacen.Filas("Operadores", Function(r) r!intDallavio = intDallavio AndAlso (r!nombre & " " & r!paterno & " " & r!materno).Contains(UCase(descripcion))))
    End Function

    Public Function Dallavios() As Dallavios()
        Return Almacen.Filas("Sucursales", Function(r) True).Select(Function(r) New Dallavios With {.intDallavio = r!intDallavio, .strDescripcion = r!strdallavio}).ToArray()
    End Function

    Public Function TiposFacturas() As CatalogoSimple()
        Return Almacen.ToArray(Of CatalogoSimple)(Almacen.Filas("TiposFacturas", Function(r) True))
    End Function

    Public Function EstatusFacturas() As CatalogoSimple()
        Return Almacen.ToArray(Of CatalogoSimple)(Almacen.Filas("EstatusFacturas", Function(r) True))
    End Function

    Public Function FacturasOrdenadasPor() As CatalogoSimple()
        Return Almacen.ToArray(Of CatalogoSimple)(Almacen.Filas("OrdenFacturas", Function(r) True))
    End Function

    ''' <summary>tipo is a comma list of invoice types; intCliente, intEstatus (1 live, 2 cancelled) and orden (1 folio, 2 date, 3 customer) 0 = any / folio.</summary>
    Public Function ListadoFacturas(intDallavio As Integer, intEmpresa As Integer, intCliente As Integer, facturaInicial As Double, facturaFinal As Double, tipo As String, intEstatus As Integer, orden As Integer, fechaInicial As String, fechaFinal As String) As ListadoFacturas()
        Dim tipos = Split(tipo, ",")
        Dim empresa = Almacen.Filas("Sucursales", Function(r) r!intDallavio = intEmpresa).Select(Function(r) CStr(r!strdallavio)).FirstOrDefault()
        Dim filas = Facturas(intDallavio, CDate(fechaInicial), CDate(fechaFinal), Function(r) (intCliente = 0 OrElse r!intCliente = intCliente) AndAlso r!folio >= facturaInicial AndAlso r!folio <= facturaFinal AndAlso
            tipos.Contains(CStr(Dato(r, "intTipo", 3))) AndAlso (intEstatus = 0 OrElse intEstatus = r!cancelado + 1), True)
        Return filas.OrderBy(Function(r) If(orden = 2, CDate(r!fecha).ToString("s"), If(orden = 3, CStr(r!cliente), CInt(r!folio).ToString("D10")))).Select(Function(r) New ListadoFacturas With {
            .intempresa = intEmpresa, .strempresa = empresa, .fecha = r!fecha, .inttipoconsumo = Dato(r, "intTipo", 3),
            .strtipoconsumo = Almacen.Filas("TiposFacturas", Function(t) t!ID = Dato(r, "intTipo", 3)).Select(Function(t) CStr(t!NOMBRE)).FirstOrDefault(),
            .strletrafolio = r!serie, .dblfactura = r!folio, .cliente = r!cliente, .subtotal = r!subtotal, .montoiva = r!montoiva, .total = r!total,
            .saldopendiente = r!saldopendiente, .estatus = r!cancelado + 1}).ToArray()
    End Function

    ''' <summary>Live invoices to stations (TipoCliente ESTACIONES) in the date range.</summary>
    Public Function ListadoFacturas_PEMEX(intDallavio As Integer, fechaInicial As Date, fechaFinal As Date) As ListadoFacturasPEMEX()
        Return Almacen.ToArray(Of ListadoFacturasPEMEX)(Facturas(intDallavio, fechaInicial, fechaFinal, Function(r) r!TipoCliente = "ESTACIONES").OrderBy(Function(r) r!folio))
    End Function

    ''' <summary>The same invoices summed by station.</summary>
    Public Function ListadoFacturas_PEMEX_V2(intDallavio As Integer, fechaInicial As Date, fechaFinal As Date) As VentasEntregaPEMEX()
        Return Facturas(intDallavio, fechaInicial, fechaFinal, Function(r) r!TipoCliente = "ESTACIONES").GroupBy(Function(r) CStr(r!cliente)).OrderBy(Function(g) g.Key).Select(Function(g) New VentasEntregaPEMEX With {
            .cliente = g.Key, .facturas = g.Count(), .subtotal = g.Sum(Function(r) CDbl(r!subtotal)), .montoiva = g.Sum(Function(r) CDbl(r!montoiva)), .total = g.Sum(Function(r) CDbl(r!total))}).ToArray()
    End Function

    ''' <summary>Live invoices of the date range with the litres (gallons as litres) and IEPS (quantity times the line's IEPS) of their fuel
    ''' lines (FacturasDetalle in LITRO or GALON), split into diesel and the rest (magna); the product is that of the first fuel line.</summary>
    Public Function ReportesIEPS(intDallavio As Integer, fechaInicial As String, fechaFinal As String) As RptIEPS()
        Return Facturas(intDallavio, CDate(fechaInicial), CDate(fechaFinal), Function(r) True).OrderBy(Function(r) r!fecha).Select(Function(r)
            Dim lineas = Almacen.Filas("FacturasDetalle", Function(d) d!serie = r!serie AndAlso d!folio = r!folio AndAlso (d!unidad = "LITRO" OrElse d!unidad = "GALON")).OrderBy(Function(d) d!partida).ToList()
            Dim diesel = lineas.Where(Function(d) CStr(d!descripcion).Contains("DIESEL")).ToList(), magna = lineas.Except(diesel).ToList()
            Dim litrosDe = Function(d As DataRow) CDbl(d!cantidad) * If(d!unidad = "GALON", GALON, 1), iepsDe = Function(d As DataRow) CDbl(d!cantidad) * CDbl(d!ieps)
            Dim litrosDiesel = diesel.Sum(litrosDe), litrosMagna = magna.Sum(litrosDe), litros = litrosDiesel + litrosMagna, iepsDiesel = Math.Round(diesel.Sum(iepsDe), 2), iepsMagna = Math.Round(magna.Sum(iepsDe), 2)
            Return New RptIEPS With {.strletrafolio = r!serie, .dblfactura = r!folio, .dblprecioU = If(litros = 0, 0, r!subtotal / litros), .FechaFactura = r!fecha,
                .fechaPago = r!fecha, .mesfactura = CDate(r!fecha).Month, .mespago = CStr(CDate(r!fecha).Month),
                .intproducto = Almacen.Filas("Productos", Function(p) lineas.Count > 0 AndAlso p!descripcion = lineas(0)!descripcion).Select(Function(p) CInt(p!id)).FirstOrDefault(),
                .LitrosDiesel = litrosDiesel, .LitrosMagna = litrosMagna, .dblsubtotal = r!subtotal, .ieps = iepsDiesel + iepsMagna,
                .dbliepsdiesel = iepsDiesel, .dbliepsmagna = iepsMagna, .intestatus = "VIGENTE"}
        End Function).ToArray()
    End Function

    ''' <summary>VAT of what was collected (total minus balance) on live invoices of customers clienteInicial..clienteFinal (0 = all) and type tipo (0 = all).</summary>
    Public Function ReportesIVACobrado(intDallavio As Integer, fechaInicial As Date, fechaFinal As Date, clienteInicial As Integer, clienteFinal As Integer, tipo As Integer) As ReporteIVACobrado()
        Return Facturas(intDallavio, fechaInicial, fechaFinal, Function(r) (clienteInicial = 0 OrElse (r!intCliente >= clienteInicial AndAlso r!intCliente <= clienteFinal)) AndAlso
            (tipo = 0 OrElse Dato(r, "intTipo", 3) = tipo) AndAlso r!total > r!saldopendiente).OrderBy(Function(r) r!folio).Select(Function(r)
            Dim cobrado = CDec(r!total - r!saldopendiente), iva = CDec(r!montoiva * (r!total - r!saldopendiente) / r!total)
            Return New ReporteIVACobrado With {.dblfactura = r!folio, .LF = r!serie, .Documento = "FACTURA", .lngCliente = r!intCliente, .Cliente = r!cliente, .Fecha = r!fecha,
                .Monto = cobrado, .IvaCobrado = Math.Round(iva, 2), .TotalFact = CDec(r!total), .IvaFact = CDec(r!montoiva), .DifIVA = Math.Round(CDec(r!montoiva) - iva, 2)}
        End Function).ToArray()
    End Function

    ''' <summary>Invoices of the branch dated fechaInicial..fechaFinal (days) that pass filtro; cancelled ones only when todas.</summary>
    Private Shared Function Facturas(intDallavio As Integer, fechaInicial As Date, fechaFinal As Date, filtro As Func(Of DataRow, Boolean), Optional todas As Boolean = False) As List(Of DataRow)
        Return Almacen.Filas("Facturas", Function(r) r!intDallavio = intDallavio AndAlso (todas OrElse r!cancelado = 0) AndAlso CDate(r!fecha).Date >= fechaInicial.Date AndAlso CDate(r!fecha).Date <= fechaFinal.Date AndAlso filtro(r))
    End Function

    Private Shared Function Dato(r As DataRow, columna As String, siNo As Object) As Object
        Return If(r.Table.Columns.Contains(columna) AndAlso Not IsDBNull(r(columna)) AndAlso CStr(r(columna)) <> "0", r(columna), siNo)
    End Function
End Class
