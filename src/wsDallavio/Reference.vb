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
    ''' Completion data for one asynchronous call. The base class supplies Error, Cancelled and
    ''' UserState, and Result exposes only the first element of the results array.
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaClienteAreasV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array reference passed to the constructor, not a copy, so later writes to that
        ''' array by its creator show through Result. Only index 0 is ever read, and any further
        ''' elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments; other code receives
        ''' them from the completion event. Nothing here checks results, so an empty or Nothing
        ''' array is accepted and fails only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState. UserState is returned
            ' unchanged, so a handler can tell which of several pending calls has finished.
            MyBase.New(exception, cancelled, userState)
            ' VB requires MyBase.New to be the first statement in a constructor, so the array can
            ' only be stored after the base class has taken exception, cancelled and userState.
            ' Nothing reads the field until Result is called, so callers never see an effect of
            ' this order.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                ' This must stay before the index. If Error is set, it throws a
                ' TargetInvocationException with that error as the inner exception. Otherwise, if
                ' Cancelled is True, it throws an InvalidOperationException. So a failed or
                ' cancelled call never yields a value, and handlers should test Error and
                ' Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' The value is returned uncast as Object, so the caller must convert it, and a
                ' change in the returned type only shows up there. An empty array throws
                ' IndexOutOfRangeException, and a Nothing array throws NullReferenceException.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaClienteAreasV4CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Under Option Strict an Object cannot be passed where the Exception parameter is
        ''' expected, but an Exception can be passed as userState. A call site that swaps the two is
        ''' therefore caught by the compiler in only one direction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is worked out again on every read: the check above reruns and the same
                ' element reference comes back. Reading it twice in one handler is harmless but
                ' repeats the check.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaClienteAreasV5CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The parameter has the same name as the field, and Me. is what selects the field. A
            ' bare results = results would assign the parameter to itself and leave the field
            ' Nothing, so every later read of Result would end in NullReferenceException.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' A value-type element arrives boxed. For a boxed Integer 5, CInt(e.Result) and
                ' DirectCast(e.Result, Integer) both give 5. DirectCast(e.Result, String) throws
                ' InvalidCastException, because DirectCast attempts no conversion.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaClienteAreasV6CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Result returns a value only when exception is Nothing and cancelled is False. Any
            ' non-Nothing exception, or cancelled True, makes every read throw, whatever the
            ' results array holds.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing is an accepted element, and Result then returns Nothing without error. A
                ' handler must guard before member access, because e.Result.ToString() on that
                ' value throws NullReferenceException.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaClienteAreasV7CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState is kept by reference and comes back through UserState. If two pending
            ' calls share one token, their completions cannot be told apart, so each call needs
            ' its own token, for instance a distinct boxed Integer per call.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                ' Evaluating Result in a debugger watch window runs this check too. For a failed
                ' or cancelled call the watch therefore shows the thrown exception rather than a
                ' value.
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaClienteAreasV8CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' AsyncCompletedEventArgs derives from EventArgs, so this type fits an EventHandler(Of
        ''' GuardaClienteAreasV8CompletedEventArgs) delegate whose handlers receive the sender and
        ''' this object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' When element 0 is itself an array or another reference object, every read hands
                ' out the same instance. A handler that edits it changes what later reads of
                ' Result return.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' This is the only constructor the class declares, so every instance gets all four values
        ''' at creation, and none can be supplied or changed afterwards through this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' With an Object result, a handler should check the runtime type before
                ' converting. CStr on a boxed Integer 42 gives "42", whereas DirectCast to String
                ' on the same value throws InvalidCastException.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaPedidoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend and has no overloads. Adding or reordering a parameter means
        ''' changing every place in this assembly that builds these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' Result has no setter and the field is Private, so a handler cannot replace the
                ' value. Code that must pass on a changed value has to keep its own copy.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaCliente_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                ' When the call failed, e.Error already holds the original exception. Logging
                ' e.Error directly avoids unwrapping the TargetInvocationException that reading
                ' Result would raise.
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaCliente_V3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field is not declared ReadOnly, yet inside this class only the constructor
            ' assigns it. The stored array reference therefore stays fixed for the object's
            ' lifetime.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled completion throws here even when results was filled. A value that
                ' arrived together with a cancellation can never be read through Result.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaOperadorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as GuardaClienteAreasV3CompletedEventArgs, except that Result is typed
        ''' String, so handlers get text without their own cast.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The String typing of Result is the only difference from the Object-typed classes. The
        ''' constructor still accepts an Object array, so nothing confirms that element 0 is text
        ''' until Result converts it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' As in the Object-typed classes, this throws on Error or Cancelled before the
                ' cast runs. A failed call therefore never reaches an InvalidCastException.
                Me.RaiseExceptionIfNecessary
                ' Option Strict On requires this explicit CType. A Nothing element comes back as
                ' Nothing. A non-String element goes through Visual Basic conversion rules:
                ' primitive values such as numbers or Booleans become their text form, and other
                ' types throw InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaPozoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. Result throws on Error or Cancelled,
        ''' then casts results(0) to String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked conversions: a String "A1" comes back unchanged, a boxed Integer 7
                ' becomes "7", and a Boolean True becomes "True". An element of an unrelated class
                ' raises InvalidCastException at this line.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Modifica_RemisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.Modifica_Remision also declares an Object return. The same runtime type checks
        ''' apply whether the value is read from that method or from Result here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' With Option Strict On in the handler's file, e.Result cannot be compared with a
                ' number or string directly. It has to be converted explicitly first, for example
                ' with CInt or CStr.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Elimina_NotaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing cancelled True with exception Nothing still makes Result throw
            ' InvalidOperationException. Code building these arguments should therefore set
            ' cancelled only for calls that really were cancelled.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' An exception raised here surfaces in the handler that read Result, not in the
                ' code that started the call. By the time these arguments exist, the call has
                ' already completed.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Desmarca_RemisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' UserState is whatever object the caller supplied, Nothing included. A handler that
            ' casts it back to its own token type must allow for Nothing.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' A numeric element arrives boxed. For a boxed Double 12.5, CDbl(e.Result) returns
                ' 12.5, while CInt(e.Result) returns 12 because VB rounds halves to the nearest
                ' even number.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaMantenimientoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. Result throws on Error or Cancelled,
        ''' then casts results(0) to String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler can test the text with VB's = operator, under which Nothing and ""
                ' compare equal. e.Result.Equals("") throws instead when the element was Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaPersonalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. Result throws on Error or Cancelled,
        ''' then casts results(0) to String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Calling Length or Trim on the returned text throws NullReferenceException when
                ' the element was Nothing. String.IsNullOrEmpty(e.Result) covers both Nothing and
                ' empty text in one test.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. Result throws on Error or Cancelled,
        ''' then casts results(0) to String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' ReDim on the creator's variable builds a new array and leaves this field pointing at
            ' the old one. Only in-place writes to the original array's elements show through
            ' Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaLlantaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. Result throws on Error or Cancelled,
        ''' then casts results(0) to String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' For non-String elements each read runs the conversion again and can produce a
                ' new String instance. Handlers should therefore compare results with = rather
                ' than with Is.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Verifica_fecha_movimiento_llantaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. A Nothing element is returned as
        ''' Nothing, not as an empty string.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.Verifica_fecha_movimiento_llanta also returns String, so handler code can share
        ''' its text handling with synchronous callers of that method.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Char element converts to a one-character String, for example "x". A String
                ' element passes through as the same instance.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Verifica_SerieCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. A Nothing element is returned as
        ''' Nothing, not as an empty string.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Apart from its name and summary, this class matches the other String-typed ones line for
        ''' line. A change to the Result logic must be repeated in each, since they share no base
        ''' class beyond AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Verifica_remisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. A Nothing element is returned as
        ''' Nothing, not as an empty string.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The conversion happens before the return, so an InvalidCastException surfaces at
                ' the line that reads Result. A handler reading it inside Try should catch it
                ' alongside TargetInvocationException and InvalidOperationException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class verifica_facturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. A Nothing element is returned as
        ''' Nothing, not as an empty string.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Visual Basic names are case-insensitive, so VB code may write this type with any
        ''' capitals. Languages that distinguish case must use the lower-case v exactly as declared.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Boolean element becomes "True" or "False" here. A handler that wants a yes/no
                ' answer therefore compares text rather than testing a Boolean.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Verifica_ultima_facturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. Result throws on Error or Cancelled,
        ''' then casts results(0) to String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.Verifica_ultima_factura returns String too, and it takes the client number
        ''' before the other Integer. These arguments carry only the answer, not those inputs, so a
        ''' handler that needs the inputs must keep them in UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Verifica_ultima_facturaV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. Result throws on Error or Cancelled,
        ''' then casts results(0) to String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.Verifica_ultima_facturaV2 also returns String and adds a serie String after its
        ''' two Integers. As in the other classes, the inputs themselves are not part of these event
        ''' arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Verifica_ultima_notacreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. Result throws on Error or Cancelled,
        ''' then casts results(0) to String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.Verifica_ultima_notacredito returns String from a single Integer argument. Here
        ''' that String is the only payload besides the base fields.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaCondicionKMCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. Result throws on Error or Cancelled,
        ''' then casts results(0) to String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.GuardaCondicionKM returns String as well. The text a synchronous caller
        ''' receives and the text read here have the same type and need the same checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing, an empty string and any message all count as success here, because only
                ' Error and Cancelled decide whether Result throws. Any failure reported inside
                ' the text has to be detected by the handler.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaCondicionProfCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaOperadorCompletedEventArgs. Result throws on Error or Cancelled,
        ''' then casts results(0) to String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.GuardaCondicionProf matches this class in name and in its String return. Its
        ''' profInicial and profFinal arguments are Doubles, but only the returned String reaches a
        ''' handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaMarcaLlantaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' Object typing means a handler may receive a String, a boxed number or some other
                ' value. Testing TypeOf e.Result Is String before calling CStr avoids converting
                ' something that is not text.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qryGuardarKMSEESSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.qryGuardarKMSEESS declares an Object return too, with a Decimal distancia among
        ''' its four arguments. Handlers here and synchronous callers need the same runtime type
        ''' checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaKMSPEMEXCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed Decimal element converts with CDec without loss, while CDbl may drop
                ' digits beyond Double precision. The conversion should match the type the handler
                ' stores the value in.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaCiudadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Each completion gets its own instance, and the base class's Error, Cancelled and
        ''' UserState are read-only. A handler may keep the object after the event, and later calls
        ''' will not change those values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaEstadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler that stores e.Result for later keeps a reference to element 0 only,
                ' not to this object or its array.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaDescargaFacturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' If element 0 is a boxed Boolean, CBool(e.Result) unboxes it. If it is the text
                ' "True", CBool also succeeds because VB converts the string, whereas
                ' DirectCast(e.Result, Boolean) would throw.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaProductoV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' No conversion happens here, so this class never reports a value that a handler
                ' converts wrongly. Any such error appears only in the handler.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaProductoV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.GuardaProductoV3 also returns Object after sending twelve values that mix
        ''' Double and Decimal amounts. The reply reaches a handler only as this untyped Object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaProductoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' For a successful call with a Nothing element, this returns Nothing. A handler
                ' converting it with CInt then gets 0 rather than an error, because VB converts
                ' Nothing to a number's default value.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaSalidaCombustibleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.GuardaSalidaCombustible returns Object from thirty arguments. The handler here
        ''' faces the same open question of runtime type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' CStr on a Nothing element returns Nothing rather than "". A handler that
                ' displays CStr(e.Result) directly may therefore display nothing.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaSalidaCombustible_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' CDate on a String element parses it with the current culture's rules. Text
                ' written under another culture may fail to parse or may be read with day and
                ' month swapped.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaSalidaCombustible_V3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler that only needs to know whether the call succeeded can stop after
                ' checking Error and Cancelled. It then never reads Result and skips both the
                ' indexing and any conversion.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaSalidaCombustible_V4CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.GuardaSalidaCombustible_V4 adds three Integers to the thirty-argument form and
        ''' still returns Object. Handling of the reply here is unaffected by those extra inputs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaSalidaCombustible_V5CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. The Object result has to be
        ''' converted by the handler.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Service1.GuardaSalidaCombustible_V5 adds a cancellation reason String as its
        ''' thirty-fourth argument and keeps the Object return that this class exposes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaModeloLlantaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GuardaClienteAreasV3CompletedEventArgs. Result throws on Error or
        ''' Cancelled, then returns results(0) uncast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' CLng, CInt and the other VB conversions accept numeric text such as "15" as well
                ' as boxed numbers. A handler unsure of the element's type can convert this way
                ' and catch InvalidCastException for anything else.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The parameterless constructor is the only one, and the endpoint comes from application
        ''' settings. Pointing the program at another server means changing that setting, not this
        ''' class.
        ''' </summary>
        Public Sub New()
            ' The base call sets up the protocol's defaults before Url is assigned. VB requires it
            ' to be the first statement.
            MyBase.New
            ' The settings entry is read once per instance. Each later Invoke posts to whatever
            ' Url holds at that moment, so a caller may reassign Url on an instance before calling
            ' to reach another endpoint.
            Me.Url = My.Settings.wsDallavio_Service1
        End Sub
        
        ''' <summary>
        ''' Every operation in this class follows one pattern. The attribute names the SOAP action
        ''' and the request and response namespaces. Literal use with wrapped style sends the
        ''' parameters as child elements of a wrapper named after the operation, each element named
        ''' after its VB parameter, so renaming a parameter changes what the server receives. This
        ''' operation takes no arguments and returns Anios items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Anios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Anios() As Anios()
            ' Invoke finds this method's metadata by the name string, so it must be spelled
            ' exactly like the VB method. New Object(-1) {} is a zero-length array matching the
            ' empty parameter list. The call blocks until the reply arrives and throws
            ' SoapException for a server fault or WebException for a transport failure.
            Dim results() As Object = Me.Invoke("Anios", New Object(-1) {})
            ' Element 0 is the operation's return value, already deserialized to this method's
            ' declared return type, so the CType only satisfies Option Strict and converts
            ' nothing. The element may be Nothing, so callers should test for Nothing before
            ' reading Length or looping.
            Return CType(results(0),Anios())
        End Function
        
        ''' <summary>
        ''' Sends two Integers, two Strings, an Integer and a String, in that order. dia travels as
        ''' text, so its format is whatever the caller builds, and nothing here checks it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Antiguedad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Antiguedad(ByVal intDallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipoCliente As String, ByVal dato5 As Integer, ByVal dia As String) As Antiguedad()
            ' Array positions must mirror the parameter list: index 0 is the first Integer and
            ' index 5 is dia. Moving a value would send it under another element's name.
            Dim results() As Object = Me.Invoke("Antiguedad", New Object() {intDallavio, detallado, cliente, tipoCliente, dato5, dia})
            Return CType(results(0),Antiguedad())
        End Function
        
        ''' <summary>
        ''' Takes the same six arguments as Antiguedad. Each returned item holds NODIAS, DIAS,
        ''' FACTURAS and SALDO instead of per-document fields such as serie and folio.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AntiguedadXDIA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AntiguedadXDIA(ByVal intDallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipoCliente As String, ByVal dato5 As Integer, ByVal dia As String) As AntiguedadXDia()
            ' The name passed is spelled AntiguedadXDIA like the method, not like the
            ' AntiguedadXDia result type. Only the method's spelling matters to the lookup.
            Dim results() As Object = Me.Invoke("AntiguedadXDIA", New Object() {intDallavio, detallado, cliente, tipoCliente, dato5, dia})
            Return CType(results(0),AntiguedadXDia())
        End Function
        
        ''' <summary>
        ''' Takes an Integer, a Date range and six Integer ids, and returns Salidas items. Salidas,
        ''' Salidas_consignacion, Salidas_Pistoleos and Salidas_Reporte share this exact
        ''' nine-argument list and result type and differ only in the operation name sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Autoconsumos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Autoconsumos(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal intTipoRemision As Integer, ByVal intCombustible As Integer, ByVal intCliente As Integer, ByVal intOperador As Integer, ByVal intVehiculo As Integer, ByVal intEstatus As Integer) As Salidas()
            ' Date values are serialized with their time of day. A fechaFinal built from
            ' DateTime.Now therefore carries the current hour rather than the start of the day.
            Dim results() As Object = Me.Invoke("Autoconsumos", New Object() {intDallavio, fechaInicial, fechaFinal, intTipoRemision, intCombustible, intCliente, intOperador, intVehiculo, intEstatus})
            Return CType(results(0),Salidas())
        End Function
        
        ''' <summary>
        ''' One Integer in, AutoConsumosCliente items out, each with an ID and a NOMBRE.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AutoconsumosCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoconsumosCliente(ByVal intDallavio As Integer) As AutoConsumosCliente()
            Dim results() As Object = Me.Invoke("AutoconsumosCliente", New Object() {intDallavio})
            Return CType(results(0),AutoConsumosCliente())
        End Function
        
        ''' <summary>
        ''' One Integer in, Bancos items out, each pairing intBanco with strnombre.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Bancos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Bancos(ByVal intDallavio As Integer) As Bancos()
            Dim results() As Object = Me.Invoke("Bancos", New Object() {intDallavio})
            Return CType(results(0),Bancos())
        End Function
        
        ''' <summary>
        ''' Returns Calendario items holding six Double totals for the given Integer and Date. As
        ''' with the other Date arguments, the time part of fecha is sent too.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Calendario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Calendario(ByVal intDallavio As Integer, ByVal fecha As Date) As Calendario()
            Dim results() As Object = Me.Invoke("Calendario", New Object() {intDallavio, fecha})
            Return CType(results(0),Calendario())
        End Function
        
        ''' <summary>
        ''' Returns text rather than a typed object. The last two arguments are maquina then
        ''' usuario, both Strings, so a swap at the call site compiles and sends each value under
        ''' the other's element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cancelacion_Factura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cancelacion_Factura(ByVal intDallavio As Integer, ByVal folio As Integer, ByVal letraFolio As String, ByVal maquina As String, ByVal usuario As String) As String
            Dim results() As Object = Me.Invoke("Cancelacion_Factura", New Object() {intDallavio, folio, letraFolio, maquina, usuario})
            ' The declared return type is String, so element 0 is already a String or Nothing, and
            ' the CType only satisfies Option Strict.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Ciudades and ClientesCiudades take the same Integer and String and both return
        ''' ClientesCiudades items. Only the operation name sent to the server differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Ciudades", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Ciudades(ByVal intDallavio As Integer, ByVal descripcion As String) As ClientesCiudades()
            Dim results() As Object = Me.Invoke("Ciudades", New Object() {intDallavio, descripcion})
            Return CType(results(0),ClientesCiudades())
        End Function
        
        ''' <summary>
        ''' Returns Clientes items with credit, status and bond fields. The bond expiry comes back
        ''' as a Date in datFechaVencimientoFianza, whereas GuardaCliente_V3 sends it as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes_V3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes_V3(ByVal intDallavio As Integer, ByVal descripcion As String) As Clientes()
            Dim results() As Object = Me.Invoke("Clientes_V3", New Object() {intDallavio, descripcion})
            Return CType(results(0),Clientes())
        End Function
        
        ''' <summary>
        ''' The third argument, cantidad, is a String even though remision before it is an Integer.
        ''' Its text is sent exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesAreas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesAreas(ByVal intDallavio As Integer, ByVal remision As Integer, ByVal cantidad As String) As ClientesAreas()
            Dim results() As Object = Me.Invoke("ClientesAreas", New Object() {intDallavio, remision, cantidad})
            Return CType(results(0),ClientesAreas())
        End Function
        
        ''' <summary>
        ''' Returns the same ClientesAreas type as ClientesAreas, but the inputs are an Integer, the
        ''' client Integer and a description String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesAreasV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesAreasV3(ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String) As ClientesAreas()
            Dim results() As Object = Me.Invoke("ClientesAreasV3", New Object() {intDallavio, intCliente, descripcion})
            Return CType(results(0),ClientesAreas())
        End Function
        
        ''' <summary>
        ''' Takes the same arguments and returns the same result type as Ciudades, under a different
        ''' operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesCiudades", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesCiudades(ByVal intDallavio As Integer, ByVal descripcion As String) As ClientesCiudades()
            Dim results() As Object = Me.Invoke("ClientesCiudades", New Object() {intDallavio, descripcion})
            Return CType(results(0),ClientesCiudades())
        End Function
        
        ''' <summary>
        ''' One Integer in, ClientesCondiciones items out. Their intCondicion shares its name with
        ''' the sixth argument of GuardaCliente_V3.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesCondiciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesCondiciones(ByVal intDallavio As Integer) As ClientesCondiciones()
            Dim results() As Object = Me.Invoke("ClientesCondiciones", New Object() {intDallavio})
            Return CType(results(0),ClientesCondiciones())
        End Function
        
        ''' <summary>
        ''' Returns Estados items rather than a class named after the operation. Result types here
        ''' cannot be inferred from method names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesEstados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesEstados(ByVal intDallavio As Integer, ByVal descripcion As String) As Estados()
            Dim results() As Object = Me.Invoke("ClientesEstados", New Object() {intDallavio, descripcion})
            Return CType(results(0),Estados())
        End Function
        
        ''' <summary>
        ''' Returns ClienteEstatus items (singular Cliente), each with intEstatus and strNombre.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesEstatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesEstatus(ByVal intDallavio As Integer) As ClienteEstatus()
            Dim results() As Object = Me.Invoke("ClientesEstatus", New Object() {intDallavio})
            Return CType(results(0),ClienteEstatus())
        End Function
        
        ''' <summary>
        ''' Nine arguments: an Integer, two Dates, then six Strings from producto to numeroFactura.
        ''' The text filters are sent as given, and nothing here distinguishes Nothing from "" for
        ''' them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ComprasPemex", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ComprasPemex(ByVal intDallavio As Integer, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal producto As String, ByVal vehiculo As String, ByVal siic As String, ByVal operador As String, ByVal tad As String, ByVal numeroFactura As String) As ComprasPemex()
            Dim results() As Object = Me.Invoke("ComprasPemex", New Object() {intDallavio, fecha1, fecha2, producto, vehiculo, siic, operador, tad, numeroFactura})
            Return CType(results(0),ComprasPemex())
        End Function
        
        ''' <summary>
        ''' One Integer in. The CondicionesKM items have the same layout as CondicionesProfundidad,
        ''' with km_inicial and km_final in place of the depth bounds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CondicionesKM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CondicionesKM(ByVal intDallavio As Integer) As CondicionesKM()
            Dim results() As Object = Me.Invoke("CondicionesKM", New Object() {intDallavio})
            Return CType(results(0),CondicionesKM())
        End Function
        
        ''' <summary>
        ''' The counterpart of CondicionesKM, returning prof_inicial and prof_final ranges with a
        ''' color and an activity flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CondicionesProf", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CondicionesProf(ByVal intDallavio As Integer) As CondicionesProfundidad()
            Dim results() As Object = Me.Invoke("CondicionesProf", New Object() {intDallavio})
            Return CType(results(0),CondicionesProfundidad())
        End Function
        
        ''' <summary>
        ''' Takes an Integer, a folio Integer and letraFolio. Returns EstructuraPrecio lines with
        ''' partida, quantity, prices and taxes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Estructura_Precio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Estructura_Precio(ByVal intDallavio As Integer, ByVal folio As Integer, ByVal letraFolio As String) As EstructuraPrecio()
            Dim results() As Object = Me.Invoke("Estructura_Precio", New Object() {intDallavio, folio, letraFolio})
            Return CType(results(0),EstructuraPrecio())
        End Function
        
        ''' <summary>
        ''' Takes the same three arguments as Estructura_Precio and returns
        ''' ConsultaCancelacionesFacturas items. numerocliente in those items is a Double.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Cancelacion_Facturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Cancelacion_Facturas(ByVal intDallavio As Integer, ByVal folio As Integer, ByVal letraFolio As String) As ConsultaCancelacionesFacturas()
            Dim results() As Object = Me.Invoke("Consulta_Cancelacion_Facturas", New Object() {intDallavio, folio, letraFolio})
            Return CType(results(0),ConsultaCancelacionesFacturas())
        End Function
        
        ''' <summary>
        ''' Two Integers in, clsDatosNotaCredito items out, each a name and an amount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DatoNotas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_DatoNotas(ByVal intDallavio As Integer, ByVal folio As Integer) As clsDatosNotaCredito()
            Dim results() As Object = Me.Invoke("Consulta_DatoNotas", New Object() {intDallavio, folio})
            Return CType(results(0),clsDatosNotaCredito())
        End Function
        
        ''' <summary>
        ''' Takes an Integer, a Date, an Integer, then salida and tipo as Integers. Returns
        ''' clsCalendarioUnidades rows with a Date, a vehicle id and two Strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_qry_Revision_Unidades", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_qry_Revision_Unidades(ByVal intDallavio As Integer, ByVal fecha As Date, ByVal intVehiculo As Integer, ByVal salida As Integer, ByVal tipo As Integer) As clsCalendarioUnidades()
            Dim results() As Object = Me.Invoke("Consulta_qry_Revision_Unidades", New Object() {intDallavio, fecha, intVehiculo, salida, tipo})
            Return CType(results(0),clsCalendarioUnidades())
        End Function
        
        ''' <summary>
        ''' One Integer in. Items carry capacity, pending amount and price, plus the last invoice
        ''' and last delivery note as Strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_qrySaldos_consignacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_qrySaldos_consignacion(ByVal intDallavio As Integer) As clsSaldosConsignacion()
            Dim results() As Object = Me.Invoke("Consulta_qrySaldos_consignacion", New Object() {intDallavio})
            Return CType(results(0),clsSaldosConsignacion())
        End Function
        
        ''' <summary>
        ''' The record id is the only argument. Unlike most operations here, no other selector is
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Remision(ByVal idRemision As Integer) As Remision()
            Dim results() As Object = Me.Invoke("Consulta_Remision", New Object() {idRemision})
            Return CType(results(0),Remision())
        End Function
        
        ''' <summary>
        ''' Takes the same id as Consulta_Remision plus one String. Both return Remision items,
        ''' whose date also appears split into Dia, Mes and Anio.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Remision_ITLOG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Remision_ITLOG(ByVal idRemision As Integer, ByVal strITLOG As String) As Remision()
            Dim results() As Object = Me.Invoke("Consulta_Remision_ITLOG", New Object() {idRemision, strITLOG})
            Return CType(results(0),Remision())
        End Function
        
        ''' <summary>
        ''' The parameter's upper-case name becomes the element name in the request, so it must keep
        ''' that exact spelling. Returns Variables_EES items with a text variable and a Date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Variable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Variable(ByVal EESS As String) As Variables_EES()
            Dim results() As Object = Me.Invoke("Consulta_Variable", New Object() {EESS})
            Return CType(results(0),Variables_EES())
        End Function
        
        ''' <summary>
        ''' Six arguments, three of them Dates: fecha and the fechaInicial to fechaFinal range, with
        ''' tipo as text between them. Consulta_x_Psitoleosx_Tanque takes the same list and returns
        ''' the same type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_x_Disposicion_Tanque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_x_Disposicion_Tanque(ByVal intDallavio As Integer, ByVal intTanque As Integer, ByVal fecha As Date, ByVal tipo As String, ByVal fechaInicial As Date, ByVal fechaFinal As Date) As Pistoleos_x_Tanque()
            Dim results() As Object = Me.Invoke("Consulta_x_Disposicion_Tanque", New Object() {intDallavio, intTanque, fecha, tipo, fechaInicial, fechaFinal})
            Return CType(results(0),Pistoleos_x_Tanque())
        End Function
        
        ''' <summary>
        ''' Returns Pistoleos_x_remision items for an Integer, a remision Integer and a tipo String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_x_Psitoleosx_Remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_x_Psitoleosx_Remision(ByVal intDallavio As Integer, ByVal intRemision As Integer, ByVal tipo As String) As Pistoleos_x_remision()
            Dim results() As Object = Me.Invoke("Consulta_x_Psitoleosx_Remision", New Object() {intDallavio, intRemision, tipo})
            Return CType(results(0),Pistoleos_x_remision())
        End Function
        
        ''' <summary>
        ''' Has the same argument list and result type as Consulta_x_Disposicion_Tanque. Choosing
        ''' between the two selects only the operation name sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_x_Psitoleosx_Tanque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_x_Psitoleosx_Tanque(ByVal intDallavio As Integer, ByVal intTanque As Integer, ByVal fecha As Date, ByVal tipo As String, ByVal fechaInicial As Date, ByVal fechaFinal As Date) As Pistoleos_x_Tanque()
            Dim results() As Object = Me.Invoke("Consulta_x_Psitoleosx_Tanque", New Object() {intDallavio, intTanque, fecha, tipo, fechaInicial, fechaFinal})
            Return CType(results(0),Pistoleos_x_Tanque())
        End Function
        
        ''' <summary>
        ''' Two Integers in. Returns HistoricoLlanta rows whose precio is an Integer, while km,
        ''' meses and profundidad are Doubles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaLlantaHistorico", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaLlantaHistorico(ByVal intDallavio As Integer, ByVal intLlanta As Integer) As HistoricoLlanta()
            Dim results() As Object = Me.Invoke("ConsultaLlantaHistorico", New Object() {intDallavio, intLlanta})
            Return CType(results(0),HistoricoLlanta())
        End Function
        
        ''' <summary>
        ''' Takes no arguments, so the zero-length array is used again. Returns items pairing an
        ''' Integer id with strDescripcion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dallavios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Dallavios() As Dallavios()
            Dim results() As Object = Me.Invoke("Dallavios", New Object(-1) {})
            Return CType(results(0),Dallavios())
        End Function
        
        ''' <summary>
        ''' Sends two Integers, a Double litros and the maquina, usuario pair, and returns Object.
        ''' Modifica_Remision takes the identical list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Desmarca_Remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Desmarca_Remision(ByVal intDallavio As Integer, ByVal idRemision As Integer, ByVal litros As Double, ByVal maquina As String, ByVal usuario As String) As Object
            Dim results() As Object = Me.Invoke("Desmarca_Remision", New Object() {intDallavio, idRemision, litros, maquina, usuario})
            ' The declared return is Object, so the runtime type of element 0 comes from how the
            ' reply is deserialized, and the CType to Object changes nothing. Callers must test
            ' that type before converting.
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Two Integers in, clsDireccionesEntrega items out. Each item holds an address split into
        ''' separate text fields from strCalle to strCodigoPostal, plus an Integer active flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Direcciones_Entrega", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Direcciones_Entrega(ByVal intDallavio As Integer, ByVal intCliente As Integer) As clsDireccionesEntrega()
            Dim results() As Object = Me.Invoke("Direcciones_Entrega", New Object() {intDallavio, intCliente})
            Return CType(results(0),clsDireccionesEntrega())
        End Function
        
        ''' <summary>
        ''' Four arguments, with two Integers at indexes 0 and 2 before letraFolio. Both are
        ''' Integers, so the compiler cannot catch them swapped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Elimina_Nota", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Elimina_Nota(ByVal intDallavio As Integer, ByVal folio As Integer, ByVal intDallavio2 As Integer, ByVal letraFolio As String) As Object
            Dim results() As Object = Me.Invoke("Elimina_Nota", New Object() {intDallavio, folio, intDallavio2, letraFolio})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns CatalogoSimple items. FacturasOrdenadasPor and
        ''' TiposFacturas return the same ID and NOMBRE shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstatusFacturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstatusFacturas() As CatalogoSimple()
            Dim results() As Object = Me.Invoke("EstatusFacturas", New Object(-1) {})
            Return CType(results(0),CatalogoSimple())
        End Function
        
        ''' <summary>
        ''' One Integer in, EstatusLlantas items out. EstatusRemisiones below takes no arguments at
        ''' all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstatusLlantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstatusLlantas(ByVal intDallavio As Integer) As EstatusLlantas()
            Dim results() As Object = Me.Invoke("EstatusLlantas", New Object() {intDallavio})
            Return CType(results(0),EstatusLlantas())
        End Function
        
        ''' <summary>
        ''' Parameterless, like EstatusFacturas. Returns EstatusRemision items with intEstatus and
        ''' Descripcion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstatusRemisiones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstatusRemisiones() As EstatusRemision()
            Dim results() As Object = Me.Invoke("EstatusRemisiones", New Object(-1) {})
            Return CType(results(0),EstatusRemision())
        End Function
        
        ''' <summary>
        ''' Six Strings, including the folio and date bounds. All are sent as text, so the caller is
        ''' responsible for their format and for putting the lower bound first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtraerFacturas(ByVal rfc As String, ByVal serie As String, ByVal folioInicial As String, ByVal folioFinal As String, ByVal fechaInicial As String, ByVal fechaFinal As String) As ExtraerFacturas()
            Dim results() As Object = Me.Invoke("ExtraerFacturas", New Object() {rfc, serie, folioInicial, folioFinal, fechaInicial, fechaFinal})
            Return CType(results(0),ExtraerFacturas())
        End Function
        
        ''' <summary>
        ''' Takes the same six Strings and returns the same ExtraerFacturas type as ExtraerFacturas.
        ''' Only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturas_CFD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtraerFacturas_CFD(ByVal rfc As String, ByVal serie As String, ByVal folioInicial As String, ByVal folioFinal As String, ByVal fechaInicial As String, ByVal fechaFinal As String) As ExtraerFacturas()
            Dim results() As Object = Me.Invoke("ExtraerFacturas_CFD", New Object() {rfc, serie, folioInicial, folioFinal, fechaInicial, fechaFinal})
            Return CType(results(0),ExtraerFacturas())
        End Function
        
        ''' <summary>
        ''' Takes the same six Strings again, but its items lack tipo_documento and hold only
        ''' rfcemisor, serie, folio and cancelado.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturasSIO8", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtraerFacturasSIO8(ByVal rfc As String, ByVal serie As String, ByVal folioInicial As String, ByVal folioFinal As String, ByVal fechaInicial As String, ByVal fechaFinal As String) As ExtraerFacturasSIO8()
            Dim results() As Object = Me.Invoke("ExtraerFacturasSIO8", New Object() {rfc, serie, folioInicial, folioFinal, fechaInicial, fechaFinal})
            Return CType(results(0),ExtraerFacturasSIO8())
        End Function
        
        ''' <summary>
        ''' Twenty arguments, returning text. facturar is a Double here, while the
        ''' FacturacionDirecta and FacturacionXRemision operations take it as Boolean, so a value
        ''' cannot be passed between them without conversion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionConsignacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionConsignacion(ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivaRetencion As Double, ByVal idRemision As Integer, ByVal facturar As Double, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formaPago As String, ByVal cuentaPago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal diaSiguiente As Integer, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal fecha As Date) As String
            ' Index 6 is facturar and index 19 is fecha. The array must keep this order, because
            ' each position becomes the element named after the matching parameter.
            Dim results() As Object = Me.Invoke("FacturacionConsignacion", New Object() {intDallavio, intCliente, retencion, maniobra, ivaRetencion, idRemision, facturar, maquina, usuario, observacion, formaPago, cuentaPago, intArea, intDepto, diaSiguiente, operador, unidad, sellos, entrega, fecha})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Twenty-nine arguments. First come the fourteen shared with FacturacionXRemisionV5, then
        ''' cant1 to cant5 and prod1 to prod5 as Strings, then operador, unidad, sellos, entrega and
        ''' the Date fecha.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionDirectaV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionDirectaV2(ByVal intDallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivaRetencion As Double, ByVal idRemision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formaPago As String, ByVal cuentaPago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal diaSiguiente As Integer, ByVal cant1 As String, ByVal cant2 As String, ByVal cant3 As String, ByVal cant4 As String, ByVal cant5 As String, ByVal prod1 As String, ByVal prod2 As String, ByVal prod3 As String, ByVal prod4 As String, ByVal prod5 As String, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal fecha As Date) As FacturacionXRemision()
            ' Worked positions: cant1 is index 14, prod1 is index 19, operador is index 24 and
            ' fecha is index 28, the last of the 29 values.
            Dim results() As Object = Me.Invoke("FacturacionDirectaV2", New Object() {intDallavio, retencion, maniobra, ivaRetencion, idRemision, facturar, maquina, usuario, observacion, formaPago, cuentaPago, intArea, intDepto, diaSiguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega, fecha})
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        ''' <summary>
        ''' Identical to FacturacionDirectaV2 except for one added Integer, frontera, which is sent
        ''' last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionDirectaV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionDirectaV3(ByVal intDallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivaRetencion As Double, ByVal idRemision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formaPago As String, ByVal cuentaPago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal diaSiguiente As Integer, ByVal cant1 As String, ByVal cant2 As String, ByVal cant3 As String, ByVal cant4 As String, ByVal cant5 As String, ByVal prod1 As String, ByVal prod2 As String, ByVal prod3 As String, ByVal prod4 As String, ByVal prod5 As String, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal fecha As Date, ByVal frontera As Integer) As FacturacionXRemision()
            ' Thirty values. frontera is index 29, right after fecha at index 28.
            Dim results() As Object = Me.Invoke("FacturacionDirectaV3", New Object() {intDallavio, retencion, maniobra, ivaRetencion, idRemision, facturar, maquina, usuario, observacion, formaPago, cuentaPago, intArea, intDepto, diaSiguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega, fecha, frontera})
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        ''' <summary>
        ''' Fourteen arguments in the same order and types as FacturacionXRemisionV5, returning
        ''' FacturacionXRemision lines.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionDistribuidor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionDistribuidor(ByVal intDallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivaRetencion As Double, ByVal idRemision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formaPago As String, ByVal cuentaPago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal diaSiguiente As Integer) As FacturacionXRemision()
            Dim results() As Object = Me.Invoke("FacturacionDistribuidor", New Object() {intDallavio, retencion, maniobra, ivaRetencion, idRemision, facturar, maquina, usuario, observacion, formaPago, cuentaPago, intArea, intDepto, diaSiguiente})
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        ''' <summary>
        ''' Also fourteen arguments, but the last is facturada instead of diaSiguiente. Both are
        ''' Integers, so code that switches between this and FacturacionXRemisionV5 must change the
        ''' value's meaning, not just the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemision_galones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemision_galones(ByVal intDallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivaRetencion As Double, ByVal idRemision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formaPago As String, ByVal cuentaPago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal facturada As Integer) As FacturacionXRemision()
            Dim results() As Object = Me.Invoke("FacturacionXRemision_galones", New Object() {intDallavio, retencion, maniobra, ivaRetencion, idRemision, facturar, maquina, usuario, observacion, formaPago, cuentaPago, intArea, intDepto, facturada})
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        ''' <summary>
        ''' Five arguments ending in usuario then maquina, the reverse of Cancelacion_Factura's
        ''' order. Returns text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemision_Pistoleo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemision_Pistoleo(ByVal intDallavio As Integer, ByVal intRemision As Integer, ByVal intCliente As Integer, ByVal usuario As String, ByVal maquina As String) As String
            Dim results() As Object = Me.Invoke("FacturacionXRemision_Pistoleo", New Object() {intDallavio, intRemision, intCliente, usuario, maquina})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Ten arguments in which fecha, fechaInicial and fechaFinal are Strings, unlike the Date
        ''' parameters of Consulta_x_Disposicion_Tanque. The caller chooses their format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemision_PistoleoAutoConsumo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemision_PistoleoAutoConsumo(ByVal intDallavio As Integer, ByVal intTanque As Integer, ByVal intCliente As Integer, ByVal fecha As String, ByVal fechaInicial As String, ByVal fechaFinal As String, ByVal tipo As String, ByVal usuario As String, ByVal maquina As String, ByVal notas As String) As String
            Dim results() As Object = Me.Invoke("FacturacionXRemision_PistoleoAutoConsumo", New Object() {intDallavio, intTanque, intCliente, fecha, fechaInicial, fechaFinal, tipo, usuario, maquina, notas})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The fourteen-argument form shared by several billing operations: an Integer, three
        ''' Doubles, idRemision, a Boolean facturar, five Strings, then three Integers ending in
        ''' diaSiguiente.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemisionV5", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemisionV5(ByVal intDallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivaRetencion As Double, ByVal idRemision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formaPago As String, ByVal cuentaPago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal diaSiguiente As Integer) As FacturacionXRemision()
            ' facturar at index 5 is a Boolean, so it is written into the XML as true or false.
            Dim results() As Object = Me.Invoke("FacturacionXRemisionV5", New Object() {intDallavio, retencion, maniobra, ivaRetencion, idRemision, facturar, maquina, usuario, observacion, formaPago, cuentaPago, intArea, intDepto, diaSiguiente})
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        ''' <summary>
        ''' Two Integers in. Returns Facturas items with serie, number, Date, total and two text
        ''' fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Facturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Facturas(ByVal intDallavio As Integer, ByVal intCliente As Integer) As Facturas()
            Dim results() As Object = Me.Invoke("Facturas", New Object() {intDallavio, intCliente})
            Return CType(results(0),Facturas())
        End Function
        
        ''' <summary>
        ''' Parameterless, and returns CatalogoSimple items like EstatusFacturas.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturasOrdenadasPor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturasOrdenadasPor() As CatalogoSimple()
            Dim results() As Object = Me.Invoke("FacturasOrdenadasPor", New Object(-1) {})
            Return CType(results(0),CatalogoSimple())
        End Function
        
        ''' <summary>
        ''' Takes only a description String, with no Integer selector. Returns Grupos items whose
        ''' PERMISOS field is text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Grupos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Grupos(ByVal descripcion As String) As Grupos()
            Dim results() As Object = Me.Invoke("Grupos", New Object() {descripcion})
            Return CType(results(0),Grupos())
        End Function
        
        ''' <summary>
        ''' Eight arguments, with km as an Integer and profundidad as a Double, ending in maquina
        ''' then usuario. Returns text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaAsignacionLlanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaAsignacionLlanta(ByVal idVehiculo As Integer, ByVal idPosicion As Integer, ByVal idLlanta As Integer, ByVal km As Integer, ByVal profundidad As Double, ByVal intDallavio As Integer, ByVal maquina As String, ByVal usuario As String) As String
            Dim results() As Object = Me.Invoke("GuardaAsignacionLlanta", New Object() {idVehiculo, idPosicion, idLlanta, km, profundidad, intDallavio, maquina, usuario})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Twenty-one arguments, returning Object. dato2 and dato7 sit at 1-based positions 2 and
        ''' 7. credito and montoFianza are Doubles, consumoAproximado is a Decimal, and
        ''' fechaVencimientoFianza is a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaCliente_V3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaCliente_V3(ByVal intDallavio As Integer, ByVal dato2 As Integer, ByVal intCliente As Integer, ByVal intArea As Integer, ByVal credito As Double, ByVal intCondicion As Integer, ByVal dato7 As Integer, ByVal nombre As String, ByVal rfc As String, ByVal intEstatus As Integer, ByVal intDallavio2 As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intAutoconsumo As Integer, ByVal consumoAproximado As Decimal, ByVal tipoCliente As String, ByVal folioFianza As String, ByVal montoFianza As Double, ByVal fechaVencimientoFianza As String, ByVal usuarioWeb As String, ByVal contrasenaWeb As String) As Object
            ' Worked positions: intEstatus is index 9, consumoAproximado is index 14, and the two
            ' web credentials are indexes 19 and 20, the last.
            Dim results() As Object = Me.Invoke("GuardaCliente_V3", New Object() {intDallavio, dato2, intCliente, intArea, credito, intCondicion, dato7, nombre, rfc, intEstatus, intDallavio2, usuario, maquina, intAutoconsumo, consumoAproximado, tipoCliente, folioFianza, montoFianza, fechaVencimientoFianza, usuarioWeb, contrasenaWeb})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Thirty-four arguments, returning text. The dato names mark their own 1-based positions:
        ''' dato18, dato25 and dato30.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreas(ByVal intDallavio As Integer, ByVal dato2 As Integer, ByVal intCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal sucursal As String, ByVal filial As String, ByVal nombreFiscal As String, ByVal direccion As String, ByVal colonia As String, ByVal codigoPostal As String, ByVal entreCalle As String, ByVal yCalle As String, ByVal intCiudad As Integer, ByVal telefono As String, ByVal fax As String, ByVal email As String, ByVal dato18 As String, ByVal intDallavio2 As Integer, ByVal intDallavio3 As Integer, ByVal intVendedor As Integer, ByVal rfc As String, ByVal cuentaPago As String, ByVal contacto As String, ByVal dato25 As Integer, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal dato30 As Integer, ByVal intBanco As Integer, ByVal intZonaCobranza As Integer, ByVal formaPago As String, ByVal fleteFijo As Integer) As String
            ' Worked positions: intCiudad is index 13, rfc is index 21, formaPago is index 32 and
            ' fleteFijo is index 33, the last.
            Dim results() As Object = Me.Invoke("GuardaClienteAreas", New Object() {intDallavio, dato2, intCliente, intArea, intDepto, sucursal, filial, nombreFiscal, direccion, colonia, codigoPostal, entreCalle, yCalle, intCiudad, telefono, fax, email, dato18, intDallavio2, intDallavio3, intVendedor, rfc, cuentaPago, contacto, dato25, centrifugado, flete, maniobras, comision, dato30, intBanco, intZonaCobranza, formaPago, fleteFijo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Fifty-five arguments. The first thirty-four match GuardaClienteAreas exactly, followed
        ''' by twenty-one more from maniobraFija to marino. Unlike GuardaClienteAreas, this
        ''' operation returns Object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreasV8", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreasV8(ByVal intDallavio As Integer, ByVal dato2 As Integer, ByVal intCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal sucursal As String, ByVal filial As String, ByVal nombreFiscal As String, ByVal direccion As String, ByVal colonia As String, ByVal codigoPostal As String, ByVal entreCalle As String, ByVal yCalle As String, ByVal intCiudad As Integer, ByVal telefono As String, ByVal fax As String, ByVal email As String, ByVal dato18 As String, ByVal intDallavio2 As Integer, ByVal intDallavio3 As Integer, ByVal intVendedor As Integer, ByVal rfc As String, ByVal cuentaPago As String, ByVal contacto As String, ByVal dato25 As Integer, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal dato30 As Integer, ByVal intBanco As Integer, ByVal intZonaCobranza As Integer, ByVal formaPago As String, ByVal fleteFijo As Integer, ByVal maniobraFija As Integer, ByVal maniobraAparte As Integer, ByVal avisoCancelacion As Integer, ByVal facturaGalones As Integer, ByVal interior As String, ByVal exterior As String, ByVal noCuenta As String, ByVal clabe As String, ByVal eess As String, ByVal descFlete As Double, ByVal descProducto As Double, ByVal margenComercial As Double, ByVal variableCalidad As Double, ByVal margenFijo As Double, ByVal siic As String, ByVal descGasolina As Double, ByVal creditoSucursal As Double, ByVal premium As Integer, ByVal magna As Integer, ByVal diesel As Integer, ByVal marino As Integer) As Object
            ' Worked positions: maniobraFija is index 34, eess is index 42, siic is index 48, and
            ' premium, magna, diesel and marino are indexes 51 to 54.
            Dim results() As Object = Me.Invoke("GuardaClienteAreasV8", New Object() {intDallavio, dato2, intCliente, intArea, intDepto, sucursal, filial, nombreFiscal, direccion, colonia, codigoPostal, entreCalle, yCalle, intCiudad, telefono, fax, email, dato18, intDallavio2, intDallavio3, intVendedor, rfc, cuentaPago, contacto, dato25, centrifugado, flete, maniobras, comision, dato30, intBanco, intZonaCobranza, formaPago, fleteFijo, maniobraFija, maniobraAparte, avisoCancelacion, facturaGalones, interior, exterior, noCuenta, clabe, eess, descFlete, descProducto, margenComercial, variableCalidad, margenFijo, siic, descGasolina, creditoSucursal, premium, magna, diesel, marino})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Seven arguments: an Integer, an id, a description, two Double bounds, a color String and
        ''' an Integer status. Returns text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaCondicionKM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaCondicionKM(ByVal intDallavio As Integer, ByVal id As Integer, ByVal descripcion As String, ByVal kmInicial As Double, ByVal kmFinal As Double, ByVal color As String, ByVal estatus As Integer) As String
            Dim results() As Object = Me.Invoke("GuardaCondicionKM", New Object() {intDallavio, id, descripcion, kmInicial, kmFinal, color, estatus})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same seven-argument shape as GuardaCondicionKM, with profInicial and profFinal in place
        ''' of the kilometre bounds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaCondicionProf", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaCondicionProf(ByVal intDallavio As Integer, ByVal id As Integer, ByVal descripcion As String, ByVal profInicial As Double, ByVal profFinal As Double, ByVal color As String, ByVal estatus As Integer) As String
            Dim results() As Object = Me.Invoke("GuardaCondicionProf", New Object() {intDallavio, id, descripcion, profInicial, profFinal, color, estatus})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Twelve arguments, including idOperador at index 9, which GuardaLecturaKM lacks.
        ''' Otherwise the two share their first nine values and their last two, maquina then
        ''' usuario.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaDesechoLlanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaDesechoLlanta(ByVal idVehiculo As Integer, ByVal idPosicion As Integer, ByVal idLlanta As Integer, ByVal kmFinal As Integer, ByVal profundidadFinal As Double, ByVal fecha As Date, ByVal observacion As String, ByVal intDallavio As Integer, ByVal psi As Double, ByVal idOperador As Integer, ByVal maquina As String, ByVal usuario As String) As String
            Dim results() As Object = Me.Invoke("GuardaDesechoLlanta", New Object() {idVehiculo, idPosicion, idLlanta, kmFinal, profundidadFinal, fecha, observacion, intDallavio, psi, idOperador, maquina, usuario})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Six arguments: three Integer ids, another Integer, then maquina and usuario. Returns
        ''' text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaDesmontajeLlanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaDesmontajeLlanta(ByVal idVehiculo As Integer, ByVal idPosicion As Integer, ByVal idLlanta As Integer, ByVal intDallavio As Integer, ByVal maquina As String, ByVal usuario As String) As String
            Dim results() As Object = Me.Invoke("GuardaDesmontajeLlanta", New Object() {idVehiculo, idPosicion, idLlanta, intDallavio, maquina, usuario})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Twelve arguments, with efectivo as a Double amount and fecha as a Date. The last four
        ''' are usuario, maquina, unidad and operador.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaDisposicionEfectivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaDisposicionEfectivo(ByVal intDallavio As Integer, ByVal intDisposicion As Integer, ByVal intTanque As Integer, ByVal intCliente As Integer, ByVal efectivo As Double, ByVal ticket As String, ByVal fecha As Date, ByVal estatus As Integer, ByVal usuario As String, ByVal maquina As String, ByVal unidad As String, ByVal operador As String) As String
            Dim results() As Object = Me.Invoke("GuardaDisposicionEfectivo", New Object() {intDallavio, intDisposicion, intTanque, intCliente, efectivo, ticket, fecha, estatus, usuario, maquina, unidad, operador})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Seven arguments led by id, then three Decimals, an Integer estatus and the maquina,
        ''' usuario pair. Returns Object. Decimal values keep their exact digits in the XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaKMSPEMEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaKMSPEMEX(ByVal id As Integer, ByVal kms As Decimal, ByVal valorM3 As Decimal, ByVal valorLitro As Decimal, ByVal estatus As Integer, ByVal maquina As String, ByVal usuario As String) As Object
            Dim results() As Object = Me.Invoke("GuardaKMSPEMEX", New Object() {id, kms, valorM3, valorLitro, estatus, maquina, usuario})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Nine arguments. totalizadorInicial and totalizadorFinal are Integers, and the last two
        ''' are maquina then usuario.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaLecturaGarza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaLecturaGarza(ByVal intLectura As Integer, ByVal intDallavio As Integer, ByVal garza As Integer, ByVal fecha As Date, ByVal totalizadorInicial As Integer, ByVal totalizadorFinal As Integer, ByVal estatus As Integer, ByVal maquina As String, ByVal usuario As String) As String
            Dim results() As Object = Me.Invoke("GuardaLecturaGarza", New Object() {intLectura, intDallavio, garza, fecha, totalizadorInicial, totalizadorFinal, estatus, maquina, usuario})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Eight arguments ending in usuario then maquina, the reverse of GuardaLecturaGarza. A
        ''' call copied between the two needs those values swapped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaLecturaInventario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaLecturaInventario(ByVal intLectura As Integer, ByVal intDallavio As Integer, ByVal intTanque As Integer, ByVal fecha As Date, ByVal inventario As Integer, ByVal estatus As Integer, ByVal usuario As String, ByVal maquina As String) As String
            Dim results() As Object = Me.Invoke("GuardaLecturaInventario", New Object() {intLectura, intDallavio, intTanque, fecha, inventario, estatus, usuario, maquina})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Eleven arguments, lining up with GuardaDesechoLlanta apart from that operation's
        ''' idOperador.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaLecturaKM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaLecturaKM(ByVal idVehiculo As Integer, ByVal idPosicion As Integer, ByVal idLlanta As Integer, ByVal kmFinal As Integer, ByVal profundidadFinal As Double, ByVal fecha As Date, ByVal observacion As String, ByVal intDallavio As Integer, ByVal psi As Double, ByVal maquina As String, ByVal usuario As String) As String
            Dim results() As Object = Me.Invoke("GuardaLecturaKM", New Object() {idVehiculo, idPosicion, idLlanta, kmFinal, profundidadFinal, fecha, observacion, intDallavio, psi, maquina, usuario})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Fourteen Integers: the first selector, the year, then one value per month.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaPermisoCobranza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaPermisoCobranza(ByVal intDallavio As Integer, ByVal anio As Integer, ByVal mes1 As Integer, ByVal mes2 As Integer, ByVal mes3 As Integer, ByVal mes4 As Integer, ByVal mes5 As Integer, ByVal mes6 As Integer, ByVal mes7 As Integer, ByVal mes8 As Integer, ByVal mes9 As Integer, ByVal mes10 As Integer, ByVal mes11 As Integer, ByVal mes12 As Integer) As String
            ' mes1 sits at index 2 and mes12 at index 13. Permisos_Periodo_Cobranza returns twelve
            ' matching values as permiso1 to permiso12.
            Dim results() As Object = Me.Invoke("GuardaPermisoCobranza", New Object() {intDallavio, anio, mes1, mes2, mes3, mes4, mes5, mes6, mes7, mes8, mes9, mes10, mes11, mes12})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Twelve arguments, with folio as a String and litros as a Double, ending in usuario then
        ''' maquina. Returns text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaPistoleo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaPistoleo(ByVal intDallavio As Integer, ByVal intPistoleo As Integer, ByVal intRemision As Integer, ByVal intPozo As Integer, ByVal intUnidad As Integer, ByVal intOperador As Integer, ByVal folio As String, ByVal litros As Double, ByVal fecha As Date, ByVal estatus As Integer, ByVal usuario As String, ByVal maquina As String) As String
            Dim results() As Object = Me.Invoke("GuardaPistoleo", New Object() {intDallavio, intPistoleo, intRemision, intPozo, intUnidad, intOperador, folio, litros, fecha, estatus, usuario, maquina})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Fourteen arguments, where litros and litrosAutorizados are both Doubles. litros comes
        ''' before folio here, unlike GuardaPistoleo, where folio comes first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaPistoleo_AutConsumo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaPistoleo_AutConsumo(ByVal intDallavio As Integer, ByVal intPistoleo As Integer, ByVal intTanque As Integer, ByVal intCliente As Integer, ByVal litros As Double, ByVal folio As String, ByVal fecha As Date, ByVal estatus As Integer, ByVal usuario As String, ByVal maquina As String, ByVal litrosAutorizados As Double, ByVal unidad As String, ByVal operador As String, ByVal ticket As String) As String
            Dim results() As Object = Me.Invoke("GuardaPistoleo_AutConsumo", New Object() {intDallavio, intPistoleo, intTanque, intCliente, litros, folio, fecha, estatus, usuario, maquina, litrosAutorizados, unidad, operador, ticket})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Twelve arguments mixing Doubles (precio, ieps, iepsAcreditable) and Decimals
        ''' (impuestoAmbiental, factorMerma). Returns Object. The Productos items have the same
        ''' split of types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaProductoV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaProductoV3(ByVal id As Integer, ByVal descripcion As String, ByVal estatus As Integer, ByVal intDallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal idUnidad As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal iepsAcreditable As Double, ByVal impuestoAmbiental As Decimal, ByVal factorMerma As Decimal) As Object
            Dim results() As Object = Me.Invoke("GuardaProductoV3", New Object() {id, descripcion, estatus, intDallavio, maquina, usuario, idUnidad, precio, ieps, iepsAcreditable, impuestoAmbiental, factorMerma})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Fourteen arguments, where litros is an Integer while temperatura and cms are Doubles.
        ''' hora travels as text beside the Date fecha.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaRelleno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaRelleno(ByVal intRelleno As Integer, ByVal intDallavio As Integer, ByVal tipo As String, ByVal fecha As Date, ByVal hora As String, ByVal idVehiculo As Integer, ByVal economico As String, ByVal litros As Integer, ByVal temperatura As Double, ByVal cms As Double, ByVal sellos As String, ByVal estatus As Integer, ByVal usuario As String, ByVal maquina As String) As String
            Dim results() As Object = Me.Invoke("GuardaRelleno", New Object() {intRelleno, intDallavio, tipo, fecha, hora, idVehiculo, economico, litros, temperatura, cms, sellos, estatus, usuario, maquina})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Fifteen arguments, in which the nine counters are Integers. Resumen returns the
        ''' corresponding totals as Doubles, so a value read back must be converted: CInt(2.5) gives
        ''' 2 and CInt(3.5) gives 4 under VB rounding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaResumen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaResumen(ByVal id As Integer, ByVal intDallavio As Integer, ByVal fecha As Date, ByVal calibraciones As Integer, ByVal mantenimientos As Integer, ByVal otrosVehiculos As Integer, ByVal mantenimientoAutoconsumos As Integer, ByVal calibracionesAutoconsumos As Integer, ByVal comprasOtros As Integer, ByVal traspasos As Integer, ByVal descargaCalibracion As Integer, ByVal inventarioFisico As Integer, ByVal activo As Integer, ByVal usuario As String, ByVal maquina As String) As String
            Dim results() As Object = Me.Invoke("GuardaResumen", New Object() {id, intDallavio, fecha, calibraciones, mantenimientos, otrosVehiculos, mantenimientoAutoconsumos, calibracionesAutoconsumos, comprasOtros, traspasos, descargaCalibracion, inventarioFisico, activo, usuario, maquina})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Thirty arguments, returning Object. dato5 is named for its 1-based position. litros,
        ''' kilometraje, precio, ieps and devolucion are Doubles, and the two Dates are fechaEntrega
        ''' and fechaRemision.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible(ByVal intSalida As Integer, ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal intOperador As Integer, ByVal dato5 As Integer, ByVal intVehiculo As Integer, ByVal intPosicion As Integer, ByVal litros As Double, ByVal sellos As String, ByVal direccion As String, ByVal fechaEntrega As Date, ByVal lecturaInicial As Integer, ByVal lecturaFinal As Integer, ByVal kilometraje As Double, ByVal intTipoRemision As Integer, ByVal intEstatus As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal intTipoRemision2 As Integer, ByVal intTanqueDestino As Integer, ByVal fechaRemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombreCliente As String, ByVal idSalidaOrigen As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer) As Object
            ' Worked positions: litros is index 7, fechaEntrega is index 10, fechaRemision is
            ' index 21 and revision is index 29, the last.
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible", New Object() {intSalida, intDallavio, intCliente, intOperador, dato5, intVehiculo, intPosicion, litros, sellos, direccion, fechaEntrega, lecturaInicial, lecturaFinal, kilometraje, intTipoRemision, intEstatus, usuario, maquina, intCombustible, intTipoRemision2, intTanqueDestino, fechaRemision, factura, serie, nombreCliente, idSalidaOrigen, precio, ieps, devolucion, revision})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' The thirty-argument form plus idRemisionRelacionada, intTAD and intPedido at indexes 30
        ''' to 32.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible_V4", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible_V4(ByVal intSalida As Integer, ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal intOperador As Integer, ByVal dato5 As Integer, ByVal intVehiculo As Integer, ByVal intPosicion As Integer, ByVal litros As Double, ByVal sellos As String, ByVal direccion As String, ByVal fechaEntrega As Date, ByVal lecturaInicial As Integer, ByVal lecturaFinal As Integer, ByVal kilometraje As Double, ByVal intTipoRemision As Integer, ByVal intEstatus As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal intTipoRemision2 As Integer, ByVal intTanqueDestino As Integer, ByVal fechaRemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombreCliente As String, ByVal idSalidaOrigen As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal idRemisionRelacionada As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer) As Object
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible_V4", New Object() {intSalida, intDallavio, intCliente, intOperador, dato5, intVehiculo, intPosicion, litros, sellos, direccion, fechaEntrega, lecturaInicial, lecturaFinal, kilometraje, intTipoRemision, intEstatus, usuario, maquina, intCombustible, intTipoRemision2, intTanqueDestino, fechaRemision, factura, serie, nombreCliente, idSalidaOrigen, precio, ieps, devolucion, revision, idRemisionRelacionada, intTAD, intPedido})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' The thirty-three arguments of GuardaSalidaCombustible_V4, plus motivoCancelacion as a
        ''' String at index 33.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible_V5", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible_V5(ByVal intSalida As Integer, ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal intOperador As Integer, ByVal dato5 As Integer, ByVal intVehiculo As Integer, ByVal intPosicion As Integer, ByVal litros As Double, ByVal sellos As String, ByVal direccion As String, ByVal fechaEntrega As Date, ByVal lecturaInicial As Integer, ByVal lecturaFinal As Integer, ByVal kilometraje As Double, ByVal intTipoRemision As Integer, ByVal intEstatus As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal intTipoRemision2 As Integer, ByVal intTanqueDestino As Integer, ByVal fechaRemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombreCliente As String, ByVal idSalidaOrigen As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal idRemisionRelacionada As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal motivoCancelacion As String) As Object
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible_V5", New Object() {intSalida, intDallavio, intCliente, intOperador, dato5, intVehiculo, intPosicion, litros, sellos, direccion, fechaEntrega, lecturaInicial, lecturaFinal, kilometraje, intTipoRemision, intEstatus, usuario, maquina, intCombustible, intTipoRemision2, intTanqueDestino, fechaRemision, factura, serie, nombreCliente, idSalidaOrigen, precio, ieps, devolucion, revision, idRemisionRelacionada, intTAD, intPedido, motivoCancelacion})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Ten arguments. rendimiento is a Double, and mostrarWeb is an Integer sent last. Returns
        ''' text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaTipoVehiculo2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaTipoVehiculo2(ByVal id As Integer, ByVal descripcion As String, ByVal noLlantas As Integer, ByVal estatus As Integer, ByVal intDallavio As Integer, ByVal capacidad As Integer, ByVal rendimiento As Double, ByVal usuario As String, ByVal maquina As String, ByVal mostrarWeb As Integer) As String
            Dim results() As Object = Me.Invoke("GuardaTipoVehiculo2", New Object() {id, descripcion, noLlantas, estatus, intDallavio, capacidad, rendimiento, usuario, maquina, mostrarWeb})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Four Integers and a unidad String in. Returns items with registration, site, vehicle,
        ''' driver and date fields, plus three litre figures as Doubles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ITLOG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ITLOG(ByVal intDallavio As Integer, ByVal accion As Integer, ByVal autoconsumos As Integer, ByVal correo As Integer, ByVal unidad As String) As ITLOG()
            Dim results() As Object = Me.Invoke("ITLOG", New Object() {intDallavio, accion, autoconsumos, correo, unidad})
            Return CType(results(0),ITLOG())
        End Function
        
        ''' <summary>
        ''' An Integer and a description String in. Returns items with an Integer id and three
        ''' Doubles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/KMSPEMEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KMSPEMEX(ByVal intDallavio As Integer, ByVal descripcion As String) As clsqryKMSPEMEX()
            Dim results() As Object = Me.Invoke("KMSPEMEX", New Object() {intDallavio, descripcion})
            Return CType(results(0),clsqryKMSPEMEX())
        End Function
        
        ''' <summary>
        ''' Lecturas, Lecturas_anterior and Lecturas_Inventario each take an Integer, an Integer and
        ''' a Date and return Lectura items. The middle Integer is sent as garza for the first two
        ''' and as intTanque for the third.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lecturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lecturas(ByVal intDallavio As Integer, ByVal garza As Integer, ByVal fecha As Date) As Lectura()
            Dim results() As Object = Me.Invoke("Lecturas", New Object() {intDallavio, garza, fecha})
            Return CType(results(0),Lectura())
        End Function
        
        ''' <summary>
        ''' Takes the same arguments and returns the same Lectura type as Lecturas. Only the
        ''' operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lecturas_anterior", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lecturas_anterior(ByVal intDallavio As Integer, ByVal garza As Integer, ByVal fecha As Date) As Lectura()
            Dim results() As Object = Me.Invoke("Lecturas_anterior", New Object() {intDallavio, garza, fecha})
            Return CType(results(0),Lectura())
        End Function
        
        ''' <summary>
        ''' Same shape as Lecturas, but the element sent for the second value is named intTanque,
        ''' not garza.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lecturas_Inventario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lecturas_Inventario(ByVal intDallavio As Integer, ByVal intTanque As Integer, ByVal fecha As Date) As Lectura()
            Dim results() As Object = Me.Invoke("Lecturas_Inventario", New Object() {intDallavio, intTanque, fecha})
            Return CType(results(0),Lectura())
        End Function
        
        ''' <summary>
        ''' An Integer and a Date in. Returns ResumenMovimientos items whose intInicial and intFinal
        ''' are Doubles and whose intGarza is an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lecturas_movimientos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lecturas_movimientos(ByVal intDallavio As Integer, ByVal fecha As Date) As ResumenMovimientos()
            Dim results() As Object = Me.Invoke("Lecturas_movimientos", New Object() {intDallavio, fecha})
            Return CType(results(0),ResumenMovimientos())
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Each LetraFolios item holds only letrafolio.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LetraFolio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LetraFolio(ByVal intDallavio As Integer, ByVal descripcion As String) As LetraFolios()
            Dim results() As Object = Me.Invoke("LetraFolio", New Object() {intDallavio, descripcion})
            Return CType(results(0),LetraFolios())
        End Function
        
        ''' <summary>
        ''' Ten arguments. facturaInicial and facturaFinal are Doubles, while fechaInicial and
        ''' fechaFinal are Strings whose format the caller chooses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListadoFacturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListadoFacturas(ByVal intDallavio As Integer, ByVal intEmpresa As Integer, ByVal intCliente As Integer, ByVal facturaInicial As Double, ByVal facturaFinal As Double, ByVal tipo As String, ByVal intEstatus As Integer, ByVal orden As Integer, ByVal fechaInicial As String, ByVal fechaFinal As String) As ListadoFacturas()
            Dim results() As Object = Me.Invoke("ListadoFacturas", New Object() {intDallavio, intEmpresa, intCliente, facturaInicial, facturaFinal, tipo, intEstatus, orden, fechaInicial, fechaFinal})
            Return CType(results(0),ListadoFacturas())
        End Function
        
        ''' <summary>
        ''' An Integer and a Date range in. Returns invoice rows with serie, folio, date, client and
        ''' three amounts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListadoFacturas_PEMEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListadoFacturas_PEMEX(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date) As ListadoFacturasPEMEX()
            Dim results() As Object = Me.Invoke("ListadoFacturas_PEMEX", New Object() {intDallavio, fechaInicial, fechaFinal})
            Return CType(results(0),ListadoFacturasPEMEX())
        End Function
        
        ''' <summary>
        ''' Takes the same three arguments as the method above, but returns per-client totals with a
        ''' count of facturas.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListadoFacturas_PEMEX_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListadoFacturas_PEMEX_V2(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date) As VentasEntregaPEMEX()
            Dim results() As Object = Me.Invoke("ListadoFacturas_PEMEX_V2", New Object() {intDallavio, fechaInicial, fechaFinal})
            Return CType(results(0),VentasEntregaPEMEX())
        End Function
        
        ''' <summary>
        ''' Six arguments, with dato2, dato5 and dato6 named for their 1-based positions around a
        ''' Date range. Returns ListaPedidos items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaPedidos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaPedidos(ByVal intDallavio As Integer, ByVal dato2 As Integer, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal dato5 As Integer, ByVal dato6 As Integer) As ListaPedidos()
            Dim results() As Object = Me.Invoke("ListaPedidos", New Object() {intDallavio, dato2, fecha1, fecha2, dato5, dato6})
            Return CType(results(0),ListaPedidos())
        End Function
        
        ''' <summary>
        ''' Returns Llantas items that carry the model, brand and size both as ids and as names,
        ''' plus kilometres, depth and cost.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Llantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Llantas(ByVal intDallavio As Integer, ByVal descripcion As String) As Llantas()
            Dim results() As Object = Me.Invoke("Llantas", New Object() {intDallavio, descripcion})
            Return CType(results(0),Llantas())
        End Function
        
        ''' <summary>
        ''' Three Integers in. Returns items with kilometres, depth and two color Strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LlantasAsignadasXUnidad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LlantasAsignadasXUnidad(ByVal intDallavio As Integer, ByVal intVehiculo As Integer, ByVal posicion As Integer) As ConsultaLlantaXUnidad()
            Dim results() As Object = Me.Invoke("LlantasAsignadasXUnidad", New Object() {intDallavio, intVehiculo, posicion})
            Return CType(results(0),ConsultaLlantaXUnidad())
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Returns Mantenimientos items with a Date, a Double
        ''' total and text fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Mantenimientos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Mantenimientos(ByVal intDallavio As Integer, ByVal descripcion As String) As Mantenimientos()
            Dim results() As Object = Me.Invoke("Mantenimientos", New Object() {intDallavio, descripcion})
            Return CType(results(0),Mantenimientos())
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Returns id, descripcion and intActivo triples, with
        ''' intActivo typed String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcasLlantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarcasLlantas(ByVal intDallavio As Integer, ByVal descripcion As String) As MarcasLlantas()
            Dim results() As Object = Me.Invoke("MarcasLlantas", New Object() {intDallavio, descripcion})
            Return CType(results(0),MarcasLlantas())
        End Function
        
        ''' <summary>
        ''' Takes only a description and returns Unidades items, not MedidaLlanta. MedidasLlantas
        ''' below is the operation that returns MedidaLlanta.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Medidas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Medidas(ByVal descripcion As String) As Unidades()
            Dim results() As Object = Me.Invoke("Medidas", New Object() {descripcion})
            Return CType(results(0),Unidades())
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Returns MedidaLlanta items with the same three fields
        ''' as MarcasLlantas.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MedidasLlantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MedidasLlantas(ByVal intDallavio As Integer, ByVal descripcion As String) As MedidaLlanta()
            Dim results() As Object = Me.Invoke("MedidasLlantas", New Object() {intDallavio, descripcion})
            Return CType(results(0),MedidaLlanta())
        End Function
        
        ''' <summary>
        ''' padre is an Integer, while idGrupo and padresAccesos are Strings. Returns Menu items
        ''' with intPadre and intOrden fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Menu", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Menu(ByVal padre As Integer, ByVal idGrupo As String, ByVal padresAccesos As String) As Menu()
            Dim results() As Object = Me.Invoke("Menu", New Object() {padre, idGrupo, padresAccesos})
            Return CType(results(0),Menu())
        End Function
        
        ''' <summary>
        ''' Takes the group as an Integer, whereas Login returns idgrupo as a String. A value taken
        ''' from a login reply must be converted, for example CInt("3") gives 3.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Menu_Permisos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Menu_Permisos(ByVal intGrupo As Integer) As Permisos()
            Dim results() As Object = Me.Invoke("Menu_Permisos", New Object() {intGrupo})
            Return CType(results(0),Permisos())
        End Function
        
        ''' <summary>
        ''' Another id, descripcion and intActivo catalog, selected by an Integer and a description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModelosLlantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModelosLlantas(ByVal intDallavio As Integer, ByVal descripcion As String) As ModelosLlantas()
            Dim results() As Object = Me.Invoke("ModelosLlantas", New Object() {intDallavio, descripcion})
            Return CType(results(0),ModelosLlantas())
        End Function
        
        ''' <summary>
        ''' Takes the same five arguments and returns Object, exactly like Desmarca_Remision.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Remision(ByVal intDallavio As Integer, ByVal idRemision As Integer, ByVal litros As Double, ByVal maquina As String, ByVal usuario As String) As Object
            Dim results() As Object = Me.Invoke("Modifica_Remision", New Object() {intDallavio, idRemision, litros, maquina, usuario})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Seven arguments, where intEstatus is declared String and so is sent as text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Notas_x_remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Notas_x_remision(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal lngCliente As Integer, ByVal intEstatus As String, ByVal maquina As String, ByVal usuario As String) As ReporteNotas_x_remision()
            Dim results() As Object = Me.Invoke("Notas_x_remision", New Object() {intDallavio, fechaInicial, fechaFinal, lngCliente, intEstatus, maquina, usuario})
            ' ReporteNotas_x_remision declares no properties, so each returned item deserializes
            ' as an empty object. Only the array's length carries information.
            Return CType(results(0),ReporteNotas_x_remision())
        End Function
        
        ''' <summary>
        ''' Takes the same seven arguments as Notas_x_remision, but returns Pistoleos_x_Tanque items
        ''' with their full set of fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Notas_x_tanque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Notas_x_tanque(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal lngCliente As Integer, ByVal intEstatus As String, ByVal maquina As String, ByVal usuario As String) As Pistoleos_x_Tanque()
            Dim results() As Object = Me.Invoke("Notas_x_tanque", New Object() {intDallavio, fechaInicial, fechaFinal, lngCliente, intEstatus, maquina, usuario})
            Return CType(results(0),Pistoleos_x_Tanque())
        End Function
        
        ''' <summary>
        ''' Returns Operadores items, where fecha_ingreso is a Date but fecha_reporte is a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Operadores", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Operadores(ByVal intDallavio As Integer, ByVal descripcion As String) As Operadores()
            Dim results() As Object = Me.Invoke("Operadores", New Object() {intDallavio, descripcion})
            Return CType(results(0),Operadores())
        End Function
        
        ''' <summary>
        ''' One Integer in. Returns items with folio, names, litres and the requested delivery Date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Pedidos_Programados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pedidos_Programados(ByVal intDallavio As Integer) As Pedidos_Programados()
            Dim results() As Object = Me.Invoke("Pedidos_Programados", New Object() {intDallavio})
            Return CType(results(0),Pedidos_Programados())
        End Function
        
        ''' <summary>
        ''' An Integer and the year in. Each item returns twelve permiso Integers in the month order
        ''' that GuardaPermisoCobranza sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Permisos_Periodo_Cobranza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Permisos_Periodo_Cobranza(ByVal intDallavio As Integer, ByVal anio As Integer) As PeriodoPermisos()
            Dim results() As Object = Me.Invoke("Permisos_Periodo_Cobranza", New Object() {intDallavio, anio})
            Return CType(results(0),PeriodoPermisos())
        End Function
        
        ''' <summary>
        ''' The operation is passed as PersonalMantenimtieno, spelled like the method, while the
        ''' result type is PersonalMantenimiento. The Invoke string must keep the method's spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PersonalMantenimtieno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PersonalMantenimtieno(ByVal intDallavio As Integer, ByVal descripcion As String) As PersonalMantenimiento()
            Dim results() As Object = Me.Invoke("PersonalMantenimtieno", New Object() {intDallavio, descripcion})
            Return CType(results(0),PersonalMantenimiento())
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Returns Posiciones items with id, descripcion and tipo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Posiciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Posiciones(ByVal intDallavio As Integer, ByVal descripcion As String) As Posiciones()
            Dim results() As Object = Me.Invoke("Posiciones", New Object() {intDallavio, descripcion})
            Return CType(results(0),Posiciones())
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Returns Pozos items with valor and comision as Doubles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Pozos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pozos(ByVal intDallavio As Integer, ByVal descripcion As String) As Pozos()
            Dim results() As Object = Me.Invoke("Pozos", New Object() {intDallavio, descripcion})
            Return CType(results(0),Pozos())
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Returns Productos items, where impuesto_ambiental and
        ''' factor_merma are Decimals and the other amounts are Doubles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Productos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Productos(ByVal intDallavio As Integer, ByVal descripcion As String) As Productos()
            Dim results() As Object = Me.Invoke("Productos", New Object() {intDallavio, descripcion})
            Return CType(results(0),Productos())
        End Function
        
        ''' <summary>
        ''' Four arguments, with distancia as a Decimal. Returns Object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryGuardarKMSEESS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryGuardarKMSEESS(ByVal intDallavio As Integer, ByVal tad As String, ByVal eess As String, ByVal distancia As Decimal) As Object
            Dim results() As Object = Me.Invoke("qryGuardarKMSEESS", New Object() {intDallavio, tad, eess, distancia})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Takes only a description String and returns text. No Integer selector is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryKMS_X_Estacion_TADS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryKMS_X_Estacion_TADS(ByVal descripcion As String) As String
            Dim results() As Object = Me.Invoke("qryKMS_X_Estacion_TADS", New Object() {descripcion})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Twenty-eight arguments, returning text. dato2 and dato15 mark their own 1-based
        ''' positions. subtotal, iva and total are Doubles, while precio, ptajeIva and ivaLinea are
        ''' Decimals.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIE_App_NotasCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIE_App_NotasCredito(ByVal intDallavio As Integer, ByVal dato2 As Integer, ByVal intDallavio2 As Integer, ByVal intCliente As Integer, ByVal intArea As Integer, ByVal intDallavio3 As Integer, ByVal factura As Integer, ByVal letraFolio As String, ByVal fecha As Date, ByVal tipoNota As Integer, ByVal concepto As String, ByVal subtotal As Double, ByVal iva As Double, ByVal total As Double, ByVal dato15 As String, ByVal usuario As String, ByVal maquina As String, ByVal cuentaPago As String, ByVal formaPago As String, ByVal registro As Integer, ByVal cantidad As Integer, ByVal precio As Decimal, ByVal ptajeIva As Decimal, ByVal ivaLinea As Decimal, ByVal descripcion As String, ByVal cierre As Integer, ByVal detalle As Integer, ByVal renglon As Integer) As String
            ' Worked positions: fecha is index 8, registro is index 19 and renglon is index 27,
            ' the last.
            Dim results() As Object = Me.Invoke("qrySIE_App_NotasCredito", New Object() {intDallavio, dato2, intDallavio2, intCliente, intArea, intDallavio3, factura, letraFolio, fecha, tipoNota, concepto, subtotal, iva, total, dato15, usuario, maquina, cuentaPago, formaPago, registro, cantidad, precio, ptajeIva, ivaLinea, descripcion, cierre, detalle, renglon})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Takes an Integer, letraFolio, then the client and area Integers. Returns
        ''' FacturaNotaCredito items whose dblFactura is a Double.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIE_SEL_FacturaNotaCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIE_SEL_FacturaNotaCredito(ByVal intDallavio As Integer, ByVal letraFolio As String, ByVal intCliente As Integer, ByVal intArea As Integer) As FacturaNotaCredito()
            Dim results() As Object = Me.Invoke("qrySIE_SEL_FacturaNotaCredito", New Object() {intDallavio, letraFolio, intCliente, intArea})
            Return CType(results(0),FacturaNotaCredito())
        End Function
        
        ''' <summary>
        ''' Takes letraFolio, folio and a correo String, and returns text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reenvio_Factura_Dallavio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reenvio_Factura_Dallavio(ByVal letraFolio As String, ByVal folio As Integer, ByVal correo As String) As String
            Dim results() As Object = Me.Invoke("Reenvio_Factura_Dallavio", New Object() {letraFolio, folio, correo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Rellenos and Rellenos_anterior both return Rellenos items. Rellenos_anterior adds a Date
        ''' after the description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rellenos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rellenos(ByVal intDallavio As Integer, ByVal descripcion As String) As Rellenos()
            Dim results() As Object = Me.Invoke("Rellenos", New Object() {intDallavio, descripcion})
            Return CType(results(0),Rellenos())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rellenos_anterior", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rellenos_anterior(ByVal intDallavio As Integer, ByVal descripcion As String, ByVal fecha As Date) As Rellenos()
            Dim results() As Object = Me.Invoke("Rellenos_anterior", New Object() {intDallavio, descripcion, fecha})
            Return CType(results(0),Rellenos())
        End Function
        
        ''' <summary>
        ''' Six arguments: an Integer, a Date range, a client range as two Integers, and tipo.
        ''' ReportesIVACobrado takes the same six.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reporte_ListadoCobranza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reporte_ListadoCobranza(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal clienteInicial As Integer, ByVal clienteFinal As Integer, ByVal tipo As Integer) As ReporteListadoCobranza()
            Dim results() As Object = Me.Invoke("Reporte_ListadoCobranza", New Object() {intDallavio, fechaInicial, fechaFinal, clienteInicial, clienteFinal, tipo})
            Return CType(results(0),ReporteListadoCobranza())
        End Function
        
        ''' <summary>
        ''' Takes the same six arguments. Its items add dblTotal and FechaMovto to the
        ''' ReporteListadoCobranza fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reporte_ListadoCobranzaMes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reporte_ListadoCobranzaMes(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal clienteInicial As Integer, ByVal clienteFinal As Integer, ByVal tipo As Integer) As ReporteListadoCobranza_Mes()
            Dim results() As Object = Me.Invoke("Reporte_ListadoCobranzaMes", New Object() {intDallavio, fechaInicial, fechaFinal, clienteInicial, clienteFinal, tipo})
            Return CType(results(0),ReporteListadoCobranza_Mes())
        End Function
        
        ''' <summary>
        ''' unidad is an Integer while the two dates are Strings. The operation name is spelled like
        ''' the method, ReporteAutconsumos, not like the ReporteAutoconsumos result type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReporteAutconsumos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReporteAutconsumos(ByVal intDallavio As Integer, ByVal unidad As Integer, ByVal fechaInicial As String, ByVal fechaFinal As String) As ReporteAutoconsumos()
            Dim results() As Object = Me.Invoke("ReporteAutconsumos", New Object() {intDallavio, unidad, fechaInicial, fechaFinal})
            Return CType(results(0),ReporteAutoconsumos())
        End Function
        
        ''' <summary>
        ''' Returns Combustibles items with dblprecio and dblieps as Doubles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesCombustibles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesCombustibles(ByVal intDallavio As Integer, ByVal descripcion As String) As Combustibles()
            Dim results() As Object = Me.Invoke("ReportesCombustibles", New Object() {intDallavio, descripcion})
            Return CType(results(0),Combustibles())
        End Function
        
        ''' <summary>
        ''' An Integer and a reporte String in. Items are amount and text pairs. Tanques_Nivel takes
        ''' the same two argument types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesGraficos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesGraficos(ByVal intDallavio As Integer, ByVal reporte As String) As Reportes_graficos()
            Dim results() As Object = Me.Invoke("ReportesGraficos", New Object() {intDallavio, reporte})
            Return CType(results(0),Reportes_graficos())
        End Function
        
        ''' <summary>
        ''' fechaInicial and fechaFinal are Strings here, not Dates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesIEPS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesIEPS(ByVal intDallavio As Integer, ByVal fechaInicial As String, ByVal fechaFinal As String) As RptIEPS()
            Dim results() As Object = Me.Invoke("ReportesIEPS", New Object() {intDallavio, fechaInicial, fechaFinal})
            Return CType(results(0),RptIEPS())
        End Function
        
        ''' <summary>
        ''' Takes the same six arguments as Reporte_ListadoCobranza. The amounts in its items are
        ''' Decimals.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesIVACobrado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesIVACobrado(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal clienteInicial As Integer, ByVal clienteFinal As Integer, ByVal tipo As Integer) As ReporteIVACobrado()
            Dim results() As Object = Me.Invoke("ReportesIVACobrado", New Object() {intDallavio, fechaInicial, fechaFinal, clienteInicial, clienteFinal, tipo})
            Return CType(results(0),ReporteIVACobrado())
        End Function
        
        ''' <summary>
        ''' Thirteen arguments: brand, model and size ids, serie, status and unit, then kilometre
        ''' bounds as Integers, depth bounds as Doubles and a Date range. Every ReporteLlantas field
        ''' comes back as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesLlantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesLlantas(ByVal intDallavio As Integer, ByVal intMarca As Integer, ByVal intModelo As Integer, ByVal intMedida As Integer, ByVal serie As String, ByVal intEstatus As Integer, ByVal intUnidad As Integer, ByVal km1 As Integer, ByVal km2 As Integer, ByVal prof1 As Double, ByVal prof2 As Double, ByVal fechaInicial As Date, ByVal fechaFinal As Date) As ReporteLlantas()
            Dim results() As Object = Me.Invoke("ReportesLlantas", New Object() {intDallavio, intMarca, intModelo, intMedida, serie, intEstatus, intUnidad, km1, km2, prof1, prof2, fechaInicial, fechaFinal})
            Return CType(results(0),ReporteLlantas())
        End Function
        
        ''' <summary>
        ''' An Integer and a Date in. Each item holds nine Double totals; GuardaResumen shows how
        ''' they convert back to the Integers it sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Resumen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Resumen(ByVal intDallavio As Integer, ByVal fecha As Date) As Resumen()
            Dim results() As Object = Me.Invoke("Resumen", New Object() {intDallavio, fecha})
            Return CType(results(0),Resumen())
        End Function
        
        ''' <summary>
        ''' Three Integers in. Items hold two Double balances.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaldosCteDeptoArea", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaldosCteDeptoArea(ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal intArea As Integer) As SaldosCteDeptoArea()
            Dim results() As Object = Me.Invoke("SaldosCteDeptoArea", New Object() {intDallavio, intCliente, intArea})
            Return CType(results(0),SaldosCteDeptoArea())
        End Function
        
        ''' <summary>
        ''' Same nine arguments and Salidas result as Autoconsumos.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salidas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salidas(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal intTipoRemision As Integer, ByVal intCombustible As Integer, ByVal intCliente As Integer, ByVal intOperador As Integer, ByVal intVehiculo As Integer, ByVal intEstatus As Integer) As Salidas()
            Dim results() As Object = Me.Invoke("Salidas", New Object() {intDallavio, fechaInicial, fechaFinal, intTipoRemision, intCombustible, intCliente, intOperador, intVehiculo, intEstatus})
            Return CType(results(0),Salidas())
        End Function
        
        ''' <summary>
        ''' Same nine arguments and Salidas result as Autoconsumos, under a different operation
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salidas_consignacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salidas_consignacion(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal intTipoRemision As Integer, ByVal intCombustible As Integer, ByVal intCliente As Integer, ByVal intOperador As Integer, ByVal intVehiculo As Integer, ByVal intEstatus As Integer) As Salidas()
            Dim results() As Object = Me.Invoke("Salidas_consignacion", New Object() {intDallavio, fechaInicial, fechaFinal, intTipoRemision, intCombustible, intCliente, intOperador, intVehiculo, intEstatus})
            Return CType(results(0),Salidas())
        End Function
        
        ''' <summary>
        ''' Same nine arguments and Salidas result again, under yet another operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salidas_Pistoleos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salidas_Pistoleos(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal intTipoRemision As Integer, ByVal intCombustible As Integer, ByVal intCliente As Integer, ByVal intOperador As Integer, ByVal intVehiculo As Integer, ByVal intEstatus As Integer) As Salidas()
            Dim results() As Object = Me.Invoke("Salidas_Pistoleos", New Object() {intDallavio, fechaInicial, fechaFinal, intTipoRemision, intCombustible, intCliente, intOperador, intVehiculo, intEstatus})
            Return CType(results(0),Salidas())
        End Function
        
        ''' <summary>
        ''' The fourth operation with this nine-argument Salidas signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salidas_Reporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salidas_Reporte(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal intTipoRemision As Integer, ByVal intCombustible As Integer, ByVal intCliente As Integer, ByVal intOperador As Integer, ByVal intVehiculo As Integer, ByVal intEstatus As Integer) As Salidas()
            Dim results() As Object = Me.Invoke("Salidas_Reporte", New Object() {intDallavio, fechaInicial, fechaFinal, intTipoRemision, intCombustible, intCliente, intOperador, intVehiculo, intEstatus})
            Return CType(results(0),Salidas())
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Items hold two Strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SIICS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SIICS(ByVal intDallavio As Integer, ByVal descripcion As String) As SIICS()
            Dim results() As Object = Me.Invoke("SIICS", New Object() {intDallavio, descripcion})
            Return CType(results(0),SIICS())
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Items pair an Integer with Descripcion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TADS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TADS(ByVal intDallavio As Integer, ByVal descripcion As String) As TADS()
            Dim results() As Object = Me.Invoke("TADS", New Object() {intDallavio, descripcion})
            Return CType(results(0),TADS())
        End Function
        
        ''' <summary>
        ''' Tanques, Tanques_Foraneos and Tanques_Inventario take identical arguments and return
        ''' Tanques items. Only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tanques", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tanques(ByVal intDallavio As Integer, ByVal descripcion As String) As Tanques()
            Dim results() As Object = Me.Invoke("Tanques", New Object() {intDallavio, descripcion})
            Return CType(results(0),Tanques())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tanques_Foraneos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tanques_Foraneos(ByVal intDallavio As Integer, ByVal descripcion As String) As Tanques()
            Dim results() As Object = Me.Invoke("Tanques_Foraneos", New Object() {intDallavio, descripcion})
            Return CType(results(0),Tanques())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tanques_Inventario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tanques_Inventario(ByVal intDallavio As Integer, ByVal descripcion As String) As Tanques()
            Dim results() As Object = Me.Invoke("Tanques_Inventario", New Object() {intDallavio, descripcion})
            Return CType(results(0),Tanques())
        End Function
        
        ''' <summary>
        ''' Returns Graficas_Tanques items with name, type, a Double amount and a color String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tanques_Nivel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tanques_Nivel(ByVal intDallavio As Integer, ByVal reporte As String) As Graficas_Tanques()
            Dim results() As Object = Me.Invoke("Tanques_Nivel", New Object() {intDallavio, reporte})
            Return CType(results(0),Graficas_Tanques())
        End Function
        
        ''' <summary>
        ''' Parameterless. Returns clsTiposClientes items whose Tipo is an Integer, while
        ''' GuardaCliente_V3 sends tipoCliente as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposClientes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposClientes() As clsTiposClientes()
            Dim results() As Object = Me.Invoke("TiposClientes", New Object(-1) {})
            Return CType(results(0),clsTiposClientes())
        End Function
        
        ''' <summary>
        ''' Parameterless, and returns CatalogoSimple items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposFacturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposFacturas() As CatalogoSimple()
            Dim results() As Object = Me.Invoke("TiposFacturas", New Object(-1) {})
            Return CType(results(0),CatalogoSimple())
        End Function
        
        ''' <summary>
        ''' One Integer in, TiposPagos items out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposPagos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposPagos(ByVal intDallavio As Integer) As TiposPagos()
            Dim results() As Object = Me.Invoke("TiposPagos", New Object() {intDallavio})
            Return CType(results(0),TiposPagos())
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Returns TipoRemision items holding id and descripcion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposRemisiones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposRemisiones(ByVal intDallavio As Integer, ByVal descripcion As String) As TipoRemision()
            Dim results() As Object = Me.Invoke("TiposRemisiones", New Object() {intDallavio, descripcion})
            Return CType(results(0),TipoRemision())
        End Function
        
        ''' <summary>
        ''' Parameterless, and returns plain text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Ultima_Transaccion_ITLOG_Dallavio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Ultima_Transaccion_ITLOG_Dallavio() As String
            Dim results() As Object = Me.Invoke("Ultima_Transaccion_ITLOG_Dallavio", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' An Integer and a description in. Usuarios items carry the group both as intGrupo, an
        ''' Integer, and as strgrupo, a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Usuarios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Usuarios(ByVal intDallavio As Integer, ByVal descripcion As String) As Usuarios()
            Dim results() As Object = Me.Invoke("Usuarios", New Object() {intDallavio, descripcion})
            Return CType(results(0),Usuarios())
        End Function
        
        ''' <summary>
        ''' Two Strings in, Login items out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/validacion_sio8", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function validacion_sio8(ByVal usuario As String, ByVal contrasena As String) As Login()
            Dim results() As Object = Me.Invoke("validacion_sio8", New Object() {usuario, contrasena})
            Return CType(results(0),Login())
        End Function
        
        ''' <summary>
        ''' Vehiculo (singular) returns Vehiculos items, while Vehiculos (plural) returns
        ''' TiposVehiculo items. The result types do not follow the method names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Vehiculo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Vehiculo(ByVal intDallavio As Integer, ByVal descripcion As String) As Vehiculos()
            Dim results() As Object = Me.Invoke("Vehiculo", New Object() {intDallavio, descripcion})
            Return CType(results(0),Vehiculos())
        End Function
        
        ''' <summary>
        ''' Returns TiposVehiculo items, where dblKmXLitro is a Double and mostrar_WEB is an
        ''' Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Vehiculos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Vehiculos(ByVal intDallavio As Integer, ByVal descripcion As String) As TiposVehiculo()
            Dim results() As Object = Me.Invoke("Vehiculos", New Object() {intDallavio, descripcion})
            Return CType(results(0),TiposVehiculo())
        End Function
        
        ''' <summary>
        ''' One Integer in. Items pair intid with nombre.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Vendedores", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Vendedores(ByVal intDallavio As Integer) As ClientesVendedores()
            Dim results() As Object = Me.Invoke("Vendedores", New Object() {intDallavio})
            Return CType(results(0),ClientesVendedores())
        End Function
        
        ''' <summary>
        ''' An Integer, a Date range, then producto and cliente as Integers. VentasXProducto_V2
        ''' takes the same five.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VentasXLitro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VentasXLitro(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal producto As Integer, ByVal cliente As Integer) As ReporteVentasXLitro()
            Dim results() As Object = Me.Invoke("VentasXLitro", New Object() {intDallavio, fechaInicial, fechaFinal, producto, cliente})
            Return CType(results(0),ReporteVentasXLitro())
        End Function
        
        ''' <summary>
        ''' Takes the same five arguments as VentasXLitro. Items hold product, client, litres and
        ''' total.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VentasXProducto_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VentasXProducto_V2(ByVal intDallavio As Integer, ByVal fechaInicial As Date, ByVal fechaFinal As Date, ByVal producto As Integer, ByVal cliente As Integer) As VentasXProducto()
            Dim results() As Object = Me.Invoke("VentasXProducto_V2", New Object() {intDallavio, fechaInicial, fechaFinal, producto, cliente})
            Return CType(results(0),VentasXProducto())
        End Function
        
        ''' <summary>
        ''' An Integer then the client Integer, returning text. Verifica_ultima_factura takes these
        ''' two Integers in the opposite order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/verifica_factura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function verifica_factura(ByVal intDallavio As Integer, ByVal intCliente As Integer) As String
            Dim results() As Object = Me.Invoke("verifica_factura", New Object() {intDallavio, intCliente})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' An Integer, a Date and an Integer in, text out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_fecha_movimiento_llanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_fecha_movimiento_llanta(ByVal intDallavio As Integer, ByVal fecha As Date, ByVal idLlanta As Integer) As String
            Dim results() As Object = Me.Invoke("Verifica_fecha_movimiento_llanta", New Object() {intDallavio, fecha, idLlanta})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Only the remision id is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_remision(ByVal idRemision As Integer) As String
            Dim results() As Object = Me.Invoke("Verifica_remision", New Object() {idRemision})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' An Integer, a serie String and an Integer in, text out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_Serie", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_Serie(ByVal intDallavio As Integer, ByVal serie As String, ByVal idLlanta As Integer) As String
            Dim results() As Object = Me.Invoke("Verifica_Serie", New Object() {intDallavio, serie, idLlanta})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The client Integer comes first here, the reverse of verifica_factura. Both are Integers,
        ''' so a swapped call compiles and sends each value under the other's element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_ultima_factura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_ultima_factura(ByVal intCliente As Integer, ByVal intDallavio As Integer) As String
            Dim results() As Object = Me.Invoke("Verifica_ultima_factura", New Object() {intCliente, intDallavio})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The same two Integers in the same order as Verifica_ultima_factura, plus serie.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_ultima_facturaV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_ultima_facturaV2(ByVal intCliente As Integer, ByVal intDallavio As Integer, ByVal serie As String) As String
            Dim results() As Object = Me.Invoke("Verifica_ultima_facturaV2", New Object() {intCliente, intDallavio, serie})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' One Integer in, text out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_ultima_notacredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_ultima_notacredito(ByVal intDallavio As Integer) As String
            Dim results() As Object = Me.Invoke("Verifica_ultima_notacredito", New Object() {intDallavio})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' One Integer in. Items pair intid with nombre, as Vendedores does.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ZonaCobranza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ZonaCobranza(ByVal intDallavio As Integer) As ClientesZonaCobranza()
            Dim results() As Object = Me.Invoke("ZonaCobranza", New Object() {intDallavio})
            Return CType(results(0),ClientesZonaCobranza())
        End Function
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Anios
        ''' <summary>
        ''' Each public property maps to an element of the same name inside the item, and reading
        ''' matches by name. Renaming intAnio would leave it at 0 for every item.
        ''' </summary>
        Public Property intAnio As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Antiguedad
        Public Property cliente As String
        Public Property serie As String
        Public Property folio As Integer
        ''' <summary>
        ''' Date is a value type, so an element missing from the reply leaves fecha at
        ''' Date.MinValue, year 1, rather than Nothing.
        ''' </summary>
        Public Property fecha As Date
        Public Property vencimiento As Date
        ''' <summary>
        ''' NODIAS is text, so sorting items by it puts "10" before "9". Convert it first if a
        ''' numeric order is needed.
        ''' </summary>
        Public Property NODIAS As String
        Public Property saldopendiente As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class AntiguedadXDia
        Public Property NODIAS As String
        Public Property DIAS As String
        Public Property FACTURAS As Integer
        ''' <summary>
        ''' SALDO is a Double, so adding many items can show small binary rounding differences that
        ''' Decimal fields do not have.
        ''' </summary>
        Public Property SALDO As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class AutoConsumosCliente
        Public Property ID As Integer
        Public Property NOMBRE As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Bancos
        Public Property intBanco As Integer
        Public Property strnombre As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Calendario
        Public Property mtto As Double
        Public Property notas_consignacion As Double
        Public Property notas_remision As Double
        Public Property remisiones As Double
        Public Property porfacturar As Double
        Public Property canceladas As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CatalogoSimple
        Public Property ID As Integer
        Public Property NOMBRE As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ClienteEstatus
        Public Property intEstatus As Integer
        Public Property strNombre As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Clientes
        Public Property id As Integer
        Public Property rfc As String
        Public Property nombre As String
        ''' <summary>
        ''' The amounts here are Doubles except ConsumoAproximado, which is a Decimal like the
        ''' consumoAproximado argument of GuardaCliente_V3.
        ''' </summary>
        Public Property dblCreditoAutorizado As Double
        Public Property dblsolicitud As Double
        Public Property intAutoConsumo As Integer
        Public Property intEstatus As Integer
        Public Property intCondCredito As Integer
        Public Property nombre_condicion As String
        Public Property nombre_estatus As String
        Public Property nombre_autoconsumo As String
        Public Property TipoCliente As String
        Public Property ConsumoAproximado As Decimal
        Public Property strFolioFianza As String
        Public Property dblMontoFianza As Double
        ''' <summary>
        ''' This field is a Date, while GuardaCliente_V3 sends the same value as a String. Code that
        ''' reads it and sends it back must format the Date into text itself.
        ''' </summary>
        Public Property datFechaVencimientoFianza As Date
        Public Property strusuarioweb As String
        Public Property strcontrasenaweb As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ClientesAreas
        Public Property intArea As Integer
        Public Property intDepto As Integer
        Public Property strnomarea As String
        Public Property strnomdepto As String
        Public Property strDireccion As String
        Public Property strColonia As String
        Public Property strCP As String
        Public Property strTelefono As String
        Public Property strrfc As String
        Public Property flete As Double
        Public Property maniobra As Double
        Public Property forma_pago As String
        Public Property cuenta_pago As String
        ''' <summary>
        ''' These dbl-prefixed fields, together with dblFacGalones, are Integers, like the
        ''' maniobraFija, maniobraAparte, avisoCancelacion and facturaGalones arguments of
        ''' GuardaClienteAreasV8.
        ''' </summary>
        Public Property dblManiobraFija As Integer
        Public Property dblManiobraAparte As Integer
        Public Property dblAvisoCancelacion As Integer
        Public Property dblFacGalones As Integer
        Public Property streess As String
        Public Property dblDescuentoPorcentualFlete As Double
        Public Property dblDescuentoPorcentualProducto As Double
        ''' <summary>
        ''' The field order here does not follow GuardaClienteAreasV8's argument order; descGasolina
        ''' is index 49 there. Elements are matched by name, so order does not matter.
        ''' </summary>
        Public Property dblDescuentoPorcentualProductoGasolina As Double
        Public Property dblMargenComercial As Double
        Public Property dblVariableCalidad As Double
        Public Property dblMargenFijo As Double
        Public Property strSIIC As String
        Public Property Credito_sucursal As Double
        Public Property suma_facturas As Double
        Public Property suma_remisiones As Double
        Public Property ycalle As String
        Public Property strnombrefiscal As String
        Public Property strfax As String
        Public Property strEmail As String
        Public Property strcuenta As String
        Public Property strContacto As String
        Public Property intZonaCob As Integer
        Public Property intvendedor As Integer
        Public Property intciudad As Integer
        Public Property intbanco As Integer
        Public Property entrecalle As String
        Public Property comision As Double
        Public Property centrifugado As Double
        Public Property nombre_banco As String
        Public Property nombre_ciudad As String
        Public Property nombre_vendedor As String
        Public Property nombre_zonacobranza As String
        Public Property FleteFijo As Integer
        Public Property interior As String
        Public Property exterior As String
        Public Property strnumerocuenta As String
        Public Property strclabe As String
        ''' <summary>
        ''' These are four Integers, like the four that GuardaClienteAreasV8 sends last.
        ''' </summary>
        Public Property premium As Integer
        Public Property magna As Integer
        Public Property diesel As Integer
        Public Property marino As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ClientesCiudades
        Public Property intCiudad As Integer
        Public Property nombre As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ClientesCondiciones
        Public Property intCondicion As Integer
        Public Property nombre As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ClientesVendedores
        Public Property intid As Integer
        Public Property nombre As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ClientesZonaCobranza
        Public Property intid As Integer
        Public Property nombre As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsCalendarioUnidades
        Public Property Fecha As Date
        Public Property intVehiculo As Integer
        Public Property strEconomico As String
        Public Property strDescripcion As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsDatosNotaCredito
        Public Property nombre_nota As String
        Public Property monto_nota As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsDireccionesEntrega
        Public Property intID As Integer
        Public Property lngCliente As Integer
        Public Property strNombreCorto As String
        Public Property strCalle As String
        Public Property strNoInterior As String
        Public Property strNoExterior As String
        Public Property strColonia As String
        Public Property strMunicipio As String
        Public Property strEstado As String
        Public Property strPais As String
        Public Property strLocalidad As String
        Public Property strReferencia As String
        Public Property intActivo As Integer
        Public Property strCodigoPostal As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryKMSPEMEX
        Public Property intID As Integer
        ''' <summary>
        ''' intKMS is a Double, so a value read here and sent back as a Decimal argument needs CDec.
        ''' </summary>
        Public Property intKMS As Double
        Public Property dblImporteM3 As Double
        Public Property dblImporteLitro As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsSaldosConsignacion
        Public Property Capacidad As Double
        Public Property cliente As String
        Public Property PesosXFacturar As Double
        Public Property Precio As Double
        Public Property ultima_factura As String
        Public Property ultima_remision As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsTiposClientes
        Public Property Tipo As Integer
        Public Property strTipo As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsTurnosEntrega
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Combustibles
        Public Property intCombustible As Integer
        Public Property strDescripcion As String
        Public Property activo As String
        Public Property strDescripcionPemex As String
        Public Property dblprecio As Double
        Public Property dblieps As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ComprasPemex
        Public Property numeroremision As String
        Public Property numerofactura As String
        Public Property fechafactura As Date
        Public Property volumen As Double
        Public Property chofer As String
        Public Property clave As String
        Public Property fecha_reporte As String
        Public Property producto As String
        Public Property siic As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CondicionesKM
        Public Property id As Integer
        Public Property descripcion As String
        Public Property km_inicial As Double
        Public Property km_final As Double
        Public Property strcolor As String
        ''' <summary>
        ''' intActivo is a String in this class, so code comparing it must compare text or convert
        ''' it first.
        ''' </summary>
        Public Property intActivo As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CondicionesProfundidad
        Public Property id As Integer
        Public Property descripcion As String
        Public Property prof_inicial As Double
        Public Property prof_final As Double
        Public Property strcolor As String
        Public Property intActivo As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ConsultaCancelacionesFacturas
        Public Property strnombrefiscal As String
        Public Property dbltotal As Double
        Public Property datfecha As Date
        ''' <summary>
        ''' numerocliente is a Double. Converting it to the Integer client arguments used elsewhere
        ''' needs CInt, which rounds halves to even.
        ''' </summary>
        Public Property numerocliente As Double
        Public Property correo_cliente As String
        Public Property remision As Integer
        Public Property intTipoRemision As Integer
        Public Property pagos_factura As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ConsultaLlantaXUnidad
        Public Property km As Double
        Public Property nollanta As Integer
        Public Property serie As String
        Public Property profundidad As Double
        Public Property color_km As String
        Public Property color_profundidad As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Dallavios
        Public Property intDallavio As Integer
        Public Property strDescripcion As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Estados
        Public Property intEstado As Integer
        Public Property strDescripcion As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EstatusLlantas
        Public Property intEstatus As Integer
        Public Property Descripcion As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EstatusPedidos
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EstatusRemision
        Public Property intEstatus As Integer
        Public Property Descripcion As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EstructuraPrecio
        Public Property partida As Integer
        Public Property descripcion As String
        Public Property cantidad As Double
        Public Property precio As Double
        Public Property ieps As Double
        Public Property precio_siniva As Double
        Public Property totaliva As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ExtraerFacturas
        Public Property rfcemisor As String
        Public Property serie As String
        Public Property folio As Integer
        Public Property cancelado As Integer
        Public Property tipo_documento As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ExtraerFacturasSIO8
        Public Property rfcemisor As String
        Public Property serie As String
        Public Property folio As Integer
        Public Property cancelado As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturacionXRemision
        Public Property partida As Integer
        Public Property descripcion As String
        Public Property unidad As String
        Public Property cantidad As Double
        Public Property precio As Double
        Public Property ieps As Double
        Public Property iva As Double
        Public Property precio_siniva As Double
        Public Property totaliva As Double
        Public Property subtotal As Double
        Public Property retencion As Double
        Public Property accion As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaNotaCredito
        Public Property strLetrafolio As String
        Public Property dblFactura As Double
        Public Property datFecha As Date
        Public Property dblTotal As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Facturas
        Public Property serie As String
        Public Property factura As Integer
        Public Property fecha As Date
        Public Property total As Double
        Public Property direccion As String
        Public Property sellos As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Graficas_Tanques
        Public Property nombre As String
        Public Property tipo As String
        Public Property cantidad As Double
        Public Property color As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Grupos
        Public Property ID As Integer
        Public Property NOMBRE As String
        Public Property PERMISOS As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class HistoricoLlanta
        Public Property descripcion As String
        Public Property vehiculo As String
        Public Property posicion As String
        Public Property km As Double
        ''' <summary>
        ''' precio is an Integer, while km, meses and profundidad are Doubles.
        ''' </summary>
        Public Property precio As Integer
        Public Property meses As Double
        Public Property profundidad As Double
        Public Property fecha_alta As Date
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ITLOG
        Public Property ID_REGISTRO As Integer
        Public Property NOMBRE_SITIO As String
        Public Property NUMERO_BOMBA As String
        Public Property FECHA_TRANSACCION As Date
        Public Property ID_CONDUCTOR As String
        Public Property ID_CONDUCTOR1 As String
        Public Property NUMERO_VEHICULO As String
        Public Property VEHICULO_REGISTRADO As String
        Public Property DATO_ENTRADA1 As String
        Public Property ID_REMISION As String
        Public Property LITROS_SURTIDOS As Double
        Public Property LITROS_REMISION As Double
        Public Property DIFERENCIA_LITROS As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Lectura
        Public Property intInicial As Integer
        Public Property intFinal As Integer
        Public Property intLectura As Integer
        Public Property intActivo As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LetraFolios
        Public Property letrafolio As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ListadoFacturas
        Public Property intempresa As Integer
        Public Property strempresa As String
        Public Property fecha As Date
        Public Property inttipoconsumo As Integer
        Public Property strtipoconsumo As String
        Public Property strletrafolio As String
        Public Property dblfactura As Double
        Public Property cliente As String
        Public Property subtotal As Double
        Public Property montoiva As Double
        Public Property total As Double
        Public Property saldopendiente As Double
        Public Property estatus As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ListadoFacturasPEMEX
        Public Property serie As String
        Public Property folio As Integer
        Public Property fecha As Date
        Public Property cliente As String
        Public Property subtotal As Double
        Public Property montoiva As Double
        Public Property total As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ListaPedidos
        Public Property intDallavio As Integer
        Public Property intcliente As Integer
        Public Property nombre_cliente As String
        Public Property intArea As Integer
        Public Property nombre_sucursal As String
        ''' <summary>
        ''' intLitros is a Double, so fractional litres survive here.
        ''' </summary>
        Public Property intLitros As Double
        Public Property intProducto As Integer
        Public Property nombre_producto As String
        Public Property datFechaSolicitadaEntrega As Date
        Public Property strDomicilioentrega As String
        Public Property strcomentario As String
        Public Property IEPS As Double
        Public Property PRECIO As Double
        Public Property intfolio As Integer
        Public Property intestatus As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Llantas
        Public Property intEstatus As Integer
        Public Property intLlanta As Integer
        Public Property strDescripcion As String
        Public Property strSerie As String
        Public Property nombre_modelo As String
        Public Property nombre_marca As String
        Public Property nombre_medida As String
        Public Property intModelo As Integer
        Public Property intMarca As Integer
        Public Property intMedida As Integer
        Public Property intKM As Double
        Public Property dblProfundidad As Double
        Public Property strObservacion As String
        Public Property intCosto As Integer
        Public Property datFechaRegistro As Date
        Public Property activo As String
        Public Property nombre_estatus As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Login
        Public Property intDallavio As Integer
        Public Property intusuario As Integer
        Public Property strusuario As String
        Public Property strdallavio As String
        Public Property nombre_usuario As String
        Public Property telefono As String
        ''' <summary>
        ''' idgrupo is a String, while Menu_Permisos expects an Integer.
        ''' </summary>
        Public Property idgrupo As String
        Public Property correo_envio As String
        Public Property correo_password As String
        Public Property correo_puerto As String
        Public Property correo_titulo As String
        Public Property correo_host As String
        Public Property correos_copia As String
        Public Property SIIC As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Mantenimientos
        Public Property intMantenimiento As Integer
        Public Property intDallavio As Integer
        Public Property intunidad As Integer
        Public Property datfecha As Date
        Public Property strDescripcion As String
        Public Property strCliente As String
        Public Property strComentario As String
        Public Property strTipoMantenimiento As String
        Public Property dblTotal As Double
        Public Property intActivo As Integer
        Public Property intCliente As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class MarcasLlantas
        Public Property id As Integer
        Public Property descripcion As String
        Public Property intActivo As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class MedidaLlanta
        Public Property id As Integer
        Public Property descripcion As String
        Public Property intActivo As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Menu
        Public Property intID As Integer
        Public Property strNombre As String
        ''' <summary>
        ''' The element name is taken from strOnjeto exactly as spelled, so any rename changes which
        ''' element fills it.
        ''' </summary>
        Public Property strOnjeto As String
        Public Property intPadre As Integer
        Public Property strFormulario As String
        Public Property intOrden As Integer
        Public Property intActivo As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ModelosLlantas
        Public Property id As Integer
        Public Property descripcion As String
        Public Property intActivo As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Operadores
        Public Property id As Integer
        Public Property nombre As String
        Public Property paterno As String
        Public Property materno As String
        Public Property nomina As String
        Public Property fecha_ingreso As Date
        Public Property intActivo As String
        Public Property sueldo As Double
        Public Property curp As String
        Public Property rfc As String
        Public Property observacion As String
        Public Property intvehiculo As Integer
        Public Property vehiculo As String
        Public Property planta As String
        Public Property fecha_reporte As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Pedidos_Programados
        Public Property intfolio As Integer
        Public Property nombre_cliente As String
        Public Property nombre_sucursal As String
        Public Property nombre_producto As String
        Public Property intLitros As Double
        Public Property datFechaSolicitadaEntrega As Date
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PeriodoPermisos
        ''' <summary>
        ''' Twelve Integers, one per month, in the same order as mes1 to mes12 in
        ''' GuardaPermisoCobranza.
        ''' </summary>
        Public Property permiso1 As Integer
        Public Property permiso2 As Integer
        Public Property permiso3 As Integer
        Public Property permiso4 As Integer
        Public Property permiso5 As Integer
        Public Property permiso6 As Integer
        Public Property permiso7 As Integer
        Public Property permiso8 As Integer
        Public Property permiso9 As Integer
        Public Property permiso10 As Integer
        Public Property permiso11 As Integer
        Public Property permiso12 As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Permisos
        Public Property ID As Integer
        Public Property OPCION As String
        Public Property PANTALLA As String
        Public Property PADRE As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PersonalMantenimiento
        Public Property id As Integer
        Public Property nombre As String
        Public Property paterno As String
        Public Property materno As String
        Public Property nomina As String
        Public Property fecha_ingreso As Date
        Public Property intActivo As String
        Public Property sueldo As Double
        Public Property curp As String
        Public Property rfc As String
        Public Property observacion As String
        Public Property intvehiculo As Integer
        Public Property vehiculo As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Pistoleos_x_remision
        Public Property id As Integer
        Public Property folio As String
        ''' <summary>
        ''' Element names come from these exact spellings, operaodr included. A renamed property
        ''' would stay Nothing on every item.
        ''' </summary>
        Public Property operaodr As String
        Public Property intoperador As Integer
        Public Property nombrecliente As String
        Public Property pozo As String
        Public Property litros As Double
        Public Property intcliente As Integer
        Public Property intpozo As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Pistoleos_x_Tanque
        Public Property intPistoleo As Integer
        Public Property strFolio As String
        Public Property datFecha As Date
        Public Property NombreCliente As String
        Public Property Tanque As String
        Public Property dblLitros As Double
        Public Property intCliente As Integer
        Public Property inttanque As Integer
        Public Property intActivo As Integer
        Public Property dbllitrosautorizados As Double
        Public Property unidad As String
        Public Property operador As String
        Public Property ticket As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Posiciones
        Public Property id As Integer
        Public Property descripcion As String
        Public Property tipo As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Pozos
        Public Property id As Integer
        Public Property nombre As String
        Public Property nombre_cliente As String
        Public Property intcliente As Integer
        Public Property valor As Double
        Public Property comision As Double
        Public Property activo As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Productos
        Public Property id As Integer
        Public Property descripcion As String
        Public Property nombre_unidad As String
        Public Property precio As Double
        Public Property ieps As Double
        Public Property ieps_acreditable As Double
        Public Property activo As String
        Public Property intunidad As Integer
        Public Property original As Integer
        Public Property impuesto_ambiental As Decimal
        Public Property factor_merma As Decimal
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Rellenos
        Public Property litros As Double
        Public Property intRelleno As Integer
        Public Property strTipo As String
        Public Property fecha As Date
        Public Property hora As String
        Public Property id_vehiculo As Integer
        Public Property strnoeconomico As String
        Public Property temperatura As Double
        Public Property inventario As Double
        Public Property sellos As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Remision
        ''' <summary>
        ''' FechaRegistro is a Date, while Dia, Mes and Anio give its parts again as Integers.
        ''' Nothing here keeps the two forms consistent.
        ''' </summary>
        Public Property FechaRegistro As Date
        Public Property Dia As Integer
        Public Property Mes As Integer
        Public Property Anio As Integer
        Public Property Cliente As String
        Public Property Dallavio As String
        Public Property Litros As Double
        Public Property Producto As String
        Public Property Unidad As String
        Public Property Sellos As String
        Public Property Operador As String
        Public Property Direccion As String
        Public Property TelefonoDallavio As String
        Public Property idRemision As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReporteAutoconsumos
        Public Property fecha As Date
        Public Property unidad As String
        Public Property descripcion As String
        Public Property pipa As Double
        Public Property tanque As Double
        Public Property operador As String
        Public Property min_odometro As Double
        Public Property max_odometro As Double
        Public Property odometro As Double
        Public Property litros As Double
        Public Property Precio As Double
        Public Property total As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReporteIVACobrado
        Public Property dblfactura As Double
        Public Property LF As String
        Public Property Documento As String
        Public Property lngCliente As Integer
        Public Property Cliente As String
        Public Property Fecha As Date
        Public Property Monto As Decimal
        Public Property IvaCobrado As Decimal
        Public Property TotalFact As Decimal
        Public Property IvaFact As Decimal
        Public Property DifIVA As Decimal
        Public Property MontoFlete As Decimal
        Public Property RetencionFlete As Decimal
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReporteListadoCobranza
        Public Property dblfactura As Double
        Public Property LF As String
        Public Property Documento As String
        Public Property lngCliente As Integer
        Public Property Cliente As String
        Public Property Fecha As Date
        Public Property Monto As Decimal
        Public Property strTipoCyC As String
        Public Property Tipo As String
        Public Property intBanco As Integer
        Public Property Banco As String
        Public Property Cheque As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReporteListadoCobranza_Mes
        Public Property dblfactura As Double
        Public Property LF As String
        Public Property Documento As String
        Public Property lngCliente As Integer
        Public Property Cliente As String
        Public Property Fecha As Date
        Public Property Monto As Decimal
        Public Property strTipoCyC As String
        Public Property Tipo As String
        Public Property intBanco As Integer
        Public Property Banco As String
        Public Property Cheque As String
        Public Property dblTotal As Decimal
        Public Property FechaMovto As Date
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReporteLlantas
        Public Property NOLLANTA As String
        Public Property MARCA As String
        Public Property MODELO As String
        Public Property MEDIDA As String
        Public Property SERIE As String
        ''' <summary>
        ''' Every ReporteLlantas field is a String, numbers included. KM and PROF must be parsed
        ''' before arithmetic, and sorting them as text puts "100" before "20".
        ''' </summary>
        Public Property KM As String
        Public Property PROF As String
        Public Property ESTATUS As String
        Public Property VEHICULO As String
        Public Property FECHA_REPORTE As String
        Public Property MESES_VIDA As String
        Public Property COSTO_MENSUAL As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReporteNotas_x_remision
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Reportes_graficos
        Public Property monto As Double
        Public Property texto As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReporteVentasXLitro
        Public Property factura As String
        Public Property fecha As Date
        Public Property cliente As String
        Public Property producto As String
        Public Property cantidad As Double
        Public Property precio As Double
        Public Property totalCIVA As Double
        Public Property TipoFac As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Resumen
        ''' <summary>
        ''' Nine Double totals; GuardaResumen sends the corresponding counters as Integers.
        ''' </summary>
        Public Property intCalibraciones As Double
        Public Property intMantenimiento As Double
        Public Property intOtrosVehiculos As Double
        Public Property intMantenimientosAutoconsumos As Double
        Public Property intCalibracionesAutoconsumos As Double
        Public Property intComprasOtros As Double
        ''' <summary>
        ''' The element name must match intTrapasosEntrada exactly as spelled.
        ''' </summary>
        Public Property intTrapasosEntrada As Double
        Public Property intDescargaCalibracion As Double
        Public Property intInventarioFisico As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ResumenMovimientos
        Public Property remisiones As Double
        Public Property remisiones_facturadas As Double
        Public Property remisiones_x_facturar As Double
        Public Property autoconsumos As Double
        Public Property ventas_itlog As Double
        Public Property autoconsumos_itlog As Double
        Public Property intGarza As Integer
        Public Property intInicial As Double
        Public Property intFinal As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RptIEPS
        Public Property strletrafolio As String
        Public Property dblfactura As Double
        Public Property dblprecioU As Double
        Public Property FechaFactura As Date
        Public Property fechaPago As Date
        Public Property mesfactura As Integer
        Public Property mespago As String
        Public Property intproducto As Integer
        Public Property LitrosDiesel As Double
        Public Property LitrosMagna As Double
        Public Property dblsubtotal As Double
        Public Property ieps As Double
        Public Property dbliepsdiesel As Double
        Public Property dbliepsmagna As Double
        Public Property intestatus As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SaldosCteDeptoArea
        Public Property SaldoFact As Double
        Public Property SaldoAnterior As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Salidas
        Public Property intSalida As Integer
        Public Property nombre_remision As String
        Public Property fecha_entrega As Date
        Public Property fecha_remision As Date
        Public Property litros As Double
        Public Property nombre_combustible As String
        Public Property nombre_cliente As String
        Public Property nombre_operador As String
        Public Property nombre_vehiculo As String
        Public Property estatus As String
        Public Property intOperador As Integer
        Public Property intMecanico As Integer
        Public Property intCombustible As Integer
        Public Property lectura_dispensario As Integer
        Public Property odometro As Double
        Public Property inttipoRemision As Integer
        Public Property intVehiculo As Integer
        Public Property intestatusremision As Integer
        Public Property strsellos As String
        Public Property strdireccion As String
        Public Property dblfactura As Double
        Public Property strletrafolio As String
        Public Property intcliente As Integer
        Public Property nombre_mecanico As String
        Public Property inttanque_destino As Integer
        Public Property nombre_tanquedestino As String
        ''' <summary>
        ''' dblieps, dblprecio, dblIVA and dblRetencionflete are Doubles. Monetary rounding is left
        ''' to the caller.
        ''' </summary>
        Public Property dblieps As Double
        Public Property dblprecio As Double
        Public Property dblIVA As Double
        Public Property dblRetencionflete As Double
        Public Property intTAD As Integer
        Public Property strTAD As String
        Public Property intPedido As Integer
        Public Property dblTotalPesosRemision As Double
        Public Property dblTotalPesosFacturados As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SIICS
        Public Property SIIC As String
        Public Property Nombre As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TADS
        Public Property intTAD As Integer
        Public Property Descripcion As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Tanques
        Public Property id As Integer
        Public Property descripcion As String
        Public Property capacidad As Double
        Public Property inventario As Double
        Public Property ubicacion As String
        Public Property intCliente As Integer
        Public Property strCliente As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TipoRemision
        Public Property id As Integer
        Public Property descripcion As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TiposPagos
        Public Property intTipoPago As Integer
        Public Property strnombre As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TiposVehiculo
        Public Property id As Integer
        Public Property descripcion As String
        ''' <summary>
        ''' The element name must match intnoLllanta exactly as spelled.
        ''' </summary>
        Public Property intnoLllanta As Integer
        Public Property intActivo As String
        Public Property intCapacidad As Integer
        Public Property dblKmXLitro As Double
        Public Property mostrar_WEB As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Unidades
        Public Property id As Integer
        Public Property descripcion As String
        Public Property intActivo As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Usuarios
        Public Property id As Integer
        Public Property nombre As String
        Public Property usuario As String
        Public Property contrasena As String
        Public Property strgrupo As String
        Public Property usuario_alta As String
        Public Property fecha_alta As Date
        Public Property intActivo As String
        Public Property intGrupo As Integer
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Variables_EES
        Public Property variable As String
        Public Property fecha As Date
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Vehiculos
        Public Property intVehiculo As Integer
        ''' <summary>
        ''' strEcnonmico here, and AUTITANQUE2 below, are matched by their exact spelling too.
        ''' </summary>
        Public Property strEcnonmico As String
        Public Property strDescripcion As String
        Public Property strModelo As String
        Public Property strMarca As String
        Public Property strPlacas As String
        Public Property intActivo As String
        Public Property intTipoVehiculo As Integer
        Public Property Tipo As String
        Public Property Serie As String
        Public Property Observacion As String
        Public Property no_llantas As Integer
        Public Property rendimiento As Double
        Public Property dblKilometraje As Double
        Public Property capacidad As Double
        Public Property capacidadtransporte As Double
        Public Property pemex As String
        Public Property TipoServicio As String
        Public Property itlog As String
        Public Property AUTOTANQUE1 As Integer
        Public Property AUTITANQUE2 As Integer
        Public Property planta As String
        Public Property fecha_reporte As String
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class VentasEntregaPEMEX
        Public Property cliente As String
        Public Property facturas As Integer
        Public Property subtotal As Double
        Public Property montoiva As Double
        Public Property total As Double
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class VentasXProducto
        Public Property producto As String
        Public Property cliente As String
        Public Property litros As Double
        Public Property total As Double
    End Class
    
End Namespace
