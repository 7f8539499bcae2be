' Packages the outcome of each asynchronous web-service operation in the wsDallavio namespace into
' an event-argument object that a completion handler receives. Every class follows one pattern: a
' Friend constructor takes the raw object array of results with the error, the cancelled flag and
' the caller's state. It passes the last three to AsyncCompletedEventArgs and keeps the array. A
' typed Result property calls RaiseExceptionIfNecessary, then casts element 0 of that array to one
' fixed type, so a handler must check Error or Cancelled first or be ready for Result to throw.
' Two classes return a String, and several share Productos(), Lectura(), Antiguedad() or
' FacturacionXRemision() as their result type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    ''' <summary>
    ''' Carries the outcome of the FacturacionDirectaV2 asynchronous call to its completion handler
    ''' and exposes the returned FacturacionXRemision array through Result. The
    ''' debugger-step-through attribute makes stepping into these members skip over them, and the
    ''' DesignerCategory value keeps the class opening in the code editor rather than a designer
    ''' surface.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturacionDirectaV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array as passed to the constructor. Only element 0 is ever read. Arrays are
        ''' reference types, so this field shares the caller's array rather than holding a copy, and
        ''' any later change to that array shows through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can create one. The exception,
        ''' cancelled and userState arguments go to the base class, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base must be initialised with the error and cancellation state, because Result
            ' depends on those two values to decide whether to throw before it touches the array.
            MyBase.New(exception, cancelled, userState)
            ' Nothing is checked or copied here. A Nothing or empty array is accepted and only
            ' fails later, when Result indexes element 0 on a call that neither failed nor was
            ' cancelled.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                ' Throws before the cast when the call failed or was cancelled. A non-Nothing
                ' Error surfaces as a TargetInvocationException whose InnerException is that
                ' error; otherwise Cancelled = True raises an InvalidOperationException. A handler
                ' that tests Error and Cancelled first avoids both.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 directly to FacturacionXRemision(). A Nothing element yields
                ' Nothing, and an element of another type throws InvalidCastException. Each read
                ' repeats the check and the cast and returns the same array object; for example,
                ' one holding 3 entries reports Length 3 on every read.
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturacionDirectaV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Follows the same storage rule as the V2 class: the array reference is kept as given and
        ''' only index 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Mirrors the V2 constructor. Both classes declare Result as FacturacionXRemision(), so a
        ''' handler can treat the two results the same way.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                ' An error wins over cancellation. If Error is set, the TargetInvocationException
                ' is raised even when Cancelled is also True.
                Me.RaiseExceptionIfNecessary
                ' If element 0 holds an empty FacturacionXRemision array, Result returns that
                ' empty array, not Nothing. Callers still need a Nothing test for the case where
                ' element 0 itself was Nothing.
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturacionConsignacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Unlike most classes here, element 0 is read as a single String rather than an array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState reaches the handler unchanged through the base UserState property. This lets
        ''' one handler tell apart several outstanding calls that share it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result after a cancelled call throws instead of returning Nothing, so
                ' cancellation never looks like an empty answer.
                Me.RaiseExceptionIfNecessary
                ' CType to String goes through the Visual Basic runtime conversion rather than a
                ' plain reference cast. Nothing gives Nothing, a String comes back unchanged, and
                ' a value with no conversion to String throws InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TADSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array handed in at construction. Result only reads from it and never replaces
        ''' or writes to it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Uses the same parameter order as every other constructor here: results, exception,
        ''' cancelled, userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TADS()
            Get
                ' The guard must stay ahead of the cast. If the results array were Nothing or
                ' empty on a failed call, indexing it first would throw NullReferenceException or
                ' IndexOutOfRangeException and hide the real error.
                Me.RaiseExceptionIfNecessary
                ' If element 0 is a TADS array of length 0, Result returns an empty array. If
                ' element 0 is Nothing, Result returns Nothing.
                Return CType(Me.results(0),TADS())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SIICSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The field is private, so callers reach the data only through the checked Result
        ''' property.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passing cancelled = True with exception = Nothing makes every later read of Result throw
        ''' InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SIICS()
            Get
                ' The check runs on every read, not once. A handler that reads Result twice after
                ' a failure gets an exception each time.
                Me.RaiseExceptionIfNecessary
                ' The value is computed on each read rather than stored. Reading Result twice
                ' casts twice and returns the same SIICS array object both times.
                Return CType(Me.results(0),SIICS())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Cancelacion_FacturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the result array. Element 0 is expected to hold a ConsultaCancelacionesFacturas
        ''' array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Error, Cancelled and UserState on the base are set once here and cannot be changed
        ''' afterwards through these members.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ConsultaCancelacionesFacturas()
            Get
                ' A failed call never reaches the cast below, so an error is never masked by an
                ' InvalidCastException.
                Me.RaiseExceptionIfNecessary
                ' The cast targets ConsultaCancelacionesFacturas, while the class is named after
                ' Consulta_Cancelacion_Facturas. The cast follows the declared type, not the class
                ' name.
                Return CType(Me.results(0),ConsultaCancelacionesFacturas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MarcasLlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array reference kept for the lifetime of this object. Only index 0 matters.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The cancelled and exception values are independent. Both may be set, and Result then
        ''' reports the error.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MarcasLlantas()
            Get
                ' Surfaces a stored failure as an exception at the moment Result is read, not when
                ' the object is created.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a MarcasLlantas array, or Nothing if that element is
                ' Nothing.
                Return CType(Me.results(0),MarcasLlantas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qryKMS_X_Estacion_TADSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This is the second of the two classes here whose Result is a String rather than an
        ''' array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor shape as FacturacionConsignacionCompletedEventArgs. Only the Result
        ''' type distinguishes a String result from the array results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Both the error case and the cancelled case throw here, so a String result is
                ' only returned for a completed call.
                Me.RaiseExceptionIfNecessary
                ' Uses the same String conversion as FacturacionConsignacion's Result. An element
                ' 0 of Nothing gives Nothing, not an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KMSPEMEXCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to hold a clsqryKMSPEMEX array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly. The base keeps the error and cancellation state that
        ''' Result later checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As clsqryKMSPEMEX()
            Get
                ' Guard first, cast second. Reversing the order would let an invalid array fail
                ' before the stored error is reported.
                Me.RaiseExceptionIfNecessary
                ' The cast type is clsqryKMSPEMEX(), not a type named after KMSPEMEX. An element
                ' holding any other array type throws InvalidCastException.
                Return CType(Me.results(0),clsqryKMSPEMEX())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AniosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw results. Result reads only the first slot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is stored as given. An array with extra elements keeps them, but nothing here
        ''' reads past index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Anios()
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, and
                ' InvalidOperationException when it was only cancelled.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to Anios(). For example, an element holding two Anios records
                ' yields a 2-element array.
                Return CType(Me.results(0),Anios())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DallaviosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private storage of the result array. Element 0 is expected to hold a Dallavios array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Arguments go to the base in the order exception, cancelled, userState, which differs
        ''' from this constructor's own order because results is taken first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Dallavios()
            Get
                ' A handler that has already confirmed Error is Nothing and Cancelled is False can
                ' rely on this call not throwing.
                Me.RaiseExceptionIfNecessary
                ' Returns the same Dallavios array object stored at index 0. A caller that
                ' modifies its entries changes what later reads of Result return.
                Return CType(Me.results(0),Dallavios())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Permisos_Periodo_CobranzaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to hold a PeriodoPermisos array, even though the class is named
        ''' after Permisos_Periodo_Cobranza.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is whatever object was supplied for the call. It is kept only for the handler
        ''' and never read by Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PeriodoPermisos()
            Get
                ' The check must precede the cast so that cancellation is reported as
                ' InvalidOperationException rather than as a cast or index failure.
                Me.RaiseExceptionIfNecessary
                ' Casts to PeriodoPermisos(). A Nothing element returns Nothing.
                Return CType(Me.results(0),PeriodoPermisos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LecturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This is the first of three classes here, with Lecturas_Inventario and Lecturas_anterior,
        ''' whose Result is a Lectura array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor contract as the rest of the file: store the array and pass the status
        ''' values to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Lectura()
            Get
                ' Every read of Result re-checks Error and Cancelled. No success flag is cached.
                Me.RaiseExceptionIfNecessary
                ' Because three classes cast to Lectura(), one handler routine taking a Lectura
                ' array can process the Result of any of them.
                Return CType(Me.results(0),Lectura())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Lecturas_InventarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Lectura array storage as LecturasCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor keeps the array as given. Replacing this class's element type would also
        ''' require changing the Result declaration below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Lectura()
            Get
                ' A stored error is rethrown wrapped in TargetInvocationException, so the original
                ' error is found in InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as Lectura(). An element of a different array type throws
                ' InvalidCastException.
                Return CType(Me.results(0),Lectura())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Lecturas_anteriorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This is the third class holding a Lectura array in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the results first and the base-class values after, like every constructor in this
        ''' file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Lectura()
            Get
                ' A cancelled call with no error throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Same cast as Lecturas and Lecturas_Inventario. An empty Lectura array is
                ' returned as empty, not converted to Nothing.
                Return CType(Me.results(0),Lectura())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Rellenos_anteriorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a Rellenos array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create this class, because the constructor is Friend.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Rellenos()
            Get
                ' The guard runs before any access to the array, so a Nothing array is never
                ' touched when the call failed.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to Rellenos() and returns that same array object.
                Return CType(Me.results(0),Rellenos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Lecturas_movimientosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is a ResumenMovimientos array, not a Lectura array, despite the Lecturas
        ''' prefix on the class name.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status values are passed to the base unchanged. The array is stored without
        ''' inspection.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ResumenMovimientos()
            Get
                ' Throws for a failed or cancelled call before any cast.
                Me.RaiseExceptionIfNecessary
                ' Result is declared as ResumenMovimientos(), so it cannot be passed where a
                ' Lectura() is expected.
                Return CType(Me.results(0),ResumenMovimientos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This is the first of three classes, with Productos_WEB and Productos_WEB_ALL, whose
        ''' Result is a Productos array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The stored array is shared with the caller, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Productos()
            Get
                ' Error is checked before Cancelled, so a call that both failed and was cancelled
                ' reports the error.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 cast to Productos(). A Nothing element returns Nothing.
                Return CType(Me.results(0),Productos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Productos_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds a Productos array in element 0, like ProductosCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the other Productos classes. Only the class name differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Productos()
            Get
                ' Reading Result in a handler for a failed call throws. Testing e.Error first
                ' avoids that.
                Me.RaiseExceptionIfNecessary
                ' Because the declared type matches the other two Productos classes, their results
                ' can be handled by the same code.
                Return CType(Me.results(0),Productos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Productos_WEB_ALLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This is the third class carrying a Productos array in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array and the status values are fixed once the object is created.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Productos()
            Get
                ' A stored error or cancellation is raised here on each access.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to Productos(). For example, an element with 10 Productos
                ' records gives a 10-element array.
                Return CType(Me.results(0),Productos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TURNOS_ENTREGA_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a clsTurnosEntrega array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor accepts any object array. Its contents are not validated until Result
        ''' casts element 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As clsTurnosEntrega()
            Get
                ' This must run before the cast so that a failure is reported as its own
                ' exception.
                Me.RaiseExceptionIfNecessary
                ' Casts to clsTurnosEntrega(), not to a type named TURNOS_ENTREGA_WEB.
                Return CType(Me.results(0),clsTurnosEntrega())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LetraFolioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a LetraFolios array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does not test results for Nothing. An unchecked Nothing fails only when
        ''' Result is read on a successful call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LetraFolios()
            Get
                ' Throws TargetInvocationException or InvalidOperationException as described for
                ' the other Result properties.
                Me.RaiseExceptionIfNecessary
                ' The cast type is LetraFolios(), plural, while the class name uses LetraFolio.
                Return CType(Me.results(0),LetraFolios())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIE_SEL_FacturaNotaCreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to hold a FacturaNotaCredito array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only within this assembly, with the same argument order as the other constructors.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FacturaNotaCredito()
            Get
                ' Prevents a cast of a result from a call that failed.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as FacturaNotaCredito(). An element of another array type
                ' throws InvalidCastException.
                Return CType(Me.results(0),FacturaNotaCredito())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MedidasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a Unidades array, even though the class is named after Medidas.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status values go to the base, and the array is stored unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Unidades()
            Get
                ' Re-checked on every read of Result.
                Me.RaiseExceptionIfNecessary
                ' The cast follows the declared type Unidades(), not the class name.
                Return CType(Me.results(0),Unidades())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesGraficosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a Reportes_graficos array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array reference is shared with whoever created it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Reportes_graficos()
            Get
                ' A cancelled call throws InvalidOperationException here rather than returning
                ' partial data.
                Me.RaiseExceptionIfNecessary
                ' Casts to Reportes_graficos(), with the underscore and lower-case spelling of the
                ' declared type.
                Return CType(Me.results(0),Reportes_graficos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReporteAutconsumosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a ReporteAutoconsumos array; the type name and the class
        ''' name are spelled differently.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction pattern as every class in this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteAutoconsumos()
            Get
                ' Runs before the cast so that a stored error is not masked.
                Me.RaiseExceptionIfNecessary
                ' Casts to ReporteAutoconsumos(), so a rename of either the class or the type must
                ' be matched by hand.
                Return CType(Me.results(0),ReporteAutoconsumos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AntiguedadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This is one of two classes, with Antiguedad_WEB, whose Result is an Antiguedad array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is stored without a copy or check.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Antiguedad()
            Get
                ' Throws before touching the array when Error or Cancelled is set.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as Antiguedad(). A Nothing element gives Nothing.
                Return CType(Me.results(0),Antiguedad())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AntiguedadXDIACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds an AntiguedadXDia array, a different type from the Antiguedad array in
        ''' AntiguedadCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array is kept by reference. Only the first slot is used.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AntiguedadXDia()
            Get
                ' The same guard as the other Result properties: error first, then cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts to AntiguedadXDia(), spelled with lower-case "ia" unlike the class name.
                Return CType(Me.results(0),AntiguedadXDia())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedidos_ProgramadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to hold a Pedidos_Programados array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the base receives exception, cancelled and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Pedidos_Programados()
            Get
                ' Each read re-runs this check, so a failed call throws every time Result is read.
                Me.RaiseExceptionIfNecessary
                ' The element type and the class prefix share the name Pedidos_Programados. The
                ' cast uses the type.
                Return CType(Me.results(0),Pedidos_Programados())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Antiguedad_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores a result array whose element 0 is an Antiguedad array, as in
        ''' AntiguedadCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Identical construction to AntiguedadCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Antiguedad()
            Get
                ' The guard keeps a failed call from reaching the cast.
                Me.RaiseExceptionIfNecessary
                ' The declared type matches AntiguedadCompletedEventArgs.Result, so both results
                ' can go to the same processing code.
                Return CType(Me.results(0),Antiguedad())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesLlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a ReporteLlantas array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference and passes the status values to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteLlantas()
            Get
                ' Throws for an error or a cancellation before reading element 0.
                Me.RaiseExceptionIfNecessary
                ' Casts to ReporteLlantas() and returns that same array object.
                Return CType(Me.results(0),ReporteLlantas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesIVACobradoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a ReporteIVACobrado array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteIVACobrado()
            Get
                ' Error is reported in preference to Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as ReporteIVACobrado(), or Nothing when the element is
                ' Nothing.
                Return CType(Me.results(0),ReporteIVACobrado())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesIEPSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds an RptIEPS array, a type whose name differs from the ReportesIEPS class
        ''' name.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor contract as the other classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RptIEPS()
            Get
                ' Re-checks the stored status on each access.
                Me.RaiseExceptionIfNecessary
                ' Casts to RptIEPS(). An element of another type throws InvalidCastException.
                Return CType(Me.results(0),RptIEPS())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reporte_ListadoCobranzaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a ReporteListadoCobranza array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array unchanged and passes the status values to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteListadoCobranza()
            Get
                ' Throws before the cast when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Result is declared as ReporteListadoCobranza(), a different type from the Result
                ' of the Mes class that follows.
                Return CType(Me.results(0),ReporteListadoCobranza())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reporte_ListadoCobranzaMesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a ReporteListadoCobranza_Mes array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction pattern as Reporte_ListadoCobranza.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteListadoCobranza_Mes()
            Get
                ' The guard must precede the cast so that a stored error reaches the handler.
                Me.RaiseExceptionIfNecessary
                ' Casts to ReporteListadoCobranza_Mes(). The two ListadoCobranza Result properties
                ' are not declared with the same type.
                Return CType(Me.results(0),ReporteListadoCobranza_Mes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesCombustiblesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a Combustibles array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is kept by reference with no validation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Combustibles()
            Get
                ' Throws TargetInvocationException for an error and InvalidOperationException for
                ' a cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 cast to Combustibles().
                Return CType(Me.results(0),Combustibles())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultaLlantaHistoricoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a HistoricoLlanta array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As HistoricoLlanta()
            Get
                ' Checked on every read, before any array access.
                Me.RaiseExceptionIfNecessary
                ' Casts to HistoricoLlanta(). An empty array stays empty.
                Return CType(Me.results(0),HistoricoLlanta())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OperadoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be an Operadores array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Status values go to the base, and the array is stored as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Operadores()
            Get
                ' Stops a failed or cancelled call from returning data.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as Operadores(), or Nothing when the element is Nothing.
                Return CType(Me.results(0),Operadores())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MantenimientosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a Mantenimientos array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same Friend constructor shape as every class here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Mantenimientos()
            Get
                ' The guard runs before the cast on every access.
                Me.RaiseExceptionIfNecessary
                ' Casts to Mantenimientos() and returns the same array object on each read.
                Return CType(Me.results(0),Mantenimientos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Notas_x_remisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a ReporteNotas_x_remision array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array by reference and hands the status values to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteNotas_x_remision()
            Get
                ' Throws for a stored error or a cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts to ReporteNotas_x_remision(), a type name that differs from the class
                ' prefix.
                Return CType(Me.results(0),ReporteNotas_x_remision())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Notas_x_tanqueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a Pistoleos_x_Tanque array, even though the class is named after
        ''' Notas_x_tanque.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor contract as the other classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Pistoleos_x_Tanque()
            Get
                ' The check comes before the cast so that failures surface as their own
                ' exceptions.
                Me.RaiseExceptionIfNecessary
                ' The cast follows the declared type Pistoleos_x_Tanque(), not the class name.
                Return CType(Me.results(0),Pistoleos_x_Tanque())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a Clientes array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create this class. The array is not checked here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Clientes()
            Get
                ' Throws TargetInvocationException wrapping Error, or InvalidOperationException
                ' when the call was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as Clientes(). For example, an element with 5 Clientes records
                ' gives a 5-element array, and a Nothing element gives Nothing.
                Return CType(Me.results(0),Clientes())
            End Get
        End Property
    End Class
    
End Namespace
