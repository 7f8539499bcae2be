' Stand-in for the company's web services, which can't be had here: dispensing tickets against a remisión
' (frmCapturaNotas), self-consumption tickets at a customer's tank (frmCapturasAutoconsumo), cash withdrawals
' (frmDisposicionEfectivo) and self-consumption remisiones (frmAutoconsumos), with their lookups and invoicing.
Imports Fenmebex.wsDallavio

Partial Public Class Servicio

    ''' <summary>Remisiones of the branch between the dates; a 0 argument does not filter.</summary>
    Private Shared Function Remisiones(intDallavio As Integer, fechaInicial As Date, fechaFinal As Date, intTipoRemision As Integer, intCombustible As Integer, intCliente As Integer, intOperador As Integer, intVehiculo As Integer, intEstatus As Integer) As Salidas()
        Return Almacen.ToArray(Of Salidas)(Almacen.Filas("Salidas", Function(r) r!intDallavio = intDallavio AndAlso CDate(r!fecha_remision).Date >= fechaInicial.Date AndAlso CDate(r!fecha_remision).Date <= fechaFinal.Date AndAlso
            (intTipoRemision = 0 OrElse r!inttipoRemision = intTipoRemision) AndAlso (intCombustible = 0 OrElse r!intCombustible = intCombustible) AndAlso (intCliente = 0 OrElse r!intcliente = intCliente) AndAlso
            (intOperador = 0 OrElse r!intOperador = intOperador) AndAlso (intVehiculo = 0 OrElse r!intVehiculo = intVehiculo) AndAlso (intEstatus = 0 OrElse r!intestatusremision = intEstatus)).OrderBy(Function(r) r!intSalida))
    End Function

    Public Function Salidas_Pistoleos(intDallavio As Integer, fechaInicial As Date, fechaFinal As Date, intTipoRemision As Integer, intCombustible As Integer, intCliente As Integer, intOperador As Integer, intVehiculo As Integer, intEstatus As Integer) As Salidas()
        Return Remisiones(intDallavio, fechaInicial, fechaFinal, intTipoRemision, intCombustible, intCliente, intOperador, intVehiculo, intEstatus)
    End Function

    Public Function Autoconsumos(intDallavio As Integer, fechaInicial As Date, fechaFinal As Date, intTipoRemision As Integer, intCombustible As Integer, intCliente As Integer, intOperador As Integer, intVehiculo As Integer, intEstatus As Integer) As Salidas()
        Return Remisiones(intDallavio, fechaInicial, fechaFinal, intTipoRemision, intCombustible, intCliente, intOperador, intVehiculo, intEstatus)
    End Function

    ''' <summary>Adds (intSalida 0) or rewrites a remisión; answers its number as text. The stored type is intTipoRemision2.</summary>
    Public Function GuardaSalidaCombustible(intSalida As Integer, intDallavio As Integer, intCliente As Integer, intOperador As Integer, dato5 As Integer, intVehiculo As Integer, intPosicion As Integer, litros As Double, sellos As String, direccion As String, fechaEntrega As Date, lecturaInicial As Integer, lecturaFinal As Integer, kilometraje As Double, intTipoRemision As Integer, intEstatus As Integer, usuario As String, maquina As String, intCombustible As Integer, intTipoRemision2 As Integer, intTanqueDestino As Integer, fechaRemision As Date, factura As Integer, serie As String, nombreCliente As String, idSalidaOrigen As Integer, precio As Double, ieps As Double, devolucion As Double, revision As Integer) As Object
        Dim anterior = Almacen.Filas("Salidas", Function(r) r!intSalida = intSalida AndAlso intSalida <> 0).FirstOrDefault()
        Dim id = If(anterior Is Nothing, Almacen.SiguienteId("Salidas", "intSalida"), intSalida)
        If anterior IsNot Nothing Then anterior.Table.Rows.Remove(anterior)
        Dim cliente = Almacen.Filas("Clientes", Function(r) r!id = intCliente).FirstOrDefault()
        Almacen.Inserta("Salidas", New With {.intSalida = id, intDallavio, .fecha_entrega = fechaEntrega, .fecha_remision = fechaRemision, litros,
            .nombre_combustible = Nombre("Productos", "id", intCombustible, "descripcion"), .nombre_cliente = If(cliente Is Nothing, nombreCliente, CStr(cliente!nombre)),
            .nombre_operador = NombreOperador(intOperador), .nombre_vehiculo = Nombre("Vehiculos", "intVehiculo", intVehiculo, "strDescripcion"), intOperador, intCombustible,
            .lectura_dispensario = lecturaFinal, .odometro = kilometraje, .inttipoRemision = intTipoRemision2, intVehiculo, .intestatusremision = intEstatus, .strsellos = sellos,
            .strdireccion = direccion, .dblfactura = CDbl(factura), .strletrafolio = serie, .intcliente = intCliente, .inttanque_destino = intTanqueDestino,
            .dblieps = ieps, .dblprecio = precio, usuario, maquina})
        Return CStr(id)
    End Function

    Private Shared Function Nombre(tabla As String, llave As String, valor As Integer, columna As String) As String
        Dim fila = Almacen.Filas(tabla, Function(r) r(llave) = valor).FirstOrDefault()
        Return If(fila Is Nothing, "", CStr(fila(columna)))
    End Function

    Private Shared Function NombreOperador(id As Integer) As String
        Dim o = Almacen.Filas("Operadores", Function(r) r!id = id).FirstOrDefault()
        Return If(o Is Nothing, "", o!nombre & " " & o!paterno & " " & o!materno)
    End Function

    ''' <summary>Ticket against a remisión; the customer is the well's. estatus: 0 cancelled, 1 to invoice, 5 invoiced.</summary>
    Public Function GuardaPistoleo(intDallavio As Integer, intPistoleo As Integer, intRemision As Integer, intPozo As Integer, intUnidad As Integer, intOperador As Integer, folio As String, litros As Double, fecha As Date, estatus As Integer, usuario As String, maquina As String) As String
        Dim anterior = Almacen.Filas("Pistoleos", Function(r) r!id = intPistoleo AndAlso intPistoleo <> 0).FirstOrDefault()
        If anterior IsNot Nothing Then anterior.Table.Rows.Remove(anterior)
        Almacen.Inserta("Pistoleos", New With {.id = If(anterior Is Nothing, Almacen.SiguienteId("Pistoleos", "id"), intPistoleo), intDallavio, intRemision, intPozo,
            .intCliente = CInt(Almacen.Filas("Pozos", Function(r) r!id = intPozo).First()!intcliente), intUnidad, intOperador, folio, litros, fecha, estatus, usuario, maquina})
        Return If(anterior Is Nothing, "PISTOLEO REGISTRADO", "PISTOLEO ACTUALIZADO")
    End Function

    ''' <summary>"Detalle": the remisión's live tickets; "Cliente": one row per customer and state. intoperador carries the state (1 to invoice, 5 invoiced), which the form's Facturar reads.</summary>
    Public Function Consulta_x_Psitoleosx_Remision(intDallavio As Integer, intRemision As Integer, tipo As String) As Pistoleos_x_remision()
        Dim notas = Almacen.Filas("Pistoleos", Function(r) r!intDallavio = intDallavio AndAlso r!intRemision = intRemision AndAlso r!estatus <> 0).OrderBy(Function(r) r!id).ToList()
        If tipo = "Cliente" Then
            Return notas.GroupBy(Function(r) New With {Key .c = CInt(r!intCliente), Key .e = CInt(r!estatus)}).Select(Function(g) New Pistoleos_x_remision With {
                .folio = "", .pozo = "", .operaodr = If(g.Key.e = 5, "FACTURADO", ""), .intoperador = g.Key.e, .intcliente = g.Key.c,
                .nombrecliente = Nombre("Clientes", "id", g.Key.c, "nombre"), .litros = g.Sum(Function(r) CDbl(r!litros))}).ToArray()
        End If
        Return notas.Select(Function(r) New Pistoleos_x_remision With {.id = r!id, .folio = r!folio, .operaodr = NombreOperador(r!intOperador), .intoperador = r!estatus,
            .nombrecliente = Nombre("Clientes", "id", r!intCliente, "nombre"), .pozo = Nombre("Pozos", "id", r!intPozo, "nombre"), .litros = r!litros, .intcliente = r!intCliente, .intpozo = r!intPozo}).ToArray()
    End Function

    Public Function FacturacionXRemision_Pistoleo(intDallavio As Integer, intRemision As Integer, intCliente As Integer, usuario As String, maquina As String) As String
        Return Factura(Almacen.Filas("Pistoleos", Function(r) r!intDallavio = intDallavio AndAlso r!intRemision = intRemision AndAlso r!intCliente = intCliente AndAlso r!estatus = 1), "estatus", "litros")
    End Function

    ''' <summary>Marks the tickets invoiced (state 5) and says how many and how much.</summary>
    Private Shared Function Factura(notas As List(Of DataRow), estado As String, litros As String) As String
        If notas.Count = 0 Then Return "NO HAY NOTAS POR FACTURAR"
        notas.ForEach(Sub(r) r(estado) = 5)
        Return "NOTAS FACTURADAS: " & notas.Count & " (" & Format(notas.Sum(Function(r) CDbl(r(litros))), "#,##0.00") & " LITROS)"
    End Function

    Public Function GuardaPistoleo_AutConsumo(intDallavio As Integer, intPistoleo As Integer, intTanque As Integer, intCliente As Integer, litros As Double, folio As String, fecha As Date, estatus As Integer, usuario As String, maquina As String, litrosAutorizados As Double, unidad As String, operador As String, ticket As String) As String
        Return GuardaPorTanque("PistoleosAutoconsumo", intDallavio, intPistoleo, intTanque, intCliente, litros, folio, fecha, estatus, usuario, maquina, litrosAutorizados, unidad, operador, ticket) & " EL AUTOCONSUMO"
    End Function

    Public Function GuardaDisposicionEfectivo(intDallavio As Integer, intDisposicion As Integer, intTanque As Integer, intCliente As Integer, efectivo As Double, ticket As String, fecha As Date, estatus As Integer, usuario As String, maquina As String, unidad As String, operador As String) As String
        Return GuardaPorTanque("DisposicionesEfectivo", intDallavio, intDisposicion, intTanque, intCliente, efectivo, ticket, fecha, estatus, usuario, maquina, 0, unidad, operador, ticket) & " LA DISPOSICION DE EFECTIVO"
    End Function

    ''' <summary>Rows named as Pistoleos_x_Tanque's members; dblLitros holds the amount of a withdrawal. intActivo: 0 cancelled, 1 to invoice, 5 invoiced.</summary>
    Private Shared Function GuardaPorTanque(tabla As String, intDallavio As Integer, id As Integer, intTanque As Integer, intCliente As Integer, litros As Double, folio As String, fecha As Date, estatus As Integer, usuario As String, maquina As String, litrosAutorizados As Double, unidad As String, operador As String, ticket As String) As String
        Dim anterior = Almacen.Filas(tabla, Function(r) r!intPistoleo = id AndAlso id <> 0).FirstOrDefault()
        If anterior IsNot Nothing Then anterior.Table.Rows.Remove(anterior)
        Almacen.Inserta(tabla, New With {.intPistoleo = If(anterior Is Nothing, Almacen.SiguienteId(tabla, "intPistoleo"), id), intDallavio, .inttanque = intTanque, intCliente,
            .dblLitros = litros, .strFolio = folio, .datFecha = fecha, .intActivo = estatus, .dbllitrosautorizados = litrosAutorizados, unidad, operador, ticket, usuario, maquina})
        Return If(anterior Is Nothing, "SE REGISTRO", "SE ACTUALIZO")
    End Function

    Public Function Consulta_x_Psitoleosx_Tanque(intDallavio As Integer, intTanque As Integer, fecha As Date, tipo As String, fechaInicial As Date, fechaFinal As Date) As Pistoleos_x_Tanque()
        Return PorTanque("PistoleosAutoconsumo", intDallavio, intTanque, fecha, tipo, fechaInicial, fechaFinal)
    End Function

    Public Function Consulta_x_Disposicion_Tanque(intDallavio As Integer, intTanque As Integer, fecha As Date, tipo As String, fechaInicial As Date, fechaFinal As Date) As Pistoleos_x_Tanque()
        Return PorTanque("DisposicionesEfectivo", intDallavio, intTanque, fecha, tipo, fechaInicial, fechaFinal)
    End Function

    ''' <summary>The tank's live rows: "Detalle" on fecha's day, otherwise ("Consulta") from fechaInicial to fechaFinal.</summary>
    Private Shared Function PorTanque(tabla As String, intDallavio As Integer, intTanque As Integer, fecha As Date, tipo As String, fechaInicial As Date, fechaFinal As Date) As Pistoleos_x_Tanque()
        Dim lista = Almacen.ToArray(Of Pistoleos_x_Tanque)(Almacen.Filas(tabla, Function(r) r!intDallavio = intDallavio AndAlso r!inttanque = intTanque AndAlso r!intActivo <> 0 AndAlso
            If(tipo = "Detalle", CDate(r!datFecha).Date = fecha.Date, CDate(r!datFecha).Date >= fechaInicial.Date AndAlso CDate(r!datFecha).Date <= fechaFinal.Date)).OrderBy(Function(r) r!intPistoleo))
        For Each p In lista
            p.NombreCliente = Nombre("Clientes", "id", p.intCliente, "nombre")
            p.Tanque = Nombre("Tanques", "id", p.inttanque, "descripcion")
        Next
        Return lista
    End Function

    ''' <summary>notas: comma list of ticket ids of the tank to invoice.</summary>
    Public Function FacturacionXRemision_PistoleoAutoConsumo(intDallavio As Integer, intTanque As Integer, intCliente As Integer, fecha As String, fechaInicial As String, fechaFinal As String, tipo As String, usuario As String, maquina As String, notas As String) As String
        Dim ids = Split(notas, ",")
        Return Factura(Almacen.Filas("PistoleosAutoconsumo", Function(r) r!intDallavio = intDallavio AndAlso r!inttanque = intTanque AndAlso r!intActivo = 1 AndAlso ids.Contains(CStr(r!intPistoleo))), "intActivo", "dblLitros")
    End Function

    ' Lookups these forms share with others (frmCatalogo's tank, well, vehicle, operator and fuel lists).
    Public Function Tanques(intDallavio As Integer, descripcion As String) As Tanques()
        Return Almacen.ToArray(Of Tanques)(Almacen.Filas("Tanques", Function(r) r!intDallavio = intDallavio AndAlso CStr(r!descripcion).Contains(UCase(descripcion))))
    End Function

    Public Function Pozos(intDallavio As Integer, descripcion As String) As Pozos()
        Return Almacen.ToArray(Of Pozos)(Almacen.Filas("Pozos", Function(r) r!intDallavio = intDallavio AndAlso CStr(r!nombre).Contains(UCase(descripcion))))
    End Function

End Class
