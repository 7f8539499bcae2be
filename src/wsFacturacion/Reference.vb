Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFacturacion
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsFacturaSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The endpoint is read from the application setting wsFacturacion_wsFactura once, at
        ''' construction; a later change of the setting does not reach an existing instance, though
        ''' Url can still be set on it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.Settings.wsFacturacion_wsFactura
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped: the SOAP action and both namespaces must match the service's
        ''' description exactly, and the parameter names folio, serie and rfc become the request's
        ''' element names, so renaming a parameter changes the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneDatosFacturaImpECN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDatosFacturaImpECN(ByVal folio As Integer, ByVal serie As String, ByVal rfc As String) As FacturaIMPECN()
            ' Invoke serializes the arguments in this order, sends the request and blocks until
            ' the reply; a SOAP fault from the server surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("ObtieneDatosFacturaImpECN", New Object() {folio, serie, rfc})
            ' results(0) is the reply's return element, already deserialized to an array of
            ' FacturaIMPECN.
            Return CType(results(0),FacturaIMPECN())
        End Function
        
        ''' <summary>
        ''' The return is declared base64Binary, so the file bytes travel as base64 text and arrive
        ''' decoded; tipo is written as the enum member's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerArchivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerArchivo(ByVal nombre As String, ByVal tipo As TipoArchivos) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("ObtenerArchivo", New Object() {nombre, tipo})
            Return CType(results(0),Byte())
        End Function
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaIMPECN
        ''' <summary>
        ''' Each property maps by name to an XML element in the tempuri.org namespace; an element
        ''' whose name no property matches is ignored by the serializer, leaving that property at
        ''' its default.
        ''' </summary>
        Public Property NoFactura As Integer
        Public Property LetraFolio As String
        Public Property NoEmpresa As Integer
        Public Property NombreEmpresa As String
        Public Property DireccionEmpresa As String
        Public Property CiudadEmpresa As String
        Public Property CPEmpresa As String
        Public Property RFCEmpresa As String
        Public Property NoEstacion As Integer
        Public Property NombreEstacion As String
        Public Property ClaveSIIC As String
        Public Property DireccionEstacion As String
        Public Property CiudadEstacion As String
        Public Property CPEstacion As String
        Public Property NombreFiscal As String
        Public Property RFC As String
        Public Property Direccion As String
        Public Property CiudadCliente As String
        Public Property CPCliente As String
        ''' <summary>
        ''' Amounts are Double, so they carry binary floating-point rounding, not decimal exactness.
        ''' </summary>
        Public Property IVA As Double
        Public Property MontoIVA As Double
        Public Property Subtotal As Double
        Public Property Total As Double
        Public Property TotalLetra As String
        Public Property Observaciones As String
        Public Property TipoPago As String
        Public Property CuentaPago As String
        Public Property Sello As String
        Public Property Cadena As String
        Public Property YearAprobacion As Integer
        Public Property NoAprobacion As Integer
        Public Property Certificado As String
        ''' <summary>
        ''' Dates are kept as String, so no date parsing or time-zone conversion happens on this
        ''' side.
        ''' </summary>
        Public Property FechaEmision As String
        ''' <summary>
        ''' Partida and the Det-prefixed fields sit in the same row as the issuer and customer
        ''' fields, one flat object per array element.
        ''' </summary>
        Public Property Partida As Integer
        Public Property Unidad As String
        Public Property Cantidad As Double
        Public Property PrecioU As Double
        Public Property DetMontoIVA As Double
        Public Property DetSubtotal As Double
        Public Property DetTotal As Double
        Public Property Descripcion As String
        Public Property FolioFiscalSAT As String
        Public Property CertificadoSAT As String
        Public Property FechaCertificadoSAT As String
        Public Property FechaEmisionSAT As String
        Public Property SelloSAT As String
        ''' <summary>
        ''' Carried as base64 in the XML and decoded to raw bytes.
        ''' </summary>
        Public Property CodigoQR As Byte()
        Public Property CFDI As Integer
        Public Property Retencion As Double
        Public Property NoOperador As String
        Public Property UnidadECN As String
        Public Property Sellos As String
        Public Property Entrega As String
        Public Property Pagare As String
        Public Property TAD As String
    End Class
    
    ''' <summary>
    ''' Serialized by member name (XML or PDF), so renaming a member changes what is sent, while the
    ''' numeric values are not sent.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TipoArchivos
        XML
        PDF
    End Enum
End Namespace
