' Wraps the outcome of each asynchronous service operation in its own event-argument class derived
' from AsyncCompletedEventArgs. The event raiser passes four values to the constructor. The error,
' the cancelled flag and the caller state go to the base class, and the raw results array is kept
' here. Reading Result first runs the base check, which throws if the call failed or was
' cancelled. Only then does it cast the first array element to the declared type. The
' session-keeping and logout classes return Boolean; every other class returns ReturnInfo.
Imports System.ComponentModel


Namespace HeliosWCF
    
    ''' <summary>
    ''' Debugger step-through makes the debugger skip these members when stepping, so a breakpoint
    ''' placed inside them is the way to stop here. The generated-code attribute marks the members
    ''' as tool-produced for analysis tools.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesReferenceReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the operation's return values as delivered. Only index 0 is ever read, so any
        ''' further elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the results and the completion state together, so the object is complete once
        ''' built. No member offers a setter afterwards.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor keeps these as Error, Cancelled and UserState, and
            ' RaiseExceptionIfNecessary consults the first two later.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference itself, not a copy. Changes the creator makes to that
            ' array later show through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing is cached: every read repeats the check and the cast.
        ''' </summary>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Throws before the array is touched. A set Error raises
                ' TargetInvocationException, otherwise Cancelled raises InvalidOperationException.
                ' So a failed or cancelled call may carry a Nothing array without Result ever
                ' indexing it.
                Me.RaiseExceptionIfNecessary
                ' A Nothing array gives NullReferenceException here and an empty array gives
                ' IndexOutOfRangeException. An element that cannot convert to ReturnInfo gives
                ' InvalidCastException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesReferencesStatisticsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A handler that reads Result without first checking Error and Cancelled will
                ' throw whenever the call failed. Checking those properties first avoids the
                ' exception.
                Me.RaiseExceptionIfNecessary
                ' Example: results {r} with exception Nothing and cancelled False returns r. The
                ' same array with cancelled True never reaches this line.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesReferencesStatistics2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Typed as Object() so the array can carry any value; type safety comes only from the cast
        ''' in Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' exception is Nothing for a call that finished normally. Any non-Nothing value makes
        ''' every Result read throw, whatever results holds.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' userState plays no part in this check, so UserState stays readable even when
                ' Result throws.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesStatisticsYearCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Example: cancelled True, exception Nothing, results {r}. Result throws
        ''' InvalidOperationException, and r cannot be reached through this object.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No validation happens here; a wrong length or element type surfaces only when Result
            ' is read.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The first element is converted on each read, not once at construction.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesStatisticsMonthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is never exposed directly, so Result is the only read path and elements beyond
        ''' the first stay unseen.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' When both an exception and the cancelled flag were supplied, the exception wins.
                ' Error is checked first, so the caller gets TargetInvocationException rather than
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesStatisticsRouteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Apart from the array's contents, all four values are fixed here. A handler cannot change
        ''' what later handlers see through this object.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Code that catches TargetInvocationException around Result finds the exception
                ' originally passed to the constructor in InnerException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewScheduleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor accepts any combination of results and failure state. This check is what
        ''' stops a failed call from being read as a success.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Two reads return the same element unless the shared array was changed between
                ' them.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesArrivalDelayReasonsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field and the constructor parameter share a name, so Me is what makes this
            ' assign the field rather than the parameter to itself.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Must stay ahead of the index below. Without it, a failed call with a Nothing
                ' array would throw NullReferenceException instead of surfacing the real error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesArrivalDelaysCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState lets a handler match this completion to the call that started it when several
        ''' calls of the same operation overlap. It is handed on unchanged.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results {a, b} returns a; b is dropped.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesDelaysByDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' results may legitimately be Nothing when exception is set, because Result never indexes
        ''' the array in that case.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Repeated reads on a failed call throw a new TargetInvocationException wrapping
                ' the same inner exception each time.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesDelaysStatisticsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Construction never throws on bad results; the failure is deferred until Result is read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Conversion is through CType on Object, so an element already of type ReturnInfo
                ' passes straight through.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesDepartureDelayReasonsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, so subclasses and callers reach the values only via Result.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Cancellation takes effect only when no exception was given. Example: exception e
                ' with cancelled True throws TargetInvocationException wrapping e.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesDepartureDelaysCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class records exception and cancelled as given; nothing here reconciles them
        ''' with the contents of results.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The result sits at position 0 of the array.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesReferenceDelaysStatisticsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Not read until Result is requested, so a large array stays alive as long as this object
        ''' does.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' When neither Error nor Cancelled is set the check returns quietly and the cast
                ' goes ahead.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetScheduleArrivalDelayReasonCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' All values arrive through this single constructor; there is no parameterless
        ''' constructor.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' An element of the wrong runtime type fails here with InvalidCastException only
                ' after the error check has passed.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetScheduleDelayReasonsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Example: exception Nothing, cancelled False, results {r}: the object describes a
        ''' successful call and Result will return r.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Inherited from AsyncCompletedEventArgs. It uses the Error and Cancelled values
                ' stored by the base constructor call above.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetScheduleDepartureDelayReasonCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A cancelled call usually carries no meaningful results, and Result keeps such an array
        ''' unread.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the element itself; the array is left untouched.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelReferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Each argument is kept for the object's lifetime; none is consumed or cleared on read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Reading Error or Cancelled directly never throws; only this property enforces
                ' the check.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelReferenceTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Example: exception e, cancelled False, results Nothing: Result throws
        ''' TargetInvocationException wrapping e, never NullReferenceException.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A one-element array is enough; longer arrays work, but only index 0 is used.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The same four-argument order is used by every class here, so one raiser pattern fits all
        ''' of them.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' With the checks passed, a Nothing array here still fails, so a success must come
                ' with an array of at least one element.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReference_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Runs on every read, so a handler that catches the exception and reads again gets
                ' the same exception again.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferencesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores nothing beyond what is passed in; no state is shared between instances.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The value is produced lazily; nothing is converted until Result is read.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferences_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Because the reference is shared with the creator, two objects built from one array would
        ''' see each other's changes to it.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' UserState, unlike Result, is not guarded by this check.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferencesByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Example: results {Nothing}, no error: Result yields whatever CType makes of a Nothing
        ''' Object for ReturnInfo, without indexing errors.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Must come after the check; swapping the lines would index a possibly Nothing
                ' array on failed calls.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferencesByName_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception and cancelled are independent inputs, and either one alone is enough to block
        ''' Result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A handler that wants to treat cancellation silently should test Cancelled first,
                ' since this call turns it into an exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferencesByRouteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does no work beyond storing, so building the object costs nothing until
        ''' Result is read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is checked at run time; the Object() field gives no compile-time
                ' guarantee.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSubDomainsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Like its siblings, it exposes no extra members; Result, Error, Cancelled and UserState
        ''' are the full surface.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Example: Error Nothing, Cancelled False: no throw, and the next line returns the
                ' first element.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetHardwareListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' results is kept even when exception is set, but it is unreachable through Result in that
        ''' case.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Fails with IndexOutOfRangeException if a successful call supplied an empty
                ' array.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetServiceByProtocolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Nothing here checks that results has a first element; that is left to Result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The original exception is never rethrown as-is; it always arrives wrapped.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewDomainCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No copy of results is taken, so this object does not own the array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: after a cancelled call with results {r}, this line is never reached and
                ' r is never converted.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAuthenticationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The cancelled flag is recorded even when results holds a value, and that value is then
        ''' hidden behind the exception.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Same guard as elsewhere, so session-related failures surface through the same
                ' TargetInvocationException path.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsKeepSessionAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The first element is expected to be Boolean, but it is stored as Object like
            ' everywhere else.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' VB's CType from Object to Boolean turns a Nothing element into False and a
                ' string such as "True" into True. A value it cannot convert raises
                ' InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsLogoutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Example: results {True}, no error: Result returns True.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed call throws here instead of producing False, so False means the service
                ' actually answered False.
                Me.RaiseExceptionIfNecessary
                ' Example: results {Nothing} with no error returns False, so a missing value
                ' cannot be told apart from a real False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewExceptionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Back to a ReturnInfo result, same construction as the other non-Boolean classes.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Example: exception e and cancelled True together throw TargetInvocationException
                ' wrapping e, because the error wins.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Values are handed over once; later changes go only through the shared array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads only position 0; the array's length beyond one has no effect.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelGroupRightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception and cancelled pass straight to the base; this class keeps only the array
        ''' itself.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' When this throws, the value at index 0 is still held and can be observed through
                ' no member of the class.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Nothing ties results to exception; a success with an empty array is accepted here and
        ''' fails only on read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results {r1} returns r1 every time Result is read, provided no one
                ' replaces the element.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelUserGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Construction order does not matter to the base class, which never sees the array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' An InvalidOperationException from this line means the call was cancelled and no
                ' error was recorded.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState may be Nothing; it only echoes what the caller supplied.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Conversion happens only after the guard, so a cast failure here always points to
                ' an unexpected element type on an otherwise successful call.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetGroupRightsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Example: exception Nothing, cancelled False, results Nothing: construction succeeds, and
        ''' Result fails with NullReferenceException.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The guard covers only Error and Cancelled; it does not inspect the array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetGroupsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Each instance carries the outcome of exactly one completion.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler can read this repeatedly; each read converts again.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRightsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The shape matches every sibling, so a change to the pattern here would have to be
        ''' repeated in each class to stay consistent.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Skipping this line would let a handler read a result from a call that actually
                ' failed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Values arrive in the same positional order as the base constructor plus the leading
        ''' results array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results {x} where x is not a ReturnInfo: InvalidCastException once the
                ' checks pass.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUser_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Error takes precedence over Cancelled in this check.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUserGroupsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The last of the ReturnInfo-valued classes; construction stores the array and delegates
        ''' the rest.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' On a clean completion this returns without effect, and the first element is cast
                ' and returned.
                Me.RaiseExceptionIfNecessary
                ' Example: results {g}, no error, not cancelled: returns g converted to
                ' ReturnInfo.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
End Namespace
