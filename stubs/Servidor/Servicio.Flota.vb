' Stand-in for the company's web services, which can't be had here: fleet and tyres (tyres mounted per vehicle
' position with their km/depth condition colours, readings, mounting, unmounting and scrapping with their history,
' vehicle types, km and depth conditions, the units' movement calendar and the catalog pie charts), on the store.
Imports Fenmebex.wsDallavio

Partial Public Class Servicio
    Const LLANTA_DISPONIBLE As Integer = 1, LLANTA_MONTADA As Integer = 2, LLANTA_DESECHADA As Integer = 3
    Const LLANTA_NO_EXISTE As String = "LA LLANTA NO EXISTE"

    ''' <summary>The tyre's row, or Nothing when the store doesn't hold it (an empty position sends tyre 0).</summary>
    Private Shared Function Llanta(intDallavio As Integer, idLlanta As Integer) As DataRow
        Return Almacen.Filas("Llantas", Function(r) r!intDallavio = intDallavio AndAlso r!intLlanta = idLlanta).FirstOrDefault()
    End Function

    ''' <summary>Colour of the first active condition whose range holds the value (km: inicial..final; depth: final..inicial).</summary>
    Private Shared Function ColorCondicion(tabla As String, desde As String, hasta As String, intDallavio As Integer, valor As Double) As String
        Dim c = Almacen.Filas(tabla, Function(r) r!intDallavio = intDallavio AndAlso r!intActivo = "ACTIVO" AndAlso
            Math.Min(CDbl(r(desde)), CDbl(r(hasta))) <= valor AndAlso valor <= Math.Max(CDbl(r(desde)), CDbl(r(hasta)))).FirstOrDefault()
        Return If(c Is Nothing, "", CStr(c!strcolor))
    End Function

    ''' <summary>Sets the tyre's state and writes the movement to its history.</summary>
    Private Shared Function Movimiento(intDallavio As Integer, idLlanta As Integer, descripcion As String, estatus As Integer, idVehiculo As Integer, idPosicion As Integer,
                                       km As Double, profundidad As Double, fecha As Date, observacion As String, psi As Double, idOperador As Integer, usuario As String, maquina As String) As DataRow
        Dim l = Llanta(intDallavio, idLlanta)
        Dim economico = Almacen.Filas("Vehiculos", Function(r) r!intVehiculo = idVehiculo).Select(Function(r) CStr(r!strEcnonmico)).FirstOrDefault()
        Almacen.Inserta("HistoricoLlantas", New With {.intLlanta = idLlanta, .intDallavio = intDallavio, .descripcion = descripcion, .intVehiculo = idVehiculo,
            .vehiculo = If(economico, ""), .posicion = CStr(idPosicion), .km = km, .profundidad = profundidad, .fecha_alta = fecha, .psi = psi,
            .observacion = observacion, .intOperador = idOperador, .usuario = usuario, .maquina = maquina})
        l!intEstatus = estatus
        l!nombre_estatus = Choose(estatus, "DISPONIBLE", "MONTADA", "DESECHADA")
        l!intVehiculo = If(estatus = LLANTA_MONTADA, idVehiculo, 0)
        l!intPosicion = If(estatus = LLANTA_MONTADA, idPosicion, 0)
        l!intKM = km
        l!dblProfundidad = profundidad
        Return l
    End Function

    Public Function LlantasAsignadasXUnidad(intDallavio As Integer, intVehiculo As Integer, posicion As Integer) As ConsultaLlantaXUnidad()
        Return Almacen.Filas("Llantas", Function(r) r!intDallavio = intDallavio AndAlso r!intEstatus = LLANTA_MONTADA AndAlso r!intVehiculo = intVehiculo AndAlso r!intPosicion = posicion).Select(
            Function(r) New ConsultaLlantaXUnidad With {.km = r!intKM, .nollanta = r!intLlanta, .serie = r!strSerie, .profundidad = r!dblProfundidad,
                .color_km = ColorCondicion("CondicionesKM", "km_inicial", "km_final", intDallavio, r!intKM),
                .color_profundidad = ColorCondicion("CondicionesProfundidad", "prof_inicial", "prof_final", intDallavio, r!dblProfundidad)}).ToArray()
    End Function

    ''' <summary>Tyres of the branch whose serial or description holds descripcion, any status (the caller keeps status 1, available, when mounting).</summary>
    Public Function Llantas(intDallavio As Integer, descripcion As String) As Llantas()
        Return Almacen.ToArray(Of Llantas)(Almacen.Filas("Llantas", Function(r) r!intDallavio = intDallavio AndAlso
            (CStr(r!strSerie) & " " & CStr(r!strDescripcion)).ToUpper().Contains(UCase(descripcion))).OrderBy(Function(r) r!intLlanta))
    End Function

    ''' <summary>"valida", or the registration date that fecha falls before; a tyre the store doesn't hold has none (its save refuses it).</summary>
    Public Function Verifica_fecha_movimiento_llanta(intDallavio As Integer, fecha As Date, idLlanta As Integer) As String
        Dim l = Llanta(intDallavio, idLlanta)
        If l Is Nothing Then Return "valida"
        Dim registro As Date = l!datFechaRegistro
        Return If(fecha.Date >= registro.Date, "valida", registro.ToString("dd/MM/yyyy"))
    End Function

    Public Function GuardaLecturaKM(idVehiculo As Integer, idPosicion As Integer, idLlanta As Integer, kmFinal As Integer, profundidadFinal As Double, fecha As Date, observacion As String, intDallavio As Integer, psi As Double, maquina As String, usuario As String) As String
        If Llanta(intDallavio, idLlanta) Is Nothing Then Return LLANTA_NO_EXISTE
        Movimiento(intDallavio, idLlanta, "LECTURA KM", LLANTA_MONTADA, idVehiculo, idPosicion, kmFinal, profundidadFinal, fecha, observacion, psi, 0, usuario, maquina)
        Return "LECTURA GUARDADA CORRECTAMENTE"
    End Function

    Public Function GuardaDesechoLlanta(idVehiculo As Integer, idPosicion As Integer, idLlanta As Integer, kmFinal As Integer, profundidadFinal As Double, fecha As Date, observacion As String, intDallavio As Integer, psi As Double, idOperador As Integer, maquina As String, usuario As String) As String
        If Llanta(intDallavio, idLlanta) Is Nothing Then Return LLANTA_NO_EXISTE
        Movimiento(intDallavio, idLlanta, "DESECHO", LLANTA_DESECHADA, idVehiculo, idPosicion, kmFinal, profundidadFinal, fecha, observacion, psi, idOperador, usuario, maquina)
        Return "LLANTA DESECHADA CORRECTAMENTE"
    End Function

    Public Function GuardaAsignacionLlanta(idVehiculo As Integer, idPosicion As Integer, idLlanta As Integer, km As Integer, profundidad As Double, intDallavio As Integer, maquina As String, usuario As String) As String
        Dim l = Llanta(intDallavio, idLlanta)
        If l Is Nothing Then Return LLANTA_NO_EXISTE
        If l!intEstatus <> LLANTA_DISPONIBLE Then Return "LA LLANTA NO ESTA DISPONIBLE"
        Movimiento(intDallavio, idLlanta, "ASIGNACION", LLANTA_MONTADA, idVehiculo, idPosicion, km, profundidad, Date.Now, "", 0, 0, usuario, maquina)
        Return "LLANTA ASIGNADA CORRECTAMENTE"
    End Function

    Public Function GuardaDesmontajeLlanta(idVehiculo As Integer, idPosicion As Integer, idLlanta As Integer, intDallavio As Integer, maquina As String, usuario As String) As String
        Dim l = Llanta(intDallavio, idLlanta)
        If l Is Nothing Then Return LLANTA_NO_EXISTE
        Movimiento(intDallavio, idLlanta, "DESMONTAJE", LLANTA_DISPONIBLE, idVehiculo, idPosicion, l!intKM, l!dblProfundidad, Date.Now, "", 0, 0, usuario, maquina)
        Return "LLANTA DESMONTADA CORRECTAMENTE"
    End Function

    ''' <summary>The tyre's movements by date, each with its price and the months from its registration to the movement.</summary>
    Public Function ConsultaLlantaHistorico(intDallavio As Integer, intLlanta As Integer) As HistoricoLlanta()
        Dim l = Llanta(intDallavio, intLlanta)
        Return Almacen.Filas("HistoricoLlantas", Function(r) r!intDallavio = intDallavio AndAlso r!intLlanta = intLlanta).OrderBy(Function(r) r!fecha_alta).Select(
            Function(r) Almacen.Llena(New HistoricoLlanta With {.precio = l!intCosto, .meses = Math.Round((CDate(r!fecha_alta) - CDate(l!datFechaRegistro)).TotalDays / 30.4375, 2)}, r)).ToArray()
    End Function

    ''' <summary>Vehicle types of the branch whose description holds descripcion.</summary>
    Public Function Vehiculos(intDallavio As Integer, descripcion As String) As TiposVehiculo()
        Return Almacen.ToArray(Of TiposVehiculo)(Almacen.Filas("TiposVehiculo", Function(r) r!intDallavio = intDallavio AndAlso CStr(r!descripcion).Contains(UCase(descripcion))).OrderBy(Function(r) r!id))
    End Function

    Public Function GuardaTipoVehiculo2(id As Integer, descripcion As String, noLlantas As Integer, estatus As Integer, intDallavio As Integer, capacidad As Integer, rendimiento As Double, usuario As String, maquina As String, mostrarWeb As Integer) As String
        Dim t = Guarda("TiposVehiculo", id, intDallavio)
        t!descripcion = UCase(descripcion)
        t!intnoLllanta = noLlantas
        t!intActivo = If(estatus = 1, "ACTIVO", "INACTIVO")
        t!intCapacidad = capacidad
        t!dblKmXLitro = rendimiento
        t!mostrar_WEB = mostrarWeb
        Return "TIPO DE VEHICULO " & t!id & " GUARDADO CORRECTAMENTE"
    End Function

    ''' <summary>The row with that id, or a new one with the next id when id is 0.</summary>
    Private Shared Function Guarda(tabla As String, id As Integer, intDallavio As Integer) As DataRow
        If id <> 0 Then Return Almacen.Filas(tabla, Function(r) r!id = id).First()
        Return Almacen.Inserta(tabla, New With {.id = Almacen.SiguienteId(tabla, "id"), .intDallavio = intDallavio})
    End Function

    Public Function CondicionesKM(intDallavio As Integer) As CondicionesKM()
        Return Almacen.ToArray(Of CondicionesKM)(Almacen.Filas("CondicionesKM", Function(r) r!intDallavio = intDallavio).OrderBy(Function(r) r!km_inicial))
    End Function

    Public Function CondicionesProf(intDallavio As Integer) As CondicionesProfundidad()
        Return Almacen.ToArray(Of CondicionesProfundidad)(Almacen.Filas("CondicionesProfundidad", Function(r) r!intDallavio = intDallavio).OrderByDescending(Function(r) r!prof_inicial))
    End Function

    Public Function GuardaCondicionKM(intDallavio As Integer, id As Integer, descripcion As String, kmInicial As Double, kmFinal As Double, color As String, estatus As Integer) As String
        Dim c = Guarda("CondicionesKM", id, intDallavio)
        c!descripcion = UCase(descripcion)
        c!km_inicial = kmInicial
        c!km_final = kmFinal
        c!strcolor = color
        c!intActivo = If(estatus = 1, "ACTIVO", "INACTIVO")
        Return "CONDICION " & c!id & " GUARDADA CORRECTAMENTE"
    End Function

    Public Function GuardaCondicionProf(intDallavio As Integer, id As Integer, descripcion As String, profInicial As Double, profFinal As Double, color As String, estatus As Integer) As String
        Dim c = Guarda("CondicionesProfundidad", id, intDallavio)
        c!descripcion = UCase(descripcion)
        c!prof_inicial = profInicial
        c!prof_final = profFinal
        c!strcolor = color
        c!intActivo = If(estatus = 1, "ACTIVO", "INACTIVO")
        Return "CONDICION " & c!id & " GUARDADA CORRECTAMENTE"
    End Function

    ''' <summary>Active units of the branch (one unit when intVehiculo is not 0, one type when tipo is not 0) that had a
    ''' pump transaction (ITLOG, by the unit's itlog number) on that day (salida 1) or had none (salida 0).</summary>
    Public Function Consulta_qry_Revision_Unidades(intDallavio As Integer, fecha As Date, intVehiculo As Integer, salida As Integer, tipo As Integer) As clsCalendarioUnidades()
        Dim movidas = Almacen.Filas("ITLOG", Function(r) r!intDallavio = intDallavio AndAlso CDate(r!FECHA_TRANSACCION).Date = fecha.Date).Select(Function(r) CStr(r!NUMERO_VEHICULO)).ToList()
        Return Almacen.Filas("Vehiculos", Function(r) r!intDallavio = intDallavio AndAlso r!intActivo = "ACTIVO" AndAlso (intVehiculo = 0 OrElse r!intVehiculo = intVehiculo) AndAlso
            (tipo = 0 OrElse r!intTipoVehiculo = tipo) AndAlso movidas.Contains(CStr(r!itlog)) = (salida = 1)).Select(
            Function(r) New clsCalendarioUnidades With {.Fecha = fecha.Date, .intVehiculo = r!intVehiculo, .strEconomico = r!strEcnonmico, .strDescripcion = r!strDescripcion}).ToArray()
    End Function

    ''' <summary>Pie data of a catalog: tyres per brand, model, size or status, or units per vehicle type.</summary>
    Public Function ReportesGraficos(intDallavio As Integer, reporte As String) As Reportes_graficos()
        Dim tabla = If(reporte = "TIPOS_VEHICULOS", "Vehiculos", "Llantas")
        Dim columna = Split("nombre_marca,nombre_modelo,nombre_medida,Tipo,nombre_estatus", ",")(Array.IndexOf(Split("MARCAS_LLANTAS,MODELOS_LLANTAS,MEDIDAS_LLANTAS,TIPOS_VEHICULOS,ESTATUS_LLANTAS", ","), reporte))
        Return Almacen.Filas(tabla, Function(r) r!intDallavio = intDallavio).GroupBy(Function(r) CStr(r(columna))).OrderBy(Function(g) g.Key).Select(
            Function(g) New Reportes_graficos With {.texto = g.Key, .monto = g.Count()}).ToArray()
    End Function
End Class
