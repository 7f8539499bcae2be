' Stand-in for the company's web services, which can't be had here: the calls made at the start (login, menu,
' permissions, customers cache, ITLOG status, ageing by day and scheduled orders), answered from the store.
Imports Fenmebex.wsDallavio

''' <summary>One method per web method, same name and parameters as the proxy's; one file per area.</summary>
Partial Public Class Servicio

    Public Function validacion_sio8(usuario As String, contrasena As String) As Login()
        Dim lista As New List(Of Login)
        For Each u In Almacen.Filas("Usuarios", Function(r) UCase(r!usuario) = UCase(usuario) AndAlso r!contrasena = contrasena AndAlso r!intActivo = "ACTIVO")
            Dim login = Almacen.Llena(New Login, Almacen.Filas("Sucursales", Function(r) r!intDallavio = u!intDallavio).First())
            login.intusuario = u!id
            login.strusuario = u!usuario
            login.nombre_usuario = u!nombre
            login.idgrupo = Almacen.Filas("Grupos", Function(r) r!ID = u!intGrupo).First()!PERMISOS
            lista.Add(login)
        Next
        Return lista.ToArray()
    End Function

    ''' <summary>Entries under padre that the group's permission list (idGrupo) opens; top entries only when listed in padresAccesos.</summary>
    Public Function Menu(padre As Integer, idGrupo As String, padresAccesos As String) As Menu()
        Dim permisos = Split(idGrupo, ",")
        Return Almacen.ToArray(Of Menu)(Almacen.Filas("Menus", Function(r) r!intPadre = padre AndAlso r!intActivo = 1 AndAlso
            (r!intPermiso = 0 OrElse permisos.Contains(CStr(r!intPermiso))) AndAlso
            (padre <> 0 OrElse Split(padresAccesos, ",").Contains(CStr(r!intID)))).OrderBy(Function(r) r!intOrden))
    End Function

    ''' <summary>Group 0: every permission; otherwise the group's. Ordered by PADRE so llenar_permisos_padre joins each parent once.</summary>
    Public Function Menu_Permisos(intGrupo As Integer) As Permisos()
        Dim delGrupo = Almacen.Filas("Grupos", Function(r) r!ID = intGrupo).Select(Function(r) CStr(r!PERMISOS)).FirstOrDefault()
        Return Almacen.ToArray(Of Permisos)(Almacen.Filas("Permisos", Function(r) intGrupo = 0 OrElse Split(delGrupo, ",").Contains(CStr(r!ID))).OrderBy(Function(r) r!PADRE).ThenBy(Function(r) r!ID))
    End Function

    Public Function Clientes_V3(intDallavio As Integer, descripcion As String) As Clientes()
        Return Almacen.ToArray(Of Clientes)(Almacen.Filas("Clientes", Function(r) r!intDallavio = intDallavio AndAlso CStr(r!nombre).Contains(UCase(descripcion))))
    End Function

    Public Function Ultima_Transaccion_ITLOG_Dallavio() As String
        Dim ultima = Almacen.Filas("ITLOG", Function(r) True).OrderByDescending(Function(r) r!FECHA_TRANSACCION).FirstOrDefault()
        Return If(ultima Is Nothing, "", CDate(ultima!FECHA_TRANSACCION).ToString("dd/MM/yyyy HH:mm:ss"))
    End Function

    ''' <summary>Open balances of the branch's live invoices, one row per age bucket (NODIAS 0 = not yet due, 30, 60, 90, 120 = over 90 days past due).</summary>
    Public Function AntiguedadXDIA(intDallavio As Integer, detallado As Integer, cliente As String, tipoCliente As String, dato5 As Integer, dia As String) As AntiguedadXDia()
        Dim tabla As New DataTable
        tabla.Columns.Add("NODIAS", GetType(Integer))
        tabla.Columns.Add("DIAS")
        tabla.Columns.Add("FACTURAS", GetType(Integer))
        tabla.Columns.Add("SALDO", GetType(Double))
        For Each g In FacturasConSaldo(intDallavio, cliente, tipoCliente, dia).GroupBy(Function(r) Cubeta(r!vencimiento)).OrderBy(Function(x) x.Key)
            tabla.Rows.Add(g.Key, If(g.Key = 0, "POR VENCER", If(g.Key = 120, "MAS DE 90 DIAS", g.Key - 29 & " A " & g.Key & " DIAS")), g.Count(), g.Sum(Function(r) CDbl(r!saldopendiente)))
        Next
        Return Almacen.ToArray(Of AntiguedadXDia)(tabla.Rows.Cast(Of DataRow))
    End Function

    Friend Shared Function Cubeta(vencimiento As Date) As Integer
        Dim dias = (Date.Today - vencimiento.Date).Days
        Return If(dias <= 0, 0, If(dias > 90, 120, CInt(Math.Ceiling(dias / 30)) * 30))
    End Function

    ''' <summary>Live invoices of the branch with a balance; cliente is part of the name, tipoCliente and dia (a NODIAS bucket) filter when given.</summary>
    Friend Shared Function FacturasConSaldo(intDallavio As Integer, cliente As String, tipoCliente As String, dia As String) As List(Of DataRow)
        Return Almacen.Filas("Facturas", Function(r) r!intDallavio = intDallavio AndAlso r!cancelado = 0 AndAlso r!saldopendiente > 0 AndAlso
            CStr(r!cliente).Contains(UCase(cliente)) AndAlso (tipoCliente = "" OrElse r!TipoCliente = tipoCliente) AndAlso (dia = "" OrElse CStr(Cubeta(r!vencimiento)) = dia))
    End Function

    Public Function Pedidos_Programados(intDallavio As Integer) As Pedidos_Programados()
        Return Almacen.ToArray(Of Pedidos_Programados)(Almacen.Filas("Pedidos", Function(r) r!intDallavio = intDallavio AndAlso r!intestatus = 1).OrderBy(Function(r) r!datFechaSolicitadaEntrega))
    End Function
End Class
