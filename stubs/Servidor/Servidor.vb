' Stand-in for the company's web services, which can't be had here: SOAP 1.1 for wsDallavio.Service1 and
' wsFacturacion.wsFactura, and GET /CFDPortalWs/getDocumento, on 127.0.0.1. The body's element names a
' method; the program's own proxy declares its wire shape and the method of that name on Servicio answers.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Linq
Imports System.Xml.Serialization

Public Class Servidor
    Const NS As String = "http://tempuri.org/"
    Const SOAP As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared escucha As HttpListener
    Private Shared ReadOnly servicio As New Servicio
    Private Shared ReadOnly cache As New Dictionary(Of String, XmlSerializer())

    Public Shared Sub Main(args As String())
        Iniciar(If(args.Length > 0, CInt(args(0)), 8080), If(args.Length > 1, args(1), Nothing))
        Console.WriteLine("Servidor en http://127.0.0.1:{0}/", If(args.Length > 0, args(0), "8080"))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Loads the store (datos.xml next to Servidor.exe, also when shadow-copied, unless given) and serves http://127.0.0.1:port/ on a background thread.</summary>
    Public Shared Sub Iniciar(port As Integer, Optional datos As String = Nothing)
        Almacen.Cargar(If(datos, Path.Combine(Path.GetDirectoryName(New Uri(GetType(Servidor).Assembly.CodeBase).LocalPath), "datos.xml")))
        escucha = New HttpListener
        escucha.Prefixes.Add("http://127.0.0.1:" & port & "/")
        escucha.Start()
        Dim hilo As New Threading.Thread(Sub() Atender(escucha)) With {.IsBackground = True}
        hilo.Start()
    End Sub

    Public Shared Sub Detener()
        escucha.Close()
    End Sub

    Private Shared Sub Atender(l As HttpListener)
        Do
            Dim ctx As HttpListenerContext
            Try
                ctx = l.GetContext()
            Catch
                Exit Do
            End Try
            Try
                If ctx.Request.HttpMethod = "GET" AndAlso ctx.Request.Url.AbsolutePath.EndsWith("/CFDPortalWs/getDocumento") Then
                    Documento(ctx)
                Else
                    Llamada(ctx)
                End If
            Catch ex As Exception
                Responder(ctx, 500, Sobre(Sub(w) Falla(w, ex)))
            End Try
        Loop
    End Sub

    Private Shared Sub Llamada(ctx As HttpListenerContext)
        Dim doc As New XmlDocument
        doc.Load(ctx.Request.InputStream)
        Dim cuerpo = doc.DocumentElement.ChildNodes.OfType(Of XmlElement).First(Function(e) e.LocalName = "Body")
        Dim elemento = cuerpo.ChildNodes.OfType(Of XmlElement).First()
        Dim nombre = elemento.LocalName
        Dim contrato = {GetType(Fenmebex.wsDallavio.Service1), GetType(Fenmebex.wsFacturacion.wsFactura)}.Select(Function(t) t.GetMethod(nombre)).FirstOrDefault(Function(m) m IsNot Nothing AndAlso m.IsDefined(GetType(SoapDocumentMethodAttribute), False))
        Dim metodo = GetType(Servicio).GetMethod(nombre)
        If contrato Is Nothing OrElse metodo Is Nothing Then Throw New Exception("Método desconocido: " & nombre)
        Dim sers = Serializadores(contrato)
        Dim valores = CType(sers(0).Deserialize(New XmlNodeReader(elemento)), Object())
        Dim resultado As Object
        Try
            resultado = metodo.Invoke(servicio, valores)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
        Responder(ctx, 200, Sobre(Sub(w) sers(1).Serialize(w, If(contrato.ReturnType Is GetType(Void), New Object() {}, {resultado}))))
    End Sub

    ''' <summary>Request and response serializers built from the proxy's method, as its own Invoke builds them.</summary>
    Private Shared Function Serializadores(m As MethodInfo) As XmlSerializer()
        SyncLock cache
            If Not cache.ContainsKey(m.DeclaringType.Name & "." & m.Name) Then
                Dim a = CType(m.GetCustomAttributes(GetType(SoapDocumentMethodAttribute), False)(0), SoapDocumentMethodAttribute)
                Dim imp As New XmlReflectionImporter(NS)
                Dim entrada = m.GetParameters().Select(Function(p) New XmlReflectionMember With {.MemberName = p.Name, .MemberType = p.ParameterType, .XmlAttributes = New XmlAttributes(p)}).ToArray()
                Dim salida = If(m.ReturnType Is GetType(Void), New XmlReflectionMember() {}, {New XmlReflectionMember With {.MemberName = m.Name & "Result", .MemberType = m.ReturnType, .XmlAttributes = New XmlAttributes(m.ReturnTypeCustomAttributes)}})
                Dim mapas = {imp.ImportMembersMapping(If(a.RequestElementName <> "", a.RequestElementName, m.Name), If(a.RequestNamespace, NS), entrada, True),
                             imp.ImportMembersMapping(If(a.ResponseElementName <> "", a.ResponseElementName, m.Name & "Response"), If(a.ResponseNamespace, NS), salida, True)}
                cache(m.DeclaringType.Name & "." & m.Name) = XmlSerializer.FromMappings(mapas)
            End If
            Return cache(m.DeclaringType.Name & "." & m.Name)
        End SyncLock
    End Function

    Private Shared Function Sobre(cuerpo As Action(Of XmlWriter)) As Byte()
        Using ms As New MemoryStream
            Using w = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
                w.WriteStartElement("soap", "Envelope", SOAP)
                w.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
                w.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
                w.WriteStartElement("soap", "Body", SOAP)
                cuerpo(w)
                w.WriteEndElement()
                w.WriteEndElement()
            End Using
            Return ms.ToArray()
        End Using
    End Function

    Private Shared Sub Falla(w As XmlWriter, ex As Exception)
        w.WriteStartElement("soap", "Fault", SOAP)
        w.WriteElementString("faultcode", "soap:Server")
        w.WriteElementString("faultstring", ex.Message)
        w.WriteElementString("detail", "")
        w.WriteEndElement()
    End Sub

    Private Shared Sub Responder(ctx As HttpListenerContext, estado As Integer, cuerpo As Byte(), Optional tipo As String = "text/xml; charset=utf-8")
        ctx.Response.StatusCode = estado
        ctx.Response.ContentType = tipo
        ctx.Response.ContentLength64 = cuerpo.Length
        ctx.Response.OutputStream.Write(cuerpo, 0, cuerpo.Length)
        ctx.Response.Close()
    End Sub

    ''' <summary>The stored invoice as XML (its columns as attributes) or as a one-page PDF listing them.</summary>
    Private Shared Sub Documento(ctx As HttpListenerContext)
        Dim q = ctx.Request.QueryString
        Dim fila = Almacen.Filas("Facturas", Function(r) r!rfcemisor = q("rfcemisor") AndAlso r!serie = q("serie") AndAlso CStr(r!folio) = q("folio")).FirstOrDefault()
        If fila Is Nothing Then
            Responder(ctx, 404, New Byte() {}, "text/plain")
        Else
            Responder(ctx, 200, Archivo(fila, q("tipo")), If(UCase(q("tipo")) = "PDF", "application/pdf", "text/xml; charset=utf-8"))
        End If
    End Sub

    ''' <summary>The invoice's PDF (tipo "PDF") or XML document, with its lines (FacturasDetalle).</summary>
    Friend Shared Function Archivo(fila As DataRow, tipo As String) As Byte()
        Dim lineas = Almacen.Filas("FacturasDetalle", Function(r) r!serie = fila!serie AndAlso r!folio = fila!folio)
        If UCase(tipo) = "PDF" Then Return Pdf(fila.Table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName & ": " & CStr(fila(c))).Concat(lineas.Select(Function(r) String.Join("  ", r.ItemArray))).ToList())
        Dim x As New XElement("Comprobante", fila.Table.Columns.Cast(Of DataColumn).Select(Function(c) New XAttribute(c.ColumnName, If(TypeOf fila(c) Is Date, CDate(fila(c)).ToString("s"), CStr(fila(c))))),
                              lineas.Select(Function(r) New XElement("Concepto", r.Table.Columns.Cast(Of DataColumn).Select(Function(c) New XAttribute(c.ColumnName, CStr(r(c)))))))
        Return New UTF8Encoding(False).GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & vbLf & x.ToString())
    End Function

    Private Shared Function Pdf(lineas As List(Of String)) As Byte()
        Dim texto = "BT /F1 10 Tf 50 780 Td 14 TL " & String.Join(" ", lineas.Select(Function(l) "(" & l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") '")) & " ET"
        Dim objetos = {"<< /Type /Catalog /Pages 2 0 R >>", "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                       "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Contents 4 0 R /Resources << /Font << /F1 5 0 R >> >> >>",
                       "<< /Length " & texto.Length & " >>" & vbLf & "stream" & vbLf & texto & vbLf & "endstream",
                       "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>"}
        Dim sb As New StringBuilder("%PDF-1.4" & vbLf)
        Dim posiciones As New List(Of Integer)
        For i = 0 To objetos.Length - 1
            posiciones.Add(sb.Length)
            sb.Append(i + 1 & " 0 obj" & vbLf & objetos(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref = sb.Length
        sb.Append("xref" & vbLf & "0 " & objetos.Length + 1 & vbLf & "0000000000 65535 f " & vbLf)
        posiciones.ForEach(Sub(p) sb.Append(p.ToString("0000000000") & " 00000 n " & vbLf))
        sb.Append("trailer << /Size " & objetos.Length + 1 & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
        Return Encoding.GetEncoding(28591).GetBytes(sb.ToString())
    End Function
End Class
