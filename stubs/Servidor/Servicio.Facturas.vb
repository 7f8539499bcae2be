' Stand-in for the company's web services, which can't be had here: invoicing (remisión, direct sale,
' consignment), invoice lookup, cancellation, documents and credit notes, answered from the store.
' Invoices: Facturas (header) and FacturasDetalle (lines); series folios: LetraFolios; notes: NotasCredito; remisiones:
' Salidas (intestatusremision 1 pending, 2 waiting to be invoiced, 3 invoiced).
Imports Fenmebex.wsDallavio
Imports Fenmebex.wsFacturacion

Partial Public Class Servicio
    Const IVA As Double = 0.16
    Const GALON As Double = 3.785411784

    ''' <summary>One line: cantidad at precio (IVA included); subtotal without IVA; the invoice's retention on every line.</summary>
    Private Shared Function Linea(partida As Integer, descripcion As String, unidad As String, cantidad As Double, precio As Double, ieps As Double, retencion As Double) As FacturacionXRemision
        Dim sinIva = Math.Round(precio / (1 + IVA), 4)
        Dim subtotal = Math.Round(cantidad * sinIva, 2)
        Return New FacturacionXRemision With {.partida = partida, .descripcion = descripcion, .unidad = unidad, .cantidad = cantidad, .precio = precio, .ieps = ieps, .iva = IVA,
            .precio_siniva = sinIva, .subtotal = subtotal, .totaliva = Math.Round(subtotal * IVA, 2), .retencion = retencion, .accion = ""}
    End Function

    ''' <summary>Freight and handling lines; the retention is the freight times ivaRetencion.</summary>
    Private Shared Sub Cargos(lineas As List(Of FacturacionXRemision), flete As Double, maniobra As Double, ivaRetencion As Double)
        Dim retencion = Math.Round(flete * ivaRetencion, 2)
        If flete > 0 Then lineas.Add(Linea(lineas.Count + 1, "FLETE", "SERVICIO", 1, flete * (1 + IVA), 0, retencion))
        If maniobra > 0 Then lineas.Add(Linea(lineas.Count + 1, "MANIOBRA", "SERVICIO", 1, maniobra * (1 + IVA), 0, retencion))
        lineas.ForEach(Sub(l) l.retencion = retencion)
    End Sub

    ''' <summary>Next folio of the series (LetraFolios.ultimo_folio, then stored).</summary>
    Private Shared Function SiguienteFolio(serie As String) As Integer
        Dim fila = Almacen.Filas("LetraFolios", Function(r) r!letrafolio = serie).First()
        fila!ultimo_folio = CInt(fila!ultimo_folio) + 1
        Return fila!ultimo_folio
    End Function

    ''' <summary>Stores the invoice and its lines under the next folio of serie; the day is moved by diaSiguiente.</summary>
    Private Shared Function Emitir(intDallavio As Integer, serie As String, intCliente As Integer, intArea As Integer, lineas As List(Of FacturacionXRemision), remision As Integer, tipoRemision As Integer,
                                   observacion As String, formaPago As String, cuentaPago As String, diaSiguiente As Integer, Optional operador As String = "", Optional unidad As String = "", Optional sellos As String = "", Optional entrega As String = "") As DataRow
        Dim cliente = Almacen.Filas("Clientes", Function(r) r!id = intCliente).First()
        Dim folio = SiguienteFolio(serie)
        Dim subtotal = lineas.Sum(Function(l) l.subtotal), montoiva = lineas.Sum(Function(l) l.totaliva), retencion = If(lineas.Count = 0, 0, lineas.Last().retencion)
        Dim fecha = Date.Today.AddDays(diaSiguiente)
        For Each l In lineas
            Almacen.Inserta("FacturasDetalle", New With {serie, folio, l.partida, l.descripcion, l.unidad, l.cantidad, l.precio, l.ieps, l.precio_siniva, l.subtotal, l.totaliva})
        Next
        Return Almacen.Inserta("Facturas", New With {.id = Almacen.SiguienteId("Facturas", "id"), intDallavio, .rfcemisor = CStr(Almacen.Filas("Sucursales", Function(r) r!intDallavio = intDallavio).First()!strRFC),
            serie, folio, intCliente, .cliente = CStr(cliente!nombre), .rfc = CStr(cliente!rfc), .TipoCliente = CStr(cliente!TipoCliente), fecha, .vencimiento = fecha.AddDays(30),
            subtotal, montoiva, .total = subtotal + montoiva - retencion, .saldopendiente = subtotal + montoiva - retencion, .cancelado = 0, intArea, remision, .intTipoRemision = tipoRemision,
            .correo = "", retencion, observacion, .formapago = formaPago, .cuentapago = cuentaPago, operador, unidad, sellos, entrega})
    End Function

    Private Shared Function SerieFactura(intDallavio As Integer, tipo As String) As String
        Return Almacen.Filas("LetraFolios", Function(r) r!intDallavio = intDallavio AndAlso r!tipo = tipo).First()!letrafolio
    End Function

    ''' <summary>The remisión's lines (litres at the product's price); with facturar, invoiced and the remisión marked with its folio and series.</summary>
    Private Shared Function FacturaRemision(intDallavio As Integer, retencion As Double, maniobra As Double, ivaRetencion As Double, idRemision As Integer, facturar As Boolean, observacion As String, formaPago As String, cuentaPago As String, intArea As Integer, diaSiguiente As Integer, galones As Boolean) As FacturacionXRemision()
        Dim rem_ = Almacen.Filas("Salidas", Function(r) r!intSalida = idRemision).First()
        Dim producto = Almacen.Filas("Productos", Function(r) r!id = rem_!intCombustible).First()
        Dim lineas As New List(Of FacturacionXRemision)
        If galones Then
            lineas.Add(Linea(1, producto!descripcion, "GALON", Math.Round(rem_!litros / GALON, 4), Math.Round(producto!precio * GALON, 4), producto!ieps * GALON, 0))
        Else
            lineas.Add(Linea(1, producto!descripcion, producto!nombre_unidad, rem_!litros, producto!precio, producto!ieps, 0))
        End If
        Cargos(lineas, retencion, maniobra, ivaRetencion)
        If facturar Then
            Dim f = Emitir(intDallavio, SerieFactura(intDallavio, "FACTURA"), rem_!intcliente, intArea, lineas, idRemision, rem_!inttipoRemision, observacion, formaPago, cuentaPago, diaSiguiente)
            rem_!dblfactura = f!folio
            rem_!strletrafolio = f!serie
            Marca(rem_, 3)
        End If
        Return lineas.ToArray()
    End Function

    Public Function FacturacionXRemisionV5(intDallavio As Integer, retencion As Double, maniobra As Double, ivaRetencion As Double, idRemision As Integer, facturar As Boolean, maquina As String, usuario As String, observacion As String, formaPago As String, cuentaPago As String, intArea As Integer, intDepto As Integer, diaSiguiente As Integer) As FacturacionXRemision()
        Return FacturaRemision(intDallavio, retencion, maniobra, ivaRetencion, idRemision, facturar, observacion, formaPago, cuentaPago, intArea, diaSiguiente, False)
    End Function

    Public Function FacturacionDistribuidor(intDallavio As Integer, retencion As Double, maniobra As Double, ivaRetencion As Double, idRemision As Integer, facturar As Boolean, maquina As String, usuario As String, observacion As String, formaPago As String, cuentaPago As String, intArea As Integer, intDepto As Integer, diaSiguiente As Integer) As FacturacionXRemision()
        Return FacturaRemision(intDallavio, retencion, maniobra, ivaRetencion, idRemision, facturar, observacion, formaPago, cuentaPago, intArea, diaSiguiente, False)
    End Function

    Public Function FacturacionXRemision_galones(intDallavio As Integer, retencion As Double, maniobra As Double, ivaRetencion As Double, idRemision As Integer, facturar As Boolean, maquina As String, usuario As String, observacion As String, formaPago As String, cuentaPago As String, intArea As Integer, intDepto As Integer, facturada As Integer) As FacturacionXRemision()
        Return FacturaRemision(intDallavio, retencion, maniobra, ivaRetencion, idRemision, facturar, observacion, formaPago, cuentaPago, intArea, facturada, True)
    End Function

    ''' <summary>"folio,serie" of the live invoice of the remisión.</summary>
    Public Function Verifica_remision(idRemision As Integer) As String
        Dim f = Almacen.Filas("Facturas", Function(r) r!remision = idRemision AndAlso r!cancelado = 0).LastOrDefault()
        Return If(f Is Nothing, "", f!folio & "," & f!serie)
    End Function

    ''' <summary>Unmarks the remisión (back to status 1, not waiting to be invoiced).</summary>
    Public Function Desmarca_Remision(intDallavio As Integer, idRemision As Integer, litros As Double, maquina As String, usuario As String) As Object
        Dim r = Almacen.Filas("Salidas", Function(x) x!intSalida = idRemision AndAlso x!intestatusremision = 2).FirstOrDefault()
        If r Is Nothing Then Return "La remisión " & idRemision & " no está por facturar"
        Marca(r, 1)
        Return "Remisión " & idRemision & " desmarcada"
    End Function

    Public Function Modifica_Remision(intDallavio As Integer, idRemision As Integer, litros As Double, maquina As String, usuario As String) As Object
        Dim r = Almacen.Filas("Salidas", Function(x) x!intSalida = idRemision AndAlso x!intestatusremision = 2).FirstOrDefault()
        If r Is Nothing Then Return "La remisión " & idRemision & " no está por facturar"
        r!litros = litros
        Return "Remisión " & idRemision & " modificada a " & litros & " litros"
    End Function

    ''' <summary>Direct sale: idRemision carries the customer; prodN/cantN the products (id, "0" = none). Series: the branch's DIRECTA series for frontera.</summary>
    Private Shared Function FacturaDirecta(intDallavio As Integer, ivaRetencion As Double, idRemision As Integer, facturar As Boolean, observacion As String, formaPago As String, cuentaPago As String, intArea As Integer, diaSiguiente As Integer,
                                           cantidades As String(), productos As String(), operador As String, unidad As String, sellos As String, entrega As String, frontera As Integer) As FacturacionXRemision()
        Dim lineas As New List(Of FacturacionXRemision)
        For i = 0 To 4
            Dim id = Val(productos(i)), cantidad = Val(cantidades(i))
            If id = 0 OrElse cantidad = 0 Then Continue For
            Dim p = Almacen.Filas("Productos", Function(r) r!id = id).First()
            lineas.Add(Linea(lineas.Count + 1, p!descripcion, p!nombre_unidad, cantidad, p!precio, p!ieps, 0))
        Next
        If facturar Then
            Dim serie = Almacen.Filas("LetraFolios", Function(r) r!intDallavio = intDallavio AndAlso r!tipo = "DIRECTA" AndAlso r!frontera = frontera).First()!letrafolio
            Emitir(intDallavio, serie, idRemision, intArea, lineas, 0, 0, observacion, formaPago, cuentaPago, diaSiguiente, operador, unidad, sellos, entrega)
        End If
        Return lineas.ToArray()
    End Function

    Public Function FacturacionDirectaV3(intDallavio As Integer, retencion As Double, maniobra As Double, ivaRetencion As Double, idRemision As Integer, facturar As Boolean, maquina As String, usuario As String, observacion As String, formaPago As String, cuentaPago As String, intArea As Integer, intDepto As Integer, diaSiguiente As Integer, cant1 As String, cant2 As String, cant3 As String, cant4 As String, cant5 As String, prod1 As String, prod2 As String, prod3 As String, prod4 As String, prod5 As String, operador As String, unidad As String, sellos As String, entrega As String, fecha As Date, frontera As Integer) As FacturacionXRemision()
        Return FacturaDirecta(intDallavio, ivaRetencion, idRemision, facturar, observacion, formaPago, cuentaPago, intArea, diaSiguiente, {cant1, cant2, cant3, cant4, cant5}, {prod1, prod2, prod3, prod4, prod5}, operador, unidad, sellos, entrega, frontera)
    End Function

    Public Function FacturacionDirectaV2(intDallavio As Integer, retencion As Double, maniobra As Double, ivaRetencion As Double, idRemision As Integer, facturar As Boolean, maquina As String, usuario As String, observacion As String, formaPago As String, cuentaPago As String, intArea As Integer, intDepto As Integer, diaSiguiente As Integer, cant1 As String, cant2 As String, cant3 As String, cant4 As String, cant5 As String, prod1 As String, prod2 As String, prod3 As String, prod4 As String, prod5 As String, operador As String, unidad As String, sellos As String, entrega As String, fecha As Date) As FacturacionXRemision()
        Return FacturaDirecta(intDallavio, ivaRetencion, idRemision, facturar, observacion, formaPago, cuentaPago, intArea, diaSiguiente, {cant1, cant2, cant3, cant4, cant5}, {prod1, prod2, prod3, prod4, prod5}, operador, unidad, sellos, entrega, 0)
    End Function

    ''' <summary>"serie-folio" of the customer's last live invoice (of that series when given).</summary>
    Public Function Verifica_ultima_facturaV2(intCliente As Integer, intDallavio As Integer, serie As String) As String
        Dim f = Almacen.Filas("Facturas", Function(r) r!intCliente = intCliente AndAlso r!intDallavio = intDallavio AndAlso r!cancelado = 0 AndAlso (serie = "" OrElse r!serie = serie)).OrderBy(Function(r) r!id).LastOrDefault()
        Return If(f Is Nothing, "", f!serie & "-" & f!folio)
    End Function

    Public Function Verifica_ultima_factura(intCliente As Integer, intDallavio As Integer) As String
        Return Verifica_ultima_facturaV2(intCliente, intDallavio, "")
    End Function

    ''' <summary>"folio,serie" of the customer's last live invoice.</summary>
    Public Function verifica_factura(intDallavio As Integer, intCliente As Integer) As String
        Dim partes = Split(Verifica_ultima_facturaV2(intCliente, intDallavio, ""), "-")
        Return If(partes.Length < 2, "", partes(1) & "," & partes(0))
    End Function

    ''' <summary>Consignment remisiones of the customer with that type and status; amounts: litres at the product's price, and what was invoiced of them (ConsignacionFacturada).</summary>
    Public Function Salidas_consignacion(intDallavio As Integer, fechaInicial As Date, fechaFinal As Date, intTipoRemision As Integer, intCombustible As Integer, intCliente As Integer, intOperador As Integer, intVehiculo As Integer, intEstatus As Integer) As Salidas()
        Return Consignadas(intDallavio, intCliente, intTipoRemision, intEstatus).Select(Function(r)
                                                                                           Dim x = Almacen.Llena(New Salidas, r)
                                                                                           x.nombre_cliente = Almacen.Filas("Clientes", Function(c) c!id = r!intcliente).First()!nombre
                                                                                           x.nombre_combustible = Almacen.Filas("Productos", Function(p) p!id = r!intCombustible).First()!descripcion
                                                                                           x.dblTotalPesosRemision = PesosRemision(r)
                                                                                           x.dblTotalPesosFacturados = PesosFacturados(r)
                                                                                           Return x
                                                                                       End Function).ToArray()
    End Function

    Private Shared Function Consignadas(intDallavio As Integer, intCliente As Integer, tipo As Integer, estatus As Integer) As List(Of DataRow)
        Return Almacen.Filas("Salidas", Function(r) r!intDallavio = intDallavio AndAlso r!intcliente = intCliente AndAlso r!inttipoRemision = tipo AndAlso r!intestatusremision = estatus)
    End Function

    Private Shared Function PesosRemision(r As DataRow) As Double
        Return Math.Round(r!litros * Almacen.Filas("Productos", Function(p) p!id = r!intCombustible).First()!precio, 2)
    End Function

    Private Shared Function PesosFacturados(r As DataRow) As Double
        Return Almacen.Filas("ConsignacionFacturada", Function(c) c!remision = r!intSalida).Sum(Function(c) CDbl(c!importe))
    End Function

    ''' <summary>Consignment: invoices the amount (facturar, IVA included) of the customer's consignment stock (type 1, status 3, as
    ''' frmFacturacionConsignacion lists it), charged to its remisiones oldest first; answers "folio,serie".</summary>
    Public Function FacturacionConsignacion(intDallavio As Integer, intCliente As Integer, retencion As Double, maniobra As Double, ivaRetencion As Double, idRemision As Integer, facturar As Double, maquina As String, usuario As String, observacion As String, formaPago As String, cuentaPago As String, intArea As Integer, intDepto As Integer, diaSiguiente As Integer, operador As String, unidad As String, sellos As String, entrega As String, fecha As Date) As String
        Dim remisiones = Consignadas(intDallavio, intCliente, 1, 3).OrderBy(Function(r) r!intSalida).ToList()
        If facturar > remisiones.Sum(Function(r) PesosRemision(r) - PesosFacturados(r)) + 0.005 Then Return "El importe excede lo consignado sin facturar"
        Dim lineas As New List(Of FacturacionXRemision) From {Linea(1, "COMBUSTIBLE EN CONSIGNACION", "SERVICIO", 1, facturar, 0, 0)}
        Dim f = Emitir(intDallavio, SerieFactura(intDallavio, "FACTURA"), intCliente, intArea, lineas, 0, 1, observacion, formaPago, cuentaPago, diaSiguiente, operador, unidad, sellos, entrega)
        Dim resta As Double = facturar
        For Each r In remisiones
            Dim parte = Math.Min(resta, PesosRemision(r) - PesosFacturados(r))
            If parte <= 0 Then Continue For
            Almacen.Inserta("ConsignacionFacturada", New With {.remision = CInt(r!intSalida), .serie = CStr(f!serie), .folio = CInt(f!folio), .importe = parte})
            resta -= parte
        Next
        Return f!folio & "," & f!serie
    End Function

    Private Shared Function UnaFactura(folio As Integer, serie As String) As DataRow
        Return Almacen.Filas("Facturas", Function(r) r!folio = folio AndAlso r!serie = serie).FirstOrDefault()
    End Function

    ''' <summary>The live invoice; pagos_factura is what was paid (total less balance less live credit notes).</summary>
    Public Function Consulta_Cancelacion_Facturas(intDallavio As Integer, folio As Integer, letraFolio As String) As ConsultaCancelacionesFacturas()
        Return Almacen.Filas("Facturas", Function(r) r!intDallavio = intDallavio AndAlso r!folio = folio AndAlso r!serie = letraFolio AndAlso r!cancelado = 0).Select(Function(f) New ConsultaCancelacionesFacturas With {
            .strnombrefiscal = f!cliente, .dbltotal = f!total, .datfecha = f!fecha, .numerocliente = f!intCliente, .correo_cliente = f!correo, .remision = f!remision, .intTipoRemision = f!intTipoRemision,
            .pagos_factura = Math.Round(f!total - f!saldopendiente - Almacen.Filas("NotasCredito", Function(n) n!factura = folio AndAlso n!letrafolio = letraFolio).Sum(Function(n) CDbl(n!total)), 2)}).ToArray()
    End Function

    ''' <summary>Cancels the invoice and puts its remisión back to waiting.</summary>
    Public Function Cancelacion_Factura(intDallavio As Integer, folio As Integer, letraFolio As String, maquina As String, usuario As String) As String
        Dim f = UnaFactura(folio, letraFolio)
        If f Is Nothing OrElse f!cancelado = 1 Then Return "La factura " & letraFolio & "-" & folio & " no existe o ya está cancelada"
        f!cancelado = 1
        f!saldopendiente = 0
        For Each r In Almacen.Filas("Salidas", Function(x) x!dblfactura = folio AndAlso x!strletrafolio = letraFolio)
            r!dblfactura = 0
            r!strletrafolio = ""
            Marca(r, 2)
        Next
        Return "Factura " & letraFolio & "-" & folio & " cancelada"
    End Function

    ''' <summary>Records the resend of the invoice's documents to correo.</summary>
    Public Function Reenvio_Factura_Dallavio(letraFolio As String, folio As Integer, correo As String) As String
        If UnaFactura(folio, letraFolio) Is Nothing Then Return "La factura " & letraFolio & "-" & folio & " no existe"
        Almacen.Inserta("Reenvios", New With {letraFolio, folio, correo, .fecha = Date.Now})
        Return "Factura " & letraFolio & "-" & folio & " reenviada a " & correo
    End Function

    Public Function Estructura_Precio(intDallavio As Integer, folio As Integer, letraFolio As String) As EstructuraPrecio()
        Return Almacen.ToArray(Of EstructuraPrecio)(Almacen.Filas("FacturasDetalle", Function(r) r!folio = folio AndAlso r!serie = letraFolio).OrderBy(Function(r) r!partida))
    End Function

    ''' <summary>The branch's series whose letter contains descripcion.</summary>
    Public Function LetraFolio(intDallavio As Integer, descripcion As String) As LetraFolios()
        Return Almacen.ToArray(Of LetraFolios)(Almacen.Filas("LetraFolios", Function(r) r!intDallavio = intDallavio AndAlso r!tipo <> "NOTA DE CREDITO" AndAlso CStr(r!letrafolio).Contains(UCase(descripcion))))
    End Function

    ''' <summary>One row per invoice line, the header repeated (wsFactura).</summary>
    Public Function ObtieneDatosFacturaImpECN(folio As Integer, serie As String, rfc As String) As FacturaIMPECN()
        Dim f = UnaFactura(folio, serie)
        If f Is Nothing Then Return {}
        Dim suc = Almacen.Filas("Sucursales", Function(r) r!intDallavio = f!intDallavio).First()
        Dim area = Almacen.Filas("ClientesAreas", Function(r) r!id = f!intArea).FirstOrDefault()
        Return Almacen.Filas("FacturasDetalle", Function(r) r!folio = folio AndAlso r!serie = serie).OrderBy(Function(r) r!partida).Select(Function(d) New FacturaIMPECN With {
            .NoFactura = folio, .LetraFolio = serie, .NoEmpresa = f!intDallavio, .NombreEmpresa = suc!strdallavio, .RFCEmpresa = suc!strRFC, .NoEstacion = f!intDallavio, .NombreEstacion = suc!strdallavio, .ClaveSIIC = suc!SIIC,
            .NombreFiscal = f!cliente, .RFC = f!rfc, .Direccion = If(area Is Nothing, "", CStr(area!direccion)), .IVA = IVA, .MontoIVA = f!montoiva, .Subtotal = f!subtotal, .Total = f!total,
            .TotalLetra = FormatNumber(f!total, 2) & " PESOS M.N.", .Observaciones = f!observacion, .TipoPago = f!formapago, .CuentaPago = f!cuentapago, .FechaEmision = CDate(f!fecha).ToString("s"),
            .Partida = d!partida, .Unidad = d!unidad, .Cantidad = d!cantidad, .PrecioU = d!precio_siniva, .DetMontoIVA = d!totaliva, .DetSubtotal = d!subtotal, .DetTotal = d!subtotal + d!totaliva, .Descripcion = d!descripcion,
            .Retencion = f!retencion, .NoOperador = f!operador, .UnidadECN = f!unidad, .Sellos = f!sellos, .Entrega = f!entrega, .CFDI = 1}).ToArray()
    End Function

    ''' <summary>nombre is "RFC-serie-folio.xml|.pdf": the stored invoice's document (wsFactura).</summary>
    Public Function ObtenerArchivo(nombre As String, tipo As TipoArchivos) As Byte()
        Dim partes = Split(IO.Path.GetFileNameWithoutExtension(nombre), "-")
        Dim f = UnaFactura(CInt(partes(partes.Length - 1)), partes(partes.Length - 2))
        If f Is Nothing Then Throw New Exception("No existe el archivo " & nombre)
        Return Servidor.Archivo(f, tipo.ToString())
    End Function

    Private Shared Function Extraer(rfc As String, serie As String, folioInicial As String, folioFinal As String) As List(Of DataRow)
        Return Almacen.Filas("Facturas", Function(r) (rfc = "" OrElse r!rfc = rfc) AndAlso (serie = "" OrElse r!serie = serie) AndAlso r!folio >= Val(folioInicial) AndAlso (Val(folioFinal) = 0 OrElse r!folio <= Val(folioFinal)))
    End Function

    Public Function ExtraerFacturas(rfc As String, serie As String, folioInicial As String, folioFinal As String, fechaInicial As String, fechaFinal As String) As ExtraerFacturas()
        Return Almacen.ToArray(Of ExtraerFacturas)(Extraer(rfc, serie, folioInicial, folioFinal)).Select(Function(x) Llenar(x, "FACTURA")).ToArray()
    End Function

    ''' <summary>Invoices issued as CFD (before 2014), their XML text in tipo_documento as the extractor writes it.</summary>
    Public Function ExtraerFacturas_CFD(rfc As String, serie As String, folioInicial As String, folioFinal As String, fechaInicial As String, fechaFinal As String) As ExtraerFacturas()
        Return Extraer(rfc, serie, folioInicial, folioFinal).Where(Function(r) r!fecha < #1/1/2014#).Select(Function(r) Llenar(Almacen.Llena(New ExtraerFacturas, r), Text.Encoding.UTF8.GetString(Servidor.Archivo(r, "XML")))).ToArray()
    End Function

    Public Function ExtraerFacturasSIO8(rfc As String, serie As String, folioInicial As String, folioFinal As String, fechaInicial As String, fechaFinal As String) As ExtraerFacturasSIO8()
        Return Almacen.ToArray(Of ExtraerFacturasSIO8)(Extraer(rfc, serie, folioInicial, folioFinal))
    End Function

    Private Shared Function Llenar(x As ExtraerFacturas, tipo As String) As ExtraerFacturas
        x.tipo_documento = tipo
        Return x
    End Function

    ''' <summary>The remisión as printed: its customer, product, branch, and what it carries of unit, seals, operator and address.</summary>
    Public Function Consulta_Remision(idRemision As Integer) As Remision()
        Return Almacen.Filas("Salidas", Function(r) r!intSalida = idRemision).Select(Function(r)
            Dim x = Almacen.Llena(New Remision, r)
            Dim suc = Almacen.Filas("Sucursales", Function(s) s!intDallavio = r!intDallavio).First()
            x.idRemision = idRemision
            x.FechaRegistro = If(r.Table.Columns.Contains("fecha_remision"), CDate(r!fecha_remision), Date.Today)
            x.Dia = x.FechaRegistro.Day : x.Mes = x.FechaRegistro.Month : x.Anio = x.FechaRegistro.Year
            x.Cliente = Almacen.Filas("Clientes", Function(c) c!id = r!intcliente).First()!nombre
            x.Producto = Almacen.Filas("Productos", Function(p) p!id = r!intCombustible).First()!descripcion
            x.Dallavio = suc!strdallavio : x.TelefonoDallavio = suc!telefono
            x.Unidad = Columna(r, "nombre_vehiculo") : x.Sellos = Columna(r, "strsellos") : x.Operador = Columna(r, "nombre_operador") : x.Direccion = Columna(r, "strdireccion")
            Return x
        End Function).ToArray()
    End Function

    ''' <summary>Sets the remisión's status and, where the table keeps it, its name (EstatusRemisiones).</summary>
    Private Shared Sub Marca(r As DataRow, estatus As Integer)
        r!intestatusremision = estatus
        If r.Table.Columns.Contains("estatus") Then r!estatus = Columna(Almacen.Filas("EstatusRemisiones", Function(e) e!intEstatus = estatus).FirstOrDefault(), "Descripcion")
    End Sub

    Private Shared Function Columna(r As DataRow, nombre As String) As String
        Return If(r IsNot Nothing AndAlso r.Table.Columns.Contains(nombre), CStr(r(nombre)), "")
    End Function

    ''' <summary>Invoices of the customer (and branch area when given) in the series, live, for a credit note.</summary>
    Public Function qrySIE_SEL_FacturaNotaCredito(intDallavio As Integer, letraFolio As String, intCliente As Integer, intArea As Integer) As FacturaNotaCredito()
        Return Almacen.Filas("Facturas", Function(r) r!intDallavio = intDallavio AndAlso r!serie = letraFolio AndAlso r!intCliente = intCliente AndAlso (intArea = 0 OrElse r!intArea = intArea) AndAlso r!cancelado = 0).Select(
            Function(r) New FacturaNotaCredito With {.strLetrafolio = r!serie, .dblFactura = r!folio, .datFecha = r!fecha, .dblTotal = r!total}).ToArray()
    End Function

    ''' <summary>detalle = 1 keeps a line for the user's note in progress; cierre = 1 issues the note under the branch's next NC folio with those lines, lowers the invoice's balance and answers "Ok".</summary>
    Public Function qrySIE_App_NotasCredito(intDallavio As Integer, dato2 As Integer, intDallavio2 As Integer, intCliente As Integer, intArea As Integer, intDallavio3 As Integer, factura As Integer, letraFolio As String, fecha As Date, tipoNota As Integer, concepto As String, subtotal As Double, iva As Double, total As Double, dato15 As String, usuario As String, maquina As String, cuentaPago As String, formaPago As String, registro As Integer, cantidad As Integer, precio As Decimal, ptajeIva As Decimal, ivaLinea As Decimal, descripcion As String, cierre As Integer, detalle As Integer, renglon As Integer) As String
        If detalle = 1 Then
            Almacen.Inserta("NotasCreditoDetalle", New With {.serie = "", .folio = 0, usuario, maquina, factura, letraFolio, renglon, cantidad, .precio = CDbl(precio), .iva = CDbl(ivaLinea), descripcion})
            Return "Ok"
        End If
        Dim f = UnaFactura(factura, letraFolio)
        If f Is Nothing OrElse f!cancelado = 1 Then Return "La factura " & letraFolio & "-" & factura & " no existe o está cancelada"
        Dim serie = SerieFactura(intDallavio, "NOTA DE CREDITO")
        Dim folio = SiguienteFolio(serie)
        For Each d In Almacen.Filas("NotasCreditoDetalle", Function(r) r!folio = 0 AndAlso r!usuario = usuario AndAlso r!maquina = maquina)
            d!serie = serie
            d!folio = folio
        Next
        Almacen.Inserta("NotasCredito", New With {serie, folio, intDallavio, intCliente, intArea, factura, letraFolio, fecha, tipoNota, concepto, subtotal, iva, total, cuentaPago, formaPago, usuario})
        f!saldopendiente = f!saldopendiente - total
        Return "Ok"
    End Function

    ''' <summary>"serie-folio" of the branch's last credit note.</summary>
    Public Function Verifica_ultima_notacredito(intDallavio As Integer) As String
        Dim n = Almacen.Filas("NotasCredito", Function(r) r!intDallavio = intDallavio).LastOrDefault()
        Return If(n Is Nothing, "", n!serie & "-" & n!folio)
    End Function

    Public Function Consulta_DatoNotas(intDallavio As Integer, folio As Integer) As clsDatosNotaCredito()
        Return Almacen.Filas("NotasCredito", Function(r) r!intDallavio = intDallavio AndAlso r!folio = folio).Select(Function(n) New clsDatosNotaCredito With {
            .nombre_nota = Almacen.Filas("Clientes", Function(c) c!id = n!intCliente).First()!nombre, .monto_nota = n!total}).ToArray()
    End Function

    ''' <summary>Deletes the note (and its lines) and gives its amount back to the invoice's balance.</summary>
    Public Function Elimina_Nota(intDallavio As Integer, folio As Integer, intDallavio2 As Integer, letraFolio As String) As Object
        Dim n = Almacen.Filas("NotasCredito", Function(r) r!intDallavio = intDallavio AndAlso r!folio = folio AndAlso (letraFolio = "" OrElse r!serie = letraFolio)).FirstOrDefault()
        If n Is Nothing Then Return "La nota " & letraFolio & "-" & folio & " no existe"
        Dim f = UnaFactura(n!factura, n!letrafolio)
        If f IsNot Nothing Then f!saldopendiente = f!saldopendiente + n!total
        Almacen.Filas("NotasCreditoDetalle", Function(r) r!folio = folio AndAlso r!serie = n!serie).ForEach(Sub(r) r.Table.Rows.Remove(r))
        Dim texto = "Nota " & n!serie & "-" & folio & " eliminada"
        n.Table.Rows.Remove(n)
        Return texto
    End Function
End Class
