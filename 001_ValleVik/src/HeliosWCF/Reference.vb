' Wraps the outcome of asynchronous calls in 46 AsyncCompletedEventArgs subclasses that are
' identical apart from their names. Each class keeps the Object array handed to its constructor.
' The base class stores the error, the cancellation flag and the user state. Whoever completes a
' call builds that array and constructs the matching class, and a handler then reads Error or
' Cancelled, or goes straight to Result. Result first runs the base class check, which throws when
' the call failed or was cancelled. Only after that does it cast element 0 of the array to
' ReturnInfo.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    ''' <summary>
    ''' Holds the completion data for one asynchronous call and yields its first result as
    ''' ReturnInfo. DebuggerStepThrough makes the debugger step over its members, so an exception
    ''' from Result shows up at the caller's line.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Object array received from whoever completed the call. Result reads only element 0 and
        ''' ignores any further elements. The reference is kept rather than copied, so later changes
        ''' to the caller's array show through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Does no checking of its own. A Nothing or empty results array is accepted here and only
        ''' fails later, when Result is read on a call that neither failed nor was cancelled.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' VB requires the base constructor call to come first. It stores exception, cancelled
            ' and userState as Error, Cancelled and UserState, which RaiseExceptionIfNecessary
            ' reads back when Result is accessed.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only and computed on every access, so nothing is cached; reading it twice on a
        ''' failed call throws twice.
        ''' </summary>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Throws TargetInvocationException, with the original error as InnerException,
                ' when Error is set, or InvalidOperationException when Cancelled is True. The
                ' Error test runs first, so a call that is both failed and cancelled reports the
                ' error. Handlers that test Error and Cancelled first avoid these exceptions.
                Me.RaiseExceptionIfNecessary
                ' Worked case: results = {ri} with no error and no cancel returns ri, and results
                ' = {Nothing} returns Nothing without an exception. An element of another type
                ' throws InvalidCastException, an empty array IndexOutOfRangeException and a
                ' Nothing array NullReferenceException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the class above and differs only in its name. A handler therefore tells the
    ''' two kinds of completion apart by the argument type it receives, not by any field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' When the call was cancelled this line throws InvalidOperationException and the
                ' cast below never runs, so Result cannot hand back a value from a cancelled call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewVehicleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed through unchanged and comes back as UserState. That lets a handler
        ''' match this completion to the call that started it when several run at once.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Distinct from hwsNewVehicleCompletedEventArgs despite the near-identical name. The two share
    ''' no state and are not interchangeable as types.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewVehicle_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as is: with results = {ri, extra}, Result gives ri and extra
                ' is never looked at.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewVehicleBrandCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Per-instance field set once in the constructor and never reassigned, so each completion
        ''' object keeps its own array reference.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewVehicleModelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A failed call surfaces here as TargetInvocationException, and the underlying
                ' error is found under its InnerException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetVehicleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' There is no setter: the value is fixed by the array passed at construction, and callers
        ''' can only read it.
        ''' </summary>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetVehicle_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference directly. If the caller later writes a different object into
            ' element 0, Result returns that new object.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetVehicleBrandCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict On the Object element must be cast explicitly. CType
                ' succeeds when the element is a ReturnInfo or Nothing and otherwise throws
                ' InvalidCastException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetVehicleModelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Setting exception raises nothing at construction; the error stays dormant until Result
        ''' is read. Reading only Error or Cancelled never throws.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelRepositoryGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Example: with exception = ex and cancelled = False, Result throws
                ' TargetInvocationException whose InnerException is ex. results(0) is not touched,
                ' so even a Nothing results array causes no NullReferenceException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRepositoryGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Because the check above runs first, this indexing happens only for calls that
                ' completed normally. That is where an empty results array would fail with
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRepositoryGroupsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Declared as Object() so entries of any type can be carried; the one typed view onto it
        ''' is the Result property below.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewRepositoryGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each access repeats the error check and the cast, which costs little because it touches
        ''' a single element.
        ''' </summary>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetRepositoryGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is taken here, so reusing the same array for another completion would change
            ' what this object's Result returns.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelDriverCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Cancelled = True with no error gives InvalidOperationException here, even when
                ' results holds a valid ReturnInfo.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetDriverCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: with results = {ri}, exception = Nothing and cancelled = False, the
                ' check passes, results(0) is ri, and CType returns it typed as ReturnInfo.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetDriversCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' MyBase.New stores the three completion values; only the results array is this
            ' class's own state.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetDriversByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' If the element is some other object, for example a String, CType fails with
                ' InvalidCastException at this line rather than returning Nothing.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetDriversStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Both results and userState are stored without inspection. The class places no limit on
        ''' array length, but an array of length 0 fails when Result is read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewDriverCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The debugger steps over this check because of the class attribute, so a thrown
                ' TargetInvocationException appears to come from the line that read Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetDriverCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 is the only slot this class uses, so a longer array behaves the same as a
        ''' one-element array holding the same first item.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelMacroTxCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Argument order matches every class here: results, exception, cancelled, userState. The
        ''' same call pattern therefore constructs any of them.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element is returned as Nothing rather than rejected, so callers must
                ' test Result for Nothing before using it.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetMacroTxCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' When both Error and Cancelled are clear, this line returns without throwing;
                ' otherwise the read must be wrapped in a handler for the two exception types.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetMacrosTxCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is held for the lifetime of this object, so the objects it contains stay
            ' reachable as long as these event arguments are referenced.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetMessagesTxCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is typed ReturnInfo, so the element is cast once here and callers receive
                ' it without further conversion.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRepositoriesWithMdtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' cancelled is kept as given and exposed by the base class as Cancelled. When True, it
            ' turns any later Result read into InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewMacroTxCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Error takes priority over cancellation. With exception = ex and cancelled =
                ' True, the exception raised wraps ex rather than reporting a cancel.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetMacroTxCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing results array passes the constructor and fails here with
                ' NullReferenceException, but only when the call was neither failed nor cancelled.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetKmReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Nothing enforces that exception is Nothing when results is filled. Both can be supplied,
        ''' and the exception then keeps the result from being returned by Result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetPositionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Every read runs the check again, so a handler that reads Result in several places sees
        ''' the same exception each time for a failed call.
        ''' </summary>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTrackingGridShortCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: with results = {ri1, ri2}, Result returns ri1; no member of this class
                ' exposes the second entry.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTrackingGridCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeping the caller's array rather than a copy means construction costs one reference
            ' assignment whatever the array's size.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Separate type from hwsGetTrackingGridCompletedEventArgs with identical behaviour; a
    ''' parameter typed for one does not accept the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTrackingGrid_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' When Error is set, this throws TargetInvocationException, whose InnerException
                ' holds the value passed as exception to the constructor.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetRepositoryNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Converts the stored Object to ReturnInfo explicitly; with Option Strict On an
                ' implicit conversion from Object would not compile.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelFuelSupplyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A cancelled call yields InvalidOperationException here, a different type from
                ' the TargetInvocationException of a failed call, so handlers can tell the two
                ' apart by exception type.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetFuelConsumptionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor performs only assignments, so all checking of the completion is deferred
        ''' to the Result getter.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetFuelSupplyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: with results = {Nothing}, no error and no cancel, the check passes,
                ' CType(Nothing, ReturnInfo) yields Nothing, and Result returns Nothing.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetFuelSupplyByIntervalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field is private and has no accessor other than Result, so outside code sees
            ' only element 0.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetFuelSupplyByRepositoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Throws before the array is read whenever Error is set or Cancelled is True;
                ' otherwise execution falls through to the cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewFuelSupplyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState may be Nothing. It is only stored and returned as UserState, never read by
        ''' this class.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetFuelSupplyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' For a completed call, Result is exactly results(0) typed as ReturnInfo; the
                ' class applies no transformation to the value.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetParametersReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Both failure modes throw from here: TargetInvocationException when Error is set,
                ' InvalidOperationException when Cancelled is True.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUnitEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference assigned here is what Result indexes; nothing else in the class
            ' reads or writes it.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Built the same way as every class above: base-held error, cancel flag and user state, plus a
    ''' private results array read through Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUnitParametersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' InvalidCastException, IndexOutOfRangeException and NullReferenceException can
                ' only arise here, after the completion has passed the error and cancel check.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
End Namespace
