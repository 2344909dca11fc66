' Forwards calls for IHeliosService operations over a WCF channel. Most operations here come in
' three forms: a blocking call, a Begin/End pair, and an Async method paired with a Completed
' event. On the Async path, the method binds three delegate fields the first time it runs, packs
' its arguments into an object array and hands both to ClientBase.InvokeAsync. InvokeAsync calls
' the OnBegin adapter, which unpacks the array by position and calls Begin. It then calls the
' OnEnd adapter, which calls End and wraps the ReturnInfo in a one-element array. Finally the
' Completed adapter raises the event, so the array order in each Async method must match the casts
' in its OnBegin adapter.
Imports System
Imports System.ComponentModel
Imports System.ServiceModel

Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Starts the delete-reference call without blocking; the outcome comes back later through
        ''' the completed path, not as a return value. Each of the three delegate fields is checked
        ''' for Nothing and bound once, so repeated calls on the same client reuse the same delegate
        ''' objects.
        ''' </summary>
        Public Overloads Sub hwsDelReferenceAsync(ByVal SessionID As String, ByVal ReferenceID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelReferenceDelegate Is Nothing) Then
                Me.onBeginhwsDelReferenceDelegate = AddressOf Me.OnBeginhwsDelReference
            End If
            If (Me.onEndhwsDelReferenceDelegate Is Nothing) Then
                Me.onEndhwsDelReferenceDelegate = AddressOf Me.OnEndhwsDelReference
            End If
            If (Me.onhwsDelReferenceCompletedDelegate Is Nothing) Then
                Me.onhwsDelReferenceCompletedDelegate = AddressOf Me.OnhwsDelReferenceCompleted
            End If
            ' The array order fixes what OnBeginhwsDelReference reads: SessionID at index 0 and
            ' ReferenceID at index 1. userState is not sent to the service; it returns unchanged
            ' in the completed event's UserState, which lets a caller with several calls in flight
            ' tell them apart.
            MyBase.InvokeAsync(Me.onBeginhwsDelReferenceDelegate, New Object() {SessionID, ReferenceID}, Me.onEndhwsDelReferenceDelegate, Me.onhwsDelReferenceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: the channel sends the request, and this returns only when the reply
        ''' ReturnInfo arrives. If the call fails it throws here, and no event is raised.
        ''' </summary>
        Public Function hwsDelReferenceType(ByVal SessionID As String, ByVal TypeID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelReferenceType
            Return MyBase.Channel.hwsDelReferenceType(SessionID, TypeID)
        End Function
        
        ''' <summary>
        ''' Marked Advanced, so editors hide it from default member lists. The IAsyncResult it
        ''' returns must be passed to EndhwsDelReferenceType to collect the ReturnInfo, and callback
        ''' is invoked by the channel when the reply is ready.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelReferenceType(ByVal SessionID As String, ByVal TypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelReferenceType
            Return MyBase.Channel.BeginhwsDelReferenceType(SessionID, TypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the pair started by BeginhwsDelReferenceType; if the reply is still pending it
        ''' waits, and a fault from the service or transport is rethrown from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelReferenceType(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelReferenceType
            Return MyBase.Channel.EndhwsDelReferenceType(result)
        End Function
        
        ''' <summary>
        ''' Adapts the Begin method to the delegate shape InvokeAsync expects, using the object
        ''' array built in hwsDelReferenceTypeAsync. For example, hwsDelReferenceTypeAsync("s", "t")
        ''' builds {"s", "t"}, so SessionID becomes "s" and TypeID becomes "t". Both values are
        ''' strings, so reordering the array without reordering these casts would swap the arguments
        ''' with no error.
        ''' </summary>
        Private Function OnBeginhwsDelReferenceType(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim TypeID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelReferenceType(SessionID, TypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this once the Begin operation completes. It collects the ReturnInfo
        ''' and boxes it as the only element of an object array, which later reaches the completed
        ''' adapter as e.Results.
        ''' </summary>
        Private Function OnEndhwsDelReferenceType(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelReferenceType(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Receives the state InvokeAsync supplies after the End step. If no handler is attached to
        ''' hwsDelReferenceTypeCompleted, the result is dropped without notice, and so is any error.
        ''' </summary>
        Private Sub OnhwsDelReferenceTypeCompleted(ByVal state As Object)
            If (Not (Me.hwsDelReferenceTypeCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback types state as Object; the base class
                ' passes its own completed-event arguments here.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' argument type, so a handler receives a failure in Error instead of having it
                ' thrown.
                RaiseEvent hwsDelReferenceTypeCompleted(Me, New ValleVik.HeliosWCF.hwsDelReferenceTypeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers see Nothing in UserState and cannot use it to
        ''' tell concurrent calls apart.
        ''' </summary>
        Public Sub hwsDelReferenceTypeAsync(ByVal SessionID As String, ByVal TypeID As String)
            Me.hwsDelReferenceTypeAsync(SessionID, TypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as hwsDelReferenceAsync but uses the TypeID operation's own
        ''' three delegate fields; each delegate is created only while its field is still Nothing.
        ''' </summary>
        Public Sub hwsDelReferenceTypeAsync(ByVal SessionID As String, ByVal TypeID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelReferenceTypeDelegate Is Nothing) Then
                Me.onBeginhwsDelReferenceTypeDelegate = AddressOf Me.OnBeginhwsDelReferenceType
            End If
            If (Me.onEndhwsDelReferenceTypeDelegate Is Nothing) Then
                Me.onEndhwsDelReferenceTypeDelegate = AddressOf Me.OnEndhwsDelReferenceType
            End If
            If (Me.onhwsDelReferenceTypeCompletedDelegate Is Nothing) Then
                Me.onhwsDelReferenceTypeCompletedDelegate = AddressOf Me.OnhwsDelReferenceTypeCompleted
            End If
            ' InvokeAsync returns at once. It captures the caller's synchronization context at
            ' this call and posts the completed adapter back through it, so a call started on a UI
            ' thread raises its event on that thread.
            MyBase.InvokeAsync(Me.onBeginhwsDelReferenceTypeDelegate, New Object() {SessionID, TypeID}, Me.onEndhwsDelReferenceTypeDelegate, Me.onhwsDelReferenceTypeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends SessionID and ReferenceID over the channel and blocks until the ReturnInfo reply
        ''' or a fault arrives.
        ''' </summary>
        Public Function hwsGetReference(ByVal SessionID As String, ByVal ReferenceID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReference
            Return MyBase.Channel.hwsGetReference(SessionID, ReferenceID)
        End Function
        
        ''' <summary>
        ''' Begin half of the get-reference pair. callback and asyncState go straight to the
        ''' channel, and asyncState is what the returned IAsyncResult reports as AsyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReference(ByVal SessionID As String, ByVal ReferenceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReference
            Return MyBase.Channel.BeginhwsGetReference(SessionID, ReferenceID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo for an IAsyncResult produced by BeginhwsGetReference, waiting if
        ''' the reply has not yet arrived.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReference(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReference
            Return MyBase.Channel.EndhwsGetReference(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is the session and index 1 the reference ID, matching the array built in
        ''' hwsGetReferenceAsync. An array with fewer than two elements would throw
        ''' IndexOutOfRangeException at the second read.
        ''' </summary>
        Private Function OnBeginhwsGetReference(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ReferenceID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetReference(SessionID, ReferenceID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the typed reply into the Object() form InvokeAsync needs; a reply of Nothing
        ''' still produces a one-element array holding Nothing.
        ''' </summary>
        Private Function OnEndhwsGetReference(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReference(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion entry for hwsGetReferenceAsync; it raises hwsGetReferenceCompleted only when
        ''' at least one handler is attached.
        ''' </summary>
        Private Sub OnhwsGetReferenceCompleted(ByVal state As Object)
            ' Visual Basic backs each event with a hidden field named after it with an Event
            ' suffix. Testing that field for Nothing avoids building event arguments when nobody
            ' is listening.
            If (Not (Me.hwsGetReferenceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReferenceCompleted(Me, New ValleVik.HeliosWCF.hwsGetReferenceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it delegates to the three-argument form with Nothing.
        ''' </summary>
        Public Sub hwsGetReferenceAsync(ByVal SessionID As String, ByVal ReferenceID As String)
            Me.hwsGetReferenceAsync(SessionID, ReferenceID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the get-reference adapters lazily, then starts the call. The first call on a
        ''' client creates the delegates, and later calls only read the fields.
        ''' </summary>
        Public Sub hwsGetReferenceAsync(ByVal SessionID As String, ByVal ReferenceID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReferenceDelegate Is Nothing) Then
                Me.onBeginhwsGetReferenceDelegate = AddressOf Me.OnBeginhwsGetReference
            End If
            If (Me.onEndhwsGetReferenceDelegate Is Nothing) Then
                Me.onEndhwsGetReferenceDelegate = AddressOf Me.OnEndhwsGetReference
            End If
            If (Me.onhwsGetReferenceCompletedDelegate Is Nothing) Then
                Me.onhwsGetReferenceCompletedDelegate = AddressOf Me.OnhwsGetReferenceCompleted
            End If
            ' The array {SessionID, ReferenceID} is the only thing that carries the arguments to
            ' OnBeginhwsGetReference.
            MyBase.InvokeAsync(Me.onBeginhwsGetReferenceDelegate, New Object() {SessionID, ReferenceID}, Me.onEndhwsGetReferenceDelegate, Me.onhwsGetReferenceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has the same parameters and return type as hwsGetReference, but it is a separate
        ''' contract operation with its own channel call, delegate fields and event.
        ''' </summary>
        Public Function hwsGetReference_(ByVal SessionID As String, ByVal ReferenceID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReference_
            Return MyBase.Channel.hwsGetReference_(SessionID, ReferenceID)
        End Function
        
        ''' <summary>
        ''' Advanced-browsable Begin for this operation; its IAsyncResult belongs with
        ''' EndhwsGetReference_, not with EndhwsGetReference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReference_(ByVal SessionID As String, ByVal ReferenceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReference_
            Return MyBase.Channel.BeginhwsGetReference_(SessionID, ReferenceID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects this operation's ReturnInfo; a fault from the service is rethrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReference_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReference_
            Return MyBase.Channel.EndhwsGetReference_(result)
        End Function
        
        ''' <summary>
        ''' Its casts mirror OnBeginhwsGetReference, so hwsGetReference_Async must also keep
        ''' SessionID at index 0 and ReferenceID at index 1.
        ''' </summary>
        Private Function OnBeginhwsGetReference_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ReferenceID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetReference_(SessionID, ReferenceID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the reply into a one-element array, the same step every OnEnd adapter in this
        ''' class performs.
        ''' </summary>
        Private Function OnEndhwsGetReference_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReference_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetReference_Completed, not hwsGetReferenceCompleted. The two events are
        ''' independent, so a handler on one never receives results of the other.
        ''' </summary>
        Private Sub OnhwsGetReference_Completed(ByVal state As Object)
            If (Not (Me.hwsGetReference_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReference_Completed(Me, New ValleVik.HeliosWCF.hwsGetReference_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGetReference_Async(ByVal SessionID As String, ByVal ReferenceID As String)
            Me.hwsGetReference_Async(SessionID, ReferenceID, Nothing)
        End Sub
        
        ''' <summary>
        ''' All three delegate fields used here belong to hwsGetReference_, so starting this call
        ''' leaves the fields of hwsGetReferenceAsync untouched.
        ''' </summary>
        Public Sub hwsGetReference_Async(ByVal SessionID As String, ByVal ReferenceID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReference_Delegate Is Nothing) Then
                Me.onBeginhwsGetReference_Delegate = AddressOf Me.OnBeginhwsGetReference_
            End If
            If (Me.onEndhwsGetReference_Delegate Is Nothing) Then
                Me.onEndhwsGetReference_Delegate = AddressOf Me.OnEndhwsGetReference_
            End If
            If (Me.onhwsGetReference_CompletedDelegate Is Nothing) Then
                Me.onhwsGetReference_CompletedDelegate = AddressOf Me.OnhwsGetReference_Completed
            End If
            ' If the Begin adapter throws, for example because the channel cannot be opened,
            ' InvokeAsync catches the exception and reports it through the completed event's Error
            ' instead of throwing it from here.
            MyBase.InvokeAsync(Me.onBeginhwsGetReference_Delegate, New Object() {SessionID, ReferenceID}, Me.onEndhwsGetReference_Delegate, Me.onhwsGetReference_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Session-only operation: just the session string is sent, and the ReturnInfo is returned
        ''' once the channel delivers the reply.
        ''' </summary>
        Public Function hwsGetReferences(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferences
            Return MyBase.Channel.hwsGetReferences(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin form taking only the session. The channel invokes callback when the reply is
        ''' ready, which may be on a different thread from the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferences(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferences
            Return MyBase.Channel.BeginhwsGetReferences(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call started by BeginhwsGetReferences and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferences(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferences
            Return MyBase.Channel.EndhwsGetReferences(result)
        End Function
        
        ''' <summary>
        ''' Reads only index 0 because hwsGetReferencesAsync packs a one-element array.
        ''' </summary>
        Private Function OnBeginhwsGetReferences(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetReferences(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces the same length-1 result array as the two-argument operations; the result shape
        ''' depends only on the single ReturnInfo, not on how many arguments were sent.
        ''' </summary>
        Private Function OnEndhwsGetReferences(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferences(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' A failed call still raises hwsGetReferencesCompleted, with the exception carried in
        ''' Error alongside the results array.
        ''' </summary>
        Private Sub OnhwsGetReferencesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetReferencesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReferencesCompleted(Me, New ValleVik.HeliosWCF.hwsGetReferencesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGetReferencesAsync(ByVal SessionID As String)
            Me.hwsGetReferencesAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the delegate trio for the list operation on first use. SessionID is packed as
        ''' given, and no check for Nothing or emptiness happens in this client.
        ''' </summary>
        Public Sub hwsGetReferencesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReferencesDelegate Is Nothing) Then
                Me.onBeginhwsGetReferencesDelegate = AddressOf Me.OnBeginhwsGetReferences
            End If
            If (Me.onEndhwsGetReferencesDelegate Is Nothing) Then
                Me.onEndhwsGetReferencesDelegate = AddressOf Me.OnEndhwsGetReferences
            End If
            If (Me.onhwsGetReferencesCompletedDelegate Is Nothing) Then
                Me.onhwsGetReferencesCompletedDelegate = AddressOf Me.OnhwsGetReferencesCompleted
            End If
            ' A one-element array {SessionID}; OnBeginhwsGetReferences reads only that element.
            MyBase.InvokeAsync(Me.onBeginhwsGetReferencesDelegate, New Object() {SessionID}, Me.onEndhwsGetReferencesDelegate, Me.onhwsGetReferencesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Session-only list call, sent as its own operation over the channel and separate from
        ''' hwsGetReferences.
        ''' </summary>
        Public Function hwsGetReferences_(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferences_
            Return MyBase.Channel.hwsGetReferences_(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half for this operation; callback and asyncState pass to the channel untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferences_(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferences_
            Return MyBase.Channel.BeginhwsGetReferences_(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo for the IAsyncResult from BeginhwsGetReferences_, rethrowing any
        ''' fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferences_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferences_
            Return MyBase.Channel.EndhwsGetReferences_(result)
        End Function
        
        ''' <summary>
        ''' Reads index 0 only, mirroring OnBeginhwsGetReferences.
        ''' </summary>
        Private Function OnBeginhwsGetReferences_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetReferences_(SessionID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetReferences_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferences_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetReferences_Completed with the base class's result array, error, cancel flag
        ''' and user state.
        ''' </summary>
        Private Sub OnhwsGetReferences_Completed(ByVal state As Object)
            If (Not (Me.hwsGetReferences_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReferences_Completed(Me, New ValleVik.HeliosWCF.hwsGetReferences_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGetReferences_Async(ByVal SessionID As String)
            Me.hwsGetReferences_Async(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own three delegate fields, so its lazy binding is independent of
        ''' hwsGetReferencesAsync.
        ''' </summary>
        Public Sub hwsGetReferences_Async(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReferences_Delegate Is Nothing) Then
                Me.onBeginhwsGetReferences_Delegate = AddressOf Me.OnBeginhwsGetReferences_
            End If
            If (Me.onEndhwsGetReferences_Delegate Is Nothing) Then
                Me.onEndhwsGetReferences_Delegate = AddressOf Me.OnEndhwsGetReferences_
            End If
            If (Me.onhwsGetReferences_CompletedDelegate Is Nothing) Then
                Me.onhwsGetReferences_CompletedDelegate = AddressOf Me.OnhwsGetReferences_Completed
            End If
            ' Packs only SessionID, matching the single cast in OnBeginhwsGetReferences_.
            MyBase.InvokeAsync(Me.onBeginhwsGetReferences_Delegate, New Object() {SessionID}, Me.onEndhwsGetReferences_Delegate, Me.onhwsGetReferences_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Name lookup: Reference is sent exactly as given, with no trimming or case change in this
        ''' client.
        ''' </summary>
        Public Function hwsGetReferencesByName(ByVal SessionID As String, ByVal Reference As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferencesByName
            Return MyBase.Channel.hwsGetReferencesByName(SessionID, Reference)
        End Function
        
        ''' <summary>
        ''' Begin half of the by-name lookup; pair it with EndhwsGetReferencesByName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferencesByName(ByVal SessionID As String, ByVal Reference As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferencesByName
            Return MyBase.Channel.BeginhwsGetReferencesByName(SessionID, Reference, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the by-name ReturnInfo, rethrowing a service fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferencesByName(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferencesByName
            Return MyBase.Channel.EndhwsGetReferencesByName(result)
        End Function
        
        ''' <summary>
        ''' Index 1 holds a name string rather than an ID. Both values are strings, so a swapped
        ''' array would still compile and cast without error.
        ''' </summary>
        Private Function OnBeginhwsGetReferencesByName(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Reference As String = CType(inValues(1),String)
            Return Me.BeginhwsGetReferencesByName(SessionID, Reference, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the by-name reply into the one-element array that InvokeAsync hands to the
        ''' completed adapter.
        ''' </summary>
        Private Function OnEndhwsGetReferencesByName(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferencesByName(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion entry for hwsGetReferencesByNameAsync; without a handler, the result is
        ''' discarded.
        ''' </summary>
        Private Sub OnhwsGetReferencesByNameCompleted(ByVal state As Object)
            If (Not (Me.hwsGetReferencesByNameCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReferencesByNameCompleted(Me, New ValleVik.HeliosWCF.hwsGetReferencesByNameCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGetReferencesByNameAsync(ByVal SessionID As String, ByVal Reference As String)
            Me.hwsGetReferencesByNameAsync(SessionID, Reference, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the by-name adapters on first use, then starts the call with the session and name
        ''' in that order.
        ''' </summary>
        Public Sub hwsGetReferencesByNameAsync(ByVal SessionID As String, ByVal Reference As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReferencesByNameDelegate Is Nothing) Then
                Me.onBeginhwsGetReferencesByNameDelegate = AddressOf Me.OnBeginhwsGetReferencesByName
            End If
            If (Me.onEndhwsGetReferencesByNameDelegate Is Nothing) Then
                Me.onEndhwsGetReferencesByNameDelegate = AddressOf Me.OnEndhwsGetReferencesByName
            End If
            If (Me.onhwsGetReferencesByNameCompletedDelegate Is Nothing) Then
                Me.onhwsGetReferencesByNameCompletedDelegate = AddressOf Me.OnhwsGetReferencesByNameCompleted
            End If
            ' SessionID first and Reference second; OnBeginhwsGetReferencesByName depends on this
            ' order.
            MyBase.InvokeAsync(Me.onBeginhwsGetReferencesByNameDelegate, New Object() {SessionID, Reference}, Me.onEndhwsGetReferencesByNameDelegate, Me.onhwsGetReferencesByNameCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Separate contract operation with the same session-and-name parameters as
        ''' hwsGetReferencesByName.
        ''' </summary>
        Public Function hwsGetReferencesByName_(ByVal SessionID As String, ByVal Reference As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferencesByName_
            Return MyBase.Channel.hwsGetReferencesByName_(SessionID, Reference)
        End Function
        
        ''' <summary>
        ''' Begin form of this operation; its IAsyncResult must go to EndhwsGetReferencesByName_.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferencesByName_(ByVal SessionID As String, ByVal Reference As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferencesByName_
            Return MyBase.Channel.BeginhwsGetReferencesByName_(SessionID, Reference, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferencesByName_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferencesByName_
            Return MyBase.Channel.EndhwsGetReferencesByName_(result)
        End Function
        
        ''' <summary>
        ''' Unpacks session and name by position, matching the array from
        ''' hwsGetReferencesByName_Async.
        ''' </summary>
        Private Function OnBeginhwsGetReferencesByName_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Reference As String = CType(inValues(1),String)
            Return Me.BeginhwsGetReferencesByName_(SessionID, Reference, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetReferencesByName_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferencesByName_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetReferencesByName_Completed only; handlers on
        ''' hwsGetReferencesByNameCompleted are not called for this operation.
        ''' </summary>
        Private Sub OnhwsGetReferencesByName_Completed(ByVal state As Object)
            If (Not (Me.hwsGetReferencesByName_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReferencesByName_Completed(Me, New ValleVik.HeliosWCF.hwsGetReferencesByName_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGetReferencesByName_Async(ByVal SessionID As String, ByVal Reference As String)
            Me.hwsGetReferencesByName_Async(SessionID, Reference, Nothing)
        End Sub
        
        ''' <summary>
        ''' Checks its own three delegate fields, so binding here does not affect
        ''' hwsGetReferencesByNameAsync.
        ''' </summary>
        Public Sub hwsGetReferencesByName_Async(ByVal SessionID As String, ByVal Reference As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReferencesByName_Delegate Is Nothing) Then
                Me.onBeginhwsGetReferencesByName_Delegate = AddressOf Me.OnBeginhwsGetReferencesByName_
            End If
            If (Me.onEndhwsGetReferencesByName_Delegate Is Nothing) Then
                Me.onEndhwsGetReferencesByName_Delegate = AddressOf Me.OnEndhwsGetReferencesByName_
            End If
            If (Me.onhwsGetReferencesByName_CompletedDelegate Is Nothing) Then
                Me.onhwsGetReferencesByName_CompletedDelegate = AddressOf Me.OnhwsGetReferencesByName_Completed
            End If
            ' If the End step throws, InvokeAsync catches the exception and delivers it as Error
            ' in hwsGetReferencesByName_Completed.
            MyBase.InvokeAsync(Me.onBeginhwsGetReferencesByName_Delegate, New Object() {SessionID, Reference}, Me.onEndhwsGetReferencesByName_Delegate, Me.onhwsGetReferencesByName_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the session and a route identifier, and blocks until the reply arrives.
        ''' </summary>
        Public Function hwsGetReferencesByRoute(ByVal SessionID As String, ByVal RouteID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferencesByRoute
            Return MyBase.Channel.hwsGetReferencesByRoute(SessionID, RouteID)
        End Function
        
        ''' <summary>
        ''' Begin half of the by-route lookup; asyncState comes back as the AsyncState of the
        ''' returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferencesByRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferencesByRoute
            Return MyBase.Channel.BeginhwsGetReferencesByRoute(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the by-route ReturnInfo, waiting if the reply is still pending.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferencesByRoute(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferencesByRoute
            Return MyBase.Channel.EndhwsGetReferencesByRoute(result)
        End Function
        
        ''' <summary>
        ''' Index 1 is the route ID here. For example, hwsGetReferencesByRouteAsync("s", "r1")
        ''' builds {"s", "r1"}, so RouteID is "r1".
        ''' </summary>
        Private Function OnBeginhwsGetReferencesByRoute(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RouteID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetReferencesByRoute(SessionID, RouteID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetReferencesByRoute(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferencesByRoute(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetReferencesByRouteCompleted on the synchronization context that InvokeAsync
        ''' captured when the call started.
        ''' </summary>
        Private Sub OnhwsGetReferencesByRouteCompleted(ByVal state As Object)
            If (Not (Me.hwsGetReferencesByRouteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReferencesByRouteCompleted(Me, New ValleVik.HeliosWCF.hwsGetReferencesByRouteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGetReferencesByRouteAsync(ByVal SessionID As String, ByVal RouteID As String)
            Me.hwsGetReferencesByRouteAsync(SessionID, RouteID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the by-route adapters on first use; later calls reuse the stored delegates.
        ''' </summary>
        Public Sub hwsGetReferencesByRouteAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReferencesByRouteDelegate Is Nothing) Then
                Me.onBeginhwsGetReferencesByRouteDelegate = AddressOf Me.OnBeginhwsGetReferencesByRoute
            End If
            If (Me.onEndhwsGetReferencesByRouteDelegate Is Nothing) Then
                Me.onEndhwsGetReferencesByRouteDelegate = AddressOf Me.OnEndhwsGetReferencesByRoute
            End If
            If (Me.onhwsGetReferencesByRouteCompletedDelegate Is Nothing) Then
                Me.onhwsGetReferencesByRouteCompletedDelegate = AddressOf Me.OnhwsGetReferencesByRouteCompleted
            End If
            ' The array order must stay SessionID then RouteID to match the casts in
            ' OnBeginhwsGetReferencesByRoute.
            MyBase.InvokeAsync(Me.onBeginhwsGetReferencesByRouteDelegate, New Object() {SessionID, RouteID}, Me.onEndhwsGetReferencesByRouteDelegate, Me.onhwsGetReferencesByRouteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking session-only call returning the service's ReturnInfo for sub-domains.
        ''' </summary>
        Public Function hwsGetSubDomains(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSubDomains
            Return MyBase.Channel.hwsGetSubDomains(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin form that takes only the session besides the callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSubDomains(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSubDomains
            Return MyBase.Channel.BeginhwsGetSubDomains(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the sub-domain call and returns its ReturnInfo, rethrowing any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSubDomains(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSubDomains
            Return MyBase.Channel.EndhwsGetSubDomains(result)
        End Function
        
        ''' <summary>
        ''' Reads the single element that hwsGetSubDomainsAsync packs.
        ''' </summary>
        Private Function OnBeginhwsGetSubDomains(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetSubDomains(SessionID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetSubDomains(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetSubDomains(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Without a handler on hwsGetSubDomainsCompleted, both the result and any error are
        ''' dropped.
        ''' </summary>
        Private Sub OnhwsGetSubDomainsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSubDomainsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSubDomainsCompleted(Me, New ValleVik.HeliosWCF.hwsGetSubDomainsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGetSubDomainsAsync(ByVal SessionID As String)
            Me.hwsGetSubDomainsAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the three sub-domain delegates on first use, then starts the call with a
        ''' one-element argument array.
        ''' </summary>
        Public Sub hwsGetSubDomainsAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSubDomainsDelegate Is Nothing) Then
                Me.onBeginhwsGetSubDomainsDelegate = AddressOf Me.OnBeginhwsGetSubDomains
            End If
            If (Me.onEndhwsGetSubDomainsDelegate Is Nothing) Then
                Me.onEndhwsGetSubDomainsDelegate = AddressOf Me.OnEndhwsGetSubDomains
            End If
            If (Me.onhwsGetSubDomainsCompletedDelegate Is Nothing) Then
                Me.onhwsGetSubDomainsCompletedDelegate = AddressOf Me.OnhwsGetSubDomainsCompleted
            End If
            ' Returns at once; the outcome arrives only through hwsGetSubDomainsCompleted.
            MyBase.InvokeAsync(Me.onBeginhwsGetSubDomainsDelegate, New Object() {SessionID}, Me.onEndhwsGetSubDomainsDelegate, Me.onhwsGetSubDomainsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends only the session string. Like every synchronous method here, it
        ''' holds the calling thread until the reply or a fault arrives.
        ''' </summary>
        Public Function hwsGetHardwareList(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetHardwareList
            Return MyBase.Channel.hwsGetHardwareList(SessionID)
        End Function
        
    End Class
    
End Namespace
