' Exposes the remote unit and account operations of a WCF service to callers, offering most of
' them in three styles: a blocking call, a Begin/End pair, and an event-based Async method with a
' Completed event. The blocking and Begin/End members forward straight to the channel that
' ClientBase opens. The Async methods lazily store three private delegates per operation and pack
' their arguments into an Object array for ClientBase.InvokeAsync. InvokeAsync calls OnBeginX to
' unpack the array and start the call, calls OnEndX to wrap the ReturnInfo reply, then hands the
' completion to OnXCompleted, which raises XCompleted. For each operation, the order in which the
' Async method packs arguments must match the indices its OnBegin method reads.
Option Strict On
Option Explicit On

Imports System

Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Finishes a call started with BeginhwsSetUnitDomain. The IAsyncResult must be the one
        ''' that Begin returned on this client. The channel blocks here if the reply has not arrived
        ''' yet, and rethrows any fault or communication error from the call. EditorBrowsable
        ''' Advanced hides the Begin/End pair from default IntelliSense lists, so the event-based
        ''' Async method is the one offered first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetUnitDomain(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetUnitDomain
            Return MyBase.Channel.EndhwsSetUnitDomain(result)
        End Function
        
        ''' <summary>
        ''' Serves as the begin callback that InvokeAsync calls with the Object array built in
        ''' hwsSetUnitDomainAsync. It turns the array back into typed arguments and starts the
        ''' channel call, passing InvokeAsync's own callback and state through untouched.
        ''' </summary>
        Private Function OnBeginhwsSetUnitDomain(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Option Strict On forbids an implicit Object-to-String narrowing, so each element
            ' needs an explicit CType. An element that is Nothing converts to Nothing. An element
            ' of another type would throw InvalidCastException, which cannot happen while the
            ' Async method packs only String values.
            Dim SessionID As String = CType(inValues(0),String)
            Dim DomainID As String = CType(inValues(1),String)
            Dim UnitID As String = CType(inValues(2),String)
            Return Me.BeginhwsSetUnitDomain(SessionID, DomainID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Serves as the end callback for InvokeAsync. ClientBase expects the reply as an Object
        ''' array, so the single ReturnInfo becomes element 0. If EndhwsSetUnitDomain throws, the
        ''' exception escapes here, and InvokeAsync reports it through the completed args' Error
        ''' instead of the Results array.
        ''' </summary>
        Private Function OnEndhwsSetUnitDomain(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetUnitDomain(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this method through the AsyncOperation it created when the call
        ''' started. Under a UI synchronization context, the event is therefore raised on the thread
        ''' that called hwsSetUnitDomainAsync, not on a WCF I/O thread.
        ''' </summary>
        Private Sub OnhwsSetUnitDomainCompleted(ByVal state As Object)
            ' Reads the event's backing delegate field, which VB names by appending Event to the
            ' event name. With no subscribers the field is Nothing, and the completion, including
            ' any error, is dropped silently.
            If (Not (Me.hwsSetUnitDomainCompletedEvent) Is Nothing) Then
                ' The state object is always the InvokeAsyncCompletedEventArgs that ClientBase
                ' built for this call. The explicit cast is needed because the parameter is typed
                ' as Object.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so a handler
                ' should check Error before reading the result.
                RaiseEvent hwsSetUnitDomainCompleted(Me, New hwsSetUnitDomainCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as userState. Handlers cannot tell
        ''' overlapping calls apart when this overload is used.
        ''' </summary>
        Public Overloads Sub hwsSetUnitDomainAsync(ByVal SessionID As String, ByVal DomainID As String, ByVal UnitID As String)
            Me.hwsSetUnitDomainAsync(SessionID, DomainID, UnitID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the call is queued. The outcome arrives only through the
        ''' hwsSetUnitDomainCompleted event, carrying userState back as UserState so a handler can
        ''' match replies to overlapping requests.
        ''' </summary>
        Public Overloads Sub hwsSetUnitDomainAsync(ByVal SessionID As String, ByVal DomainID As String, ByVal UnitID As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and then reused by every later
            ' call on this client instance, which avoids allocating new delegates per request.
            If (Me.onBeginhwsSetUnitDomainDelegate Is Nothing) Then
                Me.onBeginhwsSetUnitDomainDelegate = AddressOf Me.OnBeginhwsSetUnitDomain
            End If
            If (Me.onEndhwsSetUnitDomainDelegate Is Nothing) Then
                Me.onEndhwsSetUnitDomainDelegate = AddressOf Me.OnEndhwsSetUnitDomain
            End If
            If (Me.onhwsSetUnitDomainCompletedDelegate Is Nothing) Then
                Me.onhwsSetUnitDomainCompletedDelegate = AddressOf Me.OnhwsSetUnitDomainCompleted
            End If
            ' The array order here, SessionID, DomainID then UnitID, must match indices 0, 1 and 2
            ' read in OnBeginhwsSetUnitDomain. All three are strings, so a mismatch would not
            ' raise a cast error; it would send the values to the wrong parameters.
            MyBase.InvokeAsync(Me.onBeginhwsSetUnitDomainDelegate, New Object() {SessionID, DomainID, UnitID}, Me.onEndhwsSetUnitDomainDelegate, Me.onhwsSetUnitDomainCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits on the channel for the service's ReturnInfo. All five strings
        ''' go out exactly as given, with no checks on the client side.
        ''' </summary>
        Public Function hwsSetUnitEventProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetUnitEventProfile
            Return MyBase.Channel.hwsSetUnitEventProfile(SessionID, UnitID, EventID, SeverityID, EventLabel)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The callback fires when the reply arrives, and
        ''' asyncState is exposed as AsyncState on the returned IAsyncResult.
        ''' EndhwsSetUnitEventProfile must be called with that result to obtain the ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetUnitEventProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetUnitEventProfile
            Return MyBase.Channel.BeginhwsSetUnitEventProfile(SessionID, UnitID, EventID, SeverityID, EventLabel, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginhwsSetUnitEventProfile call. Service faults and transport errors
        ''' surface here as exceptions, not inside ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetUnitEventProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetUnitEventProfile
            Return MyBase.Channel.EndhwsSetUnitEventProfile(result)
        End Function
        
        ''' <summary>
        ''' Reads the five packed values by position. For example, hwsSetUnitEventProfileAsync("s1",
        ''' "u7", "e3", "2", "Alarm") packs {"s1", "u7", "e3", "2", "Alarm"}, so index 3 yields
        ''' SeverityID "2" and index 4 yields EventLabel "Alarm".
        ''' </summary>
        Private Function OnBeginhwsSetUnitEventProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Dim EventID As String = CType(inValues(2),String)
            Dim SeverityID As String = CType(inValues(3),String)
            Dim EventLabel As String = CType(inValues(4),String)
            Return Me.BeginhwsSetUnitEventProfile(SessionID, UnitID, EventID, SeverityID, EventLabel, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single ReturnInfo reply in a one-element array, the shape InvokeAsync stores
        ''' as Results.
        ''' </summary>
        Private Function OnEndhwsSetUnitEventProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetUnitEventProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetUnitEventProfileCompleted only when a handler is attached. The completion
        ''' args come from ClientBase and are forwarded field by field.
        ''' </summary>
        Private Sub OnhwsSetUnitEventProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsSetUnitEventProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetUnitEventProfileCompleted(Me, New hwsSetUnitEventProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; passes Nothing through to the full overload.
        ''' </summary>
        Public Overloads Sub hwsSetUnitEventProfileAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String)
            Me.hwsSetUnitEventProfileAsync(SessionID, UnitID, EventID, SeverityID, EventLabel, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. It caches its delegates on first use, then queues the call through
        ''' InvokeAsync and returns immediately.
        ''' </summary>
        Public Overloads Sub hwsSetUnitEventProfileAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String, ByVal userState As Object)
            If (Me.onBeginhwsSetUnitEventProfileDelegate Is Nothing) Then
                Me.onBeginhwsSetUnitEventProfileDelegate = AddressOf Me.OnBeginhwsSetUnitEventProfile
            End If
            If (Me.onEndhwsSetUnitEventProfileDelegate Is Nothing) Then
                Me.onEndhwsSetUnitEventProfileDelegate = AddressOf Me.OnEndhwsSetUnitEventProfile
            End If
            If (Me.onhwsSetUnitEventProfileCompletedDelegate Is Nothing) Then
                Me.onhwsSetUnitEventProfileCompletedDelegate = AddressOf Me.OnhwsSetUnitEventProfileCompleted
            End If
            ' Packing order SessionID, UnitID, EventID, SeverityID, EventLabel must stay in step
            ' with indices 0 to 4 in OnBeginhwsSetUnitEventProfile. Swapping two of them would
            ' pass type checks and silently send the wrong values.
            MyBase.InvokeAsync(Me.onBeginhwsSetUnitEventProfileDelegate, New Object() {SessionID, UnitID, EventID, SeverityID, EventLabel}, Me.onEndhwsSetUnitEventProfileDelegate, Me.onhwsSetUnitEventProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with six string arguments. ParVisible travels as a String, not a Boolean,
        ''' so the client does no conversion or validation of its text.
        ''' </summary>
        Public Function hwsSetUnitParameterProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetUnitParameterProfile
            Return MyBase.Channel.hwsSetUnitParameterProfile(SessionID, UnitID, ParID, ParDefault, ParLabel, ParVisible)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the parameter-profile call. The channel invokes callback on
        ''' completion, and the caller must then pass the IAsyncResult to
        ''' EndhwsSetUnitParameterProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetUnitParameterProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetUnitParameterProfile
            Return MyBase.Channel.BeginhwsSetUnitParameterProfile(SessionID, UnitID, ParID, ParDefault, ParLabel, ParVisible, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the parameter-profile call and returns the ReturnInfo, or rethrows the error the
        ''' call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetUnitParameterProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetUnitParameterProfile
            Return MyBase.Channel.EndhwsSetUnitParameterProfile(result)
        End Function
        
        ''' <summary>
        ''' Unpacks six values, indices 0 to 5, in the order hwsSetUnitParameterProfileAsync packs
        ''' them. For example, the arguments ("s", "u", "p9", "10", "Speed", "1") give ParID "p9" at
        ''' index 2 and ParVisible "1" at index 5.
        ''' </summary>
        Private Function OnBeginhwsSetUnitParameterProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Dim ParID As String = CType(inValues(2),String)
            Dim ParDefault As String = CType(inValues(3),String)
            Dim ParLabel As String = CType(inValues(4),String)
            Dim ParVisible As String = CType(inValues(5),String)
            Return Me.BeginhwsSetUnitParameterProfile(SessionID, UnitID, ParID, ParDefault, ParLabel, ParVisible, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the typed reply into the Object array form that ClientBase passes on to the
        ''' completion step.
        ''' </summary>
        Private Function OnEndhwsSetUnitParameterProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetUnitParameterProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the synchronization context captured when hwsSetUnitParameterProfileAsync was
        ''' called, and raises the completed event only if something subscribed.
        ''' </summary>
        Private Sub OnhwsSetUnitParameterProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsSetUnitParameterProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetUnitParameterProfileCompleted(Me, New hwsSetUnitParameterProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Short overload; the missing userState becomes Nothing in the completed event args.
        ''' </summary>
        Public Overloads Sub hwsSetUnitParameterProfileAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String)
            Me.hwsSetUnitParameterProfileAsync(SessionID, UnitID, ParID, ParDefault, ParLabel, ParVisible, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the parameter-profile call. The lazily cached delegates are the only
        ''' per-operation state this method keeps on the client.
        ''' </summary>
        Public Overloads Sub hwsSetUnitParameterProfileAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String, ByVal userState As Object)
            If (Me.onBeginhwsSetUnitParameterProfileDelegate Is Nothing) Then
                Me.onBeginhwsSetUnitParameterProfileDelegate = AddressOf Me.OnBeginhwsSetUnitParameterProfile
            End If
            If (Me.onEndhwsSetUnitParameterProfileDelegate Is Nothing) Then
                Me.onEndhwsSetUnitParameterProfileDelegate = AddressOf Me.OnEndhwsSetUnitParameterProfile
            End If
            If (Me.onhwsSetUnitParameterProfileCompletedDelegate Is Nothing) Then
                Me.onhwsSetUnitParameterProfileCompletedDelegate = AddressOf Me.OnhwsSetUnitParameterProfileCompleted
            End If
            ' The six arguments are packed in declaration order, matching indices 0 to 5 in
            ' OnBeginhwsSetUnitParameterProfile.
            MyBase.InvokeAsync(Me.onBeginhwsSetUnitParameterProfileDelegate, New Object() {SessionID, UnitID, ParID, ParDefault, ParLabel, ParVisible}, Me.onEndhwsSetUnitParameterProfileDelegate, Me.onhwsSetUnitParameterProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking device call. DeviceID, Device and DeviceType are sent exactly as given, in that
        ''' order after SessionID.
        ''' </summary>
        Public Function hwsSetUnitsDevice(ByVal SessionID As String, ByVal DeviceID As String, ByVal Device As String, ByVal DeviceType As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetUnitsDevice
            Return MyBase.Channel.hwsSetUnitsDevice(SessionID, DeviceID, Device, DeviceType)
        End Function
        
        ''' <summary>
        ''' Starts the device call asynchronously. The result must later be handed to
        ''' EndhwsSetUnitsDevice on this same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetUnitsDevice(ByVal SessionID As String, ByVal DeviceID As String, ByVal Device As String, ByVal DeviceType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetUnitsDevice
            Return MyBase.Channel.BeginhwsSetUnitsDevice(SessionID, DeviceID, Device, DeviceType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the device call and returns the service's ReturnInfo, or rethrows the error
        ''' the call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetUnitsDevice(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetUnitsDevice
            Return MyBase.Channel.EndhwsSetUnitsDevice(result)
        End Function
        
        ''' <summary>
        ''' Index 1 holds DeviceID and index 2 holds Device. Because both are strings, keeping this
        ''' mapping aligned with the packing in hwsSetUnitsDeviceAsync is what keeps the two values
        ''' from being swapped.
        ''' </summary>
        Private Function OnBeginhwsSetUnitsDevice(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim DeviceID As String = CType(inValues(1),String)
            Dim Device As String = CType(inValues(2),String)
            Dim DeviceType As String = CType(inValues(3),String)
            Return Me.BeginhwsSetUnitsDevice(SessionID, DeviceID, Device, DeviceType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The one-element array becomes Results in the completion args forwarded to
        ''' hwsSetUnitsDeviceCompleted.
        ''' </summary>
        Private Function OnEndhwsSetUnitsDevice(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetUnitsDevice(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips work when no handler is attached to hwsSetUnitsDeviceCompleted. Otherwise it casts
        ''' the ClientBase state and forwards its fields.
        ''' </summary>
        Private Sub OnhwsSetUnitsDeviceCompleted(ByVal state As Object)
            If (Not (Me.hwsSetUnitsDeviceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetUnitsDeviceCompleted(Me, New hwsSetUnitsDeviceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub hwsSetUnitsDeviceAsync(ByVal SessionID As String, ByVal DeviceID As String, ByVal Device As String, ByVal DeviceType As String)
            Me.hwsSetUnitsDeviceAsync(SessionID, DeviceID, Device, DeviceType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three device delegates, then queues the call and returns without
        ''' waiting.
        ''' </summary>
        Public Overloads Sub hwsSetUnitsDeviceAsync(ByVal SessionID As String, ByVal DeviceID As String, ByVal Device As String, ByVal DeviceType As String, ByVal userState As Object)
            If (Me.onBeginhwsSetUnitsDeviceDelegate Is Nothing) Then
                Me.onBeginhwsSetUnitsDeviceDelegate = AddressOf Me.OnBeginhwsSetUnitsDevice
            End If
            If (Me.onEndhwsSetUnitsDeviceDelegate Is Nothing) Then
                Me.onEndhwsSetUnitsDeviceDelegate = AddressOf Me.OnEndhwsSetUnitsDevice
            End If
            If (Me.onhwsSetUnitsDeviceCompletedDelegate Is Nothing) Then
                Me.onhwsSetUnitsDeviceCompletedDelegate = AddressOf Me.OnhwsSetUnitsDeviceCompleted
            End If
            ' Array order SessionID, DeviceID, Device, DeviceType matches indices 0 to 3 read in
            ' OnBeginhwsSetUnitsDevice.
            MyBase.InvokeAsync(Me.onBeginhwsSetUnitsDeviceDelegate, New Object() {SessionID, DeviceID, Device, DeviceType}, Me.onEndhwsSetUnitsDeviceDelegate, Me.onhwsSetUnitsDeviceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking status update for one unit. UnitStatusID is passed as a string with no local
        ''' checks.
        ''' </summary>
        Public Function hwsSetUnitStatus(ByVal SessionID As String, ByVal UnitID As String, ByVal UnitStatusID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetUnitStatus
            Return MyBase.Channel.hwsSetUnitStatus(SessionID, UnitID, UnitStatusID)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. The reply is retrieved by EndhwsSetUnitStatus once callback fires or
        ''' the result's wait handle is signalled.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetUnitStatus(ByVal SessionID As String, ByVal UnitID As String, ByVal UnitStatusID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetUnitStatus
            Return MyBase.Channel.BeginhwsSetUnitStatus(SessionID, UnitID, UnitStatusID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the status call. It blocks if the reply has not arrived and rethrows any error from
        ''' the exchange.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetUnitStatus(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetUnitStatus
            Return MyBase.Channel.EndhwsSetUnitStatus(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID, UnitID and UnitStatusID from indices 0, 1 and 2, as packed by
        ''' hwsSetUnitStatusAsync.
        ''' </summary>
        Private Function OnBeginhwsSetUnitStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Dim UnitStatusID As String = CType(inValues(2),String)
            Return Me.BeginhwsSetUnitStatus(SessionID, UnitID, UnitStatusID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the status reply for InvokeAsync. An exception thrown by EndhwsSetUnitStatus is
        ''' reported through the event's Error instead.
        ''' </summary>
        Private Function OnEndhwsSetUnitStatus(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetUnitStatus(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetUnitStatusCompleted with the ClientBase results when at least one handler
        ''' is attached.
        ''' </summary>
        Private Sub OnhwsSetUnitStatusCompleted(ByVal state As Object)
            If (Not (Me.hwsSetUnitStatusCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetUnitStatusCompleted(Me, New hwsSetUnitStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that omits userState.
        ''' </summary>
        Public Overloads Sub hwsSetUnitStatusAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal UnitStatusID As String)
            Me.hwsSetUnitStatusAsync(SessionID, UnitID, UnitStatusID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based status update. It caches its delegates, hands packed arguments to
        ''' InvokeAsync and returns immediately.
        ''' </summary>
        Public Overloads Sub hwsSetUnitStatusAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal UnitStatusID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetUnitStatusDelegate Is Nothing) Then
                Me.onBeginhwsSetUnitStatusDelegate = AddressOf Me.OnBeginhwsSetUnitStatus
            End If
            If (Me.onEndhwsSetUnitStatusDelegate Is Nothing) Then
                Me.onEndhwsSetUnitStatusDelegate = AddressOf Me.OnEndhwsSetUnitStatus
            End If
            If (Me.onhwsSetUnitStatusCompletedDelegate Is Nothing) Then
                Me.onhwsSetUnitStatusCompletedDelegate = AddressOf Me.OnhwsSetUnitStatusCompleted
            End If
            ' The three strings are packed in the same order OnBeginhwsSetUnitStatus unpacks them.
            MyBase.InvokeAsync(Me.onBeginhwsSetUnitStatusDelegate, New Object() {SessionID, UnitID, UnitStatusID}, Me.onEndhwsSetUnitStatusDelegate, Me.onhwsSetUnitStatusCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking account deletion. The result comes back as a ReturnInfo, and transport or
        ''' service failures are thrown to the caller.
        ''' </summary>
        Public Function hwsDelAccount(ByVal SessionID As String, ByVal AccountID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelAccount
            Return MyBase.Channel.hwsDelAccount(SessionID, AccountID)
        End Function
        
        ''' <summary>
        ''' Starts the deletion asynchronously. The matching EndhwsDelAccount call collects the
        ''' outcome.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelAccount(ByVal SessionID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelAccount
            Return MyBase.Channel.BeginhwsDelAccount(SessionID, AccountID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelAccount(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelAccount
            Return MyBase.Channel.EndhwsDelAccount(result)
        End Function
        
        ''' <summary>
        ''' Two-element unpack: index 0 is SessionID and index 1 is AccountID, matching
        ''' hwsDelAccountAsync.
        ''' </summary>
        Private Function OnBeginhwsDelAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim AccountID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelAccount(SessionID, AccountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Hands the deletion reply to InvokeAsync as a one-element Object array.
        ''' </summary>
        Private Function OnEndhwsDelAccount(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelAccount(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the completion to hwsDelAccountCompleted subscribers, if there are any.
        ''' </summary>
        Private Sub OnhwsDelAccountCompleted(ByVal state As Object)
            If (Not (Me.hwsDelAccountCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelAccountCompleted(Me, New hwsDelAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; passes Nothing through.
        ''' </summary>
        Public Overloads Sub hwsDelAccountAsync(ByVal SessionID As String, ByVal AccountID As String)
            Me.hwsDelAccountAsync(SessionID, AccountID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the deletion through InvokeAsync after creating its delegates on first use.
        ''' </summary>
        Public Overloads Sub hwsDelAccountAsync(ByVal SessionID As String, ByVal AccountID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelAccountDelegate Is Nothing) Then
                Me.onBeginhwsDelAccountDelegate = AddressOf Me.OnBeginhwsDelAccount
            End If
            If (Me.onEndhwsDelAccountDelegate Is Nothing) Then
                Me.onEndhwsDelAccountDelegate = AddressOf Me.OnEndhwsDelAccount
            End If
            If (Me.onhwsDelAccountCompletedDelegate Is Nothing) Then
                Me.onhwsDelAccountCompletedDelegate = AddressOf Me.OnhwsDelAccountCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsDelAccountDelegate, New Object() {SessionID, AccountID}, Me.onEndhwsDelAccountDelegate, Me.onhwsDelAccountCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking lookup of one account. It returns the service's ReturnInfo unchanged.
        ''' </summary>
        Public Function hwsGetAccount(ByVal SessionID As String, ByVal AccountID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAccount
            Return MyBase.Channel.hwsGetAccount(SessionID, AccountID)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the account lookup; pair it with EndhwsGetAccount.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAccount(ByVal SessionID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAccount
            Return MyBase.Channel.BeginhwsGetAccount(SessionID, AccountID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAccount(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAccount
            Return MyBase.Channel.EndhwsGetAccount(result)
        End Function
        
        ''' <summary>
        ''' Unpacks SessionID and AccountID from indices 0 and 1 of the array built in
        ''' hwsGetAccountAsync.
        ''' </summary>
        Private Function OnBeginhwsGetAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim AccountID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetAccount(SessionID, AccountID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetAccount(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAccount(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetAccountCompleted with the forwarded Results, Error, Cancelled and UserState
        ''' when handlers exist.
        ''' </summary>
        Private Sub OnhwsGetAccountCompleted(ByVal state As Object)
            If (Not (Me.hwsGetAccountCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAccountCompleted(Me, New hwsGetAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetAccountAsync(ByVal SessionID As String, ByVal AccountID As String)
            Me.hwsGetAccountAsync(SessionID, AccountID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the lookup delegates, then queues the call and returns without waiting for
        ''' the reply.
        ''' </summary>
        Public Overloads Sub hwsGetAccountAsync(ByVal SessionID As String, ByVal AccountID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAccountDelegate Is Nothing) Then
                Me.onBeginhwsGetAccountDelegate = AddressOf Me.OnBeginhwsGetAccount
            End If
            If (Me.onEndhwsGetAccountDelegate Is Nothing) Then
                Me.onEndhwsGetAccountDelegate = AddressOf Me.OnEndhwsGetAccount
            End If
            If (Me.onhwsGetAccountCompletedDelegate Is Nothing) Then
                Me.onhwsGetAccountCompletedDelegate = AddressOf Me.OnhwsGetAccountCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetAccountDelegate, New Object() {SessionID, AccountID}, Me.onEndhwsGetAccountDelegate, Me.onhwsGetAccountCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Calls a separate service operation, hwsGetAccount_, that takes the same two arguments as
        ''' hwsGetAccount. It has its own Begin/End pair, delegates and Completed event, none of
        ''' which are shared with hwsGetAccount.
        ''' </summary>
        Public Function hwsGetAccount_(ByVal SessionID As String, ByVal AccountID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAccount_
            Return MyBase.Channel.hwsGetAccount_(SessionID, AccountID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAccount_(ByVal SessionID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAccount_
            Return MyBase.Channel.BeginhwsGetAccount_(SessionID, AccountID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAccount_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAccount_
            Return MyBase.Channel.EndhwsGetAccount_(result)
        End Function
        
        ''' <summary>
        ''' Reads the two strings packed by hwsGetAccount_Async and starts BeginhwsGetAccount_, not
        ''' BeginhwsGetAccount.
        ''' </summary>
        Private Function OnBeginhwsGetAccount_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim AccountID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetAccount_(SessionID, AccountID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetAccount_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAccount_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The event raised here is hwsGetAccount_Completed, kept apart from hwsGetAccountCompleted
        ''' so handlers for the two operations do not mix.
        ''' </summary>
        Private Sub OnhwsGetAccount_Completed(ByVal state As Object)
            If (Not (Me.hwsGetAccount_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAccount_Completed(Me, New hwsGetAccount_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetAccount_Async(ByVal SessionID As String, ByVal AccountID As String)
            Me.hwsGetAccount_Async(SessionID, AccountID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own three cached delegate fields, separate from those of hwsGetAccountAsync.
        ''' </summary>
        Public Overloads Sub hwsGetAccount_Async(ByVal SessionID As String, ByVal AccountID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAccount_Delegate Is Nothing) Then
                Me.onBeginhwsGetAccount_Delegate = AddressOf Me.OnBeginhwsGetAccount_
            End If
            If (Me.onEndhwsGetAccount_Delegate Is Nothing) Then
                Me.onEndhwsGetAccount_Delegate = AddressOf Me.OnEndhwsGetAccount_
            End If
            If (Me.onhwsGetAccount_CompletedDelegate Is Nothing) Then
                Me.onhwsGetAccount_CompletedDelegate = AddressOf Me.OnhwsGetAccount_Completed
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetAccount_Delegate, New Object() {SessionID, AccountID}, Me.onEndhwsGetAccount_Delegate, Me.onhwsGetAccount_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch that takes only the session string and returns a ReturnInfo.
        ''' </summary>
        Public Function hwsGetAccounts(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAccounts
            Return MyBase.Channel.hwsGetAccounts(SessionID)
        End Function
        
        ''' <summary>
        ''' Starts the accounts fetch without blocking; EndhwsGetAccounts with the returned result
        ''' yields the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAccounts(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAccounts
            Return MyBase.Channel.BeginhwsGetAccounts(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAccounts(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAccounts
            Return MyBase.Channel.EndhwsGetAccounts(result)
        End Function
        
        ''' <summary>
        ''' The packed array has a single element, so SessionID is read from index 0.
        ''' </summary>
        Private Function OnBeginhwsGetAccounts(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetAccounts(SessionID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetAccounts(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAccounts(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetAccountsCompleted with the ClientBase completion args when at least one
        ''' handler is attached.
        ''' </summary>
        Private Sub OnhwsGetAccountsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetAccountsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAccountsCompleted(Me, New hwsGetAccountsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
