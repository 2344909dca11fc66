' Carries the outcome of asynchronous service calls to completion handlers. Each class pairs a raw
' result array with the error, cancellation flag and caller state kept by AsyncCompletedEventArgs.
' Every constructor first hands exception, cancelled and userState to the base class, then keeps a
' reference to the results array. Reading Result runs the base check before touching the array, so
' a failed or cancelled call surfaces as an exception instead of a value, and only then casts
' element 0 to ReturnInfo. The classes share no state; each instance holds only its own array and
' base fields, and the same construct-then-read order applies to all forty-six.
Imports System.ComponentModel
Imports System.ServiceModel


Namespace HeliosWCF
    
    ''' <summary>
    ''' Completion data for hwsGetUserRights; like every class in this namespace it exposes one
    ''' ReturnInfo through Result and inherits Error, Cancelled and UserState from the base class
    ''' unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUserRightsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the caller's array by reference, so later changes made through that same array
        ''' show through Result; nothing in this class writes to the field after construction.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the base call first; it stores exception, cancelled and
            ' userState, which RaiseExceptionIfNecessary reads later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Throws before the array is read: a non-null Error becomes a
                ' TargetInvocationException whose InnerException is that error, otherwise
                ' Cancelled = True becomes an InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is read; with results = {info} this returns info, and any further
                ' elements are ignored.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetUserLogByDate, with the same members and rules as the class above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUserLogByDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Error takes precedence over Cancelled: with exception set and cancelled = True,
                ' the reader gets the TargetInvocationException, not the
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' An empty array, results = {}, passes the base check when there is no error and
                ' then fails here with IndexOutOfRangeException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetUserLogByUser; Error and Cancelled can be read without throwing,
    ''' so a handler can inspect them before it touches Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUserLogByUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is made; the field and the caller's variable name the same array object.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' If results itself is Nothing, this line throws NullReferenceException, but only
                ' after the base check has found no error and no cancellation.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetUsersByStatus; hwsGetUsersByStatus_CompletedEventArgs below has an
    ''' identical body but is a separate type, so the two are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUsersByStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A successful call passes exception = Nothing and cancelled = False, the only combination
        ''' that lets Result reach the array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds for a ReturnInfo instance, yields Nothing for a Nothing
                ' element, and throws InvalidCastException for any other object, for example a
                ' String.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetUsersByStatus_; its Result follows the same error-first, index-0
    ''' rule as the unsuffixed class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUsersByStatus_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Declared without any property or setter over it, so the constructor is the only place in
        ''' this class that assigns it.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Runs on every read of Result, not once; after a cancelled call, reading the
                ' property twice throws twice.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsNewGroup; the single ReturnInfo in element 0 is the whole typed
    ''' result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState reaches the base UserState property untouched, which lets a handler match this
        ''' completion to the call that started it when several are pending.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing is cached: each read repeats the check and the cast, so if the array's
                ' owner replaces element 0 between reads, the second read returns the new object.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsNewGroupRight, built and read in the same order as the other classes
    ''' here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewGroupRightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' cancelled is stored even when exception is also set; the base check still reports
            ' the error first.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Because the error arrives wrapped in TargetInvocationException, code catching
                ' around Result must look at InnerException to see the original exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsNewUser; the class adds no members beyond the field, constructor and
    ''' Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No validation happens here: a null or empty results array is accepted and only fails
        ''' later, when Result is read after a successful call.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing}, exception = Nothing, cancelled = False gives
                ' Result = Nothing with no exception raised.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsNewUser_; its body matches hwsNewUserCompletedEventArgs line for
    ''' line, yet it is a distinct type, so a handler typed for one does not accept the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewUser_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' With cancelled = True and exception = Nothing this throws
                ' InvalidOperationException, and the array is never read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsNewUserGroup, one ReturnInfo plus the inherited status fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewUserGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' results(0) is evaluated before the cast, so a zero-length array fails with
                ' IndexOutOfRangeException rather than InvalidCastException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsSetGroup; the constructor and Result follow the same order as every
    ''' sibling class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored after the base constructor returns, so the error and cancellation state are
            ' in place before the array is.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A ReturnInfo reaches the caller only when Error is Nothing and Cancelled is
                ' False; every other path ends in an exception.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsSetUser, which exposes the same single ReturnInfo as the rest of the
    ''' namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' All four arguments are taken as given; none is checked or changed before being passed on
        ''' or stored.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Reading Error directly never throws; only this call turns a stored error into an
                ' exception, and only when Result is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsSetUser_; it has the same body as hwsSetUserCompletedEventArgs but a
    ''' separate type name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetUser_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Example: exception = a TimeoutException, cancelled = False; Result throws
                ' TargetInvocationException with that TimeoutException as InnerException.
                Me.RaiseExceptionIfNecessary
                ' The array length is never checked; a one-element array is the smallest input for
                ' which this line returns instead of throwing.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsSetUserPwd; the returned ReturnInfo is whatever object sits in
    ''' element 0, with no further processing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetUserPwdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeping the reference rather than a copy means the array passed in must not be
            ' reused for another call's results while this instance is still read.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' No conversion beyond the cast takes place; the returned object is the same
                ' instance stored in the array.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsDelCity, with one Result typed as ReturnInfo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelCityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception, cancelled and userState belong to the base class; this class keeps only
        ''' results.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {info}, exception = Nothing, cancelled = True; the base check
                ' throws InvalidOperationException, so info is never returned.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsDelCountry, identical in shape to the hwsDelCity class above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelCountryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Must stay ahead of the index access; if the two lines were swapped, a failed
                ' call with a null array would throw NullReferenceException instead of reporting
                ' the real error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsDelState, same single-result pattern.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelStateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field is private and has no other writer, so Result always reads the array given
            ' here.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A non-ReturnInfo element throws InvalidCastException here, which callers might
                ' confuse with the TargetInvocationException raised for a failed call.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetCitiesByState; Result returns one ReturnInfo, not a collection
    ''' typed by the class itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetCitiesByStateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor accepts cancelled = True together with a non-null exception; no
            ' argument combination is rejected.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {info, Nothing, Nothing}; only info at index 0 is cast and
                ' returned.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetCountries, following the same error-first read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetCountriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' UserState stays readable even when this throws, so a handler can still identify
                ' the failed call from the event arguments.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetRisks, one ReturnInfo behind the inherited status checks.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRisksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This assignment is the only state the derived class adds to the base event
            ' arguments.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read performs the same cast; callers that use the value several times can
                ' keep it in a local to avoid repeating the checks.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetStatesByCountry, same members as the other classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetStatesByCountryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' With exception = Nothing and cancelled = False this returns without effect, and
                ' the next line runs.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsNewCity; creation and reading follow the same fixed order as every
    ''' other class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewCityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' results = {Nothing} returns Nothing here; a caller that dereferences Result
                ' without a check gets a NullReferenceException of its own.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsNewCountry, holding one result array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewCountryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' results is stored as given; an array of any length, including zero, is accepted at this
        ''' point.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A cancellation flag alone is enough to block the read, even if a usable
                ' ReturnInfo was stored in the array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsNewState, same pattern as hwsNewCity and hwsNewCountry above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewStateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must hold a ReturnInfo or Nothing; any other content makes every read
                ' of Result throw.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsSetCity, exposing one ReturnInfo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetCityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class receives its three values before the derived field is set, so nothing
            ' derived is touched while the base is built.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Both possible exceptions come from the base class, not from this property, so
                ' their types are the same for every class in this namespace.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsSetCountry; Result is read-only and has no backing cache.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetCountryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {info}, no error, not cancelled; the cast returns info
                ' itself.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsSetState, same single-element read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetStateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing exception = Nothing and cancelled = False marks the call as successful as
            ' far as Result is concerned.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The check runs even if the array is empty, so a failed call always reports its
                ' error first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGISGeocoding; the geocoding outcome reaches the handler only as the
    ''' ReturnInfo in element 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGISGeocodingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is kept unchanged, so an array with several elements keeps all of them
            ' even though only one is read.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A null array, an empty array and a wrongly typed element each throw here, with
                ' NullReferenceException, IndexOutOfRangeException and InvalidCastException
                ' respectively.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGISMappingByCentre, same members and read order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGISMappingByCentreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Example: exception = Nothing, cancelled = True; this throws
                ' InvalidOperationException before index 0 is looked at.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGISMappingByCorners, a separate type with the same body as
    ''' hwsGISMappingByCentre.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGISMappingByCornersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast targets the class type, so no value conversion is attempted; an
                ' incompatible object fails rather than being converted.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGISMultiStopRouting; however many stops a request had, the result
    ''' here is still the one object in element 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGISMultiStopRoutingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only one array is stored, whatever its size; Result reads no element other than the
            ' first.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The error check covers every failure recorded before construction; nothing after
                ' construction updates Error or Cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGISRanking, same single-result shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGISRankingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {someString}; with no error this throws InvalidCastException,
                ' not TargetInvocationException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGISReverseGeocoding, following the shared pattern.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGISReverseGeocodingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does nothing beyond the base call and the field assignment, so creating
        ''' an instance never throws from this class's own code.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' An exception raised here leaves the instance unchanged; Error, Cancelled and
                ' results keep their values for later reads.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGISReverseRanking, a separate type with the same members as
    ''' hwsGISRanking.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGISReverseRankingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast result is returned directly; nothing is copied or transformed on the
                ' way out.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGISRouting, one ReturnInfo behind the base status checks.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGISRoutingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' After this line the instance is complete; no further initialisation is needed before
            ' Result is read.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Example: exception = an IOException; Result throws TargetInvocationException
                ' with InnerException set to that IOException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetAllRepositories; any listing is carried inside the single
    ''' ReturnInfo, since Result exposes no collection type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAllRepositoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {info}, no error, not cancelled; Result returns info on every
                ' read.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetAllRepositoriesTypes, same members as the class above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAllRepositoriesTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' cancelled and exception are stored independently; the base check decides later which
            ' one Result reports.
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
    ''' Completion data for hwsGetAllUnits, following the shared construct-then-read order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAllUnitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Without this check, a failed call whose array still held a ReturnInfo would look
                ' successful to the reader.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetAllUnitsReport, same single-element Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAllUnitsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is not inspected at construction, so a mismatch such as a wrongly typed
            ' element shows up only when Result is read.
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
    ''' Completion data for hwsGetAllRepositoriesByAccount, with the same error-first Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAllRepositoriesByAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 0 is fixed; no other position in the array is ever examined.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetRepository, one ReturnInfo per completion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRepositoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Every argument may be Nothing; the constructor stores such values without complaint, and
        ''' only reading Result can turn them into exceptions.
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
    ''' Completion data for hwsGetRepositoryUnits, a separate type with the shared body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRepositoryUnitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Example: exception = Nothing, cancelled = False, results = Nothing; this passes,
                ' and the next line throws NullReferenceException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetRepositories, same fields and property as its siblings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRepositoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Whatever array object is passed is the one read later; passing the same array to two
            ' instances makes both return the same element 0.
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
    ''' Completion data for hwsGetRepositoriesTypes, same single-result pattern.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRepositoriesTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned reference is shared with the array, so changes made through it are
                ' visible to anyone else holding that array.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetUnits, with Result typed as ReturnInfo like every other class
    ''' here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUnitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Cancellation blocks the result even when no error was recorded, so handlers
                ' should test Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for hwsGetUnitsReport, the last class in the namespace, with the same
    ''' members and rules as the rest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetUnitsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored once here and never replaced, so every later read of Result looks at this
            ' same array.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {info}, exception = Nothing, cancelled = False; the check
                ' passes and info is returned unchanged.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class
    
End Namespace
