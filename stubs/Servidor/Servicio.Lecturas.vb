' Stand-in for the company's web services, which can't be had here: dispenser and tank readings, refills, the
' daily summary, Pemex purchases, consignment balances and tank levels, answered from the store; plus the
' TAD, fuel and SIIC lookups that the Pemex purchases report opens.
Imports Fenmebex.wsDallavio

Partial Public Class Servicio

    ''' <summary>Saves the hose's reading of the day (intLectura 0 = new, unless that hose already has one that day).</summary>
    Public Function GuardaLecturaGarza(intLectura As Integer, intDallavio As Integer, garza As Integer, fecha As Date, totalizadorInicial As Integer, totalizadorFinal As Integer, estatus As Integer, maquina As String, usuario As String) As String
        Dim fila = Almacen.Filas("LecturasGarza", Function(r) If(intLectura <> 0, r!intLectura = intLectura, r!intDallavio = intDallavio AndAlso r!garza = garza AndAlso r!fecha = fecha.Date)).FirstOrDefault()
        If fila Is Nothing Then fila = Almacen.Inserta("LecturasGarza", New With {.intLectura = Almacen.SiguienteId("LecturasGarza", "intLectura"), intDallavio, garza, .fecha = fecha.Date, .intInicial = 0, .intFinal = 0, .intActivo = 0, usuario, maquina})
        fila!intInicial = totalizadorInicial
        fila!intFinal = totalizadorFinal
        fila!intActivo = estatus
        Return "LECTURA " & fila!intLectura & " GUARDADA"
    End Function

    Public Function Lecturas(intDallavio As Integer, garza As Integer, fecha As Date) As Lectura()
        Return Almacen.ToArray(Of Lectura)(Almacen.Filas("LecturasGarza", Function(r) r!intDallavio = intDallavio AndAlso r!garza = garza AndAlso r!fecha = fecha.Date))
    End Function

    ''' <summary>The hose's last reading before that day.</summary>
    Public Function Lecturas_anterior(intDallavio As Integer, garza As Integer, fecha As Date) As Lectura()
        Return Almacen.ToArray(Of Lectura)(Almacen.Filas("LecturasGarza", Function(r) r!intDallavio = intDallavio AndAlso r!garza = garza AndAlso r!fecha < fecha.Date).OrderByDescending(Function(r) r!fecha).Take(1))
    End Function

    ''' <summary>Saves the tank's inventory of the day as intInicial (intLectura 0 = new, unless that tank already has one that day).</summary>
    Public Function GuardaLecturaInventario(intLectura As Integer, intDallavio As Integer, intTanque As Integer, fecha As Date, inventario As Integer, estatus As Integer, usuario As String, maquina As String) As String
        Dim fila = Almacen.Filas("LecturasInventario", Function(r) If(intLectura <> 0, r!intLectura = intLectura, r!intDallavio = intDallavio AndAlso r!intTanque = intTanque AndAlso r!fecha = fecha.Date)).FirstOrDefault()
        If fila Is Nothing Then fila = Almacen.Inserta("LecturasInventario", New With {.intLectura = Almacen.SiguienteId("LecturasInventario", "intLectura"), intDallavio, intTanque, .fecha = fecha.Date, .intInicial = 0, .intActivo = 0, usuario, maquina})
        fila!intInicial = inventario
        fila!intActivo = estatus
        Return "INVENTARIO " & fila!intLectura & " GUARDADO"
    End Function

    Public Function Lecturas_Inventario(intDallavio As Integer, intTanque As Integer, fecha As Date) As Lectura()
        Return Almacen.ToArray(Of Lectura)(Almacen.Filas("LecturasInventario", Function(r) r!intDallavio = intDallavio AndAlso r!intTanque = intTanque AndAlso r!fecha = fecha.Date))
    End Function

    ''' <summary>The branch's own tanks; the description starts with the id, which the inventory form reads back from it.</summary>
    Public Function Tanques_Inventario(intDallavio As Integer, descripcion As String) As Tanques()
        Dim lista = Almacen.ToArray(Of Tanques)(Almacen.Filas("Tanques", Function(r) r!intDallavio = intDallavio AndAlso r!foraneo = 0 AndAlso CStr(r!descripcion).Contains(UCase(descripcion))).OrderBy(Function(r) r!id))
        Array.ForEach(lista, Sub(t) t.descripcion = t.id & " - " & t.descripcion)
        Return lista
    End Function

    ''' <summary>Saves a refill (intRelleno 0 = new) and answers its number.</summary>
    Public Function GuardaRelleno(intRelleno As Integer, intDallavio As Integer, tipo As String, fecha As Date, hora As String, idVehiculo As Integer, economico As String, litros As Integer, temperatura As Double, cms As Double, sellos As String, estatus As Integer, usuario As String, maquina As String) As String
        Dim fila = Almacen.Filas("Rellenos", Function(r) r!intRelleno = intRelleno).FirstOrDefault()
        If fila Is Nothing Then fila = Almacen.Inserta("Rellenos", New With {.intRelleno = Almacen.SiguienteId("Rellenos", "intRelleno"), intDallavio, .strTipo = "", .fecha = Date.MinValue, .hora = "", .id_vehiculo = 0, .strnoeconomico = "", .litros = 0.0, .temperatura = 0.0, .inventario = 0.0, .sellos = "", .intActivo = 0, usuario, maquina})
        fila!strTipo = tipo : fila!fecha = fecha.Date : fila!hora = hora : fila!id_vehiculo = idVehiculo : fila!strnoeconomico = economico
        fila!litros = litros : fila!temperatura = temperatura : fila!inventario = cms : fila!sellos = sellos : fila!intActivo = estatus
        Return "RELLENO " & fila!intRelleno & " GUARDADO"
    End Function

    ''' <summary>The branch's active refills; descripcion is part of the vehicle's number, or the branch id the lookup passes.</summary>
    Public Function Rellenos(intDallavio As Integer, descripcion As String) As Rellenos()
        Return Almacen.ToArray(Of Rellenos)(Almacen.Filas("Rellenos", Function(r) r!intDallavio = intDallavio AndAlso r!intActivo = 1 AndAlso
            (descripcion = CStr(intDallavio) OrElse CStr(r!strnoeconomico).Contains(UCase(descripcion)))).OrderByDescending(Function(r) r!intRelleno))
    End Function

    ''' <summary>Active refills up to that day, oldest first (the summary keeps the last one's litres as the trucks' stock).</summary>
    Public Function Rellenos_anterior(intDallavio As Integer, descripcion As String, fecha As Date) As Rellenos()
        Return Almacen.ToArray(Of Rellenos)(Almacen.Filas("Rellenos", Function(r) r!intDallavio = intDallavio AndAlso r!intActivo = 1 AndAlso r!fecha <= fecha.Date AndAlso
            CStr(r!strnoeconomico).Contains(UCase(descripcion))).OrderBy(Function(r) r!fecha).ThenBy(Function(r) r!hora).ThenBy(Function(r) r!intRelleno))
    End Function

    ''' <summary>The day's figures: one row per hose read that day (or one row with no hose), each with the day's
    ''' remisiones (Salidas) split by invoiced / not invoiced / self-consumption customers and the ITLOG litres
    ''' with a remisión (sales) and without one (self-consumption).</summary>
    Public Function Lecturas_movimientos(intDallavio As Integer, fecha As Date) As ResumenMovimientos()
        Dim autoconsumo = Almacen.Filas("Clientes", Function(r) r!intAutoConsumo = 1).Select(Function(r) CInt(r!id)).ToList()
        Dim salidas = Almacen.Filas("Salidas", Function(r) r!intDallavio = intDallavio AndAlso CDate(r!fecha_remision).Date = fecha.Date)
        Dim ventas = salidas.Where(Function(r) Not autoconsumo.Contains(r!intcliente)).ToList()
        Dim itlog = Almacen.Filas("ITLOG", Function(r) r!intDallavio = intDallavio AndAlso CDate(r!FECHA_TRANSACCION).Date = fecha.Date)
        Dim base As New ResumenMovimientos With {
            .remisiones = ventas.Sum(Function(r) CDbl(r!litros)),
            .remisiones_facturadas = ventas.Where(Function(r) r!dblfactura <> 0).Sum(Function(r) CDbl(r!litros)),
            .remisiones_x_facturar = ventas.Where(Function(r) r!dblfactura = 0).Sum(Function(r) CDbl(r!litros)),
            .autoconsumos = salidas.Except(ventas).Sum(Function(r) CDbl(r!litros)),
            .ventas_itlog = itlog.Where(Function(r) r!ID_REMISION <> 0).Sum(Function(r) CDbl(r!LITROS_SURTIDOS)),
            .autoconsumos_itlog = itlog.Where(Function(r) r!ID_REMISION = 0).Sum(Function(r) CDbl(r!LITROS_SURTIDOS)),
            .intGarza = -1}
        Dim lista = Almacen.Filas("LecturasGarza", Function(r) r!intDallavio = intDallavio AndAlso r!fecha = fecha.Date).OrderBy(Function(r) r!garza).Select(Function(r)
            Return New ResumenMovimientos With {.remisiones = base.remisiones, .remisiones_facturadas = base.remisiones_facturadas, .remisiones_x_facturar = base.remisiones_x_facturar,
                .autoconsumos = base.autoconsumos, .ventas_itlog = base.ventas_itlog, .autoconsumos_itlog = base.autoconsumos_itlog, .intGarza = r!garza, .intInicial = r!intInicial, .intFinal = r!intFinal}
        End Function).ToList()
        Return If(lista.Count = 0, {base}, lista.ToArray())
    End Function

    ''' <summary>Saves the day's manual summary figures (one row per branch and day).</summary>
    Public Function GuardaResumen(id As Integer, intDallavio As Integer, fecha As Date, calibraciones As Integer, mantenimientos As Integer, otrosVehiculos As Integer, mantenimientoAutoconsumos As Integer, calibracionesAutoconsumos As Integer, comprasOtros As Integer, traspasos As Integer, descargaCalibracion As Integer, inventarioFisico As Integer, activo As Integer, usuario As String, maquina As String) As String
        Almacen.Filas("Resumenes", Function(r) r!intDallavio = intDallavio AndAlso r!fecha = fecha.Date).ForEach(Sub(r) r.Delete())
        Almacen.Tabla("Resumenes").AcceptChanges()
        Dim fila = Almacen.Inserta("Resumenes", New With {.id = Almacen.SiguienteId("Resumenes", "id"), intDallavio, .fecha = fecha.Date, .intCalibraciones = CDbl(calibraciones), .intMantenimiento = CDbl(mantenimientos),
            .intOtrosVehiculos = CDbl(otrosVehiculos), .intMantenimientosAutoconsumos = CDbl(mantenimientoAutoconsumos), .intCalibracionesAutoconsumos = CDbl(calibracionesAutoconsumos), .intComprasOtros = CDbl(comprasOtros),
            .intTrapasosEntrada = CDbl(traspasos), .intDescargaCalibracion = CDbl(descargaCalibracion), .intInventarioFisico = CDbl(inventarioFisico), activo, usuario, maquina})
        Return "RESUMEN " & fila!id & " GUARDADO"
    End Function

    Public Function Resumen(intDallavio As Integer, fecha As Date) As Resumen()
        Return Almacen.ToArray(Of Resumen)(Almacen.Filas("Resumenes", Function(r) r!intDallavio = intDallavio AndAlso r!fecha = fecha.Date))
    End Function

    ''' <summary>Pemex purchases invoiced between the dates; empty filters and tad "TODAS" take all, vehiculo and operador are part of the vehicle key and driver.</summary>
    Public Function ComprasPemex(intDallavio As Integer, fecha1 As Date, fecha2 As Date, producto As String, vehiculo As String, siic As String, operador As String, tad As String, numeroFactura As String) As ComprasPemex()
        Dim lista = Almacen.ToArray(Of ComprasPemex)(Almacen.Filas("ComprasPemex", Function(r) r!intDallavio = intDallavio AndAlso r!fechafactura >= fecha1.Date AndAlso r!fechafactura <= fecha2.Date AndAlso
            (producto = "" OrElse r!producto = producto) AndAlso CStr(r!clave).Contains(vehiculo) AndAlso (siic = "" OrElse r!siic = siic) AndAlso CStr(r!chofer).Contains(UCase(operador)) AndAlso
            (tad = "" OrElse tad = "TODAS" OrElse r!tad = tad) AndAlso (numeroFactura = "" OrElse r!numerofactura = numeroFactura)).OrderBy(Function(r) r!fechafactura).ThenBy(Function(r) r!numerofactura))
        Array.ForEach(lista, Sub(c) c.fecha_reporte = Now.ToString("dd/MM/yyyy HH:mm"))
        Return lista
    End Function

    ''' <summary>Per consignment customer: its stock capacity, the pesos of its remisiones not yet invoiced, the
    ''' fuel's price, its last invoice and its last remisión.</summary>
    Public Function Consulta_qrySaldos_consignacion(intDallavio As Integer) As clsSaldosConsignacion()
        Return Almacen.Filas("Consignaciones", Function(r) r!intDallavio = intDallavio).OrderBy(Function(r) r!id).Select(Function(c)
            Dim remisiones = Almacen.Filas("Salidas", Function(r) r!intcliente = c!intCliente).OrderBy(Function(r) r!intSalida).ToList()
            Dim factura = Almacen.Filas("Facturas", Function(r) r!intCliente = c!intCliente AndAlso r!cancelado = 0).OrderBy(Function(r) r!fecha).LastOrDefault()
            Return New clsSaldosConsignacion With {.cliente = Almacen.Filas("Clientes", Function(r) r!id = c!intCliente).First()!nombre, .Capacidad = c!capacidad,
                .PesosXFacturar = remisiones.Where(Function(r) r!dblfactura = 0).Sum(Function(r) CDbl(r!litros) * CDbl(r!dblprecio)),
                .Precio = Almacen.Filas("Productos", Function(r) r!id = c!intProducto).First()!precio,
                .ultima_factura = If(factura Is Nothing, "", factura!serie & "-" & factura!folio),
                .ultima_remision = If(remisiones.Count = 0, "", CStr(remisiones.Last()!intSalida))}
        End Function).ToArray()
    End Function

    ''' <summary>Each own tank as two stacked parts: its inventory (last reading, else the tank's) and the space left.</summary>
    Public Function Tanques_Nivel(intDallavio As Integer, reporte As String) As Graficas_Tanques()
        Dim lista As New List(Of Graficas_Tanques)
        For Each t In Almacen.Filas("Tanques", Function(r) r!intDallavio = intDallavio AndAlso r!foraneo = 0 AndAlso CStr(r!descripcion).Contains(UCase(reporte))).OrderBy(Function(r) r!id)
            Dim lectura = Almacen.Filas("LecturasInventario", Function(r) r!intTanque = t!id AndAlso r!intDallavio = intDallavio AndAlso r!intActivo = 1).OrderBy(Function(r) r!fecha).LastOrDefault()
            Dim inventario = If(lectura Is Nothing, CDbl(t!inventario), CDbl(lectura!intInicial))
            lista.Add(New Graficas_Tanques With {.nombre = t!descripcion, .tipo = "INVENTARIO", .cantidad = inventario, .color = "0,128,0"})
            lista.Add(New Graficas_Tanques With {.nombre = t!descripcion, .tipo = "DISPONIBLE", .cantidad = Math.Max(0, t!capacidad - inventario), .color = "200,200,200"})
        Next
        Return lista.ToArray()
    End Function

    ' Shared lookups (TADs, fuels, SIIC numbers).

    Public Function TADS(intDallavio As Integer, descripcion As String) As TADS()
        Return Almacen.ToArray(Of TADS)(Almacen.Filas("TADS", Function(r) r!intDallavio = intDallavio AndAlso CStr(r!Descripcion).Contains(UCase(descripcion))))
    End Function

    ''' <summary>The branch's products as fuels; the store keeps one name, which is also Pemex's.</summary>
    Public Function ReportesCombustibles(intDallavio As Integer, descripcion As String) As Combustibles()
        Return Almacen.Filas("Productos", Function(r) r!intDallavio = intDallavio AndAlso CStr(r!descripcion).Contains(UCase(descripcion))).Select(Function(r) New Combustibles With {
            .intCombustible = r!id, .strDescripcion = r!descripcion, .activo = r!activo, .strDescripcionPemex = r!descripcion, .dblprecio = r!precio, .dblieps = r!ieps}).ToArray()
    End Function

    Public Function SIICS(intDallavio As Integer, descripcion As String) As SIICS()
        Return Almacen.ToArray(Of SIICS)(Almacen.Filas("SIICS", Function(r) r!intDallavio = intDallavio AndAlso (CStr(r!SIIC) & " " & r!Nombre).Contains(UCase(descripcion))))
    End Function
End Class
