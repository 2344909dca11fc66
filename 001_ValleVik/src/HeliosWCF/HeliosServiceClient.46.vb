' Client-side operations for the service contract, each offered three ways: a blocking call
' forwarded straight to the channel, a Begin/End pair that passes an IAsyncResult through, and an
' event-based Async overload. The event-based path runs through ClientBase.InvokeAsync. The Async
' method packs its arguments into an object array, and the OnBegin adapter unpacks it by position
' and calls Begin. The OnEnd adapter calls End and wraps the ReturnInfo in a one-element array,
' and the On...Completed method turns the completion args into the operation's own event. The
' three adapter delegates for each operation are cached in instance fields, created on the first
' Async call and reused after that. Every operation shown returns a ReturnInfo, and the element
' order in each packed array must match the indices its OnBegin adapter reads.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' End delegate for the event-based protocol-events call. InvokeAsync calls it once the
        ''' channel signals completion, and the array it returns becomes Results on the completion
        ''' args, so Results(0) is the ReturnInfo.
        ''' </summary>
        Private Function OnEndhwsGetProtocolEventsProfile(ByVal result As System.IAsyncResult) As Object()
            ' If the service faulted or the channel failed, the End call throws here. InvokeAsync
            ' captures that exception and reports it as the Error of the completion args instead
            ' of letting it reach the code that started the call.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetProtocolEventsProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for the protocol-events call. InvokeAsync posts it through the
        ''' synchronization context captured when the call started, so in a UI application handlers
        ''' run on the thread that issued the Async call.
        ''' </summary>
        Private Sub OnhwsGetProtocolEventsProfileCompleted(ByVal state As Object)
            ' In VB the hidden ...Event field holds the attached handlers and is Nothing when
            ' there are none. In that case the result, including any error, is discarded without
            ' notice.
            If (Not (Me.hwsGetProtocolEventsProfileCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync passes its own completion args as state.
                ' Calling this method directly with any other object would throw
                ' InvalidCastException.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args. When the End call threw, the failure arrives in Error and no ReturnInfo
                ' was produced, so handlers should look at Error first.
                RaiseEvent hwsGetProtocolEventsProfileCompleted(Me, New hwsGetProtocolEventsProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot use UserState to tell apart several
        ''' outstanding calls of this operation.
        ''' </summary>
        Public Overloads Sub hwsGetProtocolEventsProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String)
            Me.hwsGetProtocolEventsProfileAsync(SessionID, ProtocolID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the call is queued. The ReturnInfo arrives only through the
        ''' hwsGetProtocolEventsProfileCompleted event, which must be subscribed before the reply
        ''' comes back.
        ''' </summary>
        Public Overloads Sub hwsGetProtocolEventsProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String, ByVal userState As Object)
            ' Each adapter delegate is created on first use and kept in a field, so later calls of
            ' this operation reuse the same three delegate instances.
            If (Me.onBeginhwsGetProtocolEventsProfileDelegate Is Nothing) Then
                Me.onBeginhwsGetProtocolEventsProfileDelegate = AddressOf Me.OnBeginhwsGetProtocolEventsProfile
            End If
            If (Me.onEndhwsGetProtocolEventsProfileDelegate Is Nothing) Then
                Me.onEndhwsGetProtocolEventsProfileDelegate = AddressOf Me.OnEndhwsGetProtocolEventsProfile
            End If
            If (Me.onhwsGetProtocolEventsProfileCompletedDelegate Is Nothing) Then
                Me.onhwsGetProtocolEventsProfileCompletedDelegate = AddressOf Me.OnhwsGetProtocolEventsProfileCompleted
            End If
            ' SessionID then ProtocolID is the order OnBeginhwsGetProtocolEventsProfile relies on.
            ' A call with "s1" and "p7" packs {"s1","p7"}, and the adapter reads index 0 as
            ' SessionID and index 1 as ProtocolID. userState rides along and comes back in the
            ' event args.
            MyBase.InvokeAsync(Me.onBeginhwsGetProtocolEventsProfileDelegate, New Object() {SessionID, ProtocolID}, Me.onEndhwsGetProtocolEventsProfileDelegate, Me.onhwsGetProtocolEventsProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. MyBase.Channel sends the request through the contract channel and waits
        ''' for the reply, and a service fault or communication failure surfaces here as an
        ''' exception.
        ''' </summary>
        Public Function hwsGetProtocolParametersProfile(ByVal SessionID As String, ByVal ProtocolID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetProtocolParametersProfile
            Return MyBase.Channel.hwsGetProtocolParametersProfile(SessionID, ProtocolID)
        End Function
        
        ''' <summary>
        ''' The attribute hides the Begin/End pair from IntelliSense by default. They stay public
        ''' because the class implements them for the contract interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetProtocolParametersProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetProtocolParametersProfile
            ' callback and asyncState go to the channel untouched. The caller must later hand the
            ' returned IAsyncResult to EndhwsGetProtocolParametersProfile to obtain the result or
            ' the exception.
            Return MyBase.Channel.BeginhwsGetProtocolParametersProfile(SessionID, ProtocolID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call. Called before completion, it
        ''' waits for the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetProtocolParametersProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetProtocolParametersProfile
            Return MyBase.Channel.EndhwsGetProtocolParametersProfile(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for the event-based path. InvokeAsync supplies the packed argument array
        ''' and its own callback, and that callback must reach the channel so completion is routed
        ''' back to OnEndhwsGetProtocolParametersProfile.
        ''' </summary>
        Private Function OnBeginhwsGetProtocolParametersProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is SessionID and index 1 is ProtocolID, matching the array built in
            ' hwsGetProtocolParametersProfileAsync. CType to String lets a Nothing argument pass
            ' through as Nothing.
            Dim SessionID As String = CType(inValues(0),String)
            Dim ProtocolID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetProtocolParametersProfile(SessionID, ProtocolID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single ReturnInfo so it fits the object-array shape InvokeAsync uses for
        ''' results of any operation.
        ''' </summary>
        Private Function OnEndhwsGetProtocolParametersProfile(ByVal result As System.IAsyncResult) As Object()
            ' An exception from End propagates out of this adapter, and InvokeAsync turns it into
            ' the Error of the completion args.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetProtocolParametersProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Follows the same routing as the protocol-events completion. It only raises the typed
        ''' event when a handler is attached, and otherwise the outcome is dropped.
        ''' </summary>
        Private Sub OnhwsGetProtocolParametersProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsGetProtocolParametersProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' UserState here is whatever object was given to the three-argument Async
                ' overload, or Nothing from the two-argument one.
                RaiseEvent hwsGetProtocolParametersProfileCompleted(Me, New hwsGetProtocolParametersProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetProtocolParametersProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String)
            Me.hwsGetProtocolParametersProfileAsync(SessionID, ProtocolID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily fills the three cached delegates for this operation, then starts the call through
        ''' InvokeAsync and returns without waiting.
        ''' </summary>
        Public Overloads Sub hwsGetProtocolParametersProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetProtocolParametersProfileDelegate Is Nothing) Then
                Me.onBeginhwsGetProtocolParametersProfileDelegate = AddressOf Me.OnBeginhwsGetProtocolParametersProfile
            End If
            If (Me.onEndhwsGetProtocolParametersProfileDelegate Is Nothing) Then
                Me.onEndhwsGetProtocolParametersProfileDelegate = AddressOf Me.OnEndhwsGetProtocolParametersProfile
            End If
            If (Me.onhwsGetProtocolParametersProfileCompletedDelegate Is Nothing) Then
                Me.onhwsGetProtocolParametersProfileCompletedDelegate = AddressOf Me.OnhwsGetProtocolParametersProfileCompleted
            End If
            ' Packs {SessionID, ProtocolID} in the order OnBeginhwsGetProtocolParametersProfile
            ' reads them. Swapping the elements would silently send the ids in each other's place,
            ' since both are strings.
            MyBase.InvokeAsync(Me.onBeginhwsGetProtocolParametersProfileDelegate, New Object() {SessionID, ProtocolID}, Me.onEndhwsGetProtocolParametersProfileDelegate, Me.onhwsGetProtocolParametersProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as the protocol calls, but the second argument is a unit identifier. The
        ''' reply is a ReturnInfo from the channel, and failures surface as exceptions.
        ''' </summary>
        Public Function hwsGetUnitEventsProfile(ByVal SessionID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUnitEventsProfile
            Return MyBase.Channel.hwsGetUnitEventsProfile(SessionID, UnitID)
        End Function
        
        ''' <summary>
        ''' Advanced-only visibility, like the other Begin/End methods. Each Begin must be paired
        ''' with exactly one End on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUnitEventsProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUnitEventsProfile
            Return MyBase.Channel.BeginhwsGetUnitEventsProfile(SessionID, UnitID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUnitEventsProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUnitEventsProfile
            Return MyBase.Channel.EndhwsGetUnitEventsProfile(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array built in hwsGetUnitEventsProfileAsync and starts the channel call with
        ''' the callback supplied by InvokeAsync.
        ''' </summary>
        Private Function OnBeginhwsGetUnitEventsProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            ' Index 1 holds UnitID. An array shorter than two elements would fail here with
            ' IndexOutOfRangeException, which the packing in the Async method never produces.
            Dim UnitID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUnitEventsProfile(SessionID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for unit events. Its one-element array is what the completion args expose as
        ''' Results.
        ''' </summary>
        Private Function OnEndhwsGetUnitEventsProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUnitEventsProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised on the synchronization context captured at the start of the call. Cancelled and
        ''' UserState are passed through as InvokeAsync reported them.
        ''' </summary>
        Private Sub OnhwsGetUnitEventsProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUnitEventsProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Builds the operation-specific args from the generic ones, so handlers of this
                ' event receive the unit-events result type, not the framework's object array.
                RaiseEvent hwsGetUnitEventsProfileCompleted(Me, New hwsGetUnitEventsProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nothing as userState means every completion of this overload carries the same UserState.
        ''' </summary>
        Public Overloads Sub hwsGetUnitEventsProfileAsync(ByVal SessionID As String, ByVal UnitID As String)
            Me.hwsGetUnitEventsProfileAsync(SessionID, UnitID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the event-based unit-events call, reusing cached delegates after the first call
        ''' on this client instance.
        ''' </summary>
        Public Overloads Sub hwsGetUnitEventsProfileAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUnitEventsProfileDelegate Is Nothing) Then
                Me.onBeginhwsGetUnitEventsProfileDelegate = AddressOf Me.OnBeginhwsGetUnitEventsProfile
            End If
            If (Me.onEndhwsGetUnitEventsProfileDelegate Is Nothing) Then
                Me.onEndhwsGetUnitEventsProfileDelegate = AddressOf Me.OnEndhwsGetUnitEventsProfile
            End If
            If (Me.onhwsGetUnitEventsProfileCompletedDelegate Is Nothing) Then
                Me.onhwsGetUnitEventsProfileCompletedDelegate = AddressOf Me.OnhwsGetUnitEventsProfileCompleted
            End If
            ' For SessionID "s1" and UnitID "u3", the array is {"s1","u3"}, and
            ' OnBeginhwsGetUnitEventsProfile reads them back at indices 0 and 1.
            MyBase.InvokeAsync(Me.onBeginhwsGetUnitEventsProfileDelegate, New Object() {SessionID, UnitID}, Me.onEndhwsGetUnitEventsProfileDelegate, Me.onhwsGetUnitEventsProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only the session identifier and returns the ReturnInfo from the channel, blocking
        ''' until the reply arrives.
        ''' </summary>
        Public Function hwsGetUnitsDevices(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUnitsDevices
            Return MyBase.Channel.hwsGetUnitsDevices(SessionID)
        End Function
        
        ''' <summary>
        ''' The Begin overload here has no second identifier, only SessionID plus the standard
        ''' callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUnitsDevices(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUnitsDevices
            Return MyBase.Channel.BeginhwsGetUnitsDevices(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUnitsDevices(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUnitsDevices
            Return MyBase.Channel.EndhwsGetUnitsDevices(result)
        End Function
        
        ''' <summary>
        ''' The packed array for this operation has a single element, so only index 0 is read.
        ''' </summary>
        Private Function OnBeginhwsGetUnitsDevices(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' SessionID comes from index 0 of the one-element array built by
            ' hwsGetUnitsDevicesAsync.
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetUnitsDevices(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo the same way as the two-argument operations, so the completion path
        ''' does not depend on the argument count.
        ''' </summary>
        Private Function OnEndhwsGetUnitsDevices(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUnitsDevices(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the generic completion args into the unit-devices event. It does nothing when
        ''' no handler is attached.
        ''' </summary>
        Private Sub OnhwsGetUnitsDevicesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUnitsDevicesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUnitsDevicesCompleted(Me, New hwsGetUnitsDevicesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the two-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetUnitsDevicesAsync(ByVal SessionID As String)
            Me.hwsGetUnitsDevicesAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Here the second parameter is userState, not an identifier, because this operation takes
        ''' only SessionID.
        ''' </summary>
        Public Overloads Sub hwsGetUnitsDevicesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUnitsDevicesDelegate Is Nothing) Then
                Me.onBeginhwsGetUnitsDevicesDelegate = AddressOf Me.OnBeginhwsGetUnitsDevices
            End If
            If (Me.onEndhwsGetUnitsDevicesDelegate Is Nothing) Then
                Me.onEndhwsGetUnitsDevicesDelegate = AddressOf Me.OnEndhwsGetUnitsDevices
            End If
            If (Me.onhwsGetUnitsDevicesCompletedDelegate Is Nothing) Then
                Me.onhwsGetUnitsDevicesCompletedDelegate = AddressOf Me.OnhwsGetUnitsDevicesCompleted
            End If
            ' Packs a single-element array: for "s1" it is {"s1"}, matching the one read in
            ' OnBeginhwsGetUnitsDevices. Adding a second element would be ignored by the adapter.
            MyBase.InvokeAsync(Me.onBeginhwsGetUnitsDevicesDelegate, New Object() {SessionID}, Me.onEndhwsGetUnitsDevicesDelegate, Me.onhwsGetUnitsDevicesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call keyed by session and repository identifiers, and the reply comes back as a
        ''' ReturnInfo.
        ''' </summary>
        Public Function hwsGetRepositoryParams(ByVal SessionID As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositoryParams
            Return MyBase.Channel.hwsGetRepositoryParams(SessionID, RepositoryID)
        End Function
        
        ''' <summary>
        ''' The repository-parameter Begin call passes callback and asyncState straight to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetRepositoryParams(ByVal SessionID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositoryParams
            Return MyBase.Channel.BeginhwsGetRepositoryParams(SessionID, RepositoryID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetRepositoryParams(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositoryParams
            Return MyBase.Channel.EndhwsGetRepositoryParams(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID from index 0 and RepositoryID from index 1, the order
        ''' hwsGetRepositoryParamsAsync uses when packing.
        ''' </summary>
        Private Function OnBeginhwsGetRepositoryParams(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRepositoryParams(SessionID, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result array always holds exactly one element, the ReturnInfo from
        ''' EndhwsGetRepositoryParams.
        ''' </summary>
        Private Function OnEndhwsGetRepositoryParams(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositoryParams(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion for the repository-parameters call. If no handler is subscribed, both the
        ''' result and any error are lost.
        ''' </summary>
        Private Sub OnhwsGetRepositoryParamsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRepositoryParamsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRepositoryParamsCompleted(Me, New hwsGetRepositoryParamsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub hwsGetRepositoryParamsAsync(ByVal SessionID As String, ByVal RepositoryID As String)
            Me.hwsGetRepositoryParamsAsync(SessionID, RepositoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three adapter delegates on first use and then starts the call. The method
        ''' itself never blocks or throws for a service fault, because those arrive in the event's
        ''' Error.
        ''' </summary>
        Public Overloads Sub hwsGetRepositoryParamsAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRepositoryParamsDelegate Is Nothing) Then
                Me.onBeginhwsGetRepositoryParamsDelegate = AddressOf Me.OnBeginhwsGetRepositoryParams
            End If
            If (Me.onEndhwsGetRepositoryParamsDelegate Is Nothing) Then
                Me.onEndhwsGetRepositoryParamsDelegate = AddressOf Me.OnEndhwsGetRepositoryParams
            End If
            If (Me.onhwsGetRepositoryParamsCompletedDelegate Is Nothing) Then
                Me.onhwsGetRepositoryParamsCompletedDelegate = AddressOf Me.OnhwsGetRepositoryParamsCompleted
            End If
            ' For "s1" and "r2" the packed array is {"s1","r2"}. RepositoryID must stay second to
            ' match OnBeginhwsGetRepositoryParams.
            MyBase.InvokeAsync(Me.onBeginhwsGetRepositoryParamsDelegate, New Object() {SessionID, RepositoryID}, Me.onEndhwsGetRepositoryParamsDelegate, Me.onhwsGetRepositoryParamsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the same two identifiers as hwsGetRepositoryParams and also returns a ReturnInfo,
        ''' but it calls a separate contract operation.
        ''' </summary>
        Public Function hwsGetRepositoryParamsState(ByVal SessionID As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositoryParamsState
            Return MyBase.Channel.hwsGetRepositoryParamsState(SessionID, RepositoryID)
        End Function
        
        ''' <summary>
        ''' Begin half of the repository-state pair. The IAsyncResult it returns belongs to this
        ''' operation and must go only to EndhwsGetRepositoryParamsState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetRepositoryParamsState(ByVal SessionID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositoryParamsState
            Return MyBase.Channel.BeginhwsGetRepositoryParamsState(SessionID, RepositoryID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetRepositoryParamsState(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositoryParamsState
            Return MyBase.Channel.EndhwsGetRepositoryParamsState(result)
        End Function
        
        ''' <summary>
        ''' Unpacks SessionID and RepositoryID by position before starting the channel call with the
        ''' callback supplied by InvokeAsync.
        ''' </summary>
        Private Function OnBeginhwsGetRepositoryParamsState(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRepositoryParamsState(SessionID, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for repository state. Exceptions thrown by End become the Error of the
        ''' completion args.
        ''' </summary>
        Private Function OnEndhwsGetRepositoryParamsState(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositoryParamsState(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetRepositoryParamsStateCompleted with typed args, provided a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnhwsGetRepositoryParamsStateCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRepositoryParamsStateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRepositoryParamsStateCompleted(Me, New hwsGetRepositoryParamsStateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetRepositoryParamsStateAsync(ByVal SessionID As String, ByVal RepositoryID As String)
            Me.hwsGetRepositoryParamsStateAsync(SessionID, RepositoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own three cached delegates, separate from hwsGetRepositoryParams, so the two
        ''' operations never share adapters.
        ''' </summary>
        Public Overloads Sub hwsGetRepositoryParamsStateAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRepositoryParamsStateDelegate Is Nothing) Then
                Me.onBeginhwsGetRepositoryParamsStateDelegate = AddressOf Me.OnBeginhwsGetRepositoryParamsState
            End If
            If (Me.onEndhwsGetRepositoryParamsStateDelegate Is Nothing) Then
                Me.onEndhwsGetRepositoryParamsStateDelegate = AddressOf Me.OnEndhwsGetRepositoryParamsState
            End If
            If (Me.onhwsGetRepositoryParamsStateCompletedDelegate Is Nothing) Then
                Me.onhwsGetRepositoryParamsStateCompletedDelegate = AddressOf Me.OnhwsGetRepositoryParamsStateCompleted
            End If
            ' Packs {SessionID, RepositoryID}, and the index order must agree with
            ' OnBeginhwsGetRepositoryParamsState.
            MyBase.InvokeAsync(Me.onBeginhwsGetRepositoryParamsStateDelegate, New Object() {SessionID, RepositoryID}, Me.onEndhwsGetRepositoryParamsStateDelegate, Me.onhwsGetRepositoryParamsStateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking unit-commands request. Like the other unit calls, the second argument is
        ''' UnitID.
        ''' </summary>
        Public Function hwsGetUnitCommandsProfile(ByVal SessionID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUnitCommandsProfile
            Return MyBase.Channel.hwsGetUnitCommandsProfile(SessionID, UnitID)
        End Function
        
        ''' <summary>
        ''' Passes caller-supplied callback and state through. The caller owns the IAsyncResult and
        ''' must end it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUnitCommandsProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUnitCommandsProfile
            Return MyBase.Channel.BeginhwsGetUnitCommandsProfile(SessionID, UnitID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUnitCommandsProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUnitCommandsProfile
            Return MyBase.Channel.EndhwsGetUnitCommandsProfile(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for unit commands, unpacking index 0 as SessionID and index 1 as UnitID.
        ''' </summary>
        Private Function OnBeginhwsGetUnitCommandsProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUnitCommandsProfile(SessionID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array so InvokeAsync can expose the ReturnInfo as Results(0).
        ''' </summary>
        Private Function OnEndhwsGetUnitCommandsProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUnitCommandsProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion for unit commands. The event is raised on the captured synchronization
        ''' context only when subscribed.
        ''' </summary>
        Private Sub OnhwsGetUnitCommandsProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUnitCommandsProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUnitCommandsProfileCompleted(Me, New hwsGetUnitCommandsProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetUnitCommandsProfileAsync(ByVal SessionID As String, ByVal UnitID As String)
            Me.hwsGetUnitCommandsProfileAsync(SessionID, UnitID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Prepares the cached adapters for unit commands and hands the call to InvokeAsync.
        ''' </summary>
        Public Overloads Sub hwsGetUnitCommandsProfileAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUnitCommandsProfileDelegate Is Nothing) Then
                Me.onBeginhwsGetUnitCommandsProfileDelegate = AddressOf Me.OnBeginhwsGetUnitCommandsProfile
            End If
            If (Me.onEndhwsGetUnitCommandsProfileDelegate Is Nothing) Then
                Me.onEndhwsGetUnitCommandsProfileDelegate = AddressOf Me.OnEndhwsGetUnitCommandsProfile
            End If
            If (Me.onhwsGetUnitCommandsProfileCompletedDelegate Is Nothing) Then
                Me.onhwsGetUnitCommandsProfileCompletedDelegate = AddressOf Me.OnhwsGetUnitCommandsProfileCompleted
            End If
            ' For "s1" and "u3" the array is {"s1","u3"}, read back in the same order by
            ' OnBeginhwsGetUnitCommandsProfile.
            MyBase.InvokeAsync(Me.onBeginhwsGetUnitCommandsProfileDelegate, New Object() {SessionID, UnitID}, Me.onEndhwsGetUnitCommandsProfileDelegate, Me.onhwsGetUnitCommandsProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking request for a unit's configuration. The ReturnInfo comes directly from the
        ''' channel.
        ''' </summary>
        Public Function hwsGetUnitConfig(ByVal SessionID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUnitConfig
            Return MyBase.Channel.hwsGetUnitConfig(SessionID, UnitID)
        End Function
        
        ''' <summary>
        ''' Begin half of the unit-configuration pair, visible only under advanced IntelliSense
        ''' settings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUnitConfig(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUnitConfig
            Return MyBase.Channel.BeginhwsGetUnitConfig(SessionID, UnitID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUnitConfig(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUnitConfig
            Return MyBase.Channel.EndhwsGetUnitConfig(result)
        End Function
        
        ''' <summary>
        ''' Reads the two identifiers back from the packed array at indices 0 and 1.
        ''' </summary>
        Private Function OnBeginhwsGetUnitConfig(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUnitConfig(SessionID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the configuration ReturnInfo for the generic completion path.
        ''' </summary>
        Private Function OnEndhwsGetUnitConfig(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUnitConfig(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the completion to hwsGetUnitConfigCompleted handlers, copying error,
        ''' cancellation and user state unchanged.
        ''' </summary>
        Private Sub OnhwsGetUnitConfigCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUnitConfigCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUnitConfigCompleted(Me, New hwsGetUnitConfigCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No-userState overload of the configuration call.
        ''' </summary>
        Public Overloads Sub hwsGetUnitConfigAsync(ByVal SessionID As String, ByVal UnitID As String)
            Me.hwsGetUnitConfigAsync(SessionID, UnitID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the configuration adapters, and after the first call on this client the
        ''' existing delegates are reused.
        ''' </summary>
        Public Overloads Sub hwsGetUnitConfigAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUnitConfigDelegate Is Nothing) Then
                Me.onBeginhwsGetUnitConfigDelegate = AddressOf Me.OnBeginhwsGetUnitConfig
            End If
            If (Me.onEndhwsGetUnitConfigDelegate Is Nothing) Then
                Me.onEndhwsGetUnitConfigDelegate = AddressOf Me.OnEndhwsGetUnitConfig
            End If
            If (Me.onhwsGetUnitConfigCompletedDelegate Is Nothing) Then
                Me.onhwsGetUnitConfigCompletedDelegate = AddressOf Me.OnhwsGetUnitConfigCompleted
            End If
            ' Element order {SessionID, UnitID} must match OnBeginhwsGetUnitConfig.
            MyBase.InvokeAsync(Me.onBeginhwsGetUnitConfigDelegate, New Object() {SessionID, UnitID}, Me.onEndhwsGetUnitConfigDelegate, Me.onhwsGetUnitConfigCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking request for a unit's parameter profile, keyed by session and unit identifiers.
        ''' </summary>
        Public Function hwsGetUnitParametersProfile(ByVal SessionID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUnitParametersProfile
            Return MyBase.Channel.hwsGetUnitParametersProfile(SessionID, UnitID)
        End Function
        
        ''' <summary>
        ''' Begin half of the unit-parameters pair, which must be completed with
        ''' EndhwsGetUnitParametersProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUnitParametersProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUnitParametersProfile
            Return MyBase.Channel.BeginhwsGetUnitParametersProfile(SessionID, UnitID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUnitParametersProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUnitParametersProfile
            Return MyBase.Channel.EndhwsGetUnitParametersProfile(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the argument array from the event-based path, with SessionID at index 0 and
        ''' UnitID at index 1.
        ''' </summary>
        Private Function OnBeginhwsGetUnitParametersProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUnitParametersProfile(SessionID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for unit parameters. A thrown exception becomes the completion Error rather
        ''' than escaping.
        ''' </summary>
        Private Function OnEndhwsGetUnitParametersProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUnitParametersProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetUnitParametersProfileCompleted with typed args when a handler is attached,
        ''' and otherwise does nothing.
        ''' </summary>
        Private Sub OnhwsGetUnitParametersProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUnitParametersProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUnitParametersProfileCompleted(Me, New hwsGetUnitParametersProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the event-based unit-parameters call with Nothing as userState, so the result is
        ''' available only through the completed event.
        ''' </summary>
        Public Overloads Sub hwsGetUnitParametersProfileAsync(ByVal SessionID As String, ByVal UnitID As String)
            ' Delegates to the three-argument overload, which does the delegate caching and the
            ' InvokeAsync call.
            Me.hwsGetUnitParametersProfileAsync(SessionID, UnitID, Nothing)
        End Sub
        
    End Class
    
End Namespace
