' Helper functions for the billing screens: Spanish month names, wrappers around the web service
' client in Globales.ws, invoice file download and e-mail delivery, input checks, and conversion
' of objects to DataTables through reflection. The wrappers pass their arguments straight to
' Globales.ws. busqueda_de_factura_x_cliente also reads the branch id from
' Globales.intdallavio_session, and envio_correo reads its mail settings from Globales, so those
' fields must be set before these calls. obtener_xml writes an XML/PDF pair under one base name,
' which envio_correo then attaches. The DataTable helpers share one path: CreateDataTable turns a
' type's properties into columns, and FillData adds one row per object.
Imports System.Net.Mail
Imports System.Net
Imports System.IO
Imports System.Text.RegularExpressions

Partial Module Functions

    ''' <summary>
    ''' Declared without a return type, so it returns Object, but the value is always a String. Maps
    ''' 1 to "Enero" through 12 to "Diciembre". Any other number, such as 0 or 13, matches no If and
    ''' leaves the empty string.
    ''' </summary>
    Public Function nombre_mes(numero As Integer)

        Dim strNombre_mes As String = ""

        If numero = 1 Then
            strNombre_mes = "Enero"
        End If
        If numero = 2 Then
            strNombre_mes = "Febrero"
        End If
        If numero = 3 Then
            strNombre_mes = "Marzo"
        End If
        If numero = 4 Then
            strNombre_mes = "Abril"
        End If
        If numero = 5 Then
            strNombre_mes = "Mayo"
        End If
        If numero = 6 Then
            strNombre_mes = "Junio"
        End If
        If numero = 7 Then
            strNombre_mes = "Julio"
        End If
        If numero = 8 Then
            strNombre_mes = "Agosto"
        End If
        If numero = 9 Then
            strNombre_mes = "Septiembre"
        End If
        If numero = 10 Then
            strNombre_mes = "Octubre"
        End If
        If numero = 11 Then
            strNombre_mes = "Noviembre"
        End If
        If numero = 12 Then
            strNombre_mes = "Diciembre"
        End If

        Return strNombre_mes
    End Function

    ''' <summary>
    ''' The web service result passes through unchanged as a late-bound Object.
    ''' </summary>
    Public Function TRANSACCION_ITLOG()

        Return Globales.ws.Ultima_Transaccion_ITLOG_Dallavio()

    End Function

    ''' <summary>
    ''' Uses the same month table as nombre_mes, then upper-cases it behind a fixed prefix. 3 gives
    ''' "MES FACTURACION MARZO". An out-of-range number gives "MES FACTURACION " with only the
    ''' trailing space.
    ''' </summary>
    Public Function nombre_mesIEPS(numero As Integer)

        Dim resultado As String = ""

        If numero = 1 Then
            resultado = "Enero"
        End If
        If numero = 2 Then
            resultado = "Febrero"
        End If
        If numero = 3 Then
            resultado = "Marzo"
        End If
        If numero = 4 Then
            resultado = "Abril"
        End If
        If numero = 5 Then
            resultado = "Mayo"
        End If
        If numero = 6 Then
            resultado = "Junio"
        End If
        If numero = 7 Then
            resultado = "Julio"
        End If
        If numero = 8 Then
            resultado = "Agosto"
        End If
        If numero = 9 Then
            resultado = "Septiembre"
        End If
        If numero = 10 Then
            resultado = "Octubre"
        End If
        If numero = 11 Then
            resultado = "Noviembre"
        End If
        If numero = 12 Then
            resultado = "Diciembre"
        End If

        Return "MES FACTURACION " + UCase(resultado)

    End Function

    Public Function busqueda_de_remision(remision As Integer)

        Dim resultado As String = ""

        ' Assigning to a String converts whatever the service returns before it is handed back.
        resultado = Globales.ws.Verifica_remision(remision)

        Return resultado

    End Function

    Public Function busqueda_de_factura_x_cliente(cliente As Integer)

        Dim resultado As String = ""

        ' The branch id comes from the session global, not from a parameter, so the result depends
        ' on what that field holds at call time; it is 0 until set.
        resultado = Globales.ws.verifica_factura(Globales.intdallavio_session, cliente)

        Return resultado

    End Function

    Public Function busqueda_ultima_factura(lngcliente As Integer, intdallavio As Integer)

        Dim factura As String = ""
        factura = Globales.ws.Verifica_ultima_factura(lngcliente, intdallavio)

        Return factura

    End Function

    Public Function busqueda_ultima_factura_v2(lngcliente As Integer, intdallavio As Integer, serie As String)

        Dim factura As String = ""
        ' Same lookup as busqueda_ultima_factura, with the series passed as a third argument.
        factura = Globales.ws.Verifica_ultima_facturaV2(lngcliente, intdallavio, serie)

        Return factura

    End Function

    ''' <summary>
    ''' Expects nombre_archivo.xml and nombre_archivo.pdf; a name without a folder is taken from the
    ''' startup folder. obtener_xml can write that pair.
    ''' </summary>
    Public Function envio_correo(nombre_archivo As String)

        Dim o_mail_message As New System.Net.Mail.MailMessage
        Dim o_smtp_client As New System.Net.Mail.SmtpClient
        Dim attachment_XML As System.Net.Mail.Attachment
        attachment_XML = New System.Net.Mail.Attachment(IO.Path.Combine(Application.StartupPath, nombre_archivo + ".xml"))
        Dim attachment_PDF As System.Net.Mail.Attachment
        attachment_PDF = New System.Net.Mail.Attachment(IO.Path.Combine(Application.StartupPath, nombre_archivo + ".pdf"))

        ' Logs in with the sender address. correo_puerto is a String and is converted to Integer
        ' on assignment, so a non-numeric value throws an InvalidCastException here, outside the
        ' Try.
        o_smtp_client.Credentials = New System.Net.NetworkCredential(Globales.correo_envio, Globales.correo_password)
        o_smtp_client.Host = Globales.correo_host
        o_smtp_client.Port = Globales.correo_puerto

        ' These Add calls are also outside the Try. A Nothing or empty recipient address throws
        ' to the caller; an empty copy list is skipped.
        o_mail_message.To.Add(Globales.correo_cliente_envio)
        If Not String.IsNullOrEmpty(Globales.correos_copia) Then
            o_mail_message.CC.Add(Replace(Globales.correos_copia, ";", ","))
        End If

        Try
            o_mail_message.From = _
            New System.Net.Mail.MailAddress(Globales.correo_envio, _
            "Notificaciones DALLAVIO", System.Text.Encoding.UTF8)

            o_mail_message.Subject = "Envió de Factura CFDI Dallavio"
            o_mail_message.SubjectEncoding = System.Text.Encoding.UTF8

            o_mail_message.Body = _
              "Compañía Ejemplo agredece su preferencia! <br>Anexando asi a este correo el envio de su factura!"

            o_mail_message.BodyEncoding = System.Text.Encoding.UTF8

            o_mail_message.Priority = System.Net.Mail.MailPriority.High

            ' Asks the SMTP server for delivery status notices on both success and failure.
            o_mail_message.DeliveryNotificationOptions = _
                System.Net.Mail.DeliveryNotificationOptions.OnSuccess Or _
                System.Net.Mail.DeliveryNotificationOptions.OnFailure

            ' Needed so the <br> in Body renders as a line break rather than literal text.
            o_mail_message.IsBodyHtml = True
            o_mail_message.Attachments.Add(attachment_XML)
            o_mail_message.Attachments.Add(attachment_PDF)

            o_smtp_client.Send(o_mail_message)
            ' Disposing the message also disposes its attachments, which releases the open XML and
            ' PDF files.
            o_mail_message.Dispose()
            o_smtp_client = Nothing
        Catch ex As Exception
            o_mail_message.Dispose()
            MessageBox.Show(ex.Message, "error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return 1
    End Function

    ''' <summary>
    ''' calendario is late-bound: any object with an Asignar_Cantidades method that accepts these
    ''' four values works, and a missing member throws at run time. The function always returns
    ''' True.
    ''' </summary>
    Public Function llenar_fecha(ByRef calendario As Object, remisiones As Double, por_facturar As Double, canceladas As Double, fecha As String)

        calendario.Asignar_Cantidades(remisiones, por_facturar, canceladas, fecha)

        Return True
    End Function

    Public Function obtener_xml(NombreArchivo As String, folio As String, strletrafolio As String, rfc As String)

        Dim nome_arch As String
        ' CInt drops leading zeros from the folio. Folio "007" requests RFC-A-7.xml, while the PDF
        ' name below keeps "007". A non-numeric folio throws here, before any request is made.
        nome_arch = rfc + "-" + strletrafolio + "-" + CStr(CInt(folio)) + ".xml"

        Dim arch As wsFacturacion.wsFactura = New wsFacturacion.wsFactura()
        Dim contArchivo() As Byte = arch.ObtenerArchivo(nome_arch, wsFacturacion.TipoArchivos.XML)
        Dim CaminoArchivo As String = NombreArchivo
        Dim tamanoArchivo As Integer = contArchivo.Length
        ' FileMode.Create replaces an existing file, so repeated calls for the same path overwrite
        ' the earlier download.
        Using str As FileStream = New FileStream(CaminoArchivo, FileMode.Create, FileAccess.Write)
            str.Write(contArchivo, 0, tamanoArchivo)
            str.Close()
        End Using

        nome_arch = rfc + "-" + strletrafolio + "-" + folio + ".pdf"

        contArchivo = arch.ObtenerArchivo(nome_arch, wsFacturacion.TipoArchivos.PDF)
        ' Replace is case-sensitive and changes every ".xml": "C:\f\F-7.xml" becomes
        ' "C:\f\F-7.pdf". NombreArchivo must contain ".xml" in lower case for the PDF to land at a
        ' separate path instead of the XML just written.
        CaminoArchivo = Replace(NombreArchivo, ".xml", ".pdf")
        tamanoArchivo = contArchivo.Length
        Using str As FileStream = New FileStream(CaminoArchivo, FileMode.Create, FileAccess.Write)
            str.Write(contArchivo, 0, tamanoArchivo)
            str.Close()
        End Using

        Return 1
    End Function

    ''' <summary>
    ''' True when texto is a number without a fractional part, e.g. "12" or "12.0"; "12.5", "" and
    ''' "abc" give False.
    ''' </summary>
    Public Function es_entero(ByVal texto As String) As Boolean
        ' AndAlso keeps CDbl from running on text that IsNumeric rejected, where it would throw.
        Return IsNumeric(texto) AndAlso CDbl(texto) = Int(CDbl(texto))
    End Function

    Public Function IsValidEmail(ByVal email As String) As Boolean
        ' In VB a Nothing string equals String.Empty, so Nothing also returns False here rather
        ' than reaching Regex.Match.
        If email = String.Empty Then
            Return False
        End If
        Dim regex As New Regex("^[\w._%-]+@[\w.-]+\.[a-zA-Z]{2,4}$")
        Dim match As Match = regex.Match(email)
        ' A failed Match has no captures, so this check amounts to match.Success.
        Return match.Captures.Count <> 0
    End Function

    ''' <summary>
    ''' Produces a one-row table with one column per public property. Callers outside the module
    ''' reach only this overload, so an array passed here becomes one row of the array's own
    ''' properties, such as Length; use convertir_datatable for arrays.
    ''' </summary>
    Public Function ConvertToDataTable(obj As Object)

        Dim propiedades() As Reflection.PropertyInfo
        propiedades = obj.GetType.GetProperties
        Dim dt As DataTable = CreateDataTable(propiedades)
        FillData(propiedades, dt, obj)
        Return dt
    End Function

    Private Function CreateDataTable(propiedades() As Reflection.PropertyInfo)

        Dim dt As New DataTable
        Dim Column As System.Data.DataColumn
        For Each prop As Reflection.PropertyInfo In propiedades
            Column = New DataColumn
            Column.ColumnName = prop.Name
            ' DataColumn does not accept Nullable(Of T) as DataType, so a property of such a type
            ' throws NotSupportedException here.
            Column.DataType = prop.PropertyType
            dt.Columns.Add(Column)
        Next
        Return dt
    End Function

    Private Sub FillData(ByVal Propiedades() As System.Reflection.PropertyInfo, ByRef dt As System.Data.DataTable, ByVal obj As Object)

        ' Creates one row per call and adds it only after every column has been filled.
        Dim dr As DataRow = dt.NewRow
        For Each La_Propiedad As System.Reflection.PropertyInfo In Propiedades
            ' A property value of Nothing is stored as DBNull.Value, the marker DataTable uses for
            ' a missing value. Value-type results are boxed and never Nothing.
            dr.Item(La_Propiedad.Name) = If(La_Propiedad.GetValue(obj, Nothing), DBNull.Value)
        Next
        dt.Rows.Add(dr)
    End Sub

    Private Function ConvertToDataTable(array() As Object)

        ' Columns come from the array's element type, not from each item. A Clientes() passed as
        ' Object() gives Clientes columns, while a plain Object() gives no columns at all.
        Dim Propiedades() As Reflection.PropertyInfo = array.GetType.GetElementType.GetProperties 'Obtener el Arreglo de Propiedades
        Dim dt As DataTable = CreateDataTable(Propiedades)
        ' An empty array still returns a table with its columns and no rows.
        If array.Length <> 0 Then
            For Each item As Object In array
                FillData(Propiedades, dt, item)
            Next
        End If

        Return dt
    End Function

    ''' <summary>
    ''' Public entry point to the private array overload of ConvertToDataTable.
    ''' </summary>
    Public Function convertir_datatable(array() As Object) As DataTable
        Return ConvertToDataTable(array)
    End Function


End Module
