' Fills Windows Forms controls and report tables with data from web-service calls: menu
' permissions for a user group, one invoice flattened into a printable DataTable, and searchable
' client grids. The permission and client routines call the module-level proxy ws;
' imprimir_factura uses its own billing-service proxy instead. Client searches share module-level
' caches: the first search for clientes loads it from the service, and later searches filter that
' cached array by name without calling the service again. Because of this, the search text passed
' on the first load decides which clients can ever be found until something sets clientes back to
' Nothing. The comodin variant clears its cache after each fetch, so each of its searches normally
' goes back to the service.
Imports System.Data.OleDb
Imports Tools.Formato
Imports Fenmebex.wsProduccion
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Partial Module Functions


    ''' <summary>
    ''' Rebuilds the ListView from scratch for one group: the service result is first copied into a
    ''' three-column DataTable, and that table then drives both the ListView headers and its rows,
    ''' so adding a column to the table is enough to show it.
    ''' </summary>
    Public Sub llenar_permisos(ByVal List As System.Windows.Forms.ListView, ByVal intGrupo As Integer)
        Dim tabla As New DataTable
        List.Clear()
        Dim list_view As ListViewItem
        Dim lista_permisos() As wsDallavio.Permisos
        ' If the service returns Nothing instead of an empty array, the For Each below throws; an
        ' empty array leaves the ListView with headers and no rows.
        lista_permisos = ws.Menu_Permisos(intGrupo)
        tabla.Columns.Add("ID")
        tabla.Columns.Add("MENU")
        tabla.Columns.Add("PANTALLA")
        Dim dRow As DataRow
        For Each elemento As wsDallavio.Permisos In lista_permisos
            dRow = tabla.NewRow
            dRow(0) = elemento.ID
            ' Menu option and screen names are upper-cased for display, and the ID is kept as it
            ' came.
            dRow(1) = UCase(elemento.OPCION)
            dRow(2) = UCase(elemento.PANTALLA)
            tabla.Rows.Add(dRow)
        Next
        List.Items.Clear()
        List.Columns.Clear()

        For Each columna As DataColumn In tabla.Columns
            ' Each DataColumn becomes a ListView column whose key and header text are both the
            ' column name (ID, MENU, PANTALLA).
            List.Columns.Add(columna.ColumnName, columna.ColumnName)
        Next
        Dim i As Integer
        For Each row As DataRow In tabla.Rows
            list_view = New ListViewItem
            ' The first table column goes into the item's own Text, and the loop below starts at
            ' index 1 so that ID is not added a second time as a subitem.
            list_view.Text = row(0).ToString
            For i = 1 To tabla.Columns.Count - 1
                list_view.SubItems.Add(row(i).ToString)
            Next
            List.Items.Add(list_view)
        Next
        List.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
    End Sub
    ''' <summary>
    ''' Returns one DataTable row per element the billing service returns for the folio, series and
    ''' RFC, with invoice-level (Fac*, company, station, client, SAT) and line-level (Det*) values
    ''' side by side in the same row.
    ''' </summary>
    Public Function imprimir_factura(ByVal folio As Integer, ByVal serie As String, ByVal RFC As String, ByVal numerocliente As Double) As DataTable
        ' This local proxy hides the module-level ws, so the call below goes to the billing
        ' service, not to the service used by the other routines.
        Dim ws As New wsFacturacion.wsFactura
        Dim tabla As New DataTable()
        tabla.TableName = "dsFactura"
        With tabla
            .Columns.Add("NoFactura")
            .Columns.Add("LetraFolio")
            .Columns.Add("NoEmpresa")
            .Columns.Add("NomEmpresa")
            .Columns.Add("DirEmpresa")
            .Columns.Add("CiudadEmpresa")
            .Columns.Add("CPEmpresa")
            .Columns.Add("RFCEmpresa")
            .Columns.Add("NoEstacion")
            .Columns.Add("NomEstacion")
            .Columns.Add("SIICEstacion")
            .Columns.Add("DirEstacion")
            .Columns.Add("CiudadEstacion")
            .Columns.Add("CPEstacion")
            .Columns.Add("NomCliente")
            .Columns.Add("RFCCliente")
            .Columns.Add("DirCliente")
            .Columns.Add("CiudadCliente")
            .Columns.Add("CPCliente")
            .Columns.Add("IVA")
            .Columns.Add("FacMontoIVA")
            .Columns.Add("FacSubtotal")
            .Columns.Add("FacTotal")
            .Columns.Add("FacTotalLetra")
            .Columns.Add("FacObservaciones")
            .Columns.Add("FacTipoPago")
            .Columns.Add("FacCtaPago")
            .Columns.Add("FacSello")
            .Columns.Add("FacCadena")
            .Columns.Add("FacYearAprobacion")
            .Columns.Add("FacNoAprobacion")
            .Columns.Add("FacNoCertificado")
            .Columns.Add("FacFechaEmision")
            .Columns.Add("DetPartida")
            .Columns.Add("DetUnidad")
            .Columns.Add("DetCantidad")
            .Columns.Add("DetPrecio")
            .Columns.Add("DetMontoIVA")
            .Columns.Add("DetSubtotal")
            .Columns.Add("DetTotal")
            .Columns.Add("DetDescripcion")
            .Columns.Add("FolioFiscalSAT")
            .Columns.Add("CertificadoSAT")
            .Columns.Add("FechaCertificadoSAT")
            .Columns.Add("FechaEmisionSAT")
            .Columns.Add("SelloSAT")
            .Columns.Add("intCFDI")
            .Columns.Add("lngCliente")
            .Columns.Add("Tipo")
            .Columns.Add("Pagare")
            Dim columna As New DataColumn
            ' Every other column is created with the default String type; this one is typed Byte()
            ' so that the QR image bytes are stored as an array and not converted to text.
            columna = New DataColumn("CODIGOQR", GetType(Byte()))
            .Columns.Add(columna)
            .Columns.Add("Retencion")
            .Columns.Add("NoOperador")
            .Columns.Add("UnidadECN")
            .Columns.Add("Sellos")
            .Columns.Add("Entrega")
            .Columns.Add("TAD")
        End With
        Dim filas() As wsFacturacion.FacturaIMPECN

        ' numerocliente is not sent to the service; it is only copied into lngCliente on every
        ' row.
        filas = ws.ObtieneDatosFacturaImpECN(folio, serie, RFC)
        ' Values are assigned by column name, so the order in which columns were added above does
        ' not need to match the order here.
        For Each fila As wsFacturacion.FacturaIMPECN In filas
            Dim dRow As DataRow = tabla.NewRow()
            With fila
                dRow("NoFactura") = .NoFactura
                dRow("LetraFolio") = .LetraFolio
                dRow("NoEmpresa") = .NoEmpresa
                dRow("NomEmpresa") = .NombreEmpresa
                dRow("DirEmpresa") = .DireccionEmpresa
                dRow("CiudadEmpresa") = .CiudadEmpresa
                dRow("CPEmpresa") = .CPEmpresa
                dRow("RFCEmpresa") = .RFCEmpresa
                dRow("NoEstacion") = .NoEstacion
                dRow("NomEstacion") = .NombreEstacion
                dRow("SIICEstacion") = .ClaveSIIC
                dRow("DirEstacion") = .DireccionEstacion
                dRow("CiudadEstacion") = .CiudadEstacion
                dRow("CPEstacion") = .CPEstacion
                dRow("NomCliente") = .NombreFiscal
                dRow("RFCCliente") = .RFC
                dRow("DirCliente") = .Direccion
                dRow("CiudadCliente") = .CiudadCliente
                dRow("CPCliente") = .CPCliente
                ' Money fields become text with four decimals and a forced leading zero, using the
                ' current culture's currency format: under a culture with a dollar sign and comma
                ' grouping, 1234.5 becomes "$1,234.5000" and 0.16 becomes "$0.1600".
                dRow("IVA") = FormatCurrency(.IVA, 4, , , TriState.True)
                dRow("FacMontoIVA") = FormatCurrency(.MontoIVA, 4, , , TriState.True)
                dRow("FacSubtotal") = FormatCurrency(.Subtotal, 4, , , TriState.True)
                dRow("FacTotal") = FormatCurrency(.Total, 4, , , TriState.True)
                dRow("FacTotalLetra") = .TotalLetra
                dRow("FacObservaciones") = .Observaciones
                dRow("FacTipoPago") = .TipoPago
                dRow("FacCtaPago") = .CuentaPago
                dRow("FacSello") = .Sello
                dRow("FacCadena") = .Cadena
                dRow("FacYearAprobacion") = .YearAprobacion
                dRow("FacNoAprobacion") = .NoAprobacion
                dRow("FacNoCertificado") = .Certificado
                dRow("FacFechaEmision") = .FechaEmision
                dRow("DetPartida") = .Partida
                dRow("DetUnidad") = .Unidad
                dRow("DetCantidad") = .Cantidad
                dRow("DetPrecio") = FormatCurrency(.PrecioU, 4, , , TriState.True)
                dRow("DetMontoIVA") = FormatCurrency(.DetMontoIVA, 4, , , TriState.True)
                dRow("DetSubtotal") = FormatCurrency(.DetSubtotal, 4, , , TriState.True)
                dRow("DetTotal") = FormatCurrency(.DetTotal, 4, , , TriState.True)
                ' Only a "0 " that is not part of a larger number is dropped: "0 DIESEL" becomes
                ' "DIESEL" while "10 L" stays as it is.
                dRow("DetDescripcion") = If(.Descripcion Is Nothing, .Descripcion, Regex.Replace(.Descripcion, "(?<![0-9.,])0 ", ""))
                dRow("FolioFiscalSAT") = .FolioFiscalSAT
                dRow("CertificadoSAT") = .CertificadoSAT
                dRow("FechaCertificadoSAT") = .FechaCertificadoSAT
                dRow("FechaEmisionSAT") = .FechaEmisionSAT
                dRow("SelloSAT") = .SelloSAT
                dRow("CODIGOQR") = .CodigoQR
                dRow("intCFDI") = .CFDI
                dRow("Retencion") = .Retencion
                dRow("NoOperador") = .NoOperador
                dRow("UnidadECN") = .UnidadECN
                dRow("Sellos") = .Sellos
                dRow("Entrega") = .Entrega
                dRow("lngCliente") = numerocliente
                ' Tipo is fixed at 2 for every row this function builds, whatever the service
                ' returns.
                dRow("Tipo") = 2
                dRow("Pagare") = .Pagare
                dRow("TAD") = .TAD
            End With
            tabla.Rows.Add(dRow)
        Next

        Return tabla
    End Function

    ''' <summary>
    ''' Appends the PADRE values of the group's permissions to the module-level string
    ''' intPadres_Accesos as a comma-separated list, without clearing it first, so a caller who
    ''' wants only this group's parents must empty it before calling.
    ''' </summary>
    Public Sub llenar_permisos_padre(ByVal intGrupo As Integer)
        Dim junta As String = ""
        Dim lista_permisos() As wsDallavio.Permisos
        lista_permisos = ws.Menu_Permisos(intGrupo)
        For Each elemento As wsDallavio.Permisos In lista_permisos
            ' An empty accumulator takes the first PADRE with no leading comma; junta holds the
            ' last PADRE written, so it can be compared with the next element.
            If intPadres_Accesos = "" Then
                intPadres_Accesos = elemento.PADRE
                junta = elemento.PADRE
            Else
                ' Only consecutive repeats are skipped: a PADRE sequence 1, 1, 2, 2, 1 yields
                ' "1,2,1", so a parent appears once only if the service groups equal parents
                ' together.
                If junta = elemento.PADRE Then
                Else
                    ' When intPadres_Accesos was already non-empty on entry, junta is still ""
                    ' here on the first element, so that element is appended after a comma and the
                    ' earlier content is kept.
                    intPadres_Accesos = intPadres_Accesos & "," & elemento.PADRE
                    junta = elemento.PADRE
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shows the whole seconds elapsed since fecha_inicial_debug, which the caller has to set
    ''' before starting the timed work.
    ''' </summary>
    Public Sub tiempo_proceso()
        MsgBox(DateDiff(DateInterval.Second, fecha_inicial_debug, Now))
    End Sub
    ''' <summary>
    ''' Binds a client search to the grid, showing only ID, RFC and NOMBRE while keeping the other
    ''' 15 fields in the bound table for later use by the caller.
    ''' </summary>
    Public Sub catalogo_apoyo_cliente(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        With tabla
            .Columns.Add("ID")
            .Columns.Add("RFC")
            .Columns.Add("NOMBRE")
            .Columns.Add("CREDITOAUTORIZADO")
            .Columns.Add("SOLICITUD")
            .Columns.Add("AUTOCONSUMO")
            .Columns.Add("INTESTATUS")
            .Columns.Add("CONDICIONESCREDITO")
            .Columns.Add("NOMBRE_CONDICION")
            .Columns.Add("NOMBRE_ESTATUS")
            .Columns.Add("NOMBRE_AUTOCONSUMO")
            .Columns.Add("TIPOCLIENTE")
            .Columns.Add("CONSUMOAPROXIMADO")
            .Columns.Add("FOLIO_FIANZA")
            .Columns.Add("MONTO_FIANZA")
            .Columns.Add("FECHA_VENCIMIENTO")
            .Columns.Add("USUARIO_WEB")
            .Columns.Add("CONTRASENA_WEB")
        End With

        ' First call: the service filters by descripcion, the result becomes the shared cache, and
        ' control skips the Else branch to the loop below, which shows every returned client.
        If clientes Is Nothing Then
            clientes = ws.Clientes_V3(intdallavio_session, descripcion)
        Else
            For Each elemento As wsDallavio.Clientes In clientes
                ' The match is an ordinal, case-sensitive Contains against the upper-cased search
                ' text: a search for "norte" finds a cached "GASOLINERA NORTE" but not "Gasolinera
                ' Norte", and an empty search matches every cached client.
                If elemento.nombre.Contains(UCase(descripcion)) Then
                    Dim dRow As DataRow = tabla.NewRow()
                    dRow(0) = elemento.id
                    dRow(1) = elemento.rfc
                    dRow(2) = elemento.nombre
                    dRow(3) = elemento.dblCreditoAutorizado
                    dRow(4) = elemento.dblsolicitud
                    dRow(5) = elemento.intAutoConsumo
                    dRow(6) = elemento.intEstatus
                    dRow(7) = elemento.intCondCredito
                    dRow(8) = elemento.nombre_condicion
                    dRow(9) = elemento.nombre_estatus
                    dRow(10) = elemento.nombre_autoconsumo
                    dRow(11) = elemento.TipoCliente
                    dRow(12) = elemento.ConsumoAproximado
                    dRow(13) = elemento.strFolioFianza
                    dRow(14) = elemento.dblMontoFianza
                    dRow(15) = elemento.datFechaVencimientoFianza
                    dRow(16) = elemento.strusuarioweb
                    dRow(17) = elemento.strcontrasenaweb
                    tabla.Rows.Add(dRow)
                End If
            Next

            ' Grid columns are looked up by the DataTable column names, so this depends on the
            ' grid generating its columns from the table; renaming a table column means changing
            ' the matching lookup here and in the other blocks.
            dg.DataSource = tabla
            dg.Columns("ID").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dg.Columns("RFC").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dg.Columns("NOMBRE").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            ' Hidden columns stay in the grid and in the bound table, so their values can still be
            ' read from the selected row.
            dg.Columns("SOLICITUD").Visible = False
            dg.Columns("AUTOCONSUMO").Visible = False
            dg.Columns("INTESTATUS").Visible = False
            dg.Columns("CONDICIONESCREDITO").Visible = False
            dg.Columns("NOMBRE_CONDICION").Visible = False
            dg.Columns("NOMBRE_ESTATUS").Visible = False
            dg.Columns("NOMBRE_AUTOCONSUMO").Visible = False
            dg.Columns("CREDITOAUTORIZADO").Visible = False
            dg.Columns("TIPOCLIENTE").Visible = False
            dg.Columns("CONSUMOAPROXIMADO").Visible = False
            dg.Columns("FOLIO_FIANZA").Visible = False
            dg.Columns("MONTO_FIANZA").Visible = False
            dg.Columns("FECHA_VENCIMIENTO").Visible = False
            dg.Columns("USUARIO_WEB").Visible = False
            dg.Columns("CONTRASENA_WEB").Visible = False
            ' Leaving here keeps control from reaching the loop below, which would add every
            ' cached client to the table a second time, unfiltered.
            Exit Sub
        End If
        ' Reached only right after the service load above, so the service's own filtering by
        ' descripcion is what limits these rows.
        For Each elemento As wsDallavio.Clientes In clientes
            Dim dRow As DataRow = tabla.NewRow()
            dRow(0) = elemento.id
            dRow(1) = elemento.rfc
            dRow(2) = elemento.nombre
            dRow(3) = elemento.dblCreditoAutorizado
            dRow(4) = elemento.dblsolicitud
            dRow(5) = elemento.intAutoConsumo
            dRow(6) = elemento.intEstatus
            dRow(7) = elemento.intCondCredito
            dRow(8) = elemento.nombre_condicion
            dRow(9) = elemento.nombre_estatus
            dRow(10) = elemento.nombre_autoconsumo
            dRow(11) = elemento.TipoCliente
            dRow(12) = elemento.ConsumoAproximado
            dRow(13) = elemento.strFolioFianza
            dRow(14) = elemento.dblMontoFianza
            dRow(15) = elemento.datFechaVencimientoFianza
            dRow(16) = elemento.strusuarioweb
            dRow(17) = elemento.strcontrasenaweb
            tabla.Rows.Add(dRow)
        Next
        dg.DataSource = tabla
        dg.Columns("ID").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("RFC").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("NOMBRE").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("SOLICITUD").Visible = False
        dg.Columns("AUTOCONSUMO").Visible = False
        dg.Columns("INTESTATUS").Visible = False
        dg.Columns("CONDICIONESCREDITO").Visible = False
        dg.Columns("NOMBRE_CONDICION").Visible = False
        dg.Columns("NOMBRE_ESTATUS").Visible = False
        dg.Columns("NOMBRE_AUTOCONSUMO").Visible = False
        dg.Columns("CREDITOAUTORIZADO").Visible = False
        dg.Columns("TIPOCLIENTE").Visible = False
        dg.Columns("CONSUMOAPROXIMADO").Visible = False
        dg.Columns("FOLIO_FIANZA").Visible = False
        dg.Columns("MONTO_FIANZA").Visible = False
        dg.Columns("FECHA_VENCIMIENTO").Visible = False
        dg.Columns("USUARIO_WEB").Visible = False
        dg.Columns("CONTRASENA_WEB").Visible = False
    End Sub

    ''' <summary>
    ''' Same grid layout as catalogo_apoyo_cliente, but it calls the service with
    ''' intDallavio_comodin and uses its own cache, clientes_comodin.
    ''' </summary>
    Public Sub catalogo_apoyo_cliente_comodin(ByVal dg As DataGridView, ByVal descripcion As String)
        Dim tabla As New DataTable
        With tabla
            .Columns.Add("ID")
            .Columns.Add("RFC")
            .Columns.Add("NOMBRE")
            .Columns.Add("CREDITOAUTORIZADO")
            .Columns.Add("SOLICITUD")
            .Columns.Add("AUTOCONSUMO")
            .Columns.Add("INTESTATUS")
            .Columns.Add("CONDICIONESCREDITO")
            .Columns.Add("NOMBRE_CONDICION")
            .Columns.Add("NOMBRE_ESTATUS")
            .Columns.Add("NOMBRE_AUTOCONSUMO")
            .Columns.Add("TIPOCLIENTE")
            .Columns.Add("CONSUMOAPROXIMADO")
            .Columns.Add("FOLIO_FIANZA")
            .Columns.Add("MONTO_FIANZA")
            .Columns.Add("FECHA_VENCIMIENTO")
            .Columns.Add("USUARIO_WEB")
            .Columns.Add("CONTRASENA_WEB")
        End With

        ' When the cache is empty, the service does the filtering with intDallavio_comodin and
        ' every returned row is shown below without further filtering.
        If clientes_comodin Is Nothing Then
            clientes_comodin = ws.Clientes_V3(intDallavio_comodin, descripcion)
        Else
            ' This branch runs only when clientes_comodin was already non-Nothing on entry: the
            ' fetch path of this method sets it back to Nothing at the end, so calling this method
            ' alone never takes this branch.
            For Each elemento As wsDallavio.Clientes In clientes
                If elemento.nombre.Contains(UCase(descripcion)) Then
                    Dim dRow As DataRow = tabla.NewRow()
                    dRow(0) = elemento.id
                    dRow(1) = elemento.rfc
                    dRow(2) = elemento.nombre
                    dRow(3) = elemento.dblCreditoAutorizado
                    dRow(4) = elemento.dblsolicitud
                    dRow(5) = elemento.intAutoConsumo
                    dRow(6) = elemento.intEstatus
                    dRow(7) = elemento.intCondCredito
                    dRow(8) = elemento.nombre_condicion
                    dRow(9) = elemento.nombre_estatus
                    dRow(10) = elemento.nombre_autoconsumo
                    dRow(11) = elemento.TipoCliente
                    dRow(12) = elemento.ConsumoAproximado
                    dRow(13) = elemento.strFolioFianza
                    dRow(14) = elemento.dblMontoFianza
                    dRow(15) = elemento.datFechaVencimientoFianza
                    dRow(16) = elemento.strusuarioweb
                    dRow(17) = elemento.strcontrasenaweb
                    tabla.Rows.Add(dRow)
                End If
            Next

            dg.DataSource = tabla
            dg.Columns("ID").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dg.Columns("RFC").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dg.Columns("NOMBRE").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dg.Columns("SOLICITUD").Visible = False
            dg.Columns("AUTOCONSUMO").Visible = False
            dg.Columns("INTESTATUS").Visible = False
            dg.Columns("CONDICIONESCREDITO").Visible = False
            dg.Columns("NOMBRE_CONDICION").Visible = False
            dg.Columns("NOMBRE_ESTATUS").Visible = False
            dg.Columns("NOMBRE_AUTOCONSUMO").Visible = False
            dg.Columns("CREDITOAUTORIZADO").Visible = False
            dg.Columns("TIPOCLIENTE").Visible = False
            dg.Columns("CONSUMOAPROXIMADO").Visible = False
            dg.Columns("FOLIO_FIANZA").Visible = False
            dg.Columns("MONTO_FIANZA").Visible = False
            dg.Columns("FECHA_VENCIMIENTO").Visible = False
            dg.Columns("USUARIO_WEB").Visible = False
            dg.Columns("CONTRASENA_WEB").Visible = False
            Exit Sub
        End If
        ' A service result of Nothing makes this loop throw, and an empty array binds an empty
        ' table that still has all 18 columns.
        For Each elemento As wsDallavio.Clientes In clientes_comodin
            Dim dRow As DataRow = tabla.NewRow()
            dRow(0) = elemento.id
            dRow(1) = elemento.rfc
            dRow(2) = elemento.nombre
            dRow(3) = elemento.dblCreditoAutorizado
            dRow(4) = elemento.dblsolicitud
            dRow(5) = elemento.intAutoConsumo
            dRow(6) = elemento.intEstatus
            dRow(7) = elemento.intCondCredito
            dRow(8) = elemento.nombre_condicion
            dRow(9) = elemento.nombre_estatus
            dRow(10) = elemento.nombre_autoconsumo
            dRow(11) = elemento.TipoCliente
            dRow(12) = elemento.ConsumoAproximado
            dRow(13) = elemento.strFolioFianza
            dRow(14) = elemento.dblMontoFianza
            dRow(15) = elemento.datFechaVencimientoFianza
            dRow(16) = elemento.strusuarioweb
            dRow(17) = elemento.strcontrasenaweb
            tabla.Rows.Add(dRow)
        Next
        dg.DataSource = tabla
        dg.Columns("ID").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("RFC").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("NOMBRE").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dg.Columns("SOLICITUD").Visible = False
        dg.Columns("AUTOCONSUMO").Visible = False
        dg.Columns("INTESTATUS").Visible = False
        dg.Columns("CONDICIONESCREDITO").Visible = False
        dg.Columns("NOMBRE_CONDICION").Visible = False
        dg.Columns("NOMBRE_ESTATUS").Visible = False
        dg.Columns("NOMBRE_AUTOCONSUMO").Visible = False
        dg.Columns("CREDITOAUTORIZADO").Visible = False
        dg.Columns("TIPOCLIENTE").Visible = False
        dg.Columns("CONSUMOAPROXIMADO").Visible = False
        dg.Columns("FOLIO_FIANZA").Visible = False
        dg.Columns("MONTO_FIANZA").Visible = False
        dg.Columns("FECHA_VENCIMIENTO").Visible = False
        dg.Columns("USUARIO_WEB").Visible = False
        dg.Columns("CONTRASENA_WEB").Visible = False
        ' Clearing the cache after binding makes the next call send its own search text to the
        ' service instead of reusing this result.
        clientes_comodin = Nothing
    End Sub

    ''' <summary>
    ''' Preloads the shared clientes cache without touching any grid; once it is loaded,
    ''' catalogo_apoyo_cliente only filters it, and a later descripcion passed here is ignored until
    ''' clientes is set back to Nothing.
    ''' </summary>
    Public Sub clase_clientes(ByVal descripcion As String)
        If clientes Is Nothing Then
            clientes = ws.Clientes_V3(intdallavio_session, descripcion)
        End If
    End Sub

#If False Then
    Public Sub clase_importar()
        frmImportacion.importar()
    End Sub
#End If
End Module
