' Wraps the outcome of asynchronous web-service calls for completed-event handlers. Each class
' derives from AsyncCompletedEventArgs and passes the error, cancellation flag and caller state to
' the base constructor. It also keeps the raw results array it is given. Reading Result first
' calls RaiseExceptionIfNecessary, so a failed or cancelled call ends in an exception rather than
' a value; only after that does it cast element zero of the array to the class's typed array.
' Constructors are Friend, so only code in the same assembly builds these objects, and several
' classes share one result type, such as ClientesAreas, CatalogoSimple, Tanques, Login and
' ClientesCiudades.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    ''' <summary>
    ''' Result yields element zero of the stored array as Clientes(), the same type that
    ''' Clientes_V3CompletedEventArgs and Clientes_WEBCompletedEventArgs return. Under Option Strict
    ''' On the narrowing from Object must be written out, which is why every Result getter uses
    ''' CType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Clientes_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept exactly as the constructor received it. The getter reads only index 0, so any later
        ''' elements are carried along but never used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' MyBase.New has to be the first statement of a Visual Basic constructor. It records
        ''' exception, cancelled and userState, which the base class exposes as Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Clientes()
            Get
                ' Throws before results is touched. A non-Nothing Error is rethrown wrapped in a
                ' TargetInvocationException with the original as InnerException; otherwise a True
                ' Cancelled raises InvalidOperationException. Handlers therefore check Error and
                ' Cancelled first or catch here.
                Me.RaiseExceptionIfNecessary
                ' Example: with results = {arr}, where arr is a three-element Clientes(), this
                ' returns arr itself rather than a copy, so edits to its elements are visible to
                ' every later reader of this object.
                Return CType(Me.results(0),Clientes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same members and behaviour as Clientes_V2CompletedEventArgs, with Result again giving
    ''' Clientes(). Only the class name tells which operation's outcome a handler received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Clientes_V3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Assigned once, in the constructor, and never rebound afterwards, although the field is
        ''' not declared ReadOnly.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Clientes()
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing results array makes this index throw NullReferenceException, and an
                ' empty one throws IndexOutOfRangeException. Either can only happen once the error
                ' and cancellation checks have passed.
                Return CType(Me.results(0),Clientes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Third class whose Result is Clientes(). DebuggerStepThroughAttribute makes step-into pass
    ''' over these members, and DesignerCategoryAttribute with code keeps Visual Studio from opening
    ''' the class in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Clientes_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend access means only code in this assembly can build the object; handlers elsewhere
        ''' can read it but not construct one.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Clientes()
            Get
                Me.RaiseExceptionIfNecessary
                ' If element zero holds Nothing, CType lets it through and the caller receives
                ' Nothing rather than an exception.
                Return CType(Me.results(0),Clientes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives ClienteEstatus(), singular where the class name reads ClientesEstatus, so
    ''' declare handler variables with the element type as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesEstatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed through untouched to UserState, which lets a handler match this
        ''' outcome to the call that started it when several run at once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClienteEstatus()
            Get
                Me.RaiseExceptionIfNecessary
                ' Any value in element zero other than a ClienteEstatus() array or Nothing makes
                ' CType throw InvalidCastException; no conversion is attempted.
                Return CType(Me.results(0),ClienteEstatus())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives Variables_EES(). Here the element type is named independently of the operation
    ''' name that begins the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_VariableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked. A Nothing results, a Nothing exception or a False cancelled are
        ''' all accepted, and they only matter once Result or the base properties are read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Variables_EES()
            Get
                ' Written as a bare statement without parentheses, which Visual Basic allows for a
                ' call with no arguments. It returns nothing and acts only by throwing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Variables_EES())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives ClientesCondiciones(), matching the stem of the class name exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesCondicionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference, not a copy, so later changes that the builder of this object
            ' makes to that array also change what Result sees.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientesCondiciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ClientesCondiciones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives ClientesCiudades(), the same type CiudadesCompletedEventArgs returns, so one
    ''' handler body can serve both once Result has been read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesCiudadesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientesCiudades()
            Get
                Me.RaiseExceptionIfNecessary
                ' Order matters here. Moving the cast above RaiseExceptionIfNecessary could let a
                ' failed call show up as an index or cast error instead of its real cause.
                Return CType(Me.results(0),ClientesCiudades())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Second class with a ClientesCiudades() result; it differs from
    ''' ClientesCiudadesCompletedEventArgs only in name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CiudadesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, so the typed Result property is the only way outside code reaches the stored
        ''' outcome.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientesCiudades()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ClientesCiudades())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives Estados(). The class name carries a Clientes prefix that the element type
    ''' lacks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesEstadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Apart from what the base class keeps from its three arguments, this array is the
            ' only state the object holds.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Estados()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Estados())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives Bancos(); the element name and the class name share the same stem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BancosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Bancos()
            Get
                ' Every read of Result repeats this check and nothing is cached, so a handler that
                ' reads Result twice on a failed call gets an exception each time.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Bancos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives SaldosCteDeptoArea(). The base class holds the error, cancellation and state,
    ''' while this class adds only the results array and the typed getter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaldosCteDeptoAreaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SaldosCteDeptoArea()
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is ReadOnly with no setter, so a handler cannot replace the returned
                ' array in the event data, though it can change the array's elements.
                Return CType(Me.results(0),SaldosCteDeptoArea())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives TiposPagos(), reached through the same check-then-cast getter as its siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TiposPagosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results parameter shadows the field of the same name, which is why the assignment
        ''' below qualifies its target with Me.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TiposPagos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),TiposPagos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives clsTiposClientes(). The element type keeps its cls prefix while the class name
    ''' does not have it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TiposClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsTiposClientes()
            Get
                ' Cancellation without an error still throws here, so a handler cannot read
                ' partial data from a cancelled call through Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTiposClientes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives ITLOG(), an element type that shares its stem with the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ITLOGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Storing the array is the only work the constructor does itself. Success, failure and
            ' cancellation are all represented by what is passed to the base class.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ITLOG()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ITLOG())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives ClientesVendedores(), while the class name omits the Clientes prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VendedoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientesVendedores()
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: for a call whose Error is an exception E, execution never reaches this
                ' line, and the reader of Result gets a TargetInvocationException holding E.
                Return CType(Me.results(0),ClientesVendedores())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives ClientesZonaCobranza(); as with VendedoresCompletedEventArgs, the element type
    ''' adds a Clientes prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ZonaCobranzaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array comes first, followed by exception, cancelled and userState in the
        ''' base order, so any caller passing them positionally must keep that order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientesZonaCobranza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ClientesZonaCobranza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives AutoConsumosCliente(), whose capitalisation differs from the class name; Visual
    ''' Basic resolves names without regard to case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AutoconsumosClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' If both exception and cancelled are supplied, Result reports the error, because
        ''' RaiseExceptionIfNecessary tests Error before Cancelled.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AutoConsumosCliente()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AutoConsumosCliente())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives ClientesAreas(), a type shared with ClientesAreasCompletedEventArgs,
    ''' ClientesAreasV2CompletedEventArgs and ClientesAreasV3CompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesAreas_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientesAreas()
            Get
                Me.RaiseExceptionIfNecessary
                ' For an empty ClientesAreas() in element zero this returns that zero-length
                ' array, not Nothing, so a loop over it simply runs no times.
                Return CType(Me.results(0),ClientesAreas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives EstatusPedidos(); the _WEB suffix appears only on the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstatusPedidos_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot zero has meaning to this class, and its expected runtime type is
        ''' EstatusPedidos().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As EstatusPedidos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EstatusPedidos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Second of four classes returning ClientesAreas(), so code handling any of them can treat
    ''' Result alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesAreasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Because the field is private and the constructor is Friend, nothing public can
            ' reassign the stored array after construction.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientesAreas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ClientesAreas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Third ClientesAreas() class; the V2 in its name is not reflected in the result type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesAreasV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientesAreas()
            Get
                ' Nothing is logged or swallowed here; the exception propagates straight to
                ' whoever read Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ClientesAreas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Fourth ClientesAreas() class, with V3 in its name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesAreasV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception is typed System.Exception, so any exception type may be recorded, and Result
        ''' rethrows it wrapped regardless of its kind.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientesAreas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ClientesAreas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives Facturas(), whereas TiposFacturas, EstatusFacturas and FacturasOrdenadasPor use
    ''' CatalogoSimple() instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Facturas()
            Get
                Me.RaiseExceptionIfNecessary
                ' The result is typed as an array, so even a single item arrives as a one-element
                ' Facturas() and is read as Result(0).
                Return CType(Me.results(0),Facturas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives Posiciones(), matching the stem of its class name; nothing else in this class
    ''' depends on that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PosicionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Declared with the array bounds on the name, as results() As Object, which in Visual
        ''' Basic means the same as results As Object().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Posiciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Posiciones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives PersonalMantenimiento(). The class name spells its stem differently, so search
    ''' for both spellings when tracing uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PersonalMantenimtienoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PersonalMantenimiento()
            Get
                Me.RaiseExceptionIfNecessary
                ' Every handler on the same event receives this one args object, so all of them
                ' see one shared PersonalMantenimiento() array through this getter.
                Return CType(Me.results(0),PersonalMantenimiento())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives Usuarios(). Like its siblings, the class has no members of its own beyond the
    ''' array field, the constructor and the getter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UsuariosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Usuarios()
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing} with no error gives Result = Nothing, whereas
                ' results = {} throws IndexOutOfRangeException at this index.
                Return CType(Me.results(0),Usuarios())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives Login(), the same type validacion_sio8CompletedEventArgs returns. The class
    ''' name begins with a lowercase letter, which Visual Basic treats no differently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class validacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Login()
            Get
                ' When Cancelled is True the getter throws rather than returning an empty Login(),
                ' so an empty array always means the call completed with no items.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Login())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Second class returning Login(); only the _sio8 suffix separates it from
    ''' validacionCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class validacion_sio8CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Each instance holds its own reference to results, so two args objects built from the
        ''' same array would share it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Login()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Login())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives Llantas(). Related classes further down use other element types, such as
    ''' EstatusLlantas(), MedidaLlanta() and ModelosLlantas().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Llantas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns whatever array element zero points to, including one of length zero;
                ' nothing filters or validates its contents.
                Return CType(Me.results(0),Llantas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives EstructuraPrecio(); the class name keeps an underscore that the type name does
    ''' not have.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Estructura_PrecioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState may be Nothing; it is kept only for handlers and is never consulted by Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As EstructuraPrecio()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EstructuraPrecio())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives ConsultaLlantaXUnidad(), a type name that shares little with the class name, so
    ''' go by the declared property type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LlantasAsignadasXUnidadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the constructor writes this field and only the Result getter reads it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ConsultaLlantaXUnidad()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ConsultaLlantaXUnidad())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives EstatusLlantas(); the type and the class name share one stem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstatusLlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As EstatusLlantas()
            Get
                ' Because this throws instead of returning, a handler that ignores Error and reads
                ' Result directly stops at this line on any failed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EstatusLlantas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives EstatusRemision(), singular where the class name is plural.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstatusRemisionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' results arrives first, ahead of the three values the base class needs, matching the
        ''' layout of every sibling constructor here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As EstatusRemision()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EstatusRemision())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives CatalogoSimple(), shared with EstatusFacturasCompletedEventArgs and
    ''' FacturasOrdenadasPorCompletedEventArgs, so one routine can consume all three results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TiposFacturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CatalogoSimple()
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: if element zero holds a two-item CatalogoSimple(), it is returned with
                ' length 2; if it held a Facturas() array instead, the cast would throw
                ' InvalidCastException.
                Return CType(Me.results(0),CatalogoSimple())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Second CatalogoSimple() class; only its name distinguishes its outcome from those of
    ''' TiposFacturas and FacturasOrdenadasPor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstatusFacturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No clone is taken, so keeping this args object alive also keeps the whole results
            ' array alive.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CatalogoSimple()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CatalogoSimple())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Third class returning CatalogoSimple().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturasOrdenadasPorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A ReadOnly Property with only a Get, so Result cannot be assigned even by code inside
        ''' this class.
        ''' </summary>
        Public ReadOnly Property Result() As CatalogoSimple()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CatalogoSimple())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives CondicionesKM(), matching the stem of its class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CondicionesKMCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CondicionesKM()
            Get
                Me.RaiseExceptionIfNecessary
                ' CType performs no element-by-element conversion; the array object must already
                ' be a CondicionesKM() for the cast to succeed.
                Return CType(Me.results(0),CondicionesKM())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives CondicionesProfundidad(). The class name ends in CondicionesProf instead, so
    ''' search by the property type when tracing uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CondicionesProfCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' After this line the object holds everything it ever will. Reassigning the caller's
            ' variables afterwards has no effect, though changes to the array's elements still
            ' show through.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CondicionesProfundidad()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CondicionesProfundidad())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives MedidaLlanta(), singular where the class name is plural.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MedidasLlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MedidaLlanta()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returned straight to the caller with no wrapping, so handlers index Result
                ' directly, for example Result(0) for the first MedidaLlanta.
                Return CType(Me.results(0),MedidaLlanta())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives ModelosLlantas(), the same stem as the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ModelosLlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ModelosLlantas()
            Get
                ' Reading Result on a failed call costs an exception, so testing Error and
                ' Cancelled first avoids that path.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ModelosLlantas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives TipoRemision(), singular, while the class name reads TiposRemisiones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TiposRemisionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The base fields are already set by MyBase.New when this runs, and this line adds the
            ' only field the subclass owns.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TipoRemision()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),TipoRemision())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives Tanques(), the same type Tanques_InventarioCompletedEventArgs returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TanquesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Tanques()
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {t}, with t a one-element Tanques() and no error, returns t,
                ' so Result.Length is 1 and Result(0) is that single item.
                Return CType(Me.results(0),Tanques())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Second class returning Tanques(); only the _Inventario suffix on the name separates its
    ''' outcome from TanquesCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Tanques_InventarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Tanques()
            Get
                ' This is the last guard before data is handed out. Without it, Result would read
                ' results even when Error or Cancelled is set, instead of throwing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Tanques())
            End Get
        End Property
    End Class
    
End Namespace
