''' <summary>
''' Holds the application's shared state as public module fields: the session identity, one web
''' service client, the mail settings read by envio_correo, and working values that one screen sets
''' and another reads. The module is initialized on first access, which is when ws is created and
''' maquina_session reads the machine name. Fields without an initializer start as Nothing for
''' strings and arrays, zero for numbers, and Date's minimum value for dates. Every field can be
''' written from anywhere, so the order in which code sets and reads them is what carries data from
''' one step to the next.
''' </summary>
Module Globales
    Public Variable_Fecha As Date
    Public resultado As String
    ''' <summary>
    ''' A single client instance, shared by every wrapper in Functions and created when the module
    ''' is first touched.
    ''' </summary>
    Public ws As New wsDallavio.Service1
    Public formulario_origen As String = ""
    'facturacion
    Public numero As Integer = 0
    Public km As Double = 0
    Public intcosto As Integer = 0
    Public meses As Double = 0
    Public intTipo_vehiculo As Integer = 0
    ''' <summary>
    ''' An upper bound of 50 in VB gives 51 elements, indexes 0 through 50.
    ''' </summary>
    Public idllantas(50) As Integer
    Public unidad_facturacion As String
    Public operador_facturacion As String
    Public sellos_facturacion As String
    Public direccion_facturacion As String
    Public formapago_facturacion As String
    Public cuentapago_facturacion As String
    Public observacion_facturacion As String
    Public usuario_session As String = ""
    Public contrasena_session As String = ""
    ''' <summary>
    ''' Nothing until assigned, so check for Nothing before reading Length or looping over it.
    ''' </summary>
    Public clientes() As wsDallavio.Clientes
    Public clientes_comodin() As wsDallavio.Clientes
    Public IDTAD As Integer = 0
    Public num_litros_remision As Decimal = 0
    ''' <summary>
    ''' An absolute default path, so it does not depend on the working directory.
    ''' </summary>
    Public ruta_layout As String = "C:\GalnodorSystem\Temporales\Omnitracks.txt"
    Public Reporte_Vacio As Boolean = False
    Public direccion_distribuidor As String = ""
    Public Variable_Calidad As String = ""
    Public Fecha_Seleccionada_Rastreo_Unidades As String = ""
    Public busca_area As Boolean = False
    Public Factura_Estructura_Precio As Integer = 0
    Public Serie_Estructura_Precio As String = ""
    Public intPedido As Integer = 0
    Public KMS_TAD As String = ""
    Public KMS_EESS As String = ""
    Public KMS_distancia As String = ""
    Public ID_Remision_Cancelacion As Integer = 0
    Public Motivo_Remision_Cancelacion As String = ""

    ''' <summary>
    ''' busqueda_de_factura_x_cliente sends this value as the branch id, so it must be set before
    ''' invoices are looked up by client.
    ''' </summary>
    Public intdallavio_session As Integer = 0 'Guarda el id de la sucursal
    Public intusuario_session As Integer = 0 'Guarda el id del usuario
    Public nombre_usuario As String = "" 'Guardad el nombre del usuario
    Public dallavio_session As String = "" 'Guarda el nombre de la sucursal
    Public telefonoDallavio As String = "" 'Guarda el telefono de la sucursal
    ''' <summary>
    ''' Read once at module initialization; renaming the machine later does not change it.
    ''' </summary>
    Public maquina_session As String = My.Computer.Name 'Guarda el nombre de la computadora
    Public SIIC As String = ""
    Public version_sistema As String = " VERSIÓN SISTEMA: 2015.09.22"
    'Modulo de Dallavio
    Public modificacion_remision As Boolean = False
    'Modulo de facturacion
    Public strletrafolio As String = ""
    Public intCombustible As Integer = 0
    Public intoperador As Integer = 0
    Public intmarca As Integer = 0
    Public intmodelo As Integer = 0
    Public intmedida As Integer = 0
    Public intestatus As Integer = 0
    Public intunidad_llanta As Integer = 0
    Public idvehiculo As Integer = 0
    Public intposicion As Integer = 0
    Public intcliente As Integer = 0
    Public strserie As String = ""
    Public intfactura As Integer = 0
    Public inttipoRemision As Integer = 0
    Public intTanqueDestino As Integer = 0
    Public validacion_fecha_llanta As String = ""
    Public strUnidadITLOG As String = ""
    Public posicionintclienteRemisionRevision As Integer = 0
    ''' <summary>
    ''' Separate fields rather than an array, as with the other numbered groups up to 7 below, so
    ''' selecting one by number needs a branch that names each field.
    ''' </summary>
    Public intcliente1RemisionRevision As Integer = 0
    Public intcliente2RemisionRevision As Integer = 0
    Public intcliente3RemisionRevision As Integer = 0
    Public intcliente4RemisionRevision As Integer = 0
    Public intcliente5RemisionRevision As Integer = 0
    Public intcliente6RemisionRevision As Integer = 0
    Public intcliente7RemisionRevision As Integer = 0
    ''' <summary>
    ''' These sums are Decimal, while saldo_facturas and saldo_remisiones are Double. Mixing the two
    ''' in VB arithmetic yields Double, which can change the last digits of an amount.
    ''' </summary>
    Public suma_facturas_remision_1 As Decimal = 0
    Public suma_remision_remision_1 As Decimal = 0
    Public suma_facturas_remision_2 As Decimal = 0
    Public suma_remision_remision_2 As Decimal = 0
    Public suma_facturas_remision_3 As Decimal = 0
    Public suma_remision_remision_3 As Decimal = 0
    Public suma_facturas_remision_4 As Decimal = 0
    Public suma_remision_remision_4 As Decimal = 0
    Public suma_facturas_remision_5 As Decimal = 0
    Public suma_remision_remision_5 As Decimal = 0
    Public suma_facturas_remision_6 As Decimal = 0
    Public suma_remision_remision_6 As Decimal = 0
    Public suma_facturas_remision_7 As Decimal = 0
    Public suma_remision_remision_7 As Decimal = 0
    Public saldo_area_1 As Decimal = 0
    Public saldo_area_2 As Decimal = 0
    Public saldo_area_3 As Decimal = 0
    Public saldo_area_4 As Decimal = 0
    Public saldo_area_5 As Decimal = 0
    Public saldo_area_6 As Decimal = 0
    Public saldo_area_7 As Decimal = 0
    Public precio_litro As Decimal = 0
    Public posicion_cliente As Integer = 0
    Public idunidad_medida_producto As Integer = 0

    Public ieps As Double = 0
    Public precioprod As Double = 0
    Public clientearea As Integer = 0
    Public clientedepto As Integer = 0
    Public intProducto_facturacion1 As Integer = 0
    Public intProducto_facturacion2 As Integer = 0
    Public intProducto_facturacion3 As Integer = 0
    Public intProducto_facturacion4 As Integer = 0
    Public intProducto_facturacion5 As Integer = 0
    Public retencion_flete As Double = 0
    Public factor_retencion_flete As Double = 0
    ''' <summary>
    ''' envio_correo uses correo_envio as both the From address and the SMTP login, and
    ''' correo_password as the login password. Neither has an initializer, so both are Nothing until
    ''' loaded.
    ''' </summary>
    Public correo_envio As String
    Public correo_password As String
    ''' <summary>
    ''' Held as a String and converted to Integer when envio_correo assigns it to SmtpClient.Port,
    ''' so it must contain digits only.
    ''' </summary>
    Public correo_puerto As String
    ''' <summary>
    ''' envio_correo reads neither correo_from nor correo_titulo; it uses a fixed display name and
    ''' subject.
    ''' </summary>
    Public correo_from As String
    Public correo_titulo As String
    Public correo_host As String
    ''' <summary>
    ''' Addresses separated by ";" or ","; envio_correo turns ";" into "," before adding them as
    ''' copies. Empty or Nothing means no copies are added.
    ''' </summary>
    Public correos_copia As String
    ''' <summary>
    ''' The only To address that envio_correo sends to.
    ''' </summary>
    Public correo_cliente_envio As String
    Public economico As String = ""
    Public no_llantas As Integer = 0
    Public unidad As String = ""
    Public suma_subtotal As Double = 0
    Public suma_iva As Double = 0
    Public intEstatus_Cliente As Integer = 0
    Public intCondicion_cliente As Integer = 0
    Public intCiudad_cliente As Integer = 0
    Public intBanco_cliente As Integer = 0
    Public intVendedor_cliente As Integer = 0
    Public intZonaCobranza_Cliente As Integer = 0
    Public intAutoconsumo_Cliente As Integer = 0
    Public intarea_cliente As Integer = 0
    Public intdepto_Cliente As Integer = 0
    Public id_grupo As Integer = 0
    Public idgrupo_session As String = ""
    Public intPadres_Accesos As String = ""
    Public formulario_ejecutado As String = ""

    Public saldo_facturas As Double = 0
    Public saldo_remisiones As Double = 0
    Public intLitrosCliente1 As Double = 0
    Public intLitrosCliente2 As Double = 0
    Public intLitrosCliente3 As Double = 0
    Public intLitrosCliente4 As Double = 0
    Public intLitrosCliente5 As Double = 0
    Public intLitrosCliente6 As Double = 0
    Public intLitrosCliente7 As Double = 0

    Public strnombrecliente1 As String = ""
    Public strnombrecliente2 As String = ""
    Public strnombrecliente3 As String = ""
    Public strnombrecliente4 As String = ""
    Public strnombrecliente5 As String = ""
    Public strnombrecliente6 As String = ""
    Public strnombrecliente7 As String = ""
    Public strDireccionEntrega1 As String = ""
    Public strDireccionEntrega2 As String = ""
    Public strDireccionEntrega3 As String = ""
    Public strDireccionEntrega4 As String = ""
    Public strDireccionEntrega5 As String = ""
    Public strDireccionEntrega6 As String = ""
    Public strDireccionEntrega7 As String = ""
    Public strSellos1 As String = ""
    Public strSellos2 As String = ""
    Public strSellos3 As String = ""
    Public strSellos4 As String = ""
    Public strSellos5 As String = ""
    Public strSellos6 As String = ""
    Public strSellos7 As String = ""
    Public numero_cliente_cancelacion As Double = 0
    ''' <summary>
    ''' tipo_documento and generar_factura hold the text "0", not numbers, so comparisons must
    ''' either use strings or rely on VB's implicit conversion.
    ''' </summary>
    Public tipo_documento As String = "0"
    Public estatus_facturas As Integer = 0
    Public ordenado_por As Integer = 0
    Public file_direccion As String = ""
    Public generar_factura As String = "0"
    Public intPozo As Integer = 0
    Public intremision As Integer = 0
    Public intunidad As Integer = 0
    Public sumatoria_notas As Double = 0
    Public intpistoleo As Integer = 0
    Public notas_a_facturar As String = ""
    Public sumatoria_remi As Double = 0
    Public sumatoria_xfacturar As Double = 0
    Public sumatoria_canc As Double = 0
    Public sumatoria_nxr As Double = 0
    Public sumatoria_nxc As Double = 0
    Public sumatoria_mtto As Double = 0
    Public intDisposicion As Integer = 0
    Public intLectura As Integer = 0
    Public intRelleno As Integer = 0
    Public acceso_resumen As Integer = 0
    Public id_ciudad As Integer = 0
    Public id_estado As Integer = 0
    Public factura_en_galones As Integer = 0
    Public unidades_moviles As Integer = 0
    Public unidades_inmoviles As Integer = 0
    Public intDallavio_comodin As Integer = 0
    Public strDallavio_comodin As String = ""
    Public operador_directa As String = ""
    Public unidad_directa As String = ""
    Public sellos_directa As String = ""
    Public entrega_directa As String = ""
    Public observacion_directa As String = ""
    ''' <summary>
    ''' Dates without an initializer hold Date's minimum value until set, which any check for "not
    ''' yet set" must test against.
    ''' </summary>
    Public fecha_resumen As Date
    Public fecha_inicial_debug As Date
    Public fecha_final_debug As Date
    Public FechaFacturaPemex As Date
    ''' <summary>
    ''' Integer fields here start at 0, so 0 cannot be told apart from "not chosen yet" unless the
    ''' code that fills them never stores 0.
    ''' </summary>
    Public intTipoPago As Integer = 0
    Public LitrosRemision As Double = 0
    Public LitrosITLOG As Double = 0
    Public TransaccionITLOG As String = ""
    Public TransaccionUnidad As String = ""
    Public TransaccionRemision As String = ""
    Public TransaccionLitros As String = ""
    Public FacturaPemex As String = ""
    Public sumatoria_remisiones_consignacion As Double = 0
    Public sumatoria_pesos_remisiones_consignacion As Double = 0

End Module
