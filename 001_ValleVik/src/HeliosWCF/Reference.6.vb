' Each class here carries the outcome of one asynchronous service call to the event handler that
' receives it. The constructor takes the raw result array together with any error, the
' cancellation flag and the caller's state object. It passes the last three to
' AsyncCompletedEventArgs and keeps the array itself. Every Result getter first calls
' RaiseExceptionIfNecessary, so a failed or cancelled call shows up as an exception rather than a
' value, and only then casts the first array element to ReturnInfo. All eighteen classes share
' this shape and differ only in name, so a change to one contract usually belongs in all of them.
Namespace HeliosWCF

    ''' <summary>
    ''' The attributes mark the class as tool-produced and make the debugger step over its members.
    ''' Stepping into Result therefore lands back in the calling handler rather than inside this
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsDelSystemRuleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the reply values in order, and only index 0 is ever read. Extra elements are
        ''' ignored, and an empty or Nothing array fails only when Result is read, not when the
        ''' object is built.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Nothing is validated here. The base class records exception, cancelled and userState,
        ''' and exposes them to the handler as Error, Cancelled and UserState.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is stored. Later changes the caller makes to that same
            ' array show through Result.
            Me.results = results
        End Sub

        ''' <summary>
        ''' This is the only way the handler gets the service reply. To avoid an exception, check
        ''' Error and Cancelled before reading it.
        ''' </summary>
        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, or
                ' InvalidOperationException when Cancelled is True. Error is checked first, so a
                ' call that both failed and was cancelled reports the failure.
                Me.RaiseExceptionIfNecessary()
                ' CType on a Nothing element returns Nothing, while an element of another type
                ' throws InvalidCastException. For example, results = {Nothing} gives Result =
                ' Nothing, but results = {"x"} throws.
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same contract as hwsDelSystemRuleCompletedEventArgs. Result is still typed ReturnInfo here,
    ''' so the handler gets no more specific type from this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsGetSystemFenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result is worked out again on every read. It rechecks Error and Cancelled and recasts
        ''' results(0), so each read of a failed call throws again.
        ''' </summary>
        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsGetSystemFencesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The plural name changes nothing here. Whatever the reply holds must arrive inside the
        ''' single ReturnInfo at index 0.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsGetSystemFencesAttributionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                ' Worked case: with Error set and results = {r}, this line throws before
                ' results(0) is reached, so r is never returned through Result.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A cancelled call with a well-formed array still throws on Result. The array only matters
    ''' when the call succeeded and was not cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsGetSystemRuleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsGetSystemRulesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                ' Because the failure comes wrapped, a handler looking for the service's own
                ' exception type must read InnerException of the TargetInvocationException.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsNewSystemFenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The field is private and is assigned only in the constructor, so each instance reports
        ''' one fixed reply for its lifetime.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is ReadOnly with no setter. A handler cannot swap in a different reply; that takes a
    ''' new instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsNewSystemFenceAttributionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsNewSystemRuleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' An array of length 1 is the smallest that avoids IndexOutOfRangeException here. A
        ''' zero-length array throws when Result is read.
        ''' </summary>
        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsSetSystemFenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' userState reaches the base class unchanged through UserState. When several calls are
        ''' pending, it lets a handler tell which one this completion belongs to.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsDelUnitCameraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The return type is written in full as ValleVik.HeliosWCF.ReturnInfo, even though this
        ''' class is declared in namespace HeliosWCF. All eighteen classes refer to the same type.
        ''' </summary>
        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Worked case: results = Nothing with no error and no cancellation passes the check on the
    ''' next-but-one line and then throws NullReferenceException at results(0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsGetRepositoryCamerasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same contract as the classes above. Only the class name tells handlers which operation
    ''' finished, so the name must match the event it is raised with.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsGetUnitCamerasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A reply for several repositories still comes back as one ReturnInfo taken from index 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsGetRepositoriesWithCamerasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The constructor keeps whatever array it is given, so any problem with the reply shape
    ''' appears only later, in the handler that reads Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsNewUnitCameraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The same failure order holds: Error first, then Cancelled, then the cast of results(0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsSetUnitCameraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Reading Error or Cancelled never throws. Only Result raises, so a handler can inspect a
    ''' failed call safely through those base properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsDelVehicleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as hwsDelVehicleCompletedEventArgs. The two differ only in name, so a handler
    ''' written for one needs only the event wiring changed to serve the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class hwsDelVehicleBrandCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValleVik.HeliosWCF.ReturnInfo
            Get
                ' Rechecked on every read, exactly as in the other seventeen classes.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ValleVik.HeliosWCF.ReturnInfo)
            End Get
        End Property
    End Class

End Namespace
