' Stand-in for the company's web services, which can't be had here: customers, their branches and their
' catalogs, products, PEMEX rates by km, station-TAD distances and the monthly collection periods, on the store.
Imports System.Xml.Linq
Imports Fenmebex.wsDallavio

Partial Public Class Servicio

    ''' <summary>intCliente 0 adds the customer; otherwise updates it. Answers the customer id.</summary>
    Public Function GuardaCliente_V3(intDallavio As Integer, dato2 As Integer, intCliente As Integer, intArea As Integer, credito As Double, intCondicion As Integer, dato7 As Integer, nombre As String, rfc As String, intEstatus As Integer, intDallavio2 As Integer, usuario As String, maquina As String, intAutoconsumo As Integer, consumoAproximado As Decimal, tipoCliente As String, folioFianza As String, montoFianza As Double, fechaVencimientoFianza As String, usuarioWeb As String, contrasenaWeb As String) As Object
        ' The short date comes in the caller's thread culture: es-MX (its users'), or en-US once frmRemision or a print has set it.
        Dim vence As Date
        If Not Date.TryParse(fechaVencimientoFianza, Globalization.CultureInfo.GetCultureInfo("es-MX"), Globalization.DateTimeStyles.None, vence) Then vence = Date.Parse(fechaVencimientoFianza, Globalization.CultureInfo.InvariantCulture)
        Dim fila = Almacen.Filas("Clientes", Function(r) r!id = intCliente).FirstOrDefault()
        If fila Is Nothing Then fila = Almacen.Inserta("Clientes", New With {.id = Almacen.SiguienteId("Clientes", "id"), .intDallavio = intDallavio})
        fila!rfc = rfc : fila!nombre = nombre : fila!dblCreditoAutorizado = credito : fila!intAutoConsumo = intAutoconsumo
        fila!intEstatus = intEstatus : fila!intCondCredito = intCondicion : fila!TipoCliente = tipoCliente
        fila!nombre_condicion = Servicio.Nombre("CondicionesClientes", "intCondicion", intCondicion, "nombre")
        fila!nombre_estatus = Servicio.Nombre("EstatusClientes", "intEstatus", intEstatus, "strNombre")
        Dim autoconsumo = Servicio.Nombre("AutoconsumosCliente", "ID", intAutoconsumo, "NOMBRE")
        fila!nombre_autoconsumo = If(autoconsumo = "", "NO", autoconsumo)
        fila!ConsumoAproximado = consumoAproximado : fila!strFolioFianza = folioFianza : fila!dblMontoFianza = montoFianza
        fila!datFechaVencimientoFianza = vence : fila!strusuarioweb = usuarioWeb : fila!strcontrasenaweb = contrasenaWeb
        Return CStr(fila!id)
    End Function

    ''' <summary>Updates the customer's branch intArea, or adds one when the customer has none of that id.</summary>
    Public Function GuardaClienteAreasV8(intDallavio As Integer, dato2 As Integer, intCliente As Integer, intArea As Integer, intDepto As Integer, sucursal As String, filial As String, nombreFiscal As String, direccion As String, colonia As String, codigoPostal As String, entreCalle As String, yCalle As String, intCiudad As Integer, telefono As String, fax As String, email As String, dato18 As String, intDallavio2 As Integer, intDallavio3 As Integer, intVendedor As Integer, rfc As String, cuentaPago As String, contacto As String, dato25 As Integer, centrifugado As Double, flete As Double, maniobras As Double, comision As Double, dato30 As Integer, intBanco As Integer, intZonaCobranza As Integer, formaPago As String, fleteFijo As Integer, maniobraFija As Integer, maniobraAparte As Integer, avisoCancelacion As Integer, facturaGalones As Integer, interior As String, exterior As String, noCuenta As String, clabe As String, eess As String, descFlete As Double, descProducto As Double, margenComercial As Double, variableCalidad As Double, margenFijo As Double, siic As String, descGasolina As Double, creditoSucursal As Double, premium As Integer, magna As Integer, diesel As Integer, marino As Integer) As Object
        Dim fila = Almacen.Filas("ClientesAreas", Function(r) r!intCliente = intCliente AndAlso r!id = intArea).FirstOrDefault()
        Dim nueva = fila Is Nothing
        If nueva Then fila = Almacen.Inserta("ClientesAreas", New With {.id = Almacen.SiguienteId("ClientesAreas", "id"), .intDallavio = intDallavio, .intCliente = intCliente, .intActivo = "ACTIVO"})
        Dim valores As New Dictionary(Of String, Object) From {
            {"intDepto", intDepto}, {"nombre", sucursal}, {"strnomdepto", filial}, {"strnombrefiscal", nombreFiscal}, {"direccion", direccion},
            {"strColonia", colonia}, {"strCP", codigoPostal}, {"entrecalle", entreCalle}, {"ycalle", yCalle}, {"intciudad", intCiudad},
            {"nombre_ciudad", Servicio.Nombre("ClientesCiudades", "intCiudad", intCiudad, "nombre")}, {"strTelefono", telefono}, {"strfax", fax},
            {"strEmail", email}, {"intvendedor", intVendedor}, {"nombre_vendedor", Servicio.Nombre("Vendedores", "intid", intVendedor, "nombre")},
            {"strrfc", rfc}, {"strcuenta", cuentaPago}, {"cuenta_pago", cuentaPago}, {"strContacto", contacto}, {"centrifugado", centrifugado},
            {"flete", flete}, {"maniobra", maniobras}, {"comision", comision}, {"intbanco", intBanco}, {"nombre_banco", Servicio.Nombre("Bancos", "intBanco", intBanco, "strnombre")},
            {"intZonaCob", intZonaCobranza}, {"nombre_zonacobranza", Servicio.Nombre("ZonasCobranza", "intid", intZonaCobranza, "nombre")},
            {"forma_pago", formaPago}, {"FleteFijo", fleteFijo}, {"dblManiobraFija", maniobraFija}, {"dblManiobraAparte", maniobraAparte},
            {"dblAvisoCancelacion", avisoCancelacion}, {"dblFacGalones", facturaGalones}, {"interior", interior}, {"exterior", exterior},
            {"strnumerocuenta", noCuenta}, {"strclabe", clabe}, {"streess", eess}, {"dblDescuentoPorcentualFlete", descFlete},
            {"dblDescuentoPorcentualProducto", descProducto}, {"dblDescuentoPorcentualProductoGasolina", descGasolina},
            {"dblMargenComercial", margenComercial}, {"dblVariableCalidad", variableCalidad}, {"dblMargenFijo", margenFijo}, {"strSIIC", siic},
            {"Credito_sucursal", creditoSucursal}, {"premium", premium}, {"magna", magna}, {"diesel", diesel}, {"marino", marino}}
        For Each v In valores
            If Not fila.Table.Columns.Contains(v.Key) Then fila.Table.Columns.Add(v.Key, v.Value.GetType())
            fila(v.Key) = If(v.Value, "")
        Next
        Return If(nueva, "Sucursal agregada", "Sucursal actualizada")
    End Function

    ''' <summary>Adds a branch with the first fields of GuardaClienteAreasV8; the rest start empty or 0.</summary>
    Public Function GuardaClienteAreas(intDallavio As Integer, dato2 As Integer, intCliente As Integer, intArea As Integer, intDepto As Integer, sucursal As String, filial As String, nombreFiscal As String, direccion As String, colonia As String, codigoPostal As String, entreCalle As String, yCalle As String, intCiudad As Integer, telefono As String, fax As String, email As String, dato18 As String, intDallavio2 As Integer, intDallavio3 As Integer, intVendedor As Integer, rfc As String, cuentaPago As String, contacto As String, dato25 As Integer, centrifugado As Double, flete As Double, maniobras As Double, comision As Double, dato30 As Integer, intBanco As Integer, intZonaCobranza As Integer, formaPago As String, fleteFijo As Integer) As String
        Return GuardaClienteAreasV8(intDallavio, dato2, intCliente, intArea, intDepto, sucursal, filial, nombreFiscal, direccion, colonia, codigoPostal, entreCalle, yCalle, intCiudad, telefono, fax, email, dato18, intDallavio2, intDallavio3, intVendedor, rfc, cuentaPago, contacto, dato25, centrifugado, flete, maniobras, comision, dato30, intBanco, intZonaCobranza, formaPago, fleteFijo, 0, 0, 0, 0, "", "", "", "", "", 0, 0, 0, 0, 0, "", 0, 0, 0, 0, 0, 0)
    End Function

    Public Function Consulta_Variable(EESS As String) As Variables_EES()
        Return Almacen.ToArray(Of Variables_EES)(Almacen.Filas("VariablesEESS", Function(r) r!eess = EESS).OrderBy(Function(r) r!fecha))
    End Function

    Public Function ClientesEstatus(intDallavio As Integer) As ClienteEstatus()
        Return Almacen.ToArray(Of ClienteEstatus)(Almacen.Filas("EstatusClientes", Function(r) True))
    End Function

    Public Function ClientesCondiciones(intDallavio As Integer) As ClientesCondiciones()
        Return Almacen.ToArray(Of ClientesCondiciones)(Almacen.Filas("CondicionesClientes", Function(r) True))
    End Function

    Public Function TiposClientes() As clsTiposClientes()
        Return Almacen.ToArray(Of clsTiposClientes)(Almacen.Filas("TiposClientes", Function(r) True))
    End Function

    Public Function AutoconsumosCliente(intDallavio As Integer) As AutoConsumosCliente()
        Return Almacen.ToArray(Of AutoConsumosCliente)(Almacen.Filas("AutoconsumosCliente", Function(r) True))
    End Function

    Public Function ClientesCiudades(intDallavio As Integer, descripcion As String) As ClientesCiudades()
        Return Almacen.ToArray(Of ClientesCiudades)(Almacen.Filas("ClientesCiudades", Function(r) r!intDallavio = intDallavio AndAlso CStr(r!nombre).Contains(UCase(descripcion))))
    End Function

    Public Function Bancos(intDallavio As Integer) As Bancos()
        Return Almacen.ToArray(Of Bancos)(Almacen.Filas("Bancos", Function(r) True))
    End Function

    Public Function Vendedores(intDallavio As Integer) As ClientesVendedores()
        Return Almacen.ToArray(Of ClientesVendedores)(Almacen.Filas("Vendedores", Function(r) r!intDallavio = intDallavio))
    End Function

    Public Function ZonaCobranza(intDallavio As Integer) As ClientesZonaCobranza()
        Return Almacen.ToArray(Of ClientesZonaCobranza)(Almacen.Filas("ZonasCobranza", Function(r) r!intDallavio = intDallavio))
    End Function

    ''' <summary>One row element per station (the branches' EESS numbers containing descripcion): EESS and one element per TAD, named after it, with the stored km (0 while the pair has none).</summary>
    Public Function qryKMS_X_Estacion_TADS(descripcion As String) As String
        Dim tads = Almacen.Filas("TADS", Function(r) True).Select(Function(r) CStr(r!Descripcion)).ToList()
        Dim estaciones = Almacen.Filas("ClientesAreas", Function(r) CStr(r!streess) <> "" AndAlso CStr(r!streess).Contains(UCase(descripcion))).Select(Function(r) CStr(r!streess)).Distinct().OrderBy(Function(s) s)
        Return String.Concat(estaciones.Select(Function(e) New XElement("Fila", New XElement("EESS", e), tads.Select(Function(t) New XElement(Xml.XmlConvert.EncodeName(t),
            Almacen.Filas("KMSEESS", Function(r) r!eess = e AndAlso r!tad = t).Select(Function(r) CStr(r!distancia)).DefaultIfEmpty("0").First()))).ToString()))
    End Function

    Public Function qryGuardarKMSEESS(intDallavio As Integer, tad As String, eess As String, distancia As Decimal) As Object
        Dim fila = Almacen.Filas("KMSEESS", Function(r) r!eess = eess AndAlso r!tad = tad).FirstOrDefault()
        If fila Is Nothing Then fila = Almacen.Inserta("KMSEESS", New With {.intDallavio = intDallavio, .eess = eess, .tad = tad, .distancia = 0.0})
        fila!distancia = distancia
        Return "Distancia guardada: " & eess & " - " & tad
    End Function

    Public Function Productos(intDallavio As Integer, descripcion As String) As Productos()
        Return Almacen.ToArray(Of Productos)(Almacen.Filas("Productos", Function(r) r!intDallavio = intDallavio AndAlso CStr(r!descripcion).Contains(UCase(descripcion))).OrderBy(Function(r) r!id))
    End Function

    Public Function Medidas(descripcion As String) As Unidades()
        Return Almacen.ToArray(Of Unidades)(Almacen.Filas("Unidades", Function(r) CStr(r!descripcion).Contains(UCase(descripcion))))
    End Function

    ''' <summary>id 0 adds the product; estatus 1 is ACTIVO.</summary>
    Public Function GuardaProductoV3(id As Integer, descripcion As String, estatus As Integer, intDallavio As Integer, maquina As String, usuario As String, idUnidad As Integer, precio As Double, ieps As Double, iepsAcreditable As Double, impuestoAmbiental As Decimal, factorMerma As Decimal) As Object
        Dim fila = Almacen.Filas("Productos", Function(r) r!id = id).FirstOrDefault()
        If fila Is Nothing Then
            Dim nuevo = Almacen.SiguienteId("Productos", "id")
            fila = Almacen.Inserta("Productos", New With {.id = nuevo, .intDallavio = intDallavio, .original = nuevo})
        End If
        fila!descripcion = descripcion : fila!activo = If(estatus = 1, "ACTIVO", "INACTIVO") : fila!intunidad = idUnidad
        fila!nombre_unidad = Servicio.Nombre("Unidades", "id", idUnidad, "descripcion") : fila!precio = precio : fila!ieps = ieps
        fila!ieps_acreditable = iepsAcreditable : fila!impuesto_ambiental = impuestoAmbiental : fila!factor_merma = factorMerma
        Return "Producto " & CStr(fila!id) & " guardado"
    End Function

    ''' <summary>Rates whose km contain descripcion; the rates are not per branch.</summary>
    Public Function KMSPEMEX(intDallavio As Integer, descripcion As String) As clsqryKMSPEMEX()
        Return Almacen.ToArray(Of clsqryKMSPEMEX)(Almacen.Filas("KMSPemex", Function(r) r!estatus = 1 AndAlso CStr(r!intKMS).Contains(descripcion)).OrderBy(Function(r) r!intKMS))
    End Function

    Public Function GuardaKMSPEMEX(id As Integer, kms As Decimal, valorM3 As Decimal, valorLitro As Decimal, estatus As Integer, maquina As String, usuario As String) As Object
        Dim fila = Almacen.Filas("KMSPemex", Function(r) r!intID = id).FirstOrDefault()
        If fila Is Nothing Then fila = Almacen.Inserta("KMSPemex", New With {.intID = Almacen.SiguienteId("KMSPemex", "intID"), .intKMS = 0.0, .dblImporteM3 = 0.0, .dblImporteLitro = 0.0, .estatus = 0})
        fila!intKMS = kms : fila!dblImporteM3 = valorM3 : fila!dblImporteLitro = valorLitro : fila!estatus = estatus
        Return "Registro " & CStr(fila!intID) & " guardado"
    End Function

    Public Function Anios() As Anios()
        Return Almacen.ToArray(Of Anios)(Almacen.Filas("Anios", Function(r) True).OrderBy(Function(r) r!intAnio))
    End Function

    Public Function Permisos_Periodo_Cobranza(intDallavio As Integer, anio As Integer) As PeriodoPermisos()
        Return Almacen.ToArray(Of PeriodoPermisos)(Almacen.Filas("PermisosCobranza", Function(r) r!intDallavio = intDallavio AndAlso r!anio = anio))
    End Function

    Public Function GuardaPermisoCobranza(intDallavio As Integer, anio As Integer, mes1 As Integer, mes2 As Integer, mes3 As Integer, mes4 As Integer, mes5 As Integer, mes6 As Integer, mes7 As Integer, mes8 As Integer, mes9 As Integer, mes10 As Integer, mes11 As Integer, mes12 As Integer) As String
        Dim fila = Almacen.Filas("PermisosCobranza", Function(r) r!intDallavio = intDallavio AndAlso r!anio = anio).FirstOrDefault()
        If fila Is Nothing Then fila = Almacen.Inserta("PermisosCobranza", New With {intDallavio, anio})
        Dim meses = {mes1, mes2, mes3, mes4, mes5, mes6, mes7, mes8, mes9, mes10, mes11, mes12}
        For i = 1 To 12
            fila("permiso" & i) = meses(i - 1)
        Next
        Return "Periodo " & anio & " guardado"
    End Function
End Class
