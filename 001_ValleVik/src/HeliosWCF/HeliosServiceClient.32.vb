' Client-side proxy for a remote service contract that gives each operation three calling styles:
' a blocking call, a Begin/End pair in the IAsyncResult pattern, and an event-based ...Async call.
' The blocking and Begin/End members pass straight through to the channel held by ClientBase. Each
' ...Async member gives ClientBase.InvokeAsync three delegates that work as a chain. The OnBegin
' adapter unpacks an Object array of arguments into the typed Begin call. The OnEnd adapter wraps
' the typed ReturnInfo into a one-element Object array, and the OnCompleted handler raises the
' matching ...Completed event. The order of values in the array built by each ...Async member must
' match the indices its OnBegin adapter reads, and the cached delegate fields are per-client state
' shared by every async call of the same operation.
Namespace HeliosWCF
Partial Public Class HeliosServiceClient
    Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
    Implements ValleVik.HeliosWCF.IHeliosService

    ''' <summary>
    ''' Event-based start of the command-status request. The three delegates are created on the
    ''' first call and kept in fields, so later calls on the same client reuse them. SessionID and
    ''' MsgID reach the Begin adapter as elements 0 and 1 of the Object array.
    ''' </summary>
    Public Overloads Sub hwsGetCommandStatusAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal userState As Object)
        If (Me.onBeginhwsGetCommandStatusDelegate Is Nothing) Then
            Me.onBeginhwsGetCommandStatusDelegate = AddressOf Me.OnBeginhwsGetCommandStatus
        End If
        If (Me.onEndhwsGetCommandStatusDelegate Is Nothing) Then
            Me.onEndhwsGetCommandStatusDelegate = AddressOf Me.OnEndhwsGetCommandStatus
        End If
        If (Me.onhwsGetCommandStatusCompletedDelegate Is Nothing) Then
            Me.onhwsGetCommandStatusCompletedDelegate = AddressOf Me.OnhwsGetCommandStatusCompleted
        End If
        ' InvokeAsync returns at once. It calls the Begin delegate now and the End delegate when
        ' the reply arrives. It then posts the completed delegate, with an
        ' InvokeAsyncCompletedEventArgs, to the synchronization context that was current when this
        ' line ran. A call started on a UI thread therefore raises its event back on that thread.
        MyBase.InvokeAsync(Me.onBeginhwsGetCommandStatusDelegate, New Object() {SessionID, MsgID}, Me.onEndhwsGetCommandStatusDelegate, Me.onhwsGetCommandStatusCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking call: the calling thread waits until the service replies, and the ReturnInfo comes
    ''' back directly. Faults and communication errors are thrown here as exceptions instead of
    ''' being reported through an event.
    ''' </summary>
    Public Function hwsGetRepositoryCommands(ByVal SessionID As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositoryCommands
        Return MyBase.Channel.hwsGetRepositoryCommands(SessionID, RepositoryID)
    End Function

    ''' <summary>
    ''' Begin half of the IAsyncResult pattern. The callback and asyncState go to the channel
    ''' unchanged, and the returned IAsyncResult must later be passed to
    ''' EndhwsGetRepositoryCommands. EditorBrowsable Advanced hides the member from the default
    ''' IntelliSense list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginhwsGetRepositoryCommands(ByVal SessionID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositoryCommands
        Return MyBase.Channel.BeginhwsGetRepositoryCommands(SessionID, RepositoryID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Finishes a call started by BeginhwsGetRepositoryCommands and returns its ReturnInfo. Errors
    ''' from the remote operation are thrown at this point, so code using the Begin/End pair must
    ''' handle exceptions around the End call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndhwsGetRepositoryCommands(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositoryCommands
        Return MyBase.Channel.EndhwsGetRepositoryCommands(result)
    End Function

    ''' <summary>
    ''' Adapter used by InvokeAsync. It must read the same positions that
    ''' hwsGetRepositoryCommandsAsync wrote: index 0 is SessionID and index 1 is RepositoryID.
    ''' Swapping either side would send the values to the wrong parameters without raising any
    ''' error.
    ''' </summary>
    Private Function OnBeginhwsGetRepositoryCommands(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' CType from Object to String lets Nothing through as Nothing. It throws
        ' InvalidCastException if an element holds a value that is not a String.
        Dim SessionID As String = CType(inValues(0), String)
        Dim RepositoryID As String = CType(inValues(1), String)
        Return Me.BeginhwsGetRepositoryCommands(SessionID, RepositoryID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Wrapping the single typed result as element 0 of an Object array lets InvokeAsync treat
    ''' every operation alike. This array later reaches the completed handler as e.Results.
    ''' </summary>
    Private Function OnEndhwsGetRepositoryCommands(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositoryCommands(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Runs after the End adapter, on the context InvokeAsync captured. The state parameter is the
    ''' InvokeAsyncCompletedEventArgs built by ClientBase.
    ''' </summary>
    Private Sub OnhwsGetRepositoryCommandsCompleted(ByVal state As Object)
        ' Visual Basic creates hwsGetRepositoryCommandsCompletedEvent as the hidden backing field
        ' of the event, and it is Nothing while no handler is attached. When no handler is
        ' attached, the reply is dropped silently, and so is any error.
        If (Not (Me.hwsGetRepositoryCommandsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation-specific event
            ' args. When the End call threw, Error holds that exception, so handlers should check
            ' Error before using the result.
            RaiseEvent hwsGetRepositoryCommandsCompleted(Me, New hwsGetRepositoryCommandsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload without caller state: it passes Nothing as userState. Handlers receiving several
    ''' concurrent replies started through this overload cannot tell them apart by UserState.
    ''' </summary>
    Public Sub hwsGetRepositoryCommandsAsync(ByVal SessionID As String, ByVal RepositoryID As String)
        Me.hwsGetRepositoryCommandsAsync(SessionID, RepositoryID, Nothing)
    End Sub

    ''' <summary>
    ''' Each delegate field is filled only on the first async call of this operation on this client.
    ''' The null check and assignment are not locked, but every path assigns the same method.
    ''' </summary>
    Public Sub hwsGetRepositoryCommandsAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal userState As Object)
        If (Me.onBeginhwsGetRepositoryCommandsDelegate Is Nothing) Then
            Me.onBeginhwsGetRepositoryCommandsDelegate = AddressOf Me.OnBeginhwsGetRepositoryCommands
        End If
        If (Me.onEndhwsGetRepositoryCommandsDelegate Is Nothing) Then
            Me.onEndhwsGetRepositoryCommandsDelegate = AddressOf Me.OnEndhwsGetRepositoryCommands
        End If
        If (Me.onhwsGetRepositoryCommandsCompletedDelegate Is Nothing) Then
            Me.onhwsGetRepositoryCommandsCompletedDelegate = AddressOf Me.OnhwsGetRepositoryCommandsCompleted
        End If
        ' SessionID then RepositoryID: this array order is the contract that
        ' OnBeginhwsGetRepositoryCommands reads by index.
        MyBase.InvokeAsync(Me.onBeginhwsGetRepositoryCommandsDelegate, New Object() {SessionID, RepositoryID}, Me.onEndhwsGetRepositoryCommandsDelegate, Me.onhwsGetRepositoryCommandsCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking command submission. All fourteen String arguments are passed to the channel in the
    ''' same order, and Par1 to Par10 are not checked or altered on the client side.
    ''' </summary>
    Public Function hwsNewCommand(ByVal SessionID As String, ByVal CmdID As String, ByVal UnitID As String, ByVal Schedule As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewCommand
        Return MyBase.Channel.hwsNewCommand(SessionID, CmdID, UnitID, Schedule, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10)
    End Function

    ''' <summary>
    ''' Begin half for command submission. It takes the same fourteen values plus callback and
    ''' asyncState, and pairs with EndhwsNewCommand.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginhwsNewCommand(ByVal SessionID As String, ByVal CmdID As String, ByVal UnitID As String, ByVal Schedule As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewCommand
        Return MyBase.Channel.BeginhwsNewCommand(SessionID, CmdID, UnitID, Schedule, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the ReturnInfo for a command started with BeginhwsNewCommand, and throws any error
    ''' from that remote call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndhwsNewCommand(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewCommand
        Return MyBase.Channel.EndhwsNewCommand(result)
    End Function

    ''' <summary>
    ''' Unpacks the fourteen-element array from hwsNewCommandAsync. Positions 0 to 3 are SessionID,
    ''' CmdID, UnitID and Schedule, and ParN sits at index N+3: Par1 is at 4 and Par10 is at 13. An
    ''' array shorter than fourteen would throw IndexOutOfRangeException here, during the Begin
    ''' step.
    ''' </summary>
    Private Function OnBeginhwsNewCommand(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0), String)
        Dim CmdID As String = CType(inValues(1), String)
        Dim UnitID As String = CType(inValues(2), String)
        Dim Schedule As String = CType(inValues(3), String)
        Dim Par1 As String = CType(inValues(4), String)
        Dim Par2 As String = CType(inValues(5), String)
        Dim Par3 As String = CType(inValues(6), String)
        Dim Par4 As String = CType(inValues(7), String)
        Dim Par5 As String = CType(inValues(8), String)
        Dim Par6 As String = CType(inValues(9), String)
        Dim Par7 As String = CType(inValues(10), String)
        Dim Par8 As String = CType(inValues(11), String)
        Dim Par9 As String = CType(inValues(12), String)
        Dim Par10 As String = CType(inValues(13), String)
        Return Me.BeginhwsNewCommand(SessionID, CmdID, UnitID, Schedule, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10, callback, asyncState)
    End Function

    ''' <summary>
    ''' Puts the command result into element 0, matching the one-element shape every completed
    ''' handler in this class expects.
    ''' </summary>
    Private Function OnEndhwsNewCommand(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewCommand(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises hwsNewCommandCompleted only when a handler is attached. With no handler, the reply
    ''' and any error are discarded.
    ''' </summary>
    Private Sub OnhwsNewCommandCompleted(ByVal state As Object)
        If (Not (Me.hwsNewCommandCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            ' The handler receives this client as sender, plus the caller's userState. The
            ' userState is the only per-call value that links the event to the hwsNewCommandAsync
            ' call that started it.
            RaiseEvent hwsNewCommandCompleted(Me, New hwsNewCommandCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload that forwards with Nothing as userState. It is suited to one outstanding command at
    ''' a time, or to callers that do not need to match replies.
    ''' </summary>
    Public Sub hwsNewCommandAsync(ByVal SessionID As String, ByVal CmdID As String, ByVal UnitID As String, ByVal Schedule As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String)
        Me.hwsNewCommandAsync(SessionID, CmdID, UnitID, Schedule, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based command submission. The delegates are cached on first use, and the fourteen
    ''' arguments are packed into one Object array for InvokeAsync.
    ''' </summary>
    Public Sub hwsNewCommandAsync(ByVal SessionID As String, ByVal CmdID As String, ByVal UnitID As String, ByVal Schedule As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String, ByVal userState As Object)
        If (Me.onBeginhwsNewCommandDelegate Is Nothing) Then
            Me.onBeginhwsNewCommandDelegate = AddressOf Me.OnBeginhwsNewCommand
        End If
        If (Me.onEndhwsNewCommandDelegate Is Nothing) Then
            Me.onEndhwsNewCommandDelegate = AddressOf Me.OnEndhwsNewCommand
        End If
        If (Me.onhwsNewCommandCompletedDelegate Is Nothing) Then
            Me.onhwsNewCommandCompletedDelegate = AddressOf Me.OnhwsNewCommandCompleted
        End If
        ' The array literal fixes the positions OnBeginhwsNewCommand reads. Adding, removing or
        ' reordering a parameter needs the same change in both places, or values shift into
        ' neighbouring fields.
        MyBase.InvokeAsync(Me.onBeginhwsNewCommandDelegate, New Object() {SessionID, CmdID, UnitID, Schedule, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10}, Me.onEndhwsNewCommandDelegate, Me.onhwsNewCommandCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking trip deletion. It returns the service's ReturnInfo, and TripID is not checked on
    ''' the client.
    ''' </summary>
    Public Function hwsDelTrip(ByVal SessionID As String, ByVal TripID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelTrip
        Return MyBase.Channel.hwsDelTrip(SessionID, TripID)
    End Function

    ''' <summary>
    ''' Begin half for trip deletion; the returned IAsyncResult must be handed to EndhwsDelTrip.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginhwsDelTrip(ByVal SessionID As String, ByVal TripID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelTrip
        Return MyBase.Channel.BeginhwsDelTrip(SessionID, TripID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends a trip deletion started with BeginhwsDelTrip and throws any error the remote call
    ''' produced.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndhwsDelTrip(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelTrip
        Return MyBase.Channel.EndhwsDelTrip(result)
    End Function

    ''' <summary>
    ''' Reads SessionID from index 0 and TripID from index 1, the order used by hwsDelTripAsync.
    ''' </summary>
    Private Function OnBeginhwsDelTrip(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0), String)
        Dim TripID As String = CType(inValues(1), String)
        Return Me.BeginhwsDelTrip(SessionID, TripID, callback, asyncState)
    End Function

    ''' <summary>
    ''' A one-element result array, so the completed handler can pass e.Results straight to the
    ''' event args.
    ''' </summary>
    Private Function OnEndhwsDelTrip(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelTrip(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Runs on the captured context after the deletion finishes. It does nothing when
    ''' hwsDelTripCompleted has no subscribers.
    ''' </summary>
    Private Sub OnhwsDelTripCompleted(ByVal state As Object)
        If (Not (Me.hwsDelTripCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsDelTripCompleted(Me, New hwsDelTripCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Sub hwsDelTripAsync(ByVal SessionID As String, ByVal TripID As String)
        Me.hwsDelTripAsync(SessionID, TripID, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily creates the three delegates for trip deletion, then starts the call without blocking.
    ''' </summary>
    Public Sub hwsDelTripAsync(ByVal SessionID As String, ByVal TripID As String, ByVal userState As Object)
        If (Me.onBeginhwsDelTripDelegate Is Nothing) Then
            Me.onBeginhwsDelTripDelegate = AddressOf Me.OnBeginhwsDelTrip
        End If
        If (Me.onEndhwsDelTripDelegate Is Nothing) Then
            Me.onEndhwsDelTripDelegate = AddressOf Me.OnEndhwsDelTrip
        End If
        If (Me.onhwsDelTripCompletedDelegate Is Nothing) Then
            Me.onhwsDelTripCompletedDelegate = AddressOf Me.OnhwsDelTripCompleted
        End If
        ' SessionID and TripID go in the same order that OnBeginhwsDelTrip reads them.
        MyBase.InvokeAsync(Me.onBeginhwsDelTripDelegate, New Object() {SessionID, TripID}, Me.onEndhwsDelTripDelegate, Me.onhwsDelTripCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking fetch of one trip by TripID. The caller interprets the ReturnInfo it returns.
    ''' </summary>
    Public Function hwsGetTrip(ByVal SessionID As String, ByVal TripID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTrip
        Return MyBase.Channel.hwsGetTrip(SessionID, TripID)
    End Function

    ''' <summary>
    ''' Begin half for fetching a trip. The callback passed here runs when the channel finishes, not
    ''' on any captured context.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginhwsGetTrip(ByVal SessionID As String, ByVal TripID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTrip
        Return MyBase.Channel.BeginhwsGetTrip(SessionID, TripID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes BeginhwsGetTrip, returning the ReturnInfo or throwing the call's error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndhwsGetTrip(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTrip
        Return MyBase.Channel.EndhwsGetTrip(result)
    End Function

    ''' <summary>
    ''' Index 0 is SessionID and index 1 is TripID, as packed by hwsGetTripAsync.
    ''' </summary>
    Private Function OnBeginhwsGetTrip(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0), String)
        Dim TripID As String = CType(inValues(1), String)
        Return Me.BeginhwsGetTrip(SessionID, TripID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Wraps the fetched ReturnInfo as element 0 for InvokeAsync.
    ''' </summary>
    Private Function OnEndhwsGetTrip(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetTrip(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises hwsGetTripCompleted with the results, error, cancellation flag and user state from
    ''' ClientBase.
    ''' </summary>
    Private Sub OnhwsGetTripCompleted(ByVal state As Object)
        If (Not (Me.hwsGetTripCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsGetTripCompleted(Me, New hwsGetTripCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Sub hwsGetTripAsync(ByVal SessionID As String, ByVal TripID As String)
        Me.hwsGetTripAsync(SessionID, TripID, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based trip fetch. The delegate fields are filled once per client and reused.
    ''' </summary>
    Public Sub hwsGetTripAsync(ByVal SessionID As String, ByVal TripID As String, ByVal userState As Object)
        If (Me.onBeginhwsGetTripDelegate Is Nothing) Then
            Me.onBeginhwsGetTripDelegate = AddressOf Me.OnBeginhwsGetTrip
        End If
        If (Me.onEndhwsGetTripDelegate Is Nothing) Then
            Me.onEndhwsGetTripDelegate = AddressOf Me.OnEndhwsGetTrip
        End If
        If (Me.onhwsGetTripCompletedDelegate Is Nothing) Then
            Me.onhwsGetTripCompletedDelegate = AddressOf Me.OnhwsGetTripCompleted
        End If
        ' Starts the fetch; the result arrives later through hwsGetTripCompleted, not as a return
        ' value.
        MyBase.InvokeAsync(Me.onBeginhwsGetTripDelegate, New Object() {SessionID, TripID}, Me.onEndhwsGetTripDelegate, Me.onhwsGetTripCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking search by trip name. The Trip text is sent exactly as given, with no trimming or
    ''' pattern handling on the client.
    ''' </summary>
    Public Function hwsGetTripsByName(ByVal SessionID As String, ByVal Trip As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTripsByName
        Return MyBase.Channel.hwsGetTripsByName(SessionID, Trip)
    End Function

    ''' <summary>
    ''' Begin half of the name search; pair it with EndhwsGetTripsByName.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginhwsGetTripsByName(ByVal SessionID As String, ByVal Trip As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTripsByName
        Return MyBase.Channel.BeginhwsGetTripsByName(SessionID, Trip, callback, asyncState)
    End Function

    ''' <summary>
    ''' Finishes the name search and returns its ReturnInfo, or throws the remote error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndhwsGetTripsByName(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTripsByName
        Return MyBase.Channel.EndhwsGetTripsByName(result)
    End Function

    ''' <summary>
    ''' SessionID at index 0 and the name text at index 1, as packed by hwsGetTripsByNameAsync.
    ''' </summary>
    Private Function OnBeginhwsGetTripsByName(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0), String)
        Dim Trip As String = CType(inValues(1), String)
        Return Me.BeginhwsGetTripsByName(SessionID, Trip, callback, asyncState)
    End Function

    ''' <summary>
    ''' Places the search result in a one-element array for the completed handler.
    ''' </summary>
    Private Function OnEndhwsGetTripsByName(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetTripsByName(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises hwsGetTripsByNameCompleted on the captured context when at least one handler is
    ''' attached.
    ''' </summary>
    Private Sub OnhwsGetTripsByNameCompleted(ByVal state As Object)
        If (Not (Me.hwsGetTripsByNameCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsGetTripsByNameCompleted(Me, New hwsGetTripsByNameCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Sub hwsGetTripsByNameAsync(ByVal SessionID As String, ByVal Trip As String)
        Me.hwsGetTripsByNameAsync(SessionID, Trip, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based name search using lazily cached delegates.
    ''' </summary>
    Public Sub hwsGetTripsByNameAsync(ByVal SessionID As String, ByVal Trip As String, ByVal userState As Object)
        If (Me.onBeginhwsGetTripsByNameDelegate Is Nothing) Then
            Me.onBeginhwsGetTripsByNameDelegate = AddressOf Me.OnBeginhwsGetTripsByName
        End If
        If (Me.onEndhwsGetTripsByNameDelegate Is Nothing) Then
            Me.onEndhwsGetTripsByNameDelegate = AddressOf Me.OnEndhwsGetTripsByName
        End If
        If (Me.onhwsGetTripsByNameCompletedDelegate Is Nothing) Then
            Me.onhwsGetTripsByNameCompletedDelegate = AddressOf Me.OnhwsGetTripsByNameCompleted
        End If
        ' The Object array order here must stay SessionID then Trip to match the adapter.
        MyBase.InvokeAsync(Me.onBeginhwsGetTripsByNameDelegate, New Object() {SessionID, Trip}, Me.onEndhwsGetTripsByNameDelegate, Me.onhwsGetTripsByNameCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking trip creation. StartDate and EndDate are Strings, so the client does no date
    ''' parsing or range check; their format is whatever the caller supplies.
    ''' </summary>
    Public Function hwsNewTrip(ByVal SessionID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewTrip
        Return MyBase.Channel.hwsNewTrip(SessionID, Trip, StartDate, EndDate, UnitID, Note)
    End Function

    ''' <summary>
    ''' Begin half of trip creation, with the same six values plus callback and asyncState.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginhwsNewTrip(ByVal SessionID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewTrip
        Return MyBase.Channel.BeginhwsNewTrip(SessionID, Trip, StartDate, EndDate, UnitID, Note, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes trip creation and returns the ReturnInfo, or throws the call's error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndhwsNewTrip(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewTrip
        Return MyBase.Channel.EndhwsNewTrip(result)
    End Function

    ''' <summary>
    ''' Six positions: 0 SessionID, 1 Trip, 2 StartDate, 3 EndDate, 4 UnitID, 5 Note. They must
    ''' match the array built in hwsNewTripAsync.
    ''' </summary>
    Private Function OnBeginhwsNewTrip(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0), String)
        Dim Trip As String = CType(inValues(1), String)
        Dim StartDate As String = CType(inValues(2), String)
        Dim EndDate As String = CType(inValues(3), String)
        Dim UnitID As String = CType(inValues(4), String)
        Dim Note As String = CType(inValues(5), String)
        Return Me.BeginhwsNewTrip(SessionID, Trip, StartDate, EndDate, UnitID, Note, callback, asyncState)
    End Function

    ''' <summary>
    ''' Wraps the creation result as element 0.
    ''' </summary>
    Private Function OnEndhwsNewTrip(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewTrip(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises hwsNewTripCompleted if subscribed; without a subscriber, the creation result is lost.
    ''' </summary>
    Private Sub OnhwsNewTripCompleted(ByVal state As Object)
        If (Not (Me.hwsNewTripCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsNewTripCompleted(Me, New hwsNewTripCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Sub hwsNewTripAsync(ByVal SessionID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String)
        Me.hwsNewTripAsync(SessionID, Trip, StartDate, EndDate, UnitID, Note, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based trip creation; the three delegates are created once and reused.
    ''' </summary>
    Public Sub hwsNewTripAsync(ByVal SessionID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String, ByVal userState As Object)
        If (Me.onBeginhwsNewTripDelegate Is Nothing) Then
            Me.onBeginhwsNewTripDelegate = AddressOf Me.OnBeginhwsNewTrip
        End If
        If (Me.onEndhwsNewTripDelegate Is Nothing) Then
            Me.onEndhwsNewTripDelegate = AddressOf Me.OnEndhwsNewTrip
        End If
        If (Me.onhwsNewTripCompletedDelegate Is Nothing) Then
            Me.onhwsNewTripCompletedDelegate = AddressOf Me.OnhwsNewTripCompleted
        End If
        ' These six values fill indices 0 to 5 in the order OnBeginhwsNewTrip expects.
        MyBase.InvokeAsync(Me.onBeginhwsNewTripDelegate, New Object() {SessionID, Trip, StartDate, EndDate, UnitID, Note}, Me.onEndhwsNewTripDelegate, Me.onhwsNewTripCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking trip update. It takes the same fields as hwsNewTrip plus TripID in second position,
    ''' which shifts every later argument by one in the async path.
    ''' </summary>
    Public Function hwsSetTrip(ByVal SessionID As String, ByVal TripID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetTrip
        Return MyBase.Channel.hwsSetTrip(SessionID, TripID, Trip, StartDate, EndDate, UnitID, Note)
    End Function

    ''' <summary>
    ''' Begin half of the trip update; pair it with EndhwsSetTrip.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginhwsSetTrip(ByVal SessionID As String, ByVal TripID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetTrip
        Return MyBase.Channel.BeginhwsSetTrip(SessionID, TripID, Trip, StartDate, EndDate, UnitID, Note, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes the trip update, returning its ReturnInfo or throwing the remote error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndhwsSetTrip(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetTrip
        Return MyBase.Channel.EndhwsSetTrip(result)
    End Function

    ''' <summary>
    ''' Seven positions. Because TripID sits at 1, Trip moves to 2 and Note to 6, whereas
    ''' OnBeginhwsNewTrip reads Note at 5. Copying one adapter into the other without adjusting
    ''' indices would misplace every field after SessionID.
    ''' </summary>
    Private Function OnBeginhwsSetTrip(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0), String)
        Dim TripID As String = CType(inValues(1), String)
        Dim Trip As String = CType(inValues(2), String)
        Dim StartDate As String = CType(inValues(3), String)
        Dim EndDate As String = CType(inValues(4), String)
        Dim UnitID As String = CType(inValues(5), String)
        Dim Note As String = CType(inValues(6), String)
        Return Me.BeginhwsSetTrip(SessionID, TripID, Trip, StartDate, EndDate, UnitID, Note, callback, asyncState)
    End Function

    ''' <summary>
    ''' Wraps the update result in a one-element array.
    ''' </summary>
    Private Function OnEndhwsSetTrip(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetTrip(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises hwsSetTripCompleted on the context captured when hwsSetTripAsync was called.
    ''' </summary>
    Private Sub OnhwsSetTripCompleted(ByVal state As Object)
        If (Not (Me.hwsSetTripCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsSetTripCompleted(Me, New hwsSetTripCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Sub hwsSetTripAsync(ByVal SessionID As String, ByVal TripID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String)
        Me.hwsSetTripAsync(SessionID, TripID, Trip, StartDate, EndDate, UnitID, Note, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based trip update; the delegates are cached in fields on first use.
    ''' </summary>
    Public Sub hwsSetTripAsync(ByVal SessionID As String, ByVal TripID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String, ByVal userState As Object)
        If (Me.onBeginhwsSetTripDelegate Is Nothing) Then
            Me.onBeginhwsSetTripDelegate = AddressOf Me.OnBeginhwsSetTrip
        End If
        If (Me.onEndhwsSetTripDelegate Is Nothing) Then
            Me.onEndhwsSetTripDelegate = AddressOf Me.OnEndhwsSetTrip
        End If
        If (Me.onhwsSetTripCompletedDelegate Is Nothing) Then
            Me.onhwsSetTripCompletedDelegate = AddressOf Me.OnhwsSetTripCompleted
        End If
        ' The seven-element array must keep TripID second, matching OnBeginhwsSetTrip.
        MyBase.InvokeAsync(Me.onBeginhwsSetTripDelegate, New Object() {SessionID, TripID, Trip, StartDate, EndDate, UnitID, Note}, Me.onEndhwsSetTripDelegate, Me.onhwsSetTripCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking request for the course analysis report identified by ScheduleID. The report comes
    ''' back inside the ReturnInfo.
    ''' </summary>
    Public Function hwsGetCourseAnalysisReport(ByVal SessionID As String, ByVal ScheduleID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetCourseAnalysisReport
        Return MyBase.Channel.hwsGetCourseAnalysisReport(SessionID, ScheduleID)
    End Function

    ''' <summary>
    ''' Begin half of the report request; the IAsyncResult must later go to
    ''' EndhwsGetCourseAnalysisReport.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginhwsGetCourseAnalysisReport(ByVal SessionID As String, ByVal ScheduleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetCourseAnalysisReport
        Return MyBase.Channel.BeginhwsGetCourseAnalysisReport(SessionID, ScheduleID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the report request and returns its ReturnInfo, throwing any error from the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndhwsGetCourseAnalysisReport(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetCourseAnalysisReport
        Return MyBase.Channel.EndhwsGetCourseAnalysisReport(result)
    End Function

    ''' <summary>
    ''' SessionID at index 0 and ScheduleID at index 1.
    ''' </summary>
    Private Function OnBeginhwsGetCourseAnalysisReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0), String)
        Dim ScheduleID As String = CType(inValues(1), String)
        Return Me.BeginhwsGetCourseAnalysisReport(SessionID, ScheduleID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Puts the report result in element 0 for the completed handler.
    ''' </summary>
    Private Function OnEndhwsGetCourseAnalysisReport(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetCourseAnalysisReport(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises hwsGetCourseAnalysisReportCompleted only when a handler is attached, copying the
    ''' state from ClientBase into the typed event args.
    ''' </summary>
    Private Sub OnhwsGetCourseAnalysisReportCompleted(ByVal state As Object)
        If (Not (Me.hwsGetCourseAnalysisReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsGetCourseAnalysisReportCompleted(Me, New hwsGetCourseAnalysisReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload without caller state: it calls the three-argument overload with Nothing as
    ''' userState.
    ''' </summary>
    Public Sub hwsGetCourseAnalysisReportAsync(ByVal SessionID As String, ByVal ScheduleID As String)
        Me.hwsGetCourseAnalysisReportAsync(SessionID, ScheduleID, Nothing)
    End Sub

End Class
End Namespace
