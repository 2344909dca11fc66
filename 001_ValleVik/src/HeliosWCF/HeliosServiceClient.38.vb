' A WCF client proxy that offers most service operations in up to three calling styles, all of
' which reach the same channel. Synchronous methods forward straight to ClientBase's Channel, and
' Begin/End pairs pass the asynchronous pattern through to that channel unchanged. Each ...Async
' method packs its arguments into an object array and gives ClientBase.InvokeAsync three
' delegates. The OnBegin delegate unpacks the array and calls Begin, the OnEnd delegate calls End
' and wraps the result in a one-element array, and the On...Completed delegate converts the base
' completion args into a typed args object and raises the matching event. The delegates are cached
' in per-instance fields that are filled on the first Async call, and the order in which each
' Async method builds its array must match the indexes its OnBegin method reads back.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Begin side of the asynchronous pattern for the hardware list, hidden from IntelliSense
        ''' by default through EditorBrowsableState.Advanced. It returns the channel's IAsyncResult
        ''' unchanged, and the caller must pass that object to EndhwsGetHardwareList to obtain the
        ''' ReturnInfo. The callback and asyncState go to the channel untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetHardwareList(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetHardwareList
            Return MyBase.Channel.BeginhwsGetHardwareList(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginhwsGetHardwareList and must receive the IAsyncResult
        ''' that Begin returned. Under the asynchronous pattern, a fault or communication failure
        ''' surfaces when End is called rather than at Begin, so error handling belongs around this
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetHardwareList(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetHardwareList
            Return MyBase.Channel.EndhwsGetHardwareList(result)
        End Function
        
        ''' <summary>
        ''' Adapter with the signature InvokeAsync expects for its begin delegate. InvokeAsync hands
        ''' back the array built in hwsGetHardwareListAsync, so index 0 holds SessionID, and any
        ''' change to that array's layout must be mirrored here.
        ''' </summary>
        Private Function OnBeginhwsGetHardwareList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetHardwareList(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Adapter for InvokeAsync's end delegate. It calls End and wraps the single ReturnInfo in
        ''' a one-element array, which InvokeAsync later exposes as Results on the completion args,
        ''' so Results(0) is the returned ReturnInfo.
        ''' </summary>
        Private Function OnEndhwsGetHardwareList(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetHardwareList(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync runs after the call finishes, with state holding
        ''' the base InvokeAsyncCompletedEventArgs. hwsGetHardwareListCompletedEvent is the
        ''' compiler-generated backing field of the hwsGetHardwareListCompleted event. While no
        ''' handler is attached it is Nothing, and the outcome, including any error, is dropped.
        ''' </summary>
        Private Sub OnhwsGetHardwareListCompleted(ByVal state As Object)
            If (Not (Me.hwsGetHardwareListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed args so handlers
                ' see the same outcome. On this path a failed call is reported through Error
                ' instead of being thrown.
                RaiseEvent hwsGetHardwareListCompleted(Me, New ValleVik.HeliosWCF.hwsGetHardwareListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers cannot tell apart
        ''' concurrent calls started this way by their UserState.
        ''' </summary>
        Public Overloads Sub hwsGetHardwareListAsync(ByVal SessionID As String)
            Me.hwsGetHardwareListAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that returns at once and reports through
        ''' hwsGetHardwareListCompleted. Each of the three delegates is created only when its field
        ''' is still Nothing, so later calls on the same client reuse the same instances.
        ''' </summary>
        Public Overloads Sub hwsGetHardwareListAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetHardwareListDelegate Is Nothing) Then
                Me.onBeginhwsGetHardwareListDelegate = AddressOf Me.OnBeginhwsGetHardwareList
            End If
            If (Me.onEndhwsGetHardwareListDelegate Is Nothing) Then
                Me.onEndhwsGetHardwareListDelegate = AddressOf Me.OnEndhwsGetHardwareList
            End If
            If (Me.onhwsGetHardwareListCompletedDelegate Is Nothing) Then
                Me.onhwsGetHardwareListCompletedDelegate = AddressOf Me.OnhwsGetHardwareListCompleted
            End If
            ' InvokeAsync calls the begin delegate with the array {SessionID}, calls the end
            ' delegate when the channel finishes, and then posts the completed delegate with
            ' userState attached. It does this through the synchronization context in effect at
            ' this call, so in a UI application handlers normally run on the calling thread.
            MyBase.InvokeAsync(Me.onBeginhwsGetHardwareListDelegate, New Object() {SessionID}, Me.onEndhwsGetHardwareListDelegate, Me.onhwsGetHardwareListCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call that blocks the caller until the service returns the ReturnInfo for the
        ''' session and protocol. A fault or communication error is thrown from here directly.
        ''' </summary>
        Public Function hwsGetServiceByProtocol(ByVal SessionID As String, ByVal ProtocolID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetServiceByProtocol
            Return MyBase.Channel.hwsGetServiceByProtocol(SessionID, ProtocolID)
        End Function
        
        ''' <summary>
        ''' Begin half of hwsGetServiceByProtocol. The two strings reach the channel in the same
        ''' order as in the synchronous form, followed by callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetServiceByProtocol(ByVal SessionID As String, ByVal ProtocolID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetServiceByProtocol
            Return MyBase.Channel.BeginhwsGetServiceByProtocol(SessionID, ProtocolID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginhwsGetServiceByProtocol. Under the asynchronous pattern, calling End
        ''' before the operation completes waits for it to finish.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetServiceByProtocol(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetServiceByProtocol
            Return MyBase.Channel.EndhwsGetServiceByProtocol(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the two-element array from hwsGetServiceByProtocolAsync by position: 0 is
        ''' SessionID and 1 is ProtocolID. Both are String, so if the order were swapped on either
        ''' side, the protocol would be sent as the session without any compile-time error.
        ''' </summary>
        Private Function OnBeginhwsGetServiceByProtocol(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ProtocolID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetServiceByProtocol(SessionID, ProtocolID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the ReturnInfo as element 0 of the array that becomes Results on the completion
        ''' args.
        ''' </summary>
        Private Function OnEndhwsGetServiceByProtocol(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetServiceByProtocol(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetServiceByProtocolCompleted only when a handler is attached. The cast of
        ''' state matches because InvokeAsync supplies its InvokeAsyncCompletedEventArgs as the
        ''' callback state.
        ''' </summary>
        Private Sub OnhwsGetServiceByProtocolCompleted(ByVal state As Object)
            If (Not (Me.hwsGetServiceByProtocolCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetServiceByProtocolCompleted(Me, New ValleVik.HeliosWCF.hwsGetServiceByProtocolCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState. It forwards Nothing, so UserState on the completion args is
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetServiceByProtocolAsync(ByVal SessionID As String, ByVal ProtocolID As String)
            Me.hwsGetServiceByProtocolAsync(SessionID, ProtocolID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy caching of the begin, end and completed delegates. The array order
        ''' SessionID, ProtocolID built here is what OnBeginhwsGetServiceByProtocol depends on.
        ''' </summary>
        Public Overloads Sub hwsGetServiceByProtocolAsync(ByVal SessionID As String, ByVal ProtocolID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetServiceByProtocolDelegate Is Nothing) Then
                Me.onBeginhwsGetServiceByProtocolDelegate = AddressOf Me.OnBeginhwsGetServiceByProtocol
            End If
            If (Me.onEndhwsGetServiceByProtocolDelegate Is Nothing) Then
                Me.onEndhwsGetServiceByProtocolDelegate = AddressOf Me.OnEndhwsGetServiceByProtocol
            End If
            If (Me.onhwsGetServiceByProtocolCompletedDelegate Is Nothing) Then
                Me.onhwsGetServiceByProtocolCompletedDelegate = AddressOf Me.OnhwsGetServiceByProtocolCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetServiceByProtocolDelegate, New Object() {SessionID, ProtocolID}, Me.onEndhwsGetServiceByProtocolDelegate, Me.onhwsGetServiceByProtocolCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous domain creation. All four values, AllowSub included, travel as strings, and
        ''' this client does no conversion or checking of any of them before the channel call.
        ''' </summary>
        Public Function hwsNewDomain(ByVal SessionID As String, ByVal DomainID As String, ByVal Domain As String, ByVal AllowSub As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewDomain
            Return MyBase.Channel.hwsNewDomain(SessionID, DomainID, Domain, AllowSub)
        End Function
        
        ''' <summary>
        ''' Begin for hwsNewDomain, with the four data arguments placed before callback and
        ''' asyncState as the contract's Begin method requires.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewDomain(ByVal SessionID As String, ByVal DomainID As String, ByVal Domain As String, ByVal AllowSub As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewDomain
            Return MyBase.Channel.BeginhwsNewDomain(SessionID, DomainID, Domain, AllowSub, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End for hwsNewDomain. It returns the same ReturnInfo the synchronous hwsNewDomain would
        ''' have produced for the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewDomain(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewDomain
            Return MyBase.Channel.EndhwsNewDomain(result)
        End Function
        
        ''' <summary>
        ''' For example, hwsNewDomainAsync("s1", "d1", "dom", "1") builds {"s1", "d1", "dom", "1"},
        ''' so indices 0 to 3 become SessionID, DomainID, Domain and AllowSub here and reach
        ''' BeginhwsNewDomain in that order. A Nothing element simply becomes a Nothing string.
        ''' </summary>
        Private Function OnBeginhwsNewDomain(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim DomainID As String = CType(inValues(1),String)
            Dim Domain As String = CType(inValues(2),String)
            Dim AllowSub As String = CType(inValues(3),String)
            Return Me.BeginhwsNewDomain(SessionID, DomainID, Domain, AllowSub, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo from EndhwsNewDomain so the completion args can carry it in
        ''' Results(0).
        ''' </summary>
        Private Function OnEndhwsNewDomain(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewDomain(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the outcome to hwsNewDomainCompleted handlers. When none are subscribed, the
        ''' ReturnInfo and any Error are discarded.
        ''' </summary>
        Private Sub OnhwsNewDomainCompleted(ByVal state As Object)
            If (Not (Me.hwsNewDomainCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewDomainCompleted(Me, New ValleVik.HeliosWCF.hwsNewDomainCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that starts hwsNewDomain with no userState.
        ''' </summary>
        Public Overloads Sub hwsNewDomainAsync(ByVal SessionID As String, ByVal DomainID As String, ByVal Domain As String, ByVal AllowSub As String)
            Me.hwsNewDomainAsync(SessionID, DomainID, Domain, AllowSub, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates and caches the three hwsNewDomain delegates the first time they are needed, then
        ''' starts the call and returns without waiting.
        ''' </summary>
        Public Overloads Sub hwsNewDomainAsync(ByVal SessionID As String, ByVal DomainID As String, ByVal Domain As String, ByVal AllowSub As String, ByVal userState As Object)
            If (Me.onBeginhwsNewDomainDelegate Is Nothing) Then
                Me.onBeginhwsNewDomainDelegate = AddressOf Me.OnBeginhwsNewDomain
            End If
            If (Me.onEndhwsNewDomainDelegate Is Nothing) Then
                Me.onEndhwsNewDomainDelegate = AddressOf Me.OnEndhwsNewDomain
            End If
            If (Me.onhwsNewDomainCompletedDelegate Is Nothing) Then
                Me.onhwsNewDomainCompletedDelegate = AddressOf Me.OnhwsNewDomainCompleted
            End If
            ' The four-element array must stay in the order OnBeginhwsNewDomain reads it, because
            ' InvokeAsync treats it as an opaque object array and passes it back unchanged.
            MyBase.InvokeAsync(Me.onBeginhwsNewDomainDelegate, New Object() {SessionID, DomainID, Domain, AllowSub}, Me.onEndhwsNewDomainDelegate, Me.onhwsNewDomainCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This is the only operation in this file whose first argument is not a SessionID.
        ''' Product, domain, user and password are passed to the channel exactly as given.
        ''' </summary>
        Public Function hwsGetAuthentication(ByVal ProductID As String, ByVal Domain As String, ByVal User As String, ByVal Password As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAuthentication
            Return MyBase.Channel.hwsGetAuthentication(ProductID, Domain, User, Password)
        End Function
        
        ''' <summary>
        ''' Begin for hwsGetAuthentication. The four credential arguments precede callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAuthentication(ByVal ProductID As String, ByVal Domain As String, ByVal User As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAuthentication
            Return MyBase.Channel.BeginhwsGetAuthentication(ProductID, Domain, User, Password, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End for hwsGetAuthentication. Errors raised by the service call appear here rather than
        ''' at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAuthentication(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAuthentication
            Return MyBase.Channel.EndhwsGetAuthentication(result)
        End Function
        
        ''' <summary>
        ''' Reads the array from hwsGetAuthenticationAsync by position: ProductID at 0, Domain at 1,
        ''' User at 2 and Password at 3. Since all four are strings, a change to the order is not
        ''' caught at compile time.
        ''' </summary>
        Private Function OnBeginhwsGetAuthentication(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim ProductID As String = CType(inValues(0),String)
            Dim Domain As String = CType(inValues(1),String)
            Dim User As String = CType(inValues(2),String)
            Dim Password As String = CType(inValues(3),String)
            Return Me.BeginhwsGetAuthentication(ProductID, Domain, User, Password, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the authentication ReturnInfo in a one-element array that handlers later see as
        ''' Results(0).
        ''' </summary>
        Private Function OnEndhwsGetAuthentication(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAuthentication(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetAuthenticationCompleted when a handler is attached, using the base args
        ''' InvokeAsync passes as state.
        ''' </summary>
        Private Sub OnhwsGetAuthenticationCompleted(ByVal state As Object)
            If (Not (Me.hwsGetAuthenticationCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAuthenticationCompleted(Me, New ValleVik.HeliosWCF.hwsGetAuthenticationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState. It forwards Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetAuthenticationAsync(ByVal ProductID As String, ByVal Domain As String, ByVal User As String, ByVal Password As String)
            Me.hwsGetAuthenticationAsync(ProductID, Domain, User, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based authentication that returns immediately. The delegate fields are filled once
        ''' per client instance and reused by later calls.
        ''' </summary>
        Public Overloads Sub hwsGetAuthenticationAsync(ByVal ProductID As String, ByVal Domain As String, ByVal User As String, ByVal Password As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAuthenticationDelegate Is Nothing) Then
                Me.onBeginhwsGetAuthenticationDelegate = AddressOf Me.OnBeginhwsGetAuthentication
            End If
            If (Me.onEndhwsGetAuthenticationDelegate Is Nothing) Then
                Me.onEndhwsGetAuthenticationDelegate = AddressOf Me.OnEndhwsGetAuthentication
            End If
            If (Me.onhwsGetAuthenticationCompletedDelegate Is Nothing) Then
                Me.onhwsGetAuthenticationCompletedDelegate = AddressOf Me.OnhwsGetAuthenticationCompleted
            End If
            ' The credentials are carried in the object array until the begin delegate unpacks
            ' them.
            MyBase.InvokeAsync(Me.onBeginhwsGetAuthenticationDelegate, New Object() {ProductID, Domain, User, Password}, Me.onEndhwsGetAuthenticationDelegate, Me.onhwsGetAuthenticationCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous session keep-alive that returns the service's Boolean directly instead of a
        ''' ReturnInfo.
        ''' </summary>
        Public Function hwsKeepSessionAlive(ByVal SessionID As String) As Boolean Implements ValleVik.HeliosWCF.IHeliosService.hwsKeepSessionAlive
            Return MyBase.Channel.hwsKeepSessionAlive(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin for hwsKeepSessionAlive. Its only data argument is the session identifier.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsKeepSessionAlive(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsKeepSessionAlive
            Return MyBase.Channel.BeginhwsKeepSessionAlive(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End for hwsKeepSessionAlive, returning the Boolean result of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsKeepSessionAlive(ByVal result As System.IAsyncResult) As Boolean Implements ValleVik.HeliosWCF.IHeliosService.EndhwsKeepSessionAlive
            Return MyBase.Channel.EndhwsKeepSessionAlive(result)
        End Function
        
        ''' <summary>
        ''' Unpacks SessionID from index 0 of the single-element array built in
        ''' hwsKeepSessionAliveAsync.
        ''' </summary>
        Private Function OnBeginhwsKeepSessionAlive(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsKeepSessionAlive(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean is boxed into element 0, so code that reads Results directly on the base
        ''' args gets an Object that must be converted back to Boolean.
        ''' </summary>
        Private Function OnEndhwsKeepSessionAlive(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndhwsKeepSessionAlive(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsKeepSessionAliveCompleted when subscribed and carries over Error and Cancelled
        ''' so a failed keep-alive can be detected in the handler.
        ''' </summary>
        Private Sub OnhwsKeepSessionAliveCompleted(ByVal state As Object)
            If (Not (Me.hwsKeepSessionAliveCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsKeepSessionAliveCompleted(Me, New ValleVik.HeliosWCF.hwsKeepSessionAliveCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts a keep-alive with no userState.
        ''' </summary>
        Public Overloads Sub hwsKeepSessionAliveAsync(ByVal SessionID As String)
            Me.hwsKeepSessionAliveAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the keep-alive delegates on first use and starts the call through InvokeAsync
        ''' with the array {SessionID}.
        ''' </summary>
        Public Overloads Sub hwsKeepSessionAliveAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsKeepSessionAliveDelegate Is Nothing) Then
                Me.onBeginhwsKeepSessionAliveDelegate = AddressOf Me.OnBeginhwsKeepSessionAlive
            End If
            If (Me.onEndhwsKeepSessionAliveDelegate Is Nothing) Then
                Me.onEndhwsKeepSessionAliveDelegate = AddressOf Me.OnEndhwsKeepSessionAlive
            End If
            If (Me.onhwsKeepSessionAliveCompletedDelegate Is Nothing) Then
                Me.onhwsKeepSessionAliveCompletedDelegate = AddressOf Me.OnhwsKeepSessionAliveCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsKeepSessionAliveDelegate, New Object() {SessionID}, Me.onEndhwsKeepSessionAliveDelegate, Me.onhwsKeepSessionAliveCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous logout that returns the service's Boolean result.
        ''' </summary>
        Public Function hwsLogout(ByVal SessionID As String) As Boolean Implements ValleVik.HeliosWCF.IHeliosService.hwsLogout
            Return MyBase.Channel.hwsLogout(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin for hwsLogout. The channel receives the session identifier, callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsLogout(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsLogout
            Return MyBase.Channel.BeginhwsLogout(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End for hwsLogout, returning the Boolean result of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsLogout(ByVal result As System.IAsyncResult) As Boolean Implements ValleVik.HeliosWCF.IHeliosService.EndhwsLogout
            Return MyBase.Channel.EndhwsLogout(result)
        End Function
        
        ''' <summary>
        ''' Unpacks SessionID from index 0 of the array built in hwsLogoutAsync.
        ''' </summary>
        Private Function OnBeginhwsLogout(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsLogout(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the logout Boolean as the only element of the result array.
        ''' </summary>
        Private Function OnEndhwsLogout(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndhwsLogout(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsLogoutCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsLogoutCompleted(ByVal state As Object)
            If (Not (Me.hwsLogoutCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsLogoutCompleted(Me, New ValleVik.HeliosWCF.hwsLogoutCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState, forwarding Nothing.
        ''' </summary>
        Public Overloads Sub hwsLogoutAsync(ByVal SessionID As String)
            Me.hwsLogoutAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills any empty logout delegate fields, then starts the call. The completion is reported
        ''' through hwsLogoutCompleted.
        ''' </summary>
        Public Overloads Sub hwsLogoutAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsLogoutDelegate Is Nothing) Then
                Me.onBeginhwsLogoutDelegate = AddressOf Me.OnBeginhwsLogout
            End If
            If (Me.onEndhwsLogoutDelegate Is Nothing) Then
                Me.onEndhwsLogoutDelegate = AddressOf Me.OnEndhwsLogout
            End If
            If (Me.onhwsLogoutCompletedDelegate Is Nothing) Then
                Me.onhwsLogoutCompletedDelegate = AddressOf Me.OnhwsLogoutCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsLogoutDelegate, New Object() {SessionID}, Me.onEndhwsLogoutDelegate, Me.onhwsLogoutCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call that passes five strings to the channel: the session followed by
        ''' Source, Description, Message and Details, in that order.
        ''' </summary>
        Public Function hwsNewException(ByVal SessionID As String, ByVal Source As String, ByVal Description As String, ByVal Message As String, ByVal Details As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewException
            Return MyBase.Channel.hwsNewException(SessionID, Source, Description, Message, Details)
        End Function
        
        ''' <summary>
        ''' Begin for hwsNewException, with the five data arguments placed ahead of callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewException(ByVal SessionID As String, ByVal Source As String, ByVal Description As String, ByVal Message As String, ByVal Details As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewException
            Return MyBase.Channel.BeginhwsNewException(SessionID, Source, Description, Message, Details, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End for hwsNewException, returning the ReturnInfo produced for the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewException(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewException
            Return MyBase.Channel.EndhwsNewException(result)
        End Function
        
        ''' <summary>
        ''' Unpacks indices 0 to 4 in the order hwsNewExceptionAsync stores them. For example, {s,
        ''' src, desc, msg, det} maps to SessionID, Source, Description, Message and Details, and
        ''' swapping two of these strings would silently move text between fields.
        ''' </summary>
        Private Function OnBeginhwsNewException(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Source As String = CType(inValues(1),String)
            Dim Description As String = CType(inValues(2),String)
            Dim Message As String = CType(inValues(3),String)
            Dim Details As String = CType(inValues(4),String)
            Return Me.BeginhwsNewException(SessionID, Source, Description, Message, Details, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo so it reaches handlers as Results(0).
        ''' </summary>
        Private Function OnEndhwsNewException(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewException(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewExceptionCompleted when a handler exists. Without one, a failure of this
        ''' call goes unreported.
        ''' </summary>
        Private Sub OnhwsNewExceptionCompleted(ByVal state As Object)
            If (Not (Me.hwsNewExceptionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewExceptionCompleted(Me, New ValleVik.HeliosWCF.hwsNewExceptionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsNewExceptionAsync(ByVal SessionID As String, ByVal Source As String, ByVal Description As String, ByVal Message As String, ByVal Details As String)
            Me.hwsNewExceptionAsync(SessionID, Source, Description, Message, Details, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three hwsNewException delegates once, then starts the call.
        ''' </summary>
        Public Overloads Sub hwsNewExceptionAsync(ByVal SessionID As String, ByVal Source As String, ByVal Description As String, ByVal Message As String, ByVal Details As String, ByVal userState As Object)
            If (Me.onBeginhwsNewExceptionDelegate Is Nothing) Then
                Me.onBeginhwsNewExceptionDelegate = AddressOf Me.OnBeginhwsNewException
            End If
            If (Me.onEndhwsNewExceptionDelegate Is Nothing) Then
                Me.onEndhwsNewExceptionDelegate = AddressOf Me.OnEndhwsNewException
            End If
            If (Me.onhwsNewExceptionCompletedDelegate Is Nothing) Then
                Me.onhwsNewExceptionCompletedDelegate = AddressOf Me.OnhwsNewExceptionCompleted
            End If
            ' The array layout here must match the five indexes read in OnBeginhwsNewException.
            MyBase.InvokeAsync(Me.onBeginhwsNewExceptionDelegate, New Object() {SessionID, Source, Description, Message, Details}, Me.onEndhwsNewExceptionDelegate, Me.onhwsNewExceptionCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous group deletion for a session. It returns the service's ReturnInfo.
        ''' </summary>
        Public Function hwsDelGroup(ByVal SessionID As String, ByVal GroupID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelGroup
            Return MyBase.Channel.hwsDelGroup(SessionID, GroupID)
        End Function
        
        ''' <summary>
        ''' Begin for hwsDelGroup, passing the session and group identifiers ahead of callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelGroup(ByVal SessionID As String, ByVal GroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelGroup
            Return MyBase.Channel.BeginhwsDelGroup(SessionID, GroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End for hwsDelGroup. It must receive the IAsyncResult that BeginhwsDelGroup returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelGroup(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelGroup
            Return MyBase.Channel.EndhwsDelGroup(result)
        End Function
        
        ''' <summary>
        ''' Unpacks SessionID from index 0 and GroupID from index 1, matching the order set in
        ''' hwsDelGroupAsync.
        ''' </summary>
        Private Function OnBeginhwsDelGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim GroupID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelGroup(SessionID, GroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the deletion ReturnInfo as element 0 of Results.
        ''' </summary>
        Private Function OnEndhwsDelGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelGroup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsDelGroupCompleted only while a handler is subscribed.
        ''' </summary>
        Private Sub OnhwsDelGroupCompleted(ByVal state As Object)
            If (Not (Me.hwsDelGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelGroupCompleted(Me, New ValleVik.HeliosWCF.hwsDelGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts a group deletion with no userState.
        ''' </summary>
        Public Overloads Sub hwsDelGroupAsync(ByVal SessionID As String, ByVal GroupID As String)
            Me.hwsDelGroupAsync(SessionID, GroupID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the hwsDelGroup delegates on first use and starts the call with the array
        ''' {SessionID, GroupID}.
        ''' </summary>
        Public Overloads Sub hwsDelGroupAsync(ByVal SessionID As String, ByVal GroupID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelGroupDelegate Is Nothing) Then
                Me.onBeginhwsDelGroupDelegate = AddressOf Me.OnBeginhwsDelGroup
            End If
            If (Me.onEndhwsDelGroupDelegate Is Nothing) Then
                Me.onEndhwsDelGroupDelegate = AddressOf Me.OnEndhwsDelGroup
            End If
            If (Me.onhwsDelGroupCompletedDelegate Is Nothing) Then
                Me.onhwsDelGroupCompletedDelegate = AddressOf Me.OnhwsDelGroupCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsDelGroupDelegate, New Object() {SessionID, GroupID}, Me.onEndhwsDelGroupDelegate, Me.onhwsDelGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous removal of a right from a group. The session, group and right identifiers
        ''' are passed to the channel in that order.
        ''' </summary>
        Public Function hwsDelGroupRight(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelGroupRight
            Return MyBase.Channel.hwsDelGroupRight(SessionID, GroupID, RightID)
        End Function
        
        ''' <summary>
        ''' Begin for hwsDelGroupRight, with three identifiers ahead of callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelGroupRight(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelGroupRight
            Return MyBase.Channel.BeginhwsDelGroupRight(SessionID, GroupID, RightID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End for hwsDelGroupRight, returning its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelGroupRight(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelGroupRight
            Return MyBase.Channel.EndhwsDelGroupRight(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID, GroupID and RightID from indices 0, 1 and 2, which is the order
        ''' hwsDelGroupRightAsync uses to build the array.
        ''' </summary>
        Private Function OnBeginhwsDelGroupRight(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim GroupID As String = CType(inValues(1),String)
            Dim RightID As String = CType(inValues(2),String)
            Return Me.BeginhwsDelGroupRight(SessionID, GroupID, RightID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo in the one-element array InvokeAsync expects from its end delegate.
        ''' </summary>
        Private Function OnEndhwsDelGroupRight(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelGroupRight(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsDelGroupRightCompleted when handled. The typed args copy Error, Cancelled and
        ''' UserState from the base args.
        ''' </summary>
        Private Sub OnhwsDelGroupRightCompleted(ByVal state As Object)
            If (Not (Me.hwsDelGroupRightCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelGroupRightCompleted(Me, New ValleVik.HeliosWCF.hwsDelGroupRightCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsDelGroupRightAsync(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String)
            Me.hwsDelGroupRightAsync(SessionID, GroupID, RightID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates any missing hwsDelGroupRight delegate fields, then starts the call with the
        ''' three-element array.
        ''' </summary>
        Public Overloads Sub hwsDelGroupRightAsync(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelGroupRightDelegate Is Nothing) Then
                Me.onBeginhwsDelGroupRightDelegate = AddressOf Me.OnBeginhwsDelGroupRight
            End If
            If (Me.onEndhwsDelGroupRightDelegate Is Nothing) Then
                Me.onEndhwsDelGroupRightDelegate = AddressOf Me.OnEndhwsDelGroupRight
            End If
            If (Me.onhwsDelGroupRightCompletedDelegate Is Nothing) Then
                Me.onhwsDelGroupRightCompletedDelegate = AddressOf Me.OnhwsDelGroupRightCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsDelGroupRightDelegate, New Object() {SessionID, GroupID, RightID}, Me.onEndhwsDelGroupRightDelegate, Me.onhwsDelGroupRightCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous user deletion for a session. It returns the service's ReturnInfo directly,
        ''' and any fault is thrown to the caller.
        ''' </summary>
        Public Function hwsDelUser(ByVal SessionID As String, ByVal UserID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelUser
            Return MyBase.Channel.hwsDelUser(SessionID, UserID)
        End Function
        
        ''' <summary>
        ''' Begin for hwsDelUser, passing SessionID and UserID ahead of callback and asyncState. The
        ''' returned IAsyncResult identifies the call when it is completed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelUser(ByVal SessionID As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelUser
            Return MyBase.Channel.BeginhwsDelUser(SessionID, UserID, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
