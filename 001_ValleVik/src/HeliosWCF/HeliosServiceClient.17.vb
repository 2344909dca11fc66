' Calls a remote reference-lookup service over WCF, offering each operation as a blocking call and
' a Begin/End pair, and most also as an event-based Async call. The blocking and Begin/End members
' forward straight to the channel that ClientBase opens, so they share its lifetime and faults.
' The Async path packs the arguments into an object array and passes three cached delegates to
' InvokeAsync. The OnBegin helper unpacks the array and starts the Begin call, the OnEnd helper
' wraps the End result in a one-element array, and the completed helper turns that array into a
' typed event. Each End call needs the IAsyncResult returned by its matching Begin.
Imports System.ServiceModel

Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Blocks until the service replies; the strings go over unchanged, and any communication
        ''' or fault exception reaches the caller directly.
        ''' </summary>
        Public Function hwsGetReferencesByRoute_(ByVal SessionID As String, ByVal RouteID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferencesByRoute_
            Return MyBase.Channel.hwsGetReferencesByRoute_(SessionID, RouteID)
        End Function
        
        ''' <summary>
        ''' Returns without waiting; the callback fires when the reply arrives, and asyncState comes
        ''' back on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferencesByRoute_(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferencesByRoute_
            Return MyBase.Channel.BeginhwsGetReferencesByRoute_(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginhwsGetReferencesByRoute_, not from another operation,
        ''' and errors from the remote call are thrown here rather than in Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferencesByRoute_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferencesByRoute_
            Return MyBase.Channel.EndhwsGetReferencesByRoute_(result)
        End Function
        
        ''' <summary>
        ''' Runs inside InvokeAsync; inValues is the array built in hwsGetReferencesByRoute_Async,
        ''' so index 0 is the session and index 1 the route, and reordering that array would swap
        ''' them silently.
        ''' </summary>
        Private Function OnBeginhwsGetReferencesByRoute_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RouteID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetReferencesByRoute_(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single ReturnInfo in an array because InvokeAsync carries results as object
        ''' arrays; the event args read it back from position 0.
        ''' </summary>
        Private Function OnEndhwsGetReferencesByRoute_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferencesByRoute_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this with its completion args as state, through the synchronization
        ''' context captured when the Async call started, so handlers in a UI app run on that UI
        ''' thread.
        ''' </summary>
        Private Sub OnhwsGetReferencesByRoute_Completed(ByVal state As Object)
            ' The event's VB backing field is Nothing while no handler is attached, and then the
            ' result is dropped without building event args.
            If (Not (Me.hwsGetReferencesByRoute_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Error and Cancelled are forwarded unchanged, so a handler must check Error
                ' before reading the result; a failed End call lands there instead of throwing.
                RaiseEvent hwsGetReferencesByRoute_Completed(Me, New hwsGetReferencesByRoute_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the three-argument overload with userState Nothing, so concurrent calls made
        ''' this way cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub hwsGetReferencesByRoute_Async(ByVal SessionID As String, ByVal RouteID As String)
            Me.hwsGetReferencesByRoute_Async(SessionID, RouteID, Nothing)
        End Sub
        
        Public Overloads Sub hwsGetReferencesByRoute_Async(ByVal SessionID As String, ByVal RouteID As String, ByVal userState As Object)
            ' The three delegates are created once per client and then reused, so later Async
            ' calls allocate only the argument array.
            If (Me.onBeginhwsGetReferencesByRoute_Delegate Is Nothing) Then
                Me.onBeginhwsGetReferencesByRoute_Delegate = AddressOf Me.OnBeginhwsGetReferencesByRoute_
            End If
            If (Me.onEndhwsGetReferencesByRoute_Delegate Is Nothing) Then
                Me.onEndhwsGetReferencesByRoute_Delegate = AddressOf Me.OnEndhwsGetReferencesByRoute_
            End If
            If (Me.onhwsGetReferencesByRoute_CompletedDelegate Is Nothing) Then
                Me.onhwsGetReferencesByRoute_CompletedDelegate = AddressOf Me.OnhwsGetReferencesByRoute_Completed
            End If
            ' The array order must match the indexes read in OnBeginhwsGetReferencesByRoute_; for
            ' example, SessionID "s1" and RouteID "r7" give inValues(0)="s1" and inValues(1)="r7".
            MyBase.InvokeAsync(Me.onBeginhwsGetReferencesByRoute_Delegate, New Object() {SessionID, RouteID}, Me.onEndhwsGetReferencesByRoute_Delegate, Me.onhwsGetReferencesByRoute_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards like the route lookup, keyed by a type identifier instead of a route.
        ''' </summary>
        Public Function hwsGetReferencesByType(ByVal SessionID As String, ByVal TypeID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferencesByType
            Return MyBase.Channel.hwsGetReferencesByType(SessionID, TypeID)
        End Function
        
        ''' <summary>
        ''' Pairs with EndhwsGetReferencesByType; the underscore-suffixed End method belongs to a
        ''' different operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferencesByType(ByVal SessionID As String, ByVal TypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferencesByType
            Return MyBase.Channel.BeginhwsGetReferencesByType(SessionID, TypeID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferencesByType(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferencesByType
            Return MyBase.Channel.EndhwsGetReferencesByType(result)
        End Function
        
        ''' <summary>
        ''' Index 1 holds TypeID here, so the same two-string array shape serves this operation as
        ''' it does the route lookup.
        ''' </summary>
        Private Function OnBeginhwsGetReferencesByType(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim TypeID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetReferencesByType(SessionID, TypeID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetReferencesByType(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferencesByType(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Each operation owns its own event and delegate fields, so a handler on this event never
        ''' receives results from the route or underscore-suffixed operations.
        ''' </summary>
        Private Sub OnhwsGetReferencesByTypeCompleted(ByVal state As Object)
            If (Not (Me.hwsGetReferencesByTypeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReferencesByTypeCompleted(Me, New hwsGetReferencesByTypeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetReferencesByTypeAsync(ByVal SessionID As String, ByVal TypeID As String)
            Me.hwsGetReferencesByTypeAsync(SessionID, TypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call starts a separate operation, and nothing here blocks a second call while one
        ''' is pending, so replies can arrive in any order and userState is the way to match them.
        ''' </summary>
        Public Overloads Sub hwsGetReferencesByTypeAsync(ByVal SessionID As String, ByVal TypeID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReferencesByTypeDelegate Is Nothing) Then
                Me.onBeginhwsGetReferencesByTypeDelegate = AddressOf Me.OnBeginhwsGetReferencesByType
            End If
            If (Me.onEndhwsGetReferencesByTypeDelegate Is Nothing) Then
                Me.onEndhwsGetReferencesByTypeDelegate = AddressOf Me.OnEndhwsGetReferencesByType
            End If
            If (Me.onhwsGetReferencesByTypeCompletedDelegate Is Nothing) Then
                Me.onhwsGetReferencesByTypeCompletedDelegate = AddressOf Me.OnhwsGetReferencesByTypeCompleted
            End If
            ' InvokeAsync runs OnBegin with this array, runs OnEnd once the reply arrives, then
            ' posts OnhwsGetReferencesByTypeCompleted to the captured context.
            MyBase.InvokeAsync(Me.onBeginhwsGetReferencesByTypeDelegate, New Object() {SessionID, TypeID}, Me.onEndhwsGetReferencesByTypeDelegate, Me.onhwsGetReferencesByTypeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' A separate service operation from hwsGetReferencesByType with the same parameters; the
        ''' two differ only in which contract member the channel invokes.
        ''' </summary>
        Public Function hwsGetReferencesByType_(ByVal SessionID As String, ByVal TypeID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferencesByType_
            Return MyBase.Channel.hwsGetReferencesByType_(SessionID, TypeID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferencesByType_(ByVal SessionID As String, ByVal TypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferencesByType_
            Return MyBase.Channel.BeginhwsGetReferencesByType_(SessionID, TypeID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferencesByType_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferencesByType_
            Return MyBase.Channel.EndhwsGetReferencesByType_(result)
        End Function
        
        Private Function OnBeginhwsGetReferencesByType_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim TypeID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetReferencesByType_(SessionID, TypeID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetReferencesByType_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferencesByType_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetReferencesByType_Completed only; handlers of
        ''' hwsGetReferencesByTypeCompleted are not invoked for this operation.
        ''' </summary>
        Private Sub OnhwsGetReferencesByType_Completed(ByVal state As Object)
            If (Not (Me.hwsGetReferencesByType_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReferencesByType_Completed(Me, New hwsGetReferencesByType_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetReferencesByType_Async(ByVal SessionID As String, ByVal TypeID As String)
            Me.hwsGetReferencesByType_Async(SessionID, TypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its delegates in fields separate from those of the non-underscore operation, so
        ''' the two can be pending at the same time.
        ''' </summary>
        Public Overloads Sub hwsGetReferencesByType_Async(ByVal SessionID As String, ByVal TypeID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReferencesByType_Delegate Is Nothing) Then
                Me.onBeginhwsGetReferencesByType_Delegate = AddressOf Me.OnBeginhwsGetReferencesByType_
            End If
            If (Me.onEndhwsGetReferencesByType_Delegate Is Nothing) Then
                Me.onEndhwsGetReferencesByType_Delegate = AddressOf Me.OnEndhwsGetReferencesByType_
            End If
            If (Me.onhwsGetReferencesByType_CompletedDelegate Is Nothing) Then
                Me.onhwsGetReferencesByType_CompletedDelegate = AddressOf Me.OnhwsGetReferencesByType_Completed
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetReferencesByType_Delegate, New Object() {SessionID, TypeID}, Me.onEndhwsGetReferencesByType_Delegate, Me.onhwsGetReferencesByType_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Latitude, Longitude and Radius travel as strings, with no parsing or range check here,
        ''' so their format and units are whatever the service accepts.
        ''' </summary>
        Public Function hwsGetReferencesByTypeAndCoordinates(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferencesByTypeAndCoordinates
            Return MyBase.Channel.hwsGetReferencesByTypeAndCoordinates(SessionID, TypeID, Latitude, Longitude, Radius)
        End Function
        
        ''' <summary>
        ''' The three coordinate strings come before callback and asyncState, in the same order as
        ''' in the blocking call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferencesByTypeAndCoordinates(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferencesByTypeAndCoordinates
            Return MyBase.Channel.BeginhwsGetReferencesByTypeAndCoordinates(SessionID, TypeID, Latitude, Longitude, Radius, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo for the IAsyncResult of the matching
        ''' BeginhwsGetReferencesByTypeAndCoordinates call and throws any error that call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferencesByTypeAndCoordinates(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferencesByTypeAndCoordinates
            Return MyBase.Channel.EndhwsGetReferencesByTypeAndCoordinates(result)
        End Function
        
    End Class
    
End Namespace
