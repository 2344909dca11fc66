' Client-side proxy members that forward a set of remote service operations over the WCF channel
' held by the ClientBase base class. Each operation comes in three forms. The blocking call passes
' its arguments straight to Channel and returns the ReturnInfo the service sends back, and the
' Begin/End pair does the same in the IAsyncResult pattern. The event-based form packs the
' arguments into an object array and hands it to InvokeAsync with three delegates: a begin adapter
' that unpacks the array by position and calls Begin, an end adapter that calls End and wraps the
' single result in a one-element array, and a completion handler that raises a typed event. The
' three delegates are created on first use and kept in per-operation fields of the instance, so
' later async calls reuse them.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Event-based entry for the unit parameters profile call. Each of the three delegate
        ''' fields is filled only while it is still Nothing, so the first call creates the delegates
        ''' and every later call on this instance reuses them. The argument array {SessionID,
        ''' UnitID} is passed to the begin delegate as inValues, in that order.
        ''' </summary>
        Public Overloads Sub hwsGetUnitParametersProfileAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUnitParametersProfileDelegate Is Nothing) Then
                Me.onBeginhwsGetUnitParametersProfileDelegate = AddressOf Me.OnBeginhwsGetUnitParametersProfile
            End If
            If (Me.onEndhwsGetUnitParametersProfileDelegate Is Nothing) Then
                Me.onEndhwsGetUnitParametersProfileDelegate = AddressOf Me.OnEndhwsGetUnitParametersProfile
            End If
            If (Me.onhwsGetUnitParametersProfileCompletedDelegate Is Nothing) Then
                Me.onhwsGetUnitParametersProfileCompletedDelegate = AddressOf Me.OnhwsGetUnitParametersProfileCompleted
            End If
            ' InvokeAsync calls the begin delegate with the argument array and the end delegate
            ' when the call finishes. It then posts the completed delegate through the
            ' synchronization context captured at this call, so handlers attached on a UI thread
            ' run back on that thread. userState travels unchanged to the event arguments and lets
            ' a caller tell overlapping calls apart.
            MyBase.InvokeAsync(Me.onBeginhwsGetUnitParametersProfileDelegate, New Object() {SessionID, UnitID}, Me.onEndhwsGetUnitParametersProfileDelegate, Me.onhwsGetUnitParametersProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits on the channel until the service replies and returns its
        ''' ReturnInfo as is. An exception from the channel call reaches the caller directly. In the
        ''' event-based form, the failure ends up in the event's Error instead.
        ''' </summary>
        Public Function hwsNewRepositoryUnit(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsNewRepositoryUnit
            Return MyBase.Channel.hwsNewRepositoryUnit(SessionID, RepositoryID, UnitID)
        End Function
        
        ''' <summary>
        ''' Advanced browsable state hides this Begin/End pair from ordinary IntelliSense listings.
        ''' The caller keeps the returned IAsyncResult and must hand it to EndhwsNewRepositoryUnit
        ''' to get either the result or the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewRepositoryUnit(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsNewRepositoryUnit
            Return MyBase.Channel.BeginhwsNewRepositoryUnit(SessionID, RepositoryID, UnitID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewRepositoryUnit(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsNewRepositoryUnit
            ' Needs the IAsyncResult from the matching Begin call. It blocks if the call has not
            ' finished yet and surfaces any failure of the call as an exception.
            Return MyBase.Channel.EndhwsNewRepositoryUnit(result)
        End Function
        
        ''' <summary>
        ''' Adapter with the shape InvokeAsync expects for its begin delegate. It reads inValues by
        ''' fixed position: 0 is SessionID, 1 is RepositoryID and 2 is UnitID, mirroring the array
        ''' built in hwsNewRepositoryUnitAsync. Every argument is a String, so reordering that array
        ''' would still compile and would silently send the IDs in the wrong slots.
        ''' </summary>
        Private Function OnBeginhwsNewRepositoryUnit(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Dim UnitID As String = CType(inValues(2),String)
            Return Me.BeginhwsNewRepositoryUnit(SessionID, RepositoryID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync expects the end delegate to return an object array of results. The single
        ''' ReturnInfo is therefore wrapped as element 0, and it reaches the completion handler
        ''' inside e.Results.
        ''' </summary>
        Private Function OnEndhwsNewRepositoryUnit(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewRepositoryUnit(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after the call ends; state is the InvokeAsyncCompletedEventArgs that InvokeAsync
        ''' built. Testing the event's backing field first skips building typed arguments when no
        ''' handler is attached. Results, Error, Cancelled and UserState are copied into the
        ''' operation-specific arguments. When End threw, Error carries that exception, and nothing
        ''' is thrown here.
        ''' </summary>
        Private Sub OnhwsNewRepositoryUnitCompleted(ByVal state As Object)
            If (Not (Me.hwsNewRepositoryUnitCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewRepositoryUnitCompleted(Me, New hwsNewRepositoryUnitCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completions of concurrent calls
        ''' made through it therefore cannot be told apart by their state.
        ''' </summary>
        Public Overloads Sub hwsNewRepositoryUnitAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String)
            Me.hwsNewRepositoryUnitAsync(SessionID, RepositoryID, UnitID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other async entries. The three-element array must keep
        ''' the order that OnBeginhwsNewRepositoryUnit unpacks: SessionID, RepositoryID, UnitID.
        ''' </summary>
        Public Overloads Sub hwsNewRepositoryUnitAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewRepositoryUnitDelegate Is Nothing) Then
                Me.onBeginhwsNewRepositoryUnitDelegate = AddressOf Me.OnBeginhwsNewRepositoryUnit
            End If
            If (Me.onEndhwsNewRepositoryUnitDelegate Is Nothing) Then
                Me.onEndhwsNewRepositoryUnitDelegate = AddressOf Me.OnEndhwsNewRepositoryUnit
            End If
            If (Me.onhwsNewRepositoryUnitCompletedDelegate Is Nothing) Then
                Me.onhwsNewRepositoryUnitCompletedDelegate = AddressOf Me.OnhwsNewRepositoryUnitCompleted
            End If
            ' Returns without waiting. The outcome arrives only through the
            ' hwsNewRepositoryUnitCompleted event, so handlers need to be attached before this
            ' call.
            MyBase.InvokeAsync(Me.onBeginhwsNewRepositoryUnitDelegate, New Object() {SessionID, RepositoryID, UnitID}, Me.onEndhwsNewRepositoryUnitDelegate, Me.onhwsNewRepositoryUnitCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with five string arguments, forwarded in declared order. Nothing is
        ''' checked here, so Nothing values go to the channel as they are.
        ''' </summary>
        Public Function hwsNewUnit(ByVal SessionID As String, ByVal DomainID As String, ByVal HardwareID As String, ByVal UnitID As String, ByVal UnitStatusID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsNewUnit
            Return MyBase.Channel.hwsNewUnit(SessionID, DomainID, HardwareID, UnitID, UnitStatusID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewUnit(ByVal SessionID As String, ByVal DomainID As String, ByVal HardwareID As String, ByVal UnitID As String, ByVal UnitStatusID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsNewUnit
            Return MyBase.Channel.BeginhwsNewUnit(SessionID, DomainID, HardwareID, UnitID, UnitStatusID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewUnit(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsNewUnit
            Return MyBase.Channel.EndhwsNewUnit(result)
        End Function
        
        ''' <summary>
        ''' Five positional reads: 0 SessionID, 1 DomainID, 2 HardwareID, 3 UnitID, 4 UnitStatusID.
        ''' Each CType to String succeeds for a string or Nothing, which are the only values
        ''' hwsNewUnitAsync places in the array.
        ''' </summary>
        Private Function OnBeginhwsNewUnit(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim DomainID As String = CType(inValues(1),String)
            Dim HardwareID As String = CType(inValues(2),String)
            Dim UnitID As String = CType(inValues(3),String)
            Dim UnitStatusID As String = CType(inValues(4),String)
            Return Me.BeginhwsNewUnit(SessionID, DomainID, HardwareID, UnitID, UnitStatusID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If EndhwsNewUnit throws here, InvokeAsync reports that exception as the Error of the
        ''' completed arguments instead of letting it escape.
        ''' </summary>
        Private Function OnEndhwsNewUnit(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewUnit(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The cast of state relies on this method being wired up only as the completion delegate
        ''' in hwsNewUnitAsync. InvokeAsync is the only caller, and it always supplies
        ''' InvokeAsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnhwsNewUnitCompleted(ByVal state As Object)
            If (Not (Me.hwsNewUnitCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewUnitCompleted(Me, New hwsNewUnitCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState. The event still fires, but its UserState is Nothing.
        ''' </summary>
        Public Overloads Sub hwsNewUnitAsync(ByVal SessionID As String, ByVal DomainID As String, ByVal HardwareID As String, ByVal UnitID As String, ByVal UnitStatusID As String)
            Me.hwsNewUnitAsync(SessionID, DomainID, HardwareID, UnitID, UnitStatusID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: hwsNewUnitAsync(s, d, h, u, st, tag) builds {s, d, h, u, st}. OnBeginhwsNewUnit
        ''' takes inValues(3) as UnitID, so u lands in the fourth parameter of BeginhwsNewUnit, and
        ''' tag comes back as UserState on hwsNewUnitCompleted.
        ''' </summary>
        Public Overloads Sub hwsNewUnitAsync(ByVal SessionID As String, ByVal DomainID As String, ByVal HardwareID As String, ByVal UnitID As String, ByVal UnitStatusID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewUnitDelegate Is Nothing) Then
                Me.onBeginhwsNewUnitDelegate = AddressOf Me.OnBeginhwsNewUnit
            End If
            If (Me.onEndhwsNewUnitDelegate Is Nothing) Then
                Me.onEndhwsNewUnitDelegate = AddressOf Me.OnEndhwsNewUnit
            End If
            If (Me.onhwsNewUnitCompletedDelegate Is Nothing) Then
                Me.onhwsNewUnitCompletedDelegate = AddressOf Me.OnhwsNewUnitCompleted
            End If
            ' The array length of five must match the highest index OnBeginhwsNewUnit reads, which
            ' is 4. A shorter array makes the adapter index past its end.
            MyBase.InvokeAsync(Me.onBeginhwsNewUnitDelegate, New Object() {SessionID, DomainID, HardwareID, UnitID, UnitStatusID}, Me.onEndhwsNewUnitDelegate, Me.onhwsNewUnitCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call for the device registration. Like the other synchronous forms, it adds
        ''' nothing around the channel call.
        ''' </summary>
        Public Function hwsNewUnitsDevice(ByVal SessionID As String, ByVal Device As String, ByVal DeviceType As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsNewUnitsDevice
            Return MyBase.Channel.hwsNewUnitsDevice(SessionID, Device, DeviceType)
        End Function
        
        ''' <summary>
        ''' Begin half of the device registration pair. callback runs when the channel completes,
        ''' and asyncState comes back on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewUnitsDevice(ByVal SessionID As String, ByVal Device As String, ByVal DeviceType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsNewUnitsDevice
            Return MyBase.Channel.BeginhwsNewUnitsDevice(SessionID, Device, DeviceType, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewUnitsDevice(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsNewUnitsDevice
            Return MyBase.Channel.EndhwsNewUnitsDevice(result)
        End Function
        
        ''' <summary>
        ''' Index 0 SessionID, 1 Device, 2 DeviceType, matching the array in hwsNewUnitsDeviceAsync.
        ''' </summary>
        Private Function OnBeginhwsNewUnitsDevice(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Device As String = CType(inValues(1),String)
            Dim DeviceType As String = CType(inValues(2),String)
            Return Me.BeginhwsNewUnitsDevice(SessionID, Device, DeviceType, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo as the single result element InvokeAsync passes on to the
        ''' completion handler.
        ''' </summary>
        Private Function OnEndhwsNewUnitsDevice(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewUnitsDevice(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewUnitsDeviceCompleted only when a handler is attached; otherwise the
        ''' completion is dropped without allocating event arguments.
        ''' </summary>
        Private Sub OnhwsNewUnitsDeviceCompleted(ByVal state As Object)
            If (Not (Me.hwsNewUnitsDeviceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewUnitsDeviceCompleted(Me, New hwsNewUnitsDeviceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsNewUnitsDeviceAsync(ByVal SessionID As String, ByVal Device As String, ByVal DeviceType As String)
            Me.hwsNewUnitsDeviceAsync(SessionID, Device, DeviceType, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate fields live as long as this client instance, so after the first call each
        ''' async call allocates only its argument array.
        ''' </summary>
        Public Overloads Sub hwsNewUnitsDeviceAsync(ByVal SessionID As String, ByVal Device As String, ByVal DeviceType As String, ByVal userState As Object)
            If (Me.onBeginhwsNewUnitsDeviceDelegate Is Nothing) Then
                Me.onBeginhwsNewUnitsDeviceDelegate = AddressOf Me.OnBeginhwsNewUnitsDevice
            End If
            If (Me.onEndhwsNewUnitsDeviceDelegate Is Nothing) Then
                Me.onEndhwsNewUnitsDeviceDelegate = AddressOf Me.OnEndhwsNewUnitsDevice
            End If
            If (Me.onhwsNewUnitsDeviceCompletedDelegate Is Nothing) Then
                Me.onhwsNewUnitsDeviceCompletedDelegate = AddressOf Me.OnhwsNewUnitsDeviceCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsNewUnitsDeviceDelegate, New Object() {SessionID, Device, DeviceType}, Me.onEndhwsNewUnitsDeviceDelegate, Me.onhwsNewUnitsDeviceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' CmdVisible is carried as a String like every other argument. Whatever text the caller
        ''' passes goes over the wire unchanged, with no conversion in this class.
        ''' </summary>
        Public Function hwsSetProtocolCommandProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsSetProtocolCommandProfile
            Return MyBase.Channel.hwsSetProtocolCommandProfile(SessionID, ProtocolID, CmdID, CmdLabel, CmdVisible)
        End Function
        
        ''' <summary>
        ''' Advanced-browsable Begin for the command profile. Arguments keep the order SessionID,
        ''' ProtocolID, CmdID, CmdLabel, CmdVisible.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetProtocolCommandProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsSetProtocolCommandProfile
            Return MyBase.Channel.BeginhwsSetProtocolCommandProfile(SessionID, ProtocolID, CmdID, CmdLabel, CmdVisible, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetProtocolCommandProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsSetProtocolCommandProfile
            Return MyBase.Channel.EndhwsSetProtocolCommandProfile(result)
        End Function
        
        ''' <summary>
        ''' Positional reads 0 through 4 in the same order as the array in
        ''' hwsSetProtocolCommandProfileAsync: SessionID, ProtocolID, CmdID, CmdLabel, CmdVisible.
        ''' </summary>
        Private Function OnBeginhwsSetProtocolCommandProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ProtocolID As String = CType(inValues(1),String)
            Dim CmdID As String = CType(inValues(2),String)
            Dim CmdLabel As String = CType(inValues(3),String)
            Dim CmdVisible As String = CType(inValues(4),String)
            Return Me.BeginhwsSetProtocolCommandProfile(SessionID, ProtocolID, CmdID, CmdLabel, CmdVisible, callback, asyncState)
        End Function
        
        Private Function OnEndhwsSetProtocolCommandProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetProtocolCommandProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Copies the generic completion fields into
        ''' hwsSetProtocolCommandProfileCompletedEventArgs. Handlers receive the result, error,
        ''' cancel flag and caller state together.
        ''' </summary>
        Private Sub OnhwsSetProtocolCommandProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsSetProtocolCommandProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetProtocolCommandProfileCompleted(Me, New hwsSetProtocolCommandProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsSetProtocolCommandProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String)
            Me.hwsSetProtocolCommandProfileAsync(SessionID, ProtocolID, CmdID, CmdLabel, CmdVisible, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the delegates on first use, then starts the call without blocking. The result
        ''' comes only through hwsSetProtocolCommandProfileCompleted.
        ''' </summary>
        Public Overloads Sub hwsSetProtocolCommandProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String, ByVal userState As Object)
            If (Me.onBeginhwsSetProtocolCommandProfileDelegate Is Nothing) Then
                Me.onBeginhwsSetProtocolCommandProfileDelegate = AddressOf Me.OnBeginhwsSetProtocolCommandProfile
            End If
            If (Me.onEndhwsSetProtocolCommandProfileDelegate Is Nothing) Then
                Me.onEndhwsSetProtocolCommandProfileDelegate = AddressOf Me.OnEndhwsSetProtocolCommandProfile
            End If
            If (Me.onhwsSetProtocolCommandProfileCompletedDelegate Is Nothing) Then
                Me.onhwsSetProtocolCommandProfileCompletedDelegate = AddressOf Me.OnhwsSetProtocolCommandProfileCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsSetProtocolCommandProfileDelegate, New Object() {SessionID, ProtocolID, CmdID, CmdLabel, CmdVisible}, Me.onEndhwsSetProtocolCommandProfileDelegate, Me.onhwsSetProtocolCommandProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This operation puts SeverityID before EventLabel. The async array and the begin adapter
        ''' keep that same order, so a label passed in the severity slot would go through unnoticed.
        ''' </summary>
        Public Function hwsSetProtocolEventProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsSetProtocolEventProfile
            Return MyBase.Channel.hwsSetProtocolEventProfile(SessionID, ProtocolID, EventID, SeverityID, EventLabel)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetProtocolEventProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsSetProtocolEventProfile
            Return MyBase.Channel.BeginhwsSetProtocolEventProfile(SessionID, ProtocolID, EventID, SeverityID, EventLabel, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetProtocolEventProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsSetProtocolEventProfile
            Return MyBase.Channel.EndhwsSetProtocolEventProfile(result)
        End Function
        
        ''' <summary>
        ''' Reads 0 SessionID, 1 ProtocolID, 2 EventID, 3 SeverityID, 4 EventLabel. Index 3 is the
        ''' severity and index 4 the label, unlike the command profile, where index 3 is the label.
        ''' </summary>
        Private Function OnBeginhwsSetProtocolEventProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ProtocolID As String = CType(inValues(1),String)
            Dim EventID As String = CType(inValues(2),String)
            Dim SeverityID As String = CType(inValues(3),String)
            Dim EventLabel As String = CType(inValues(4),String)
            Return Me.BeginhwsSetProtocolEventProfile(SessionID, ProtocolID, EventID, SeverityID, EventLabel, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element result array for InvokeAsync, holding the ReturnInfo from
        ''' EndhwsSetProtocolEventProfile.
        ''' </summary>
        Private Function OnEndhwsSetProtocolEventProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetProtocolEventProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips all work when no handler is attached. Otherwise it forwards e.Results, e.Error,
        ''' e.Cancelled and e.UserState into the typed event arguments.
        ''' </summary>
        Private Sub OnhwsSetProtocolEventProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsSetProtocolEventProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetProtocolEventProfileCompleted(Me, New hwsSetProtocolEventProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsSetProtocolEventProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String)
            Me.hwsSetProtocolEventProfileAsync(SessionID, ProtocolID, EventID, SeverityID, EventLabel, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array {SessionID, ProtocolID, EventID, SeverityID, EventLabel} must stay aligned
        ''' with the indices read in OnBeginhwsSetProtocolEventProfile.
        ''' </summary>
        Public Overloads Sub hwsSetProtocolEventProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String, ByVal userState As Object)
            If (Me.onBeginhwsSetProtocolEventProfileDelegate Is Nothing) Then
                Me.onBeginhwsSetProtocolEventProfileDelegate = AddressOf Me.OnBeginhwsSetProtocolEventProfile
            End If
            If (Me.onEndhwsSetProtocolEventProfileDelegate Is Nothing) Then
                Me.onEndhwsSetProtocolEventProfileDelegate = AddressOf Me.OnEndhwsSetProtocolEventProfile
            End If
            If (Me.onhwsSetProtocolEventProfileCompletedDelegate Is Nothing) Then
                Me.onhwsSetProtocolEventProfileCompletedDelegate = AddressOf Me.OnhwsSetProtocolEventProfileCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsSetProtocolEventProfileDelegate, New Object() {SessionID, ProtocolID, EventID, SeverityID, EventLabel}, Me.onEndhwsSetProtocolEventProfileDelegate, Me.onhwsSetProtocolEventProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The only operation here with six data arguments. ParDefault sits between ParID and
        ''' ParLabel in every form of this call.
        ''' </summary>
        Public Function hwsSetProtocolParameterProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsSetProtocolParameterProfile
            Return MyBase.Channel.hwsSetProtocolParameterProfile(SessionID, ProtocolID, ParID, ParDefault, ParLabel, ParVisible)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetProtocolParameterProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsSetProtocolParameterProfile
            Return MyBase.Channel.BeginhwsSetProtocolParameterProfile(SessionID, ProtocolID, ParID, ParDefault, ParLabel, ParVisible, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetProtocolParameterProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsSetProtocolParameterProfile
            Return MyBase.Channel.EndhwsSetProtocolParameterProfile(result)
        End Function
        
        ''' <summary>
        ''' Six positional reads, indices 0 through 5, with inValues(5) as ParVisible. The array in
        ''' hwsSetProtocolParameterProfileAsync must therefore have exactly six elements in this
        ''' order.
        ''' </summary>
        Private Function OnBeginhwsSetProtocolParameterProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ProtocolID As String = CType(inValues(1),String)
            Dim ParID As String = CType(inValues(2),String)
            Dim ParDefault As String = CType(inValues(3),String)
            Dim ParLabel As String = CType(inValues(4),String)
            Dim ParVisible As String = CType(inValues(5),String)
            Return Me.BeginhwsSetProtocolParameterProfile(SessionID, ProtocolID, ParID, ParDefault, ParLabel, ParVisible, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the parameter profile result as element 0 of the results InvokeAsync hands to the
        ''' completion delegate.
        ''' </summary>
        Private Function OnEndhwsSetProtocolParameterProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetProtocolParameterProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetProtocolParameterProfileCompleted on the context captured when the async
        ''' call started, and only if a handler is attached.
        ''' </summary>
        Private Sub OnhwsSetProtocolParameterProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsSetProtocolParameterProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetProtocolParameterProfileCompleted(Me, New hwsSetProtocolParameterProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsSetProtocolParameterProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String)
            Me.hwsSetProtocolParameterProfileAsync(SessionID, ProtocolID, ParID, ParDefault, ParLabel, ParVisible, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: passing p, r, id, def, lbl, vis, tag builds a six-element array.
        ''' OnBeginhwsSetProtocolParameterProfile maps def to ParDefault through index 3 and vis to
        ''' ParVisible through index 5. The event later reports tag as UserState.
        ''' </summary>
        Public Overloads Sub hwsSetProtocolParameterProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String, ByVal userState As Object)
            If (Me.onBeginhwsSetProtocolParameterProfileDelegate Is Nothing) Then
                Me.onBeginhwsSetProtocolParameterProfileDelegate = AddressOf Me.OnBeginhwsSetProtocolParameterProfile
            End If
            If (Me.onEndhwsSetProtocolParameterProfileDelegate Is Nothing) Then
                Me.onEndhwsSetProtocolParameterProfileDelegate = AddressOf Me.OnEndhwsSetProtocolParameterProfile
            End If
            If (Me.onhwsSetProtocolParameterProfileCompletedDelegate Is Nothing) Then
                Me.onhwsSetProtocolParameterProfileCompletedDelegate = AddressOf Me.OnhwsSetProtocolParameterProfileCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsSetProtocolParameterProfileDelegate, New Object() {SessionID, ProtocolID, ParID, ParDefault, ParLabel, ParVisible}, Me.onEndhwsSetProtocolParameterProfileDelegate, Me.onhwsSetProtocolParameterProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unit-level counterpart of hwsSetProtocolCommandProfile, with UnitID where ProtocolID
        ''' was. The remaining arguments keep the same order: CmdID, CmdLabel, CmdVisible.
        ''' </summary>
        Public Function hwsSetUnitCommandProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsSetUnitCommandProfile
            Return MyBase.Channel.hwsSetUnitCommandProfile(SessionID, UnitID, CmdID, CmdLabel, CmdVisible)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetUnitCommandProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsSetUnitCommandProfile
            Return MyBase.Channel.BeginhwsSetUnitCommandProfile(SessionID, UnitID, CmdID, CmdLabel, CmdVisible, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetUnitCommandProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsSetUnitCommandProfile
            Return MyBase.Channel.EndhwsSetUnitCommandProfile(result)
        End Function
        
        ''' <summary>
        ''' Reads 0 SessionID, 1 UnitID, 2 CmdID, 3 CmdLabel, 4 CmdVisible, matching the array built
        ''' in hwsSetUnitCommandProfileAsync.
        ''' </summary>
        Private Function OnBeginhwsSetUnitCommandProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Dim CmdID As String = CType(inValues(2),String)
            Dim CmdLabel As String = CType(inValues(3),String)
            Dim CmdVisible As String = CType(inValues(4),String)
            Return Me.BeginhwsSetUnitCommandProfile(SessionID, UnitID, CmdID, CmdLabel, CmdVisible, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Passes the ReturnInfo back to InvokeAsync as a one-element array, or lets End's
        ''' exception become the completed event's Error.
        ''' </summary>
        Private Function OnEndhwsSetUnitCommandProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetUnitCommandProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion handler for the unit command profile. It does nothing unless
        ''' hwsSetUnitCommandProfileCompleted has subscribers.
        ''' </summary>
        Private Sub OnhwsSetUnitCommandProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsSetUnitCommandProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetUnitCommandProfileCompleted(Me, New hwsSetUnitCommandProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsSetUnitCommandProfileAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String)
            Me.hwsSetUnitCommandProfileAsync(SessionID, UnitID, CmdID, CmdLabel, CmdVisible, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three cached delegates and the same non-blocking start as the protocol-level
        ''' command profile. Only the second array element is a UnitID instead of a ProtocolID.
        ''' </summary>
        Public Overloads Sub hwsSetUnitCommandProfileAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String, ByVal userState As Object)
            If (Me.onBeginhwsSetUnitCommandProfileDelegate Is Nothing) Then
                Me.onBeginhwsSetUnitCommandProfileDelegate = AddressOf Me.OnBeginhwsSetUnitCommandProfile
            End If
            If (Me.onEndhwsSetUnitCommandProfileDelegate Is Nothing) Then
                Me.onEndhwsSetUnitCommandProfileDelegate = AddressOf Me.OnEndhwsSetUnitCommandProfile
            End If
            If (Me.onhwsSetUnitCommandProfileCompletedDelegate Is Nothing) Then
                Me.onhwsSetUnitCommandProfileCompletedDelegate = AddressOf Me.OnhwsSetUnitCommandProfileCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsSetUnitCommandProfileDelegate, New Object() {SessionID, UnitID, CmdID, CmdLabel, CmdVisible}, Me.onEndhwsSetUnitCommandProfileDelegate, Me.onhwsSetUnitCommandProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes DomainID before UnitID, while hwsNewRepositoryUnit takes RepositoryID before
        ''' UnitID. Argument lists copied between operations need their order checked.
        ''' </summary>
        Public Function hwsSetUnitDomain(ByVal SessionID As String, ByVal DomainID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsSetUnitDomain
            Return MyBase.Channel.hwsSetUnitDomain(SessionID, DomainID, UnitID)
        End Function
        
        ''' <summary>
        ''' Begin half of the domain change pair. callback fires when the channel finishes, and
        ''' asyncState is returned on the IAsyncResult for the caller to read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetUnitDomain(ByVal SessionID As String, ByVal DomainID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsSetUnitDomain
            Return MyBase.Channel.BeginhwsSetUnitDomain(SessionID, DomainID, UnitID, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
