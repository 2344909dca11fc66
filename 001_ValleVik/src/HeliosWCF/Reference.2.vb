' Packages the outcome of each asynchronous service call in its own completion-event argument
' type, one per operation, all built on AsyncCompletedEventArgs and all returning ReturnInfo. The
' code raising the completed event gives the constructor the reply array, any error, the cancel
' flag and the caller's state object. The error, flag and state object go to the base class, and
' the array is kept in a private field. Reading Result first lets the base class throw for a
' recorded error or a cancellation, and only after that casts the array's first element to
' ReturnInfo. All forty-five types have this same layout and differ only in name.
Namespace HeliosWCF
    
    ''' <summary>
    ''' Because of the step-through attribute, a debugger runs this class's members without stopping
    ''' in them when stepping into the constructor or the Result getter.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelTrackingAttributionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array passed in, by reference; only index 0 is ever read, so any further
        ''' elements are kept but ignored.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' VB requires the base constructor as the first statement; it records the error, the
            ' cancel flag and the state object that RaiseExceptionIfNecessary checks later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Runs before the array is touched. If an exception was recorded, it throws a
                ' TargetInvocationException with that exception as InnerException; if none was
                ' recorded but the call was cancelled, it throws InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Element 0 converts to ReturnInfo and Nothing stays Nothing; any other type
                ' throws InvalidCastException, and a Nothing or empty array fails here with
                ' NullReferenceException or IndexOutOfRangeException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTrackingAttributionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' New({info}, Nothing, False, tag) gives Result = info and UserState = tag; New(Nothing,
        ''' ex, False, tag) is also accepted, since results is only read after the error check.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The guard runs on every read, not just the first, so a handler that reads Result
                ' twice after a failure gets two exceptions; testing Error and Cancelled first
                ' avoids both.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTrackingAttributionsByRepositoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Written only in the constructor and never exposed directly, so Result is the only way
        ''' callers reach the returned data.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only the reference is stored, so a change the caller makes to the array afterwards
            ' is what Result will see.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled call with no error never reaches this line, because the check above
                ' throws first.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTrackingAttributionsByUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The userState argument passes through untouched, so a handler can tell which of several
        ''' pending calls this completion belongs to.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The order matters: with this line after the return, a failed call would surface
                ' as a cast or index error instead of its recorded exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewTrackingAttributionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception and cancelled arguments become the base class's Error and Cancelled
        ''' properties, which callers can test without triggering the throw in Result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' With exception = Nothing and cancelled = True, this throws
                ' InvalidOperationException and the array is never inspected.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAlertCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Typed as Object() so one storage shape fits any reply; the typed view comes only from
        ''' the cast in Result.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No validation happens here; a Nothing or empty array is accepted and only fails when
            ' Result is read after a successful completion.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {Nothing}, no error and no cancellation, Result returns Nothing
                ' without throwing.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAlertsOngoingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned by this class, so Result reads whatever
        ''' the caller's array holds at the time.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' When an exception is given and cancelled is True as well, the error wins: a
                ' TargetInvocationException is thrown, not the cancellation error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAlertsPendingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument shape as every other constructor in this namespace; only the class
        ''' name tells these events apart.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {ri, extra} and no error, Result yields ri and extra is ignored.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAlertsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array, exception, flag and state object all arrive together, once; nothing in this
        ''' class can change them after construction.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The thrown TargetInvocationException carries the original exception as
                ' InnerException, so handlers catching it should look there for the recorded
                ' cause.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetEventByMsgIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw reply items; a later edit by the caller to the array shows through Result
        ''' because only the reference was stored.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A Try around the Result read is needed only when Error and Cancelled were not
                ' checked first.
                Me.RaiseExceptionIfNecessary
                ' If element 0 holds a type other than ReturnInfo, the InvalidCastException comes
                ' at read time, not at construction.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetEventsByCoordinatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Passing exception = Nothing and cancelled = False marks a successful call; only then
        ''' does Result reach the array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty results array with no error throws IndexOutOfRangeException here, since
                ' index 0 does not exist.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetEventsByMsgIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' New(arr, Nothing, True, Nothing) builds an instance whose Cancelled is True; reading
        ''' Result then throws InvalidOperationException.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Nothing is cached: each read repeats both this check and the cast below.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetEventsReport1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One of three types that differ only by the digit in their names; this field is filled
        ''' only through the constructor below.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The check has to come before the array read; without it a failed call would hand
                ' back element 0 of whatever array was passed, as if it had succeeded.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetEventsReport2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Base construction captures the state object, exposed as UserState, before the results
        ''' field is set.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' With exception = ex and cancelled = False, Result throws a
                ' TargetInvocationException whose InnerException is ex.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetEventsReport3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Any combination of arguments is accepted; nothing ties a non-Nothing exception to an
        ''' empty or Nothing results array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The only point where this event's data turns from Object into ReturnInfo;
                ' callers never see the untyped array.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetEventStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' An Object() field does not depend on how many values a reply carries, though Result uses
        ''' only the first.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' It throws before the cast, so a handler that gets past this line can rely on the
                ' call having neither failed nor been cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewAlertNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' These parameters have no defaults; every construction supplies all four, with Nothing
        ''' accepted for results, exception and userState.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {"text"} and no error, this throws InvalidCastException, since a
                ' String is not a ReturnInfo.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetAlertFinalizedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' VB makes MyBase.New the first statement, so the field is set only once the base state
        ''' exists.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' It also throws after a cancellation even when results was filled, so a cancelled
                ' call's data cannot be read through Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetAlertOngoingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Takes exactly the array it is handed; nothing is cloned or trimmed.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Without first testing Error and Cancelled, a reader must catch
                ' TargetInvocationException and InvalidOperationException around this property.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetCommandByMsgIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array stays reachable for as long as anything holds this instance.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = Nothing, no error and no cancellation, indexing Nothing throws
                ' NullReferenceException here.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetCommandsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Its signature matches the other constructors here, and every place that builds this type
        ''' depends on it.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' With exception = Nothing, cancelled = False and results = {ri}, the check passes
                ' silently and Result yields ri.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetCommandsByMsgIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Building with userState = 7 makes UserState return 7 whether the call succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The base check reads only Error and Cancelled, never results, so an empty array
                ' with no error still gets past it.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetCommandsQueueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored even when exception is not Nothing, but then never read, because Result
            ' throws first.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is read, so a reply array with several items exposes just the first
                ' through this property.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetCommandsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Error, Cancelled and UserState come from the base class; this subclass adds only the
        ''' typed Result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Exceptions thrown here leave the Result getter uncaught; this class handles none
                ' of them.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetCommandStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' After New({ri}, Nothing, False, req), reading Result twice returns ri both times with no
        ''' side effects.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A wrong element type is reported only on read, so construction with it succeeds
                ' silently.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRepositoryCommandsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Plain reference assignment: the field and the caller's variable point at the same
            ' array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' With exception = ex and cancelled = True, Error is not Nothing, so the error
                ' path wins and TargetInvocationException is thrown.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewCommandCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private and read only by Result, so any further typed property would need its own read
        ''' of this array.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Stops callers from getting a half-valid Result: a recorded error or a
                ' cancellation turns the read into an exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelTripCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does nothing but store arguments, so it cannot fail on bad results; such
        ''' faults show later, in Result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {ri, Nothing}, the trailing Nothing is ignored and ri is
                ' returned.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTripCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' With cancelled = True and exception = Nothing, Error stays Nothing and Cancelled is True
        ''' for handlers that test before reading Result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A handler that ignores Error and reads Result at once turns every failed call
                ' into an exception thrown inside the handler.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTripsByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds whatever the caller supplied, including Nothing; no default array is created.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The property type sets the contract: every value leaving here is a ReturnInfo or
                ' Nothing.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewTripCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The cancelled flag is taken as given; this type never sets it itself.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Given an error ex and results = {ri}, ri is never returned, because this throws
                ' a TargetInvocationException wrapping ex first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetTripCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept so Result can unpack it later; the constructor itself never reads the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' When results(0) is Nothing and there is no error, Result is Nothing, so handlers
                ' must test it before use.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetCourseAnalysisReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' New({ri}, Nothing, False, Nothing) gives UserState = Nothing and Result = ri.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The getter runs the guard on each access, and there is no setter, so the result
                ' cannot be replaced through this type.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSpeedProfileReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Result relies on the field being set here; the base call and the assignment are both
        ''' needed.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A mismatched element type surfaces only here, as InvalidCastException, after the
                ' error and cancel checks have passed.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetStoppedTimeReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Each instance has its own field, so each event carries its own reply array.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A cancellation with no error throws InvalidOperationException, which a caller
                ' can catch separately from the error case.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTraveledDistanceReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' New(Nothing, Nothing, True, s) succeeds, Cancelled is True, and Result throws before it
        ''' ever touches the Nothing array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' While the array is unchanged, repeated reads yield the same element.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSpeedLimitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned last, because the base must be built first.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' With exception = ex and an empty results array, the throw here wraps ex, so the
                ' empty array never causes IndexOutOfRangeException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelScheduleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' New({ri}, ex, False, Nothing) keeps ri in the field, but Result never returns it, since
        ''' ex is recorded.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Only a first element of type ReturnInfo, or a type derived from it, gives a
                ' usable value; any other shape yields Nothing or an exception.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelSchedulesByDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Passing userState = "batch" makes UserState return it unchanged, even when Result
        ''' throws.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The check uses only the base-class state set by MyBase.New above, so it behaves
                ' the same for every type in this namespace.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelSchedulesByRepositoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' New({ri}, Nothing, False, Nothing) succeeds without a state object, and handlers then
        ''' see UserState as Nothing.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Without this line, a cancelled call with a filled array would return its first
                ' item as though it had succeeded.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetEmbeddedRoutesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The untyped array is the only data this type adds; Error, Cancelled and UserState live
        ''' in the base class.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' An element of type ReturnInfo or a derived type converts, and Nothing converts
                ' to Nothing.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesByDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The object keeps nothing beyond the four arguments; once built, it needs no other state.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A handler that checks e.Error Is Nothing AndAlso Not e.Cancelled first can be
                ' sure this line will not throw.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesByIntervalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Two calls give two instances, and each field holds its own reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' results(0) is read fresh on each access, so Result reflects the array's current
                ' first element.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetScheduleItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, so neither subclasses nor other code can replace it after construction.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The throw happens inside the getter, so any code that reads Result triggers it
                ' on failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetSchedulesListByDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' New({ri}, Nothing, False, key) gives Result = ri and UserState = key, as for every type
        ''' in this namespace.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Same guard as in every other type here: the error first, then the cancellation,
                ' then the array read below.
                Me.RaiseExceptionIfNecessary
                ' With results = {42} and no error, this throws InvalidCastException, because an
                ' Integer is not a ReturnInfo.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
End Namespace
