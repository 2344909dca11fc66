Option Strict On
Option Explicit On


' Completion event data of the Reference, Route, Telemetry and Vehicle operations, shaped as in Reference.vb.
Namespace HeliosWCF

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelRouteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the operation's return values as handed to the constructor; only element 0 is ever
        ''' read, by Result.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor keeps exception as Error, cancelled as Cancelled and userState
            ' as UserState, which RaiseExceptionIfNecessary consults later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Throws before results is touched: a TargetInvocationException wrapping Error
                ' when an exception was passed, otherwise an InvalidOperationException when
                ' cancelled. A failed call whose results is Nothing therefore never reaches the
                ' index below.
                Me.RaiseExceptionIfNecessary
                ' Example: results {r} with no error and not cancelled gives r; {Nothing} gives
                ' Nothing; an empty array throws IndexOutOfRangeException, and an element of
                ' another type throws InvalidCastException from the explicit CType that Option
                ' Strict requires.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Built like hwsDelRouteCompletedEventArgs but for hwsDelVehicleModel. The two attributes make
    ''' the debugger step over its members and tag the class with the tool named in GeneratedCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsDelVehicleModelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Stores results, exception, cancelled and userState without checking them; nothing here
        ''' ensures that results has an element.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' No result is cached, so each read of Result runs this check again and throws
                ' again while Error or Cancelled is set.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetAllRoutesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only the reference is stored, not a copy, so later changes to that array by its owner
        ''' show through Result.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The type is ReturnInfo here as in the other classes of this namespace, so it tells
        ''' nothing about what hwsGetAllRoutes itself returned.
        ''' </summary>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 0 only; any further entries in results are ignored.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsGetReferencesByRoute_; apart from its name it is laid out like the other
    ''' classes in this namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferencesByRoute_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Passing Nothing for results is accepted here. It only fails, with
        ''' NullReferenceException, when Result is read and no error or cancel was given.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' The base check looks at Error first, so cancellation decides the exception only
                ' when no error was passed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferencesByTypeAndCoordinatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The array may hold several values, but this class exposes just the first.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Example: built with exception Nothing and cancelled True, reading Result throws
                ' InvalidOperationException and results is never indexed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is a separate class from hwsGetReferencesByTypeAndCoordinatesCompletedEventArgs even
    ''' though the shape matches, and neither derives from the other. A handler must take the one
    ''' its event declares.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferencesByTypeAndCoordinates_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' CType on a Nothing element yields Nothing rather than throwing, so the caller
                ' still has to test the returned ReturnInfo.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferencesByTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' userState becomes the base UserState, letting a handler match this completion to the
        ''' call that started it.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Because the guard wraps the failure in a TargetInvocationException, the
                ' exception originally passed in is found in InnerException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferencesByType_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Assigned once in the constructor and never reassigned afterwards, though it is not
        ''' declared ReadOnly.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: results {a, b} returns a; b cannot be reached through this class.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsGetReferencesTypes. With DebuggerStepThrough, stepping into the
    ''' constructor or Result passes over them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetReferencesTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Get-only, so the payload can be read but not replaced after construction.
        ''' </summary>
        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is checked at run time, so a wrong element type surfaces here, at read
                ' time, and not when the object is built.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRouteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Order matters only in that the base state is set before results is stored; both are
        ''' fixed once construction ends.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Reading Result inside an error handler rethrows; inspect Error or Cancelled
                ' first to avoid that.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRouteItemsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Each instance keeps its own array reference; two instances can share one array if given
        ''' the same one.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Example: an exception e with cancelled True throws TargetInvocationException
                ' carrying e, not InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRouteWithItemsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' No argument is validated here; a bad results array only shows up when Result is read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as ReturnInfo, or Nothing if that slot is empty.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsGetRoutesByName, with the single-result layout used throughout this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetRoutesByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Safe access pattern for callers: if Error is Nothing and Cancelled is False, this
        ''' returns results(0) without throwing, provided the array is non-empty and holds a
        ''' ReturnInfo or Nothing.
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
    Public Class hwsGetRoutesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Private, so only Result can reach the stored values.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A cancelled completion gives no partial result here; the guard throws before any
                ' element is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsGetTelemetryByDriver. The type name ties it to that operation only; its
    ''' members match the others.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTelemetryByDriverCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Each read casts again; the cast does not change the stored object.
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
    Public Class hwsGetTelemetryComparisonCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The cancelled flag is passed straight through; this class never sets it on its own.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results {Nothing, r} returns Nothing, because index 1 is never
                ' consulted.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTelemetryLimitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Nothing prevents a zero-length array here; such an array throws IndexOutOfRangeException
        ''' from Result on a successful completion.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Guarding first means a failed operation reports its own error, not an indexing
                ' error from an empty or missing results.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetTelemetryWeightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Keeps the caller's userState as an opaque object; it is never read by this class.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A successful, non-cancelled completion returns the first stored value cast to
                ' ReturnInfo.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsGetVehicle; its Result behaves like that of
    ''' hwsGetVehiclesByIDCompletedEventArgs, yet the two types cannot be exchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehicleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Guard order: Error, then Cancelled, then the element read below.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesBrandsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reference to the caller's array, held until this object is released.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Re-entrant in effect: repeated reads raise the same kind of exception each time
                ' rather than clearing the state.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesByAccountIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The base class makes Error, Cancelled and UserState available as read-only properties.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' InvalidCastException results if element 0 holds any object that is not a
                ' ReturnInfo.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesByIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single field backing Result; it has no other reader.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A handler that only wants to log failures can read Error directly and never
                ' trigger this throw.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsGetVehiclesByPlate, constructed with one entry per operation output.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesByPlateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results {r} and no error returns r on every read, as the same stored
                ' element.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesColorsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The constructor only stores its inputs; all checking is deferred to Result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Throws InvalidOperationException when Cancelled is True and Error is Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Accepts a null exception, which means success unless cancelled is True.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Indexes 0 after the guard passes; a Nothing array fails here with
                ' NullReferenceException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesFuelsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The array is not copied, so it can still be changed by whoever passed it in.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Failure path: TargetInvocationException, whose InnerException is the exception
                ' given to the constructor.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsGetVehiclesModels, distinct from hwsDelVehicleModelCompletedEventArgs,
    ''' which reports a different operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesModelsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast fails at read time, not at construction, if element 0 is of the wrong type.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsGetVehiclesPlatesTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Like the other results fields, it stays private and is exposed only through Result.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Cancelled without an error leads to InvalidOperationException, so check
                ' Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewReferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' userState may be Nothing; it is kept as given for UserState.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Only the first output of the call is surfaced; nothing here exposes the rest of
                ' results.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsNewReferenceType; the layout is unchanged from its neighbours, only the
    ''' name differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewReferenceTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Each access re-evaluates Error and Cancelled, which cannot change after
                ' construction, so the outcome is stable.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A separate type from hwsNewReferenceCompletedEventArgs despite the similar name; handlers
    ''' for one cannot receive the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewReference_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives Nothing; an empty array throws IndexOutOfRangeException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewRouteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Stores the four inputs; the three handled by the base class cannot be changed later.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Rethrows on every read while failed or cancelled, with no caching of the
                ' exception or the result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsNewRouteItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' After this assignment the object holds its final state; there is no setter.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results {r, x} with exception Nothing and cancelled False gives r.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsSetReference, built on AsyncCompletedEventArgs for the error, cancel and
    ''' user-state handling.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetReferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' A supplied exception takes priority over the cancelled flag when the guard
                ' decides what to throw.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetReferenceTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The base constructor runs first, so Error, Cancelled and UserState are set before
        ''' results is stored.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The explicit CType is required under Option Strict On, because results holds
                ' Object.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Separate class from hwsSetReferenceCompletedEventArgs with an identical shape; the two
    ''' cannot be swapped where a handler expects one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetReference_CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Example: exception e and cancelled False throws TargetInvocationException, and e
                ' is found as its InnerException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetRouteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the outputs of hwsSetRoute; the class reads only the first of them.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the first element unchanged except for its static type.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsSetTelemetryLimits, the write counterpart by name to
    ''' hwsGetTelemetryLimitsCompletedEventArgs; the two share a layout but are distinct types.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetTelemetryLimitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                ' Guarded read: failures and cancellations surface as exceptions, never as a
                ' Nothing result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for hwsSetTelemetryWeight, laid out like the other classes in this namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class hwsSetTelemetryWeightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Inputs are taken as given; a results array with no element 0 fails only later, on a
        ''' successful read of Result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReturnInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results {r} with no error and not cancelled returns r; results {}
                ' throws IndexOutOfRangeException.
                Return CType(Me.results(0),ReturnInfo)
            End Get
        End Property
    End Class

End Namespace
