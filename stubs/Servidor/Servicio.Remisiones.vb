' Stand-in for the company's web services, which can't be had here: remisiones (fuel delivery notes) saved,
' reviewed and cancelled in the store, and the lookups frmRemision, frmRemisionMultiple and frmRecepcionRemision use.
Imports Fenmebex.wsDallavio

Partial Public Class Servicio

    ''' <summary>intSalida 0 stores a new remisión, otherwise rewrites that one; answers its number as text.</summary>
    Public Function GuardaSalidaCombustible_V4(intSalida As Integer, intDallavio As Integer, intCliente As Integer, intOperador As Integer, dato5 As Integer, intVehiculo As Integer, intPosicion As Integer, litros As Double, sellos As String, direccion As String, fechaEntrega As Date, lecturaInicial As Integer, lecturaFinal As Integer, kilometraje As Double, intTipoRemision As Integer, intEstatus As Integer, usuario As String, maquina As String, intCombustible As Integer, intTipoRemision2 As Integer, intTanqueDestino As Integer, fechaRemision As Date, factura As Integer, serie As String, nombreCliente As String, idSalidaOrigen As Integer, precio As Double, ieps As Double, devolucion As Double, revision As Integer, idRemisionRelacionada As Integer, intTAD As Integer, intPedido As Integer) As Object
        Return CStr(GuardaSalida(intSalida, intDallavio, intCliente, intOperador, intVehiculo, intPosicion, litros, sellos, direccion, fechaEntrega, lecturaInicial, kilometraje, intTipoRemision, intEstatus, usuario, maquina, intCombustible, intTanqueDestino, fechaRemision, factura, serie, nombreCliente, precio, ieps, devolucion, revision, idRemisionRelacionada, intTAD, intPedido, ""))
    End Function

    ''' <summary>intSalida 0 stores a new one (the refill of a review) and answers its number; otherwise changes the
    ''' status, litres, type, returned litres and cancellation reason of that remisión.</summary>
    Public Function GuardaSalidaCombustible_V5(intSalida As Integer, intDallavio As Integer, intCliente As Integer, intOperador As Integer, dato5 As Integer, intVehiculo As Integer, intPosicion As Integer, litros As Double, sellos As String, direccion As String, fechaEntrega As Date, lecturaInicial As Integer, lecturaFinal As Integer, kilometraje As Double, intTipoRemision As Integer, intEstatus As Integer, usuario As String, maquina As String, intCombustible As Integer, intTipoRemision2 As Integer, intTanqueDestino As Integer, fechaRemision As Date, factura As Integer, serie As String, nombreCliente As String, idSalidaOrigen As Integer, precio As Double, ieps As Double, devolucion As Double, revision As Integer, idRemisionRelacionada As Integer, intTAD As Integer, intPedido As Integer, motivoCancelacion As String) As Object
        If intSalida = 0 Then Return GuardaSalida(0, intDallavio, intCliente, intOperador, intVehiculo, intPosicion, litros, sellos, direccion, fechaEntrega, lecturaInicial, kilometraje, intTipoRemision, intEstatus, usuario, maquina, intCombustible, intTanqueDestino, fechaRemision, factura, serie, nombreCliente, precio, ieps, devolucion, revision, idRemisionRelacionada, intTAD, intPedido, motivoCancelacion)
        Dim fila = Almacen.Filas("Salidas", Function(r) r!intSalida = intSalida AndAlso r!intDallavio = intDallavio).First()
        fila!intestatusremision = intEstatus
        fila!estatus = Nombre("EstatusRemisiones", "intEstatus", intEstatus, "Descripcion")
        fila!litros = litros
        fila!inttipoRemision = intTipoRemision
        fila!nombre_remision = Nombre("TiposRemision", "id", intTipoRemision, "descripcion")
        fila!devolucion = devolucion
        fila!revision = revision
        fila!motivoCancelacion = motivoCancelacion
        fila!dblTotalPesosRemision = litros * CDbl(fila!dblprecio)
        Return intSalida
    End Function

    Private Function GuardaSalida(intSalida As Integer, intDallavio As Integer, intCliente As Integer, intOperador As Integer, intVehiculo As Integer, intPosicion As Integer, litros As Double, sellos As String, direccion As String, fechaEntrega As Date, lectura As Integer, kilometraje As Double, intTipoRemision As Integer, intEstatus As Integer, usuario As String, maquina As String, intCombustible As Integer, intTanqueDestino As Integer, fechaRemision As Date, factura As Integer, serie As String, nombreCliente As String, precio As Double, ieps As Double, devolucion As Double, revision As Integer, idRemisionRelacionada As Integer, intTAD As Integer, intPedido As Integer, motivoCancelacion As String) As Integer
        Dim operador = Almacen.Filas("Operadores", Function(r) r!id = intOperador).FirstOrDefault()
        Dim vehiculo = Almacen.Filas("Vehiculos", Function(r) r!intVehiculo = intVehiculo).FirstOrDefault()
        Dim valores = New With {.intSalida = If(intSalida = 0, Almacen.SiguienteId("Salidas", "intSalida"), intSalida), intDallavio,
            .nombre_remision = Nombre("TiposRemision", "id", intTipoRemision, "descripcion"), .fecha_entrega = fechaEntrega, .fecha_remision = fechaRemision, litros,
            .nombre_combustible = Nombre("Productos", "id", intCombustible, "descripcion"), .nombre_cliente = nombreCliente,
            .nombre_operador = If(operador Is Nothing, "", operador!nombre & " " & operador!paterno & " " & operador!materno),
            .nombre_vehiculo = If(vehiculo Is Nothing, "", vehiculo!strEcnonmico & " : " & vehiculo!strDescripcion),
            .estatus = Nombre("EstatusRemisiones", "intEstatus", intEstatus, "Descripcion"), intOperador, .intMecanico = intPosicion, intCombustible,
            .lectura_dispensario = lectura, .odometro = kilometraje, .inttipoRemision = intTipoRemision, intVehiculo, .intestatusremision = intEstatus,
            .strsellos = sellos, .strdireccion = direccion, .dblfactura = CDbl(factura), .strletrafolio = serie, .intcliente = intCliente,
            .nombre_mecanico = Nombre("Posiciones", "id", intPosicion, "descripcion"), .inttanque_destino = intTanqueDestino,
            .nombre_tanquedestino = Nombre("Tanques", "id", intTanqueDestino, "ubicacion"), .dblieps = ieps, .dblprecio = precio, intTAD,
            .strTAD = Nombre("TADS", "intTAD", intTAD, "Descripcion"), intPedido, .dblTotalPesosRemision = litros * precio,
            devolucion, revision, idRemisionRelacionada, motivoCancelacion, usuario, maquina}
        Dim fila = Almacen.Filas("Salidas", Function(r) r!intSalida = intSalida AndAlso intSalida <> 0).FirstOrDefault()
        If fila Is Nothing Then
            Almacen.Inserta("Salidas", valores)
        Else
            For Each p In valores.GetType().GetProperties()
                fila(p.Name) = p.GetValue(valores)
            Next
        End If
        For Each pedido In Almacen.Filas("Pedidos", Function(r) r!intfolio = intPedido AndAlso r!intDallavio = intDallavio)
            pedido!intestatus = 2
        Next
        Return valores.intSalida
    End Function

    ''' <summary>Remisiones of the branch with fecha_remision in the range; each other argument filters when not 0.</summary>
    Public Function Salidas(intDallavio As Integer, fechaInicial As Date, fechaFinal As Date, intTipoRemision As Integer, intCombustible As Integer, intCliente As Integer, intOperador As Integer, intVehiculo As Integer, intEstatus As Integer) As Salidas()
        Return Almacen.ToArray(Of Salidas)(Almacen.Filas("Salidas", Function(r) r!intDallavio = intDallavio AndAlso r!fecha_remision >= fechaInicial.Date AndAlso r!fecha_remision < fechaFinal.Date.AddDays(1) AndAlso
            (intTipoRemision = 0 OrElse r!inttipoRemision = intTipoRemision) AndAlso (intCombustible = 0 OrElse r!intCombustible = intCombustible) AndAlso
            (intCliente = 0 OrElse r!intcliente = intCliente) AndAlso (intOperador = 0 OrElse r!intOperador = intOperador) AndAlso
            (intVehiculo = 0 OrElse r!intVehiculo = intVehiculo) AndAlso (intEstatus = 0 OrElse r!intestatusremision = intEstatus)).OrderBy(Function(r) r!intSalida))
    End Function

    ''' <summary>Orders of the branch: every pending one (intestatus 1) and the others asked for between fecha1 and fecha2;
    ''' intCliente (dato2), intestatus (dato5) and intProducto (dato6) filter when not 0.</summary>
    Public Function ListaPedidos(intDallavio As Integer, dato2 As Integer, fecha1 As Date, fecha2 As Date, dato5 As Integer, dato6 As Integer) As ListaPedidos()
        Return Almacen.ToArray(Of ListaPedidos)(Almacen.Filas("Pedidos", Function(r) r!intDallavio = intDallavio AndAlso
            (r!intestatus = 1 OrElse (r!datFechaSolicitadaEntrega >= fecha1.Date AndAlso r!datFechaSolicitadaEntrega < fecha2.Date.AddDays(1))) AndAlso
            (dato2 = 0 OrElse r!intcliente = dato2) AndAlso (dato5 = 0 OrElse r!intestatus = dato5) AndAlso (dato6 = 0 OrElse r!intProducto = dato6)).OrderBy(Function(r) r!intfolio))
    End Function

    Public Function TiposRemisiones(intDallavio As Integer, descripcion As String) As TipoRemision()
        Return Almacen.ToArray(Of TipoRemision)(Almacen.Filas("TiposRemision", Function(r) CStr(r!descripcion).Contains(UCase(descripcion))).OrderBy(Function(r) r!id))
    End Function

    Public Function Posiciones(intDallavio As Integer, descripcion As String) As Posiciones()
        Return Almacen.ToArray(Of Posiciones)(Almacen.Filas("Posiciones", Function(r) r!intDallavio = intDallavio AndAlso CStr(r!descripcion).Contains(UCase(descripcion))))
    End Function

    ''' <summary>Tanks away from the plant (foraneo 1), such as customers' station tanks.</summary>
    Public Function Tanques_Foraneos(intDallavio As Integer, descripcion As String) As Tanques()
        Return Almacen.ToArray(Of Tanques)(Almacen.Filas("Tanques", Function(r) r!intDallavio = intDallavio AndAlso r!foraneo = 1 AndAlso CStr(r!descripcion).Contains(UCase(descripcion))))
    End Function
    ''' <summary>The customer's areas whose name or address holds descripcion, with the customer's credit, its open
    ''' invoice balance and the amount of its live remisiones (pending or reviewed).</summary>
    Public Function ClientesAreasV3(intDallavio As Integer, intCliente As Integer, descripcion As String) As ClientesAreas()
        Dim credito = Almacen.Filas("Clientes", Function(r) r!id = intCliente).Select(Function(r) CDbl(r!dblCreditoAutorizado)).FirstOrDefault()
        Dim facturas = Almacen.Filas("Facturas", Function(r) r!intCliente = intCliente AndAlso r!cancelado = 0).Sum(Function(r) CDbl(r!saldopendiente))
        Dim remisiones = Almacen.Filas("Salidas", Function(r) r!intcliente = intCliente AndAlso r!intestatusremision < 3).Sum(Function(r) CDbl(r!dblTotalPesosRemision))
        Return Almacen.Filas("ClientesAreas", Function(r) r!intDallavio = intDallavio AndAlso r!intCliente = intCliente AndAlso (r!nombre & " " & r!direccion).Contains(UCase(descripcion))).Select(Function(r)
                                  Dim area = Almacen.Llena(New ClientesAreas, r)
                                  area.intArea = r!id : area.strnomarea = r!nombre : area.strnomdepto = r!nombre : area.strDireccion = r!direccion
                                  area.Credito_sucursal = credito : area.suma_facturas = facturas : area.suma_remisiones = remisiones
                                  Return area
                              End Function).ToArray()
    End Function

    Public Function Direcciones_Entrega(intDallavio As Integer, intCliente As Integer) As clsDireccionesEntrega()
        Return Almacen.ToArray(Of clsDireccionesEntrega)(Almacen.Filas("DireccionesEntrega", Function(r) r!intDallavio = intDallavio AndAlso r!lngCliente = intCliente AndAlso r!intActivo = 1))
    End Function
End Class
