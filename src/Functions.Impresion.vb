' Builds the DataTables behind printed reports and grids, mostly by calling the module-level
' web-service proxy ws and copying or converting what it returns, and saves electronic documents
' to a fixed local folder. Hand-built tables declare their columns first and then add one row per
' returned record; the other reports pass the service result to ConvertToDataTable and rename the
' table "DataSet1". Several functions read module-level session state such as intdallavio_session,
' and some set the shared flag Reporte_Vacio for callers to check after the call. The remision
' print functions switch the calling thread's culture to en-US, and that setting stays in place
' after they return.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Object
Imports System.Text
Imports System.IO
Imports System.DirectoryServices
Imports System.Net
Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting

Partial Module Functions


#Region "REPORTES DALLAVIO"


    ''' <summary>
    ''' Returns one row per record from ws.ReportesIEPS. The header texts (generation time, machine,
    ''' user, branch, filters) are repeated on every row so the report can take them from any row.
    ''' Amount and liter columns are typed Decimal so the report can total them numerically, and all
    ''' other columns default to String. With no As clause the function returns Object.
    ''' </summary>
    Function reporte_rptIEPS(ByVal dallavio As Integer, ByVal fecha_inicial As String, ByVal fecha_final As String)
        Dim rsList As wsDallavio.RptIEPS()
        Dim dt As New DataTable
        dt.TableName = "dtRptIEPS"
        Dim dr As DataRow

        With dt
            .Columns.Add("strLetraFolio")
            .Columns.Add("dblFactura")
            .Columns.Add("dblPrecioU", GetType(Decimal))
            .Columns.Add("FechaFactura")
            .Columns.Add("FechaPago")
            .Columns.Add("MesFactura")
            .Columns.Add("MesPago")
            .Columns.Add("intProducto")
            .Columns.Add("LitrosDiesel", GetType(Decimal))
            .Columns.Add("LitrosMagna", GetType(Decimal))
            .Columns.Add("dblSubtotal", GetType(Decimal))
            .Columns.Add("IEPS", GetType(Decimal))
            .Columns.Add("dblIEPSDIESEL", GetType(Decimal))
            .Columns.Add("dblIEPSMAGNA", GetType(Decimal))
            .Columns.Add("intestatus")
            .Columns.Add("SucursalDallavio")
            .Columns.Add("FechaReporte")
            .Columns.Add("Maquina")
            .Columns.Add("Usuario")
            .Columns.Add("Filtro1")
            .Columns.Add("Filtro2")
            .Columns.Add("Filtro3")
        End With

        ' The branch number sent to the service is the dallavio parameter, but the
        ' SucursalDallavio label below uses dallavio_session.
        rsList = ws.ReportesIEPS(dallavio, fecha_inicial, fecha_final)

        For Each item In rsList
            dr = dt.NewRow()
            With item
                dr.Item("strLetraFolio") = .strletrafolio
                dr.Item("dblFactura") = .dblfactura
                dr.Item("dblPrecioU") = .dblprecioU
                dr.Item("FechaFactura") = .FechaFactura
                dr.Item("FechaPago") = .fechaPago
                ' Only the invoice month goes through nombre_mesIEPS, while the payment month is
                ' copied as the service returns it.
                dr.Item("MesFactura") = nombre_mesIEPS(.mesfactura)
                dr.Item("MesPago") = .mespago
                dr.Item("intProducto") = .intproducto
                dr.Item("LitrosDiesel") = .LitrosDiesel
                dr.Item("LitrosMagna") = .LitrosMagna
                dr.Item("dblSubtotal") = .dblsubtotal
                dr.Item("IEPS") = .ieps
                dr.Item("dblIEPSDIESEL") = .dbliepsdiesel
                dr.Item("dblIEPSMAGNA") = .dbliepsmagna
                dr.Item("intestatus") = .intestatus
                ' Now() is evaluated once per row, so rows built across a second boundary can show
                ' different generation times.
                dr.Item("FechaReporte") = "Fecha de generación:" & Now()
                dr.Item("Maquina") = "Maquina que procesó: " & maquina_session
                dr.Item("Usuario") = "Usuario en sessión:" & usuario_session
                dr.Item("SucursalDallavio") = "Sucursal:" & dallavio_session
                ' CDate parses both strings with the thread's current culture, so they must be in
                ' a form that culture accepts. A string it cannot parse throws, and the table is
                ' not returned.
                dr.Item("Filtro1") = "Periodo:" & CDate(fecha_inicial).ToString("dd-MM-yyyy") & " al " & CDate(fecha_final).ToString("dd-MM-yyyy")
                dr.Item("Filtro2") = ""
                dr.Item("Filtro3") = "Tipo de Reporte: Facturas por Mes de PAgo"
            End With
            dt.Rows.Add(dr)
        Next
        Return dt
    End Function


    ''' <summary>
    ''' The service result goes straight to ConvertToDataTable, so the columns are whatever that
    ''' conversion produces. The name "DataSet1" is the same one the other converted reports in this
    ''' module use.
    ''' </summary>
    Function reporte_ventas_x_producto(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As Integer, ByVal intcliente As Integer)
        Dim dt As New DataTable
        dt = ConvertToDataTable(ws.VentasXProducto_V2(dallavio, fecha_inicial, fecha_final, producto, intcliente))
        dt.TableName = "DataSet1"
        Return dt
    End Function

#End Region


    ''' <summary>
    ''' Builds a single-row table for printing a remision and also appends one pipe-delimited line
    ''' describing it to the file at ruta_layout. The culture is set first so that FormatNumber and
    ''' the date parts below format under en-US. For example, litros 12345.678 becomes "12,345.68".
    ''' </summary>
    Function reporte_remision_impresion(ByVal idremision As Integer, ByVal fecharegistro As Date, ByVal fechaentrega As Date, ByVal cliente As String, ByVal dallavio As String, ByVal litros As Double, ByVal producto As String, ByVal unidad As String, ByVal sellos As String, ByVal operador As String, ByVal telefonoDallavio As String, ByVal direccion_entrega As String)
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim dr As DataRow
        Dim txtPuntoVentaLayout As String = ""
        Dim dt As New DataTable
        dt.TableName = "dtRemision"
        Dim stw As StreamWriter

        With dt
            .Columns.Add("IdRemision")
            .Columns.Add("Fecharegistro")
            .Columns.Add("Dia")
            .Columns.Add("Mes")
            .Columns.Add("Anio")
            .Columns.Add("FechaEntrega")
            .Columns.Add("Cliente")
            .Columns.Add("Dallavio")
            .Columns.Add("Litros")
            .Columns.Add("Producto")
            .Columns.Add("Unidad")
            .Columns.Add("Sellos")
            .Columns.Add("Operador")
            .Columns.Add("TelefonoDallavio")
            .Columns.Add("Direccion")
            .Columns.Add("CodigoBarras")
        End With

        dr = dt.NewRow()
        dr.Item("IdRemision") = "# " & idremision
        dr.Item("Fecharegistro") = fecharegistro
        dr.Item("Dia") = fecharegistro.Day
        dr.Item("Mes") = nombre_mes(fecharegistro.Month)
        dr.Item("Anio") = fecharegistro.Year
        ' Delivery date is shown as day-monthname-year without zero padding, with the month name
        ' coming from nombre_mes.
        dr.Item("FechaEntrega") = "" & fechaentrega.Day & "-" & nombre_mes(fechaentrega.Month) & "-" & fechaentrega.Year
        dr.Item("Cliente") = UCase(cliente)
        dr.Item("Dallavio") = " " & dallavio
        dr.Item("Litros") = FormatNumber(litros, 2)
        dr.Item("Producto") = UCase(producto)
        dr.Item("Unidad") = UCase(unidad)
        dr.Item("Sellos") = UCase(sellos)
        dr.Item("Operador") = UCase(operador)
        dr.Item("Direccion") = UCase(direccion_entrega)
        dr.Item("TelefonoDallavio") = UCase(telefonoDallavio)
        ' Barcode text is "*0D", the remision number padded to five digits, the liters rounded by
        ' CInt and padded to five digits, then "*". For example, idremision 42 with litros 1500.5
        ' gives "*0D0004201500*", because CInt rounds halves to the even number. Values above
        ' 99999 print more than five digits and make the code longer.
        dr.Item("CodigoBarras") = "*0D" & Format(idremision, "00000") & Format(CInt(litros), "00000") & "*"


        'AREGAR LA IMPRESION EN EL LAYOUT
        If intdallavio_session = 1 Then txtPuntoVentaLayout = "DALLAVIO MONTERREY"        '//DALLAVIO MONTERREY
        ' The branch label is chosen from the session branch number, not from the dallavio
        ' argument.
        If intdallavio_session = 2 Then txtPuntoVentaLayout = "DALLAVIO VILLAHERMOSA"     '//DALLAVIO VILLAHERMOSA
        If intdallavio_session = 3 Then txtPuntoVentaLayout = "DALLAVIO CENTRO"     '//DALLAVIO CENTRO
        If intdallavio_session = 4 Then txtPuntoVentaLayout = "DALLAVIO POZARICA"     '//DALLAVIO POZARICA
        If intdallavio_session = 5 Then txtPuntoVentaLayout = "DALLAVIO TOLUCA"     '//DALLAVIO TOLUCA

        ' File.AppendText creates the file when it does not exist. If intdallavio_session is not 1
        ' to 5, the branch-name field stays empty.
        stw = File.AppendText(ruta_layout)
        ' Writes the record as fields joined by "|", starting with "H". Each of the three delivery
        ' dates is written as d/m/yyyy without padding. Mid keeps only the first 30 characters of
        ' the branch label, 29 of the client and 38 of the unit, while the operator is written in
        ' full. The empty fields between the separators hold fixed positions in the line, so
        ' adding or removing a "|" shifts every later field.
        stw.Write("H|" & fechaentrega.Day & "/" & fechaentrega.Month & "/" & fechaentrega.Year & "|Rem:" & idremision & "|" & Mid(UCase(txtPuntoVentaLayout), 1, 30) & "|" & fechaentrega.Day & "/" & fechaentrega.Month & "/" & fechaentrega.Year & "|" & Mid(UCase(cliente), 1, 29) & "|" & fechaentrega.Day & "/" & fechaentrega.Month & "/" & fechaentrega.Year & "|" & Mid(UCase(cliente), 1, 29) & "|||ESTANDAR||" & UCase(operador) & "|" & Mid(UCase(unidad), 1, 38) & "|||CAJA||||||||||" & vbNewLine)
        ' The writer is flushed and closed before returning, so the line is on disk by the time
        ' the caller prints.
        stw.Flush()
        stw.Close()
        ' The row is added only after the layout write succeeds, so a failure while writing the
        ' file means no table is returned.
        dt.Rows.Add(dr)

        Return dt
    End Function

    ''' <summary>
    ''' Builds the same single-row table as reporte_remision_impresion but writes no layout line.
    ''' Its table name is "DataSet1" instead of "dtRemision", which matters to whichever report
    ''' binds it by name.
    ''' </summary>
    Function reporte_autoconsumo_impresion(ByVal idremision As Integer, ByVal fecharegistro As Date, ByVal fechaentrega As Date, ByVal cliente As String, ByVal dallavio As String, ByVal litros As Double, ByVal producto As String, ByVal unidad As String, ByVal sellos As String, ByVal operador As String, ByVal telefonoDallavio As String, ByVal direccion_entrega As String)
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim dr As DataRow
        Dim dt As New DataTable
        dt.TableName = "DataSet1"

        With dt
            .Columns.Add("IdRemision")
            .Columns.Add("Fecharegistro")
            .Columns.Add("Dia")
            .Columns.Add("Mes")
            .Columns.Add("Anio")
            .Columns.Add("FechaEntrega")
            .Columns.Add("Cliente")
            .Columns.Add("Dallavio")
            .Columns.Add("Litros")
            .Columns.Add("Producto")
            .Columns.Add("Unidad")
            .Columns.Add("Sellos")
            .Columns.Add("Operador")
            .Columns.Add("TelefonoDallavio")
            .Columns.Add("Direccion")
            .Columns.Add("CodigoBarras")
        End With

        dr = dt.NewRow()
        dr.Item("IdRemision") = "# " & idremision
        dr.Item("Fecharegistro") = fecharegistro
        dr.Item("Dia") = fecharegistro.Day
        dr.Item("Mes") = nombre_mes(fecharegistro.Month)
        dr.Item("Anio") = fecharegistro.Year
        dr.Item("FechaEntrega") = "" & fechaentrega.Day & "-" & nombre_mes(fechaentrega.Month) & "-" & fechaentrega.Year
        dr.Item("Cliente") = UCase(cliente)
        dr.Item("Dallavio") = " " & dallavio
        dr.Item("Litros") = FormatNumber(litros, 2)
        dr.Item("Producto") = UCase(producto)
        dr.Item("Unidad") = UCase(unidad)
        dr.Item("Sellos") = UCase(sellos)
        dr.Item("Operador") = UCase(operador)
        dr.Item("Direccion") = UCase(direccion_entrega)
        dr.Item("TelefonoDallavio") = UCase(telefonoDallavio)
        dr.Item("CodigoBarras") = "*0D" & Format(idremision, "00000") & Format(CInt(litros), "00000") & "*"
        dt.Rows.Add(dr)
        Return dt
    End Function

    ''' <summary>
    ''' Rebuilds the print table for an existing remision from ws.Consulta_Remision. IdRemision
    ''' comes from the parameter rather than from each record. FechaEntrega is assembled from the
    ''' record's Dia, Mes and Anio, the same parts used for the registration date fields.
    ''' </summary>
    Function impresion_remision(ByVal idremision As Integer)
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim rsList As wsDallavio.Remision()
        Dim dr As DataRow
        Dim dt As New DataTable
        dt.TableName = "dtRemision"
        With dt
            .Columns.Add("IdRemision")
            .Columns.Add("Vehiculo")
            .Columns.Add("Cliente")
            .Columns.Add("Litros")
            .Columns.Add("Fecharegistro")
            .Columns.Add("Dia")
            .Columns.Add("Mes")
            .Columns.Add("Anio")
            .Columns.Add("FechaEntrega")
            .Columns.Add("Dallavio")
            .Columns.Add("Producto")
            .Columns.Add("Unidad")
            .Columns.Add("Sellos")
            .Columns.Add("Operador")
            .Columns.Add("Direccion")
            .Columns.Add("TelefonoDallavio")
        End With

        dr = dt.NewRow()
        ' Each returned record adds one row. An empty result returns the table with only its
        ' columns.
        rsList = ws.Consulta_Remision(idremision)
        For Each item In rsList
            dr = dt.NewRow()
            With item
                dr.Item("IdRemision") = "# " & idremision
                dr.Item("Fecharegistro") = .FechaRegistro
                dr.Item("Dia") = .Dia
                dr.Item("Mes") = nombre_mes(.Mes)
                dr.Item("Anio") = .Anio
                dr.Item("FechaEntrega") = "" & .Dia & "-" & nombre_mes(.Mes) & "-" & .Anio
                dr.Item("Cliente") = UCase(.Cliente)
                dr.Item("Dallavio") = " " & .Dallavio
                ' FormatNumber runs under the en-US culture set at the top, giving a comma
                ' thousands separator and two decimals.
                dr.Item("Litros") = FormatNumber(.Litros, 2)
                dr.Item("Producto") = UCase(.Producto)
                dr.Item("Unidad") = UCase(.Unidad)
                dr.Item("Sellos") = UCase(.Sellos)
                dr.Item("Operador") = UCase(.Operador)
                dr.Item("Direccion") = UCase(.Direccion)
                dr.Item("TelefonoDallavio") = UCase(.TelefonoDallavio)
            End With
            dt.Rows.Add(dr)
        Next
        Return dt
    End Function

#Region "CONSULTA DE DETALLE REMISIONES ITLOG"
    ''' <summary>
    ''' Fills the given grid directly with one row per record and no return value, so the function
    ''' returns Nothing. The positions 0 to 3 used below depend on the order of the Columns.Add
    ''' calls, and the Vehiculo column is filled from Unidad. Fill mode stretches the four columns
    ''' across the grid's width.
    ''' </summary>
    Function consulta_remision_ITLOG(ByVal idremision As Integer, ByVal strITLOG As String, dg As DataGridView)
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim rsList As Fenmebex.wsDallavio.Remision()

        With dt
            .Columns.Add("IdRemision")
            .Columns.Add("Vehiculo")
            .Columns.Add("Cliente")
            .Columns.Add("Litros")
        End With
        Dim item As wsDallavio.Remision
        rsList = ws.Consulta_Remision_ITLOG(idremision, strITLOG)
        For Each item In rsList
            dr = dt.NewRow()
            dr.Item(0) = item.idRemision
            dr.Item(1) = item.Unidad
            dr.Item(2) = item.Cliente
            dr.Item(3) = item.Litros
            dt.Rows.Add(dr)
        Next
        dg.DataSource = dt
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Function
#End Region

    ''' <summary>
    ''' Reporte_Vacio becomes True when the converted table has no rows and False otherwise. The two
    ''' checks together cover every row count, so the flag always reflects the latest call. The
    ''' branch always comes from intdallavio_session.
    ''' </summary>
    Function reporte_antiguedad_saldos(ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente_antiguedad As String, ByVal dia As String)
        Dim dt As New DataTable
        dt = ConvertToDataTable(ws.Antiguedad(intdallavio_session, detallado, cliente, tipo_cliente_antiguedad, 0, dia))
        dt.TableName = "DataSet1"
        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If

        Return dt
    End Function

    ''' <summary>
    ''' Calls AntiguedadXDIA for the session branch and always sends 0 as the second argument. It
    ''' sets Reporte_Vacio by the same rule as reporte_antiguedad_saldos.
    ''' </summary>
    Function reporte_antiguedad_saldos_detalle(ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente_antiguedad As String, ByVal dia As String)
        Dim dt As New DataTable
        dt = ConvertToDataTable(ws.AntiguedadXDIA(intdallavio_session, 0, cliente, tipo_cliente_antiguedad, 0, dia))
        dt.TableName = "DataSet1"
        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function

#Region "REPORTES TRAFICO"


    ''' <summary>
    ''' Loads the scheduled orders for the session branch and sets Reporte_Vacio from the row count,
    ''' so callers can test the flag right after calling.
    ''' </summary>
    Function pedidos_programados()
        Dim dt As New DataTable
        dt = ConvertToDataTable(ws.Pedidos_Programados(intdallavio_session))
        dt.TableName = "DataSet1"
        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function

#End Region


#Region "REPORTE LLANTAS"
    ''' <summary>
    ''' Brand, model, size, status and unit filters are read from the module-level variables
    ''' intmarca, intmodelo, intmedida, intestatus and intunidad_llanta. Callers must set those
    ''' before calling, since only the series, km range, depth range and dates are parameters. Every
    ''' column is String.
    ''' </summary>
    Function reporte_llantas(ByVal serie As String, ByVal km1 As Integer, ByVal km2 As Integer, ByVal dblprof1 As Double, ByVal dblprof2 As Double, ByVal fechainicial As Date, ByVal fechafinal As Date)
        Dim rsList As wsDallavio.ReporteLlantas()
        Dim dt As New DataTable
        dt.TableName = "dtLlantas"
        Dim dr As DataRow

        With dt
            .Columns.Add("NOLLANTA")
            .Columns.Add("MARCA")
            .Columns.Add("MODELO")
            .Columns.Add("MEDIDA")
            .Columns.Add("SERIE")
            .Columns.Add("KM")
            .Columns.Add("PROF")
            .Columns.Add("ESTATUS")
            .Columns.Add("VEHICULO")
            .Columns.Add("FECHA_REPORTE")
            .Columns.Add("MESES_VIDA")
            .Columns.Add("COSTO_MENSUAL")
        End With

        rsList = ws.ReportesLlantas(intdallavio_session, intmarca, intmodelo, intmedida, serie, intestatus, intunidad_llanta, km1, km2, dblprof1, dblprof2, fechainicial, fechafinal)

        For Each item In rsList
            dr = dt.NewRow()
            With item
                dr.Item("NOLLANTA") = .NOLLANTA
                dr.Item("MARCA") = .MARCA
                dr.Item("MODELO") = .MODELO
                dr.Item("MEDIDA") = .MEDIDA
                dr.Item("SERIE") = .SERIE
                dr.Item("KM") = .KM
                dr.Item("PROF") = .PROF
                dr.Item("ESTATUS") = .ESTATUS
                dr.Item("VEHICULO") = .VEHICULO
                dr.Item("FECHA_REPORTE") = .FECHA_REPORTE
                dr.Item("MESES_VIDA") = .MESES_VIDA
                dr.Item("COSTO_MENSUAL") = .COSTO_MENSUAL
            End With
            dt.Rows.Add(dr)
        Next
        Return dt
    End Function
#End Region

#Region "REPORTE xml KONESH"

    ''' <summary>
    ''' Downloads a document and saves it locally, returning True if at least one byte arrived and
    ''' False otherwise. The URL comes from the PortalDocumentos setting used as a String.Format
    ''' template, with {0} to {3} replaced by rfc, letra, folio and the upper-cased Tipo. The
    ''' timeout of 3600000 ms is one hour. HttpWebRequest.GetResponse throws a WebException on error
    ''' statuses, so no file is created in that case.
    ''' </summary>
    Function obtener_archivos_konesh(ByVal rfc As String, ByVal strletrafolio As String, ByVal intFolio As Integer, ByVal Tipo As String, ByVal Cancelado As String)
        Dim Path As String = My.Settings.PortalDocumentos
        Dim Url As String = String.Format(Path, New Object() {rfc, strletrafolio, intFolio, UCase(Tipo)})

        Dim Req = System.Net.HttpWebRequest.Create(Url)
        Req.Method = "GET"
        Req.Timeout = 3600000
        Using Resp As System.Net.HttpWebResponse = Req.GetResponse

            Using strm As System.IO.Stream = Resp.GetResponseStream
                ' The path is a subfolder named after the upper-cased Tipo. The file name starts
                ' with a space, followed by rfc-letra-folio, the suffix " __CANCELADO" when
                ' Cancelado equals 1, and the lower-cased Tipo as its extension. For example, rfc
                ' "ABC", letra "F", folio 10, Tipo "xml" and Cancelado "1" give "...\KONESH\XML\
                ' ABC-F-10 __CANCELADO.xml". The folder must already exist. FileMode.Create
                ' replaces any earlier file with that name.
                Using outputStream As System.IO.FileStream = _
            New System.IO.FileStream("C:\GalnodorSystem\Temporales\XAXX010101AB1\KONESH\" & UCase(Tipo) & "\ " & rfc & "-" & strletrafolio & "-" & intFolio & IIf(Cancelado = 1, " __CANCELADO", "") & "." & LCase(Tipo), System.IO.FileMode.Create)
                    ' The array holds a single element, so the copy loop moves one byte per Read
                    ' call. Its initial value is overwritten by the first read.
                    Dim buffer As Byte() = {255}
                    Dim bytesRead As Integer = strm.Read(buffer, 0, buffer.Length)
                    ' If the stream is empty, the function returns False but the zero-length file
                    ' created above is kept.
                    If bytesRead <= 0 Then
                        Return False
                    End If
                    Do While bytesRead > 0
                        outputStream.Write(buffer, 0, bytesRead)
                        bytesRead = strm.Read(buffer, 0, buffer.Length)
                    Loop
                    Return True

                End Using
            End Using
        End Using

    End Function

    ''' <summary>
    ''' Same download and save as obtener_archivos_konesh except that the URL template comes from
    ''' PortalDocumentosCFD. Because both write to the same local path, whichever runs last for a
    ''' given rfc, folio and Tipo leaves its file there.
    ''' </summary>
    Function obtener_archivos_konesh_CFD(ByVal rfc As String, ByVal strletrafolio As String, ByVal intFolio As Integer, ByVal Tipo As String, ByVal Cancelado As String)
        Dim Path As String = My.Settings.PortalDocumentosCFD
        Dim Url As String = String.Format(Path, New Object() {rfc, strletrafolio, intFolio, UCase(Tipo)})

        Dim Req = System.Net.HttpWebRequest.Create(Url)
        Req.Method = "GET"
        Req.Timeout = 3600000
        Using Resp As System.Net.HttpWebResponse = Req.GetResponse

            Using strm As System.IO.Stream = Resp.GetResponseStream
                Using outputStream As System.IO.FileStream = _
            New System.IO.FileStream("C:\GalnodorSystem\Temporales\XAXX010101AB1\KONESH\" & UCase(Tipo) & "\ " & rfc & "-" & strletrafolio & "-" & intFolio & IIf(Cancelado = 1, " __CANCELADO", "") & "." & LCase(Tipo), System.IO.FileMode.Create)
                    Dim buffer As Byte() = {255}
                    Dim bytesRead As Integer = strm.Read(buffer, 0, buffer.Length)
                    If bytesRead <= 0 Then
                        Return False
                    End If
                    Do While bytesRead > 0
                        outputStream.Write(buffer, 0, bytesRead)
                        bytesRead = strm.Read(buffer, 0, buffer.Length)
                    Loop
                    Return True

                End Using
            End Using
        End Using

    End Function

    ''' <summary>
    ''' Writes the given text to the same local path that the download functions use, replacing any
    ''' file already there. Encoding.GetBytes never includes the preamble, so the file is written
    ''' without a byte order mark even though the encoding is created with True. Once the write
    ''' finishes the function returns 1.
    ''' </summary>
    Function generar_documento_xml(ByVal rfc As String, ByVal strletrafolio As String, ByVal intFolio As Integer, ByVal Tipo As String, ByVal Cancelado As String, ByVal texto As String)
        Dim ruta As String = "C:\GalnodorSystem\Temporales\XAXX010101AB1\KONESH\" & UCase(Tipo) & "\ " & rfc & "-" & strletrafolio & "-" & intFolio & IIf(Cancelado = 1, " __CANCELADO", "") & "." & LCase(Tipo)
        Dim fs As FileStream = File.Create(ruta)

        Dim info As Byte() = New UTF8Encoding(True).GetBytes(texto)
        fs.Write(info, 0, info.Length)
        fs.Close()
        Return 1
    End Function
#End Region

    ''' <summary>
    ''' Lists the session branch's vehicles from ws.Vehiculo, called with an empty string as the
    ''' second argument. Estatus receives the raw intActivo value and the report date gets a label
    ''' prefix. The column name "NoEcnonmico" must match the report exactly as spelled.
    ''' </summary>
    Function reporte_desechos()
        Dim rsList As wsDallavio.Vehiculos()
        Dim dr As DataRow
        Dim dt As New DataTable
        dt.TableName = "dtUnidades"

        With dt

            .Columns.Add("NoEcnonmico")
            .Columns.Add("TipoUnidad")
            .Columns.Add("Marca")
            .Columns.Add("Modelo")
            .Columns.Add("Serie")
            .Columns.Add("Placas")
            .Columns.Add("Estatus")
            .Columns.Add("Planta")
            .Columns.Add("Observaciones")
            .Columns.Add("fecha_reporte")

        End With
        rsList = ws.Vehiculo(intdallavio_session, "")
        For Each item In rsList

            dr = dt.NewRow()
            With item
                dr.Item("NoEcnonmico") = .strEcnonmico
                dr.Item("TipoUnidad") = .Tipo
                dr.Item("Marca") = .strMarca
                dr.Item("Modelo") = .strModelo
                dr.Item("Serie") = .Serie
                dr.Item("Placas") = .strPlacas
                dr.Item("Estatus") = .intActivo
                dr.Item("Planta") = .planta
                dr.Item("Observaciones") = .Observacion
                dr.Item("fecha_reporte") = "Fecha de Consulta:" & .fecha_reporte
            End With
            dt.Rows.Add(dr)

        Next
        Return dt

    End Function

End Module
