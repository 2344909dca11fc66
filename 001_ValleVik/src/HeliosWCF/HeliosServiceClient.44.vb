' Exposes operations of the remote service contract in three styles: a blocking method that
' forwards straight to the typed channel, a Begin/End pair that forwards to the channel's
' asynchronous form, and an event-based ...Async method. The event-based path runs through
' ClientBase.InvokeAsync. The public ...Async packs its arguments into an object array, and the
' private OnBegin... method unpacks them by position and calls Begin.... OnEnd... calls End... and
' wraps the single ReturnInfo in a one-element array, and On...Completed turns the base class
' completion args into a typed event. The delegate fields for these three steps are created on
' first use and reused by later calls on the same client instance, and the order in which
' arguments are packed must match the indexes the OnBegin method reads.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Starts a reverse-geocoding call without blocking the caller; the outcome comes back
        ''' later through the completed delegate wired below. userState travels untouched to that
        ''' callback, so a caller with several calls in flight can tell them apart.
        ''' </summary>
        Public Overloads Sub hwsGISReverseGeocodingAsync(ByVal SessionID As String, ByVal Geolang As String, ByVal Latitude As String, ByVal Longitude As String, ByVal userState As Object)
            ' The three delegate fields are filled only when still Nothing, so the first call on
            ' this instance creates them and every later call reuses the same instances instead of
            ' allocating new ones. Each check is independent of the other two.
            If (Me.onBeginhwsGISReverseGeocodingDelegate Is Nothing) Then
                Me.onBeginhwsGISReverseGeocodingDelegate = AddressOf Me.OnBeginhwsGISReverseGeocoding
            End If
            If (Me.onEndhwsGISReverseGeocodingDelegate Is Nothing) Then
                Me.onEndhwsGISReverseGeocodingDelegate = AddressOf Me.OnEndhwsGISReverseGeocoding
            End If
            If (Me.onhwsGISReverseGeocodingCompletedDelegate Is Nothing) Then
                Me.onhwsGISReverseGeocodingCompletedDelegate = AddressOf Me.OnhwsGISReverseGeocodingCompleted
            End If
            ' InvokeAsync returns at once. It calls the begin delegate with this array, calls the
            ' end delegate when the channel finishes, then posts the completed delegate through
            ' the synchronization context captured at this moment, so a UI caller receives the
            ' result on its own thread. The begin handler receives this same array, so the
            ' positions used here are the contract between the two.
            MyBase.InvokeAsync(Me.onBeginhwsGISReverseGeocodingDelegate, New Object() {SessionID, Geolang, Latitude, Longitude}, Me.onEndhwsGISReverseGeocodingDelegate, Me.onhwsGISReverseGeocodingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks the calling thread until the reply arrives. Nothing here catches exceptions, so
        ''' communication errors, timeouts and service faults reach the caller directly, and a
        ''' faulted channel makes later calls on this client fail as well.
        ''' </summary>
        Public Function hwsGISReverseRanking(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGISReverseRanking
            ' The four strings go to the channel exactly as given; no check is made here, so
            ' Nothing or empty values reach the wire unchanged.
            Return MyBase.Channel.hwsGISReverseRanking(SessionID, Latitude, Longitude, TransportMode)
        End Function
        
        ''' <summary>
        ''' Advanced hides the Begin/End pair from default member lists in editors that honour the
        ''' attribute, steering callers toward the blocking or event-based forms. It has no effect
        ''' at run time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGISReverseRanking(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGISReverseRanking
            ' Returns the channel's IAsyncResult directly. The callback fires when the reply is
            ' ready, and the caller must hand that same IAsyncResult to EndhwsGISReverseRanking to
            ' get the ReturnInfo or the failure.
            Return MyBase.Channel.BeginhwsGISReverseRanking(SessionID, Latitude, Longitude, TransportMode, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGISReverseRanking(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGISReverseRanking
            ' Takes the IAsyncResult from the matching Begin call. It waits if the call has not
            ' finished, and it rethrows any error the call produced.
            Return MyBase.Channel.EndhwsGISReverseRanking(result)
        End Function
        
        ''' <summary>
        ''' Adapter in the shape InvokeAsync expects for its begin step: it pulls positional
        ''' arguments out of inValues and forwards them to the public Begin method. Any change to
        ''' BeginhwsGISReverseRanking therefore also affects the event-based path.
        ''' </summary>
        Private Function OnBeginhwsGISReverseRanking(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Option Strict On forbids implicit narrowing from Object, hence the explicit CType. A
            ' Nothing element converts to a Nothing string rather than failing, and any other
            ' non-string element throws InvalidCastException.
            Dim SessionID As String = CType(inValues(0),String)
            Dim Latitude As String = CType(inValues(1),String)
            Dim Longitude As String = CType(inValues(2),String)
            ' Index 3 is the last of four elements, so an array packed with fewer entries would
            ' throw IndexOutOfRangeException here, during the begin step.
            Dim TransportMode As String = CType(inValues(3),String)
            ' callback and asyncState come from InvokeAsync and carry its completion tracking.
            ' They must be passed through unchanged, or the end and completed steps would never
            ' run.
            Return Me.BeginhwsGISReverseRanking(SessionID, Latitude, Longitude, TransportMode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this once the channel signals completion; the array it returns becomes
        ''' the Results of the completion args.
        ''' </summary>
        Private Function OnEndhwsGISReverseRanking(ByVal result As System.IAsyncResult) As Object()
            ' An exception from the End call propagates into InvokeAsync, which records it as the
            ' completion Error instead of throwing it on the thread that started the call.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGISReverseRanking(result)
            ' The contract returns only a ReturnInfo, so it is the single element and ends up at
            ' e.Results(0).
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs through the context captured when the call started. state is always the base class
        ''' InvokeAsyncCompletedEventArgs, so the cast below matches it.
        ''' </summary>
        Private Sub OnhwsGISReverseRankingCompleted(ByVal state As Object)
            ' hwsGISReverseRankingCompletedEvent is the backing field VB creates for the
            ' hwsGISReverseRankingCompleted event. With no handler attached it is Nothing, and the
            ' result is dropped without building any args.
            If (Not (Me.hwsGISReverseRankingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed args. When the
                ' call failed, Error is set and Results holds no ReturnInfo, so handlers should
                ' check Error before using the result.
                RaiseEvent hwsGISReverseRankingCompleted(Me, New hwsGISReverseRankingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState: it passes Nothing, so results from several overlapping calls
        ''' started this way all carry the same UserState.
        ''' </summary>
        Public Overloads Sub hwsGISReverseRankingAsync(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String)
            ' The typed Nothing fills the userState parameter of the five-argument overload, and
            ' it is the UserState the completed event later reports.
            Me.hwsGISReverseRankingAsync(SessionID, Latitude, Longitude, TransportMode, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub hwsGISReverseRankingAsync(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String, ByVal userState As Object)
            ' This operation has its own three delegate fields, so its completions reach
            ' OnhwsGISReverseRankingCompleted and never another operation's handler.
            If (Me.onBeginhwsGISReverseRankingDelegate Is Nothing) Then
                Me.onBeginhwsGISReverseRankingDelegate = AddressOf Me.OnBeginhwsGISReverseRanking
            End If
            If (Me.onEndhwsGISReverseRankingDelegate Is Nothing) Then
                Me.onEndhwsGISReverseRankingDelegate = AddressOf Me.OnEndhwsGISReverseRanking
            End If
            If (Me.onhwsGISReverseRankingCompletedDelegate Is Nothing) Then
                Me.onhwsGISReverseRankingCompletedDelegate = AddressOf Me.OnhwsGISReverseRankingCompleted
            End If
            ' Packs the arguments in the order OnBeginhwsGISReverseRanking reads them: 0
            ' SessionID, 1 Latitude, 2 Longitude, 3 TransportMode. Because every slot is a string,
            ' swapping Latitude and Longitude here would raise no error and would silently send
            ' the coordinates reversed.
            MyBase.InvokeAsync(Me.onBeginhwsGISReverseRankingDelegate, New Object() {SessionID, Latitude, Longitude, TransportMode}, Me.onEndhwsGISReverseRankingDelegate, Me.onhwsGISReverseRankingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends a five-string routing request. StartPoint, EndPoint, TransportMode and Toll are
        ''' passed as plain text, with no parsing or defaulting on this side.
        ''' </summary>
        Public Function hwsGISRouting(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal TransportMode As String, ByVal Toll As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGISRouting
            Return MyBase.Channel.hwsGISRouting(SessionID, StartPoint, EndPoint, TransportMode, Toll)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGISRouting(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal TransportMode As String, ByVal Toll As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGISRouting
            ' The seven parameters are the five request strings followed by the usual callback and
            ' state pair, in that order.
            Return MyBase.Channel.BeginhwsGISRouting(SessionID, StartPoint, EndPoint, TransportMode, Toll, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGISRouting(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGISRouting
            ' Gets the routing ReturnInfo for a Begin call on this client; an IAsyncResult from
            ' another operation's Begin belongs to a different End method.
            Return MyBase.Channel.EndhwsGISRouting(result)
        End Function
        
        ''' <summary>
        ''' Reads five positions, the widest argument array in this file, with Toll at the end.
        ''' </summary>
        Private Function OnBeginhwsGISRouting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartPoint As String = CType(inValues(1),String)
            Dim EndPoint As String = CType(inValues(2),String)
            Dim TransportMode As String = CType(inValues(3),String)
            ' For example, hwsGISRoutingAsync(s, a, b, m, t) packs {s, a, b, m, t}, so inValues(4)
            ' is t and becomes Toll. Dropping an element from the packed array would make this
            ' line throw.
            Dim Toll As String = CType(inValues(4),String)
            Return Me.BeginhwsGISRouting(SessionID, StartPoint, EndPoint, TransportMode, Toll, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGISRouting(ByVal result As System.IAsyncResult) As Object()
            ' Any failure in EndhwsGISRouting is captured by InvokeAsync as the completion Error,
            ' and no array is returned.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGISRouting(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGISRoutingCompleted(ByVal state As Object)
            ' Handlers attached after the call started still receive the result, because the
            ' backing field is read only now, when completion is posted.
            If (Not (Me.hwsGISRoutingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' RaiseEvent runs the handlers one after another on the posting context; an
                ' exception thrown by a handler propagates out of this callback.
                RaiseEvent hwsGISRoutingCompleted(Me, New hwsGISRoutingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGISRoutingAsync(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal TransportMode As String, ByVal Toll As String)
            ' Passes Nothing as userState, so a handler cannot use UserState to match routing
            ' results to the call that produced them.
            Me.hwsGISRoutingAsync(SessionID, StartPoint, EndPoint, TransportMode, Toll, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub hwsGISRoutingAsync(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal TransportMode As String, ByVal Toll As String, ByVal userState As Object)
            If (Me.onBeginhwsGISRoutingDelegate Is Nothing) Then
                Me.onBeginhwsGISRoutingDelegate = AddressOf Me.OnBeginhwsGISRouting
            End If
            If (Me.onEndhwsGISRoutingDelegate Is Nothing) Then
                Me.onEndhwsGISRoutingDelegate = AddressOf Me.OnEndhwsGISRouting
            End If
            If (Me.onhwsGISRoutingCompletedDelegate Is Nothing) Then
                Me.onhwsGISRoutingCompletedDelegate = AddressOf Me.OnhwsGISRoutingCompleted
            End If
            ' The completed event fires later whether the call succeeds or fails; a failure shows
            ' up as e.Error rather than as an exception from this method.
            MyBase.InvokeAsync(Me.onBeginhwsGISRoutingDelegate, New Object() {SessionID, StartPoint, EndPoint, TransportMode, Toll}, Me.onEndhwsGISRoutingDelegate, Me.onhwsGISRoutingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends only SessionID. The session-only operations that follow share this shape and
        ''' differ only in the contract method they call.
        ''' </summary>
        Public Function hwsGetAllRepositories(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAllRepositories
            Return MyBase.Channel.hwsGetAllRepositories(SessionID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAllRepositories(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAllRepositories
            ' The channel's IAsyncResult comes back unchanged, so completion and waiting behave
            ' exactly as the channel defines them.
            Return MyBase.Channel.BeginhwsGetAllRepositories(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAllRepositories(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAllRepositories
            Return MyBase.Channel.EndhwsGetAllRepositories(result)
        End Function
        
        Private Function OnBeginhwsGetAllRepositories(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array holds one element, matching the {SessionID} packed in
            ' hwsGetAllRepositoriesAsync; index 0 is the only valid position.
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetAllRepositories(SessionID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetAllRepositories(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAllRepositories(result)
            ' Wrapping the ReturnInfo keeps the shape InvokeAsync requires even when the reply has
            ' a single value.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetAllRepositoriesCompleted(ByVal state As Object)
            ' Reads the backing field of the hwsGetAllRepositoriesCompleted event; no work is done
            ' when no handler is attached.
            If (Not (Me.hwsGetAllRepositoriesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAllRepositoriesCompleted(Me, New hwsGetAllRepositoriesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetAllRepositoriesAsync(ByVal SessionID As String)
            ' Calling this twice in a row starts two independent requests, and both completions
            ' reach the same event with UserState Nothing.
            Me.hwsGetAllRepositoriesAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub hwsGetAllRepositoriesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAllRepositoriesDelegate Is Nothing) Then
                Me.onBeginhwsGetAllRepositoriesDelegate = AddressOf Me.OnBeginhwsGetAllRepositories
            End If
            If (Me.onEndhwsGetAllRepositoriesDelegate Is Nothing) Then
                Me.onEndhwsGetAllRepositoriesDelegate = AddressOf Me.OnEndhwsGetAllRepositories
            End If
            If (Me.onhwsGetAllRepositoriesCompletedDelegate Is Nothing) Then
                Me.onhwsGetAllRepositoriesCompletedDelegate = AddressOf Me.OnhwsGetAllRepositoriesCompleted
            End If
            ' The first call creates the three delegates; later calls go straight to InvokeAsync
            ' with a fresh one-element array.
            MyBase.InvokeAsync(Me.onBeginhwsGetAllRepositoriesDelegate, New Object() {SessionID}, Me.onEndhwsGetAllRepositoriesDelegate, Me.onhwsGetAllRepositoriesCompletedDelegate, userState)
        End Sub
        
        Public Function hwsGetAllRepositoriesTypes(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAllRepositoriesTypes
            ' A separate contract call from hwsGetAllRepositories, though its argument list is the
            ' same.
            Return MyBase.Channel.hwsGetAllRepositoriesTypes(SessionID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAllRepositoriesTypes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAllRepositoriesTypes
            Return MyBase.Channel.BeginhwsGetAllRepositoriesTypes(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAllRepositoriesTypes(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAllRepositoriesTypes
            Return MyBase.Channel.EndhwsGetAllRepositoriesTypes(result)
        End Function
        
        ''' <summary>
        ''' The begin delegate for the repository-types call; it takes SessionID from position 0 of
        ''' the array packed in hwsGetAllRepositoriesTypesAsync.
        ''' </summary>
        Private Function OnBeginhwsGetAllRepositoriesTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetAllRepositoriesTypes(SessionID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetAllRepositoriesTypes(ByVal result As System.IAsyncResult) As Object()
            ' The ReturnInfo from the types query becomes e.Results(0) in the completion args.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAllRepositoriesTypes(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetAllRepositoriesTypesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetAllRepositoriesTypesCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for state coming from InvokeAsync, since the base class
                ' always supplies this args type.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' The typed args get the same UserState given to hwsGetAllRepositoriesTypesAsync,
                ' which lets a handler match the result to its request.
                RaiseEvent hwsGetAllRepositoriesTypesCompleted(Me, New hwsGetAllRepositoriesTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetAllRepositoriesTypesAsync(ByVal SessionID As String)
            Me.hwsGetAllRepositoriesTypesAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub hwsGetAllRepositoriesTypesAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Delegate fields are per client instance, so a new client builds its own set on its
            ' first call.
            If (Me.onBeginhwsGetAllRepositoriesTypesDelegate Is Nothing) Then
                Me.onBeginhwsGetAllRepositoriesTypesDelegate = AddressOf Me.OnBeginhwsGetAllRepositoriesTypes
            End If
            If (Me.onEndhwsGetAllRepositoriesTypesDelegate Is Nothing) Then
                Me.onEndhwsGetAllRepositoriesTypesDelegate = AddressOf Me.OnEndhwsGetAllRepositoriesTypes
            End If
            If (Me.onhwsGetAllRepositoriesTypesCompletedDelegate Is Nothing) Then
                Me.onhwsGetAllRepositoriesTypesCompletedDelegate = AddressOf Me.OnhwsGetAllRepositoriesTypesCompleted
            End If
            ' The completed delegate posted here is OnhwsGetAllRepositoriesTypesCompleted, which
            ' raises the typed event only when a handler exists.
            MyBase.InvokeAsync(Me.onBeginhwsGetAllRepositoriesTypesDelegate, New Object() {SessionID}, Me.onEndhwsGetAllRepositoriesTypesDelegate, Me.onhwsGetAllRepositoriesTypesCompletedDelegate, userState)
        End Sub
        
        Public Function hwsGetAllUnits(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAllUnits
            ' Blocks until the units reply arrives; an exception leaves the channel's state to the
            ' ClientBase rules, and a faulted client must be replaced.
            Return MyBase.Channel.hwsGetAllUnits(SessionID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAllUnits(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAllUnits
            Return MyBase.Channel.BeginhwsGetAllUnits(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAllUnits(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAllUnits
            Return MyBase.Channel.EndhwsGetAllUnits(result)
        End Function
        
        Private Function OnBeginhwsGetAllUnits(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The cast succeeds for a string or Nothing; packing anything else at position 0 would
            ' throw InvalidCastException during the begin step.
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetAllUnits(SessionID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetAllUnits(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAllUnits(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetAllUnitsCompleted(ByVal state As Object)
            ' With no handler on hwsGetAllUnitsCompleted the completion is discarded, including
            ' any error it carried.
            If (Not (Me.hwsGetAllUnitsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAllUnitsCompleted(Me, New hwsGetAllUnitsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetAllUnitsAsync(ByVal SessionID As String)
            ' Delegates to the two-argument overload, which performs the lazy set-up and starts
            ' the call.
            Me.hwsGetAllUnitsAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub hwsGetAllUnitsAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAllUnitsDelegate Is Nothing) Then
                Me.onBeginhwsGetAllUnitsDelegate = AddressOf Me.OnBeginhwsGetAllUnits
            End If
            If (Me.onEndhwsGetAllUnitsDelegate Is Nothing) Then
                Me.onEndhwsGetAllUnitsDelegate = AddressOf Me.OnEndhwsGetAllUnits
            End If
            If (Me.onhwsGetAllUnitsCompletedDelegate Is Nothing) Then
                Me.onhwsGetAllUnitsCompletedDelegate = AddressOf Me.OnhwsGetAllUnitsCompleted
            End If
            ' The array holds just SessionID, matching the single index read in
            ' OnBeginhwsGetAllUnits.
            MyBase.InvokeAsync(Me.onBeginhwsGetAllUnitsDelegate, New Object() {SessionID}, Me.onEndhwsGetAllUnitsDelegate, Me.onhwsGetAllUnitsCompletedDelegate, userState)
        End Sub
        
        Public Function hwsGetAllUnitsReport(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAllUnitsReport
            ' A separate report call with the same session-only argument list as hwsGetAllUnits.
            Return MyBase.Channel.hwsGetAllUnitsReport(SessionID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAllUnitsReport(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAllUnitsReport
            Return MyBase.Channel.BeginhwsGetAllUnitsReport(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAllUnitsReport(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAllUnitsReport
            Return MyBase.Channel.EndhwsGetAllUnitsReport(result)
        End Function
        
        Private Function OnBeginhwsGetAllUnitsReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Position 0 is SessionID, as packed in hwsGetAllUnitsReportAsync.
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetAllUnitsReport(SessionID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetAllUnitsReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAllUnitsReport(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetAllUnitsReportCompleted(ByVal state As Object)
            ' The backing field of the hwsGetAllUnitsReportCompleted event decides whether the
            ' typed args are built at all.
            If (Not (Me.hwsGetAllUnitsReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAllUnitsReportCompleted(Me, New hwsGetAllUnitsReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetAllUnitsReportAsync(ByVal SessionID As String)
            Me.hwsGetAllUnitsReportAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub hwsGetAllUnitsReportAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAllUnitsReportDelegate Is Nothing) Then
                Me.onBeginhwsGetAllUnitsReportDelegate = AddressOf Me.OnBeginhwsGetAllUnitsReport
            End If
            If (Me.onEndhwsGetAllUnitsReportDelegate Is Nothing) Then
                Me.onEndhwsGetAllUnitsReportDelegate = AddressOf Me.OnEndhwsGetAllUnitsReport
            End If
            If (Me.onhwsGetAllUnitsReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetAllUnitsReportCompletedDelegate = AddressOf Me.OnhwsGetAllUnitsReportCompleted
            End If
            ' The begin, end and completed delegates here are used only for the units-report call.
            MyBase.InvokeAsync(Me.onBeginhwsGetAllUnitsReportDelegate, New Object() {SessionID}, Me.onEndhwsGetAllUnitsReportDelegate, Me.onhwsGetAllUnitsReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Two-string lookup, with AccountID sent after SessionID.
        ''' </summary>
        Public Function hwsGetAllRepositoriesByAccount(ByVal SessionID As String, ByVal AccountID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAllRepositoriesByAccount
            Return MyBase.Channel.hwsGetAllRepositoriesByAccount(SessionID, AccountID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAllRepositoriesByAccount(ByVal SessionID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAllRepositoriesByAccount
            Return MyBase.Channel.BeginhwsGetAllRepositoriesByAccount(SessionID, AccountID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAllRepositoriesByAccount(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAllRepositoriesByAccount
            Return MyBase.Channel.EndhwsGetAllRepositoriesByAccount(result)
        End Function
        
        Private Function OnBeginhwsGetAllRepositoriesByAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            ' Index 1 holds AccountID because hwsGetAllRepositoriesByAccountAsync packs
            ' {SessionID, AccountID}; reversing that order would send the session value as the
            ' account.
            Dim AccountID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetAllRepositoriesByAccount(SessionID, AccountID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetAllRepositoriesByAccount(ByVal result As System.IAsyncResult) As Object()
            ' A failure here becomes the Error of the completion args for the by-account call.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAllRepositoriesByAccount(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetAllRepositoriesByAccountCompleted(ByVal state As Object)
            If (Not (Me.hwsGetAllRepositoriesByAccountCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass unchanged into the typed args, so
                ' the handler sees exactly what InvokeAsync recorded.
                RaiseEvent hwsGetAllRepositoriesByAccountCompleted(Me, New hwsGetAllRepositoriesByAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetAllRepositoriesByAccountAsync(ByVal SessionID As String, ByVal AccountID As String)
            ' Passes Nothing as userState, so overlapping by-account calls cannot be told apart by
            ' UserState.
            Me.hwsGetAllRepositoriesByAccountAsync(SessionID, AccountID, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub hwsGetAllRepositoriesByAccountAsync(ByVal SessionID As String, ByVal AccountID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAllRepositoriesByAccountDelegate Is Nothing) Then
                Me.onBeginhwsGetAllRepositoriesByAccountDelegate = AddressOf Me.OnBeginhwsGetAllRepositoriesByAccount
            End If
            If (Me.onEndhwsGetAllRepositoriesByAccountDelegate Is Nothing) Then
                Me.onEndhwsGetAllRepositoriesByAccountDelegate = AddressOf Me.OnEndhwsGetAllRepositoriesByAccount
            End If
            If (Me.onhwsGetAllRepositoriesByAccountCompletedDelegate Is Nothing) Then
                Me.onhwsGetAllRepositoriesByAccountCompletedDelegate = AddressOf Me.OnhwsGetAllRepositoriesByAccountCompleted
            End If
            ' Packs the two strings in the order OnBeginhwsGetAllRepositoriesByAccount reads them:
            ' 0 SessionID, 1 AccountID.
            MyBase.InvokeAsync(Me.onBeginhwsGetAllRepositoriesByAccountDelegate, New Object() {SessionID, AccountID}, Me.onEndhwsGetAllRepositoriesByAccountDelegate, Me.onhwsGetAllRepositoriesByAccountCompletedDelegate, userState)
        End Sub
        
        Public Function hwsGetRepository(ByVal SessionID As String, ByVal RID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepository
            ' RID is sent as given, with no check on this side.
            Return MyBase.Channel.hwsGetRepository(SessionID, RID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRepository(ByVal SessionID As String, ByVal RID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepository
            Return MyBase.Channel.BeginhwsGetRepository(SessionID, RID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRepository(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepository
            Return MyBase.Channel.EndhwsGetRepository(result)
        End Function
        
        Private Function OnBeginhwsGetRepository(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            ' Position 1 is RID, matching the two-element array packed in hwsGetRepositoryAsync.
            Dim RID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRepository(SessionID, RID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetRepository(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepository(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetRepositoryCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRepositoryCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' The typed args hand the handler the ReturnInfo at e.Results(0), or the error
                ' when the call failed.
                RaiseEvent hwsGetRepositoryCompleted(Me, New hwsGetRepositoryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetRepositoryAsync(ByVal SessionID As String, ByVal RID As String)
            ' The typed Nothing becomes the UserState that the repository lookup's completed event
            ' reports.
            Me.hwsGetRepositoryAsync(SessionID, RID, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub hwsGetRepositoryAsync(ByVal SessionID As String, ByVal RID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRepositoryDelegate Is Nothing) Then
                Me.onBeginhwsGetRepositoryDelegate = AddressOf Me.OnBeginhwsGetRepository
            End If
            If (Me.onEndhwsGetRepositoryDelegate Is Nothing) Then
                Me.onEndhwsGetRepositoryDelegate = AddressOf Me.OnEndhwsGetRepository
            End If
            If (Me.onhwsGetRepositoryCompletedDelegate Is Nothing) Then
                Me.onhwsGetRepositoryCompletedDelegate = AddressOf Me.OnhwsGetRepositoryCompleted
            End If
            ' Packs {SessionID, RID}; OnBeginhwsGetRepository reads the strings back at indexes 0
            ' and 1.
            MyBase.InvokeAsync(Me.onBeginhwsGetRepositoryDelegate, New Object() {SessionID, RID}, Me.onEndhwsGetRepositoryDelegate, Me.onhwsGetRepositoryCompletedDelegate, userState)
        End Sub
        
        Public Function hwsGetRepositoryUnits(ByVal SessionID As String, ByVal RID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositoryUnits
            ' Same two arguments as hwsGetRepository, but it invokes the units operation of the
            ' contract.
            Return MyBase.Channel.hwsGetRepositoryUnits(SessionID, RID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRepositoryUnits(ByVal SessionID As String, ByVal RID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositoryUnits
            Return MyBase.Channel.BeginhwsGetRepositoryUnits(SessionID, RID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRepositoryUnits(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositoryUnits
            Return MyBase.Channel.EndhwsGetRepositoryUnits(result)
        End Function
        
        Private Function OnBeginhwsGetRepositoryUnits(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            ' Reads RID from index 1, so any array supplied here must place SessionID first and
            ' RID second.
            Dim RID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRepositoryUnits(SessionID, RID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetRepositoryUnits(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositoryUnits(result)
            ' The units reply becomes the single element of the array returned to InvokeAsync.
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
