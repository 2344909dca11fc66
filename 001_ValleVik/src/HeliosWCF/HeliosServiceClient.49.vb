' Client proxy members for a WCF service contract covering account lists, account status, time
' zones, account creation and update, and linking an account to a repository. Most operations
' appear in three forms: a blocking call that forwards its arguments to the ClientBase channel and
' returns the service's ReturnInfo, a Begin/End pair over the IAsyncResult pattern, and an
' event-based Async call. The Async form packs its arguments into an Object array and hands it to
' ClientBase.InvokeAsync with three cached delegates. InvokeAsync then calls the OnBegin adapter,
' which unpacks the array by index and calls Begin. It next calls the OnEnd adapter, which calls
' End and wraps the result in a one-element array, and finally the Completed handler, which raises
' the matching event. The cached delegate fields are state shared by every call on one client
' instance, and each Async method's packing order must equal its OnBegin method's unpacking order.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Overload without a caller token: the completion event for this call carries Nothing as
        ''' UserState, so concurrent calls made this way cannot be told apart in the handler.
        ''' </summary>
        Public Overloads Sub hwsGetAccountsAsync(ByVal SessionID As String)
            ' Casting Nothing to Object binds the call to the overload that takes userState, so
            ' both overloads run through one code path.
            Me.hwsGetAccountsAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Starts the accounts request without blocking. Each stage's delegate is created on first
        ''' use and kept in a field, so later calls on the same client reuse those instances instead
        ''' of allocating three new delegates each time.
        ''' </summary>
        Public Overloads Sub hwsGetAccountsAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAccountsDelegate Is Nothing) Then
                Me.onBeginhwsGetAccountsDelegate = AddressOf Me.OnBeginhwsGetAccounts
            End If
            If (Me.onEndhwsGetAccountsDelegate Is Nothing) Then
                Me.onEndhwsGetAccountsDelegate = AddressOf Me.OnEndhwsGetAccounts
            End If
            If (Me.onhwsGetAccountsCompletedDelegate Is Nothing) Then
                Me.onhwsGetAccountsCompletedDelegate = AddressOf Me.OnhwsGetAccountsCompleted
            End If
            ' InvokeAsync calls the begin delegate with this argument array, then the end delegate
            ' when the channel finishes, then the completion delegate with
            ' InvokeAsyncCompletedEventArgs holding the end delegate's array as Results. userState
            ' is passed through unchanged to that last step. The array has one element, so the
            ' paired begin delegate must read the session ID from index 0.
            MyBase.InvokeAsync(Me.onBeginhwsGetAccountsDelegate, New Object() {SessionID}, Me.onEndhwsGetAccountsDelegate, Me.onhwsGetAccountsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the session ID through the channel and returns the service's
        ''' ReturnInfo unchanged; channel or fault exceptions reach the caller directly.
        ''' </summary>
        Public Function hwsGetAccounts_(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAccounts_
            Return MyBase.Channel.hwsGetAccounts_(SessionID)
        End Function
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this from default IntelliSense lists. It forwards to the
        ''' channel; callback fires when the channel finishes, and asyncState comes back on the
        ''' returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAccounts_(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAccounts_
            Return MyBase.Channel.BeginhwsGetAccounts_(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult that BeginhwsGetAccounts_ returned on this client; under the
        ''' IAsyncResult pattern it waits if the call has not yet finished and rethrows any error
        ''' the call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAccounts_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAccounts_
            Return MyBase.Channel.EndhwsGetAccounts_(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter that InvokeAsync calls with the array built by hwsGetAccounts_Async.
        ''' </summary>
        Private Function OnBeginhwsGetAccounts_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Option Strict On forbids implicit narrowing from Object, hence the CType; a Nothing
            ' element yields a Nothing session ID rather than an exception.
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetAccounts_(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter: InvokeAsync expects an Object array back and stores it as Results, so the
        ''' single ReturnInfo is wrapped in a one-element array.
        ''' </summary>
        Private Function OnEndhwsGetAccounts_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAccounts_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Final stage of InvokeAsync, run after the operation has finished, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Private Sub OnhwsGetAccounts_Completed(ByVal state As Object)
            ' hwsGetAccounts_CompletedEvent is the backing delegate field that VB generates for
            ' the hwsGetAccounts_Completed event; it is Nothing when no handler is attached, and
            ' then no event args are built at all.
            If (Not (Me.hwsGetAccounts_CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its completion delegate an InvokeAsyncCompletedEventArgs typed
                ' as Object, so an explicit cast is needed under Option Strict.
                Dim e As System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Copies all four values into the operation-specific args. On success Results is
                ' the one-element array from OnEndhwsGetAccounts_; on failure the exception
                ' travels in Error, and handlers should check it first.
                RaiseEvent hwsGetAccounts_Completed(Me, New HeliosWCF.hwsGetAccounts_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState; same forwarding pattern as hwsGetAccountsAsync above.
        ''' </summary>
        Public Overloads Sub hwsGetAccounts_Async(ByVal SessionID As String)
            Me.hwsGetAccounts_Async(SessionID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based form of hwsGetAccounts_. It returns at once, and the outcome arrives later
        ''' through hwsGetAccounts_Completed.
        ''' </summary>
        Public Overloads Sub hwsGetAccounts_Async(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAccounts_Delegate Is Nothing) Then
                Me.onBeginhwsGetAccounts_Delegate = AddressOf Me.OnBeginhwsGetAccounts_
            End If
            If (Me.onEndhwsGetAccounts_Delegate Is Nothing) Then
                Me.onEndhwsGetAccounts_Delegate = AddressOf Me.OnEndhwsGetAccounts_
            End If
            If (Me.onhwsGetAccounts_CompletedDelegate Is Nothing) Then
                Me.onhwsGetAccounts_CompletedDelegate = AddressOf Me.OnhwsGetAccounts_Completed
            End If
            ' The single-element array must stay in step with OnBeginhwsGetAccounts_, which reads
            ' the session ID back from index 0.
            MyBase.InvokeAsync(Me.onBeginhwsGetAccounts_Delegate, New Object() {SessionID}, Me.onEndhwsGetAccounts_Delegate, Me.onhwsGetAccounts_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking status lookup for the session; returns the service's ReturnInfo as is.
        ''' </summary>
        Public Function hwsGetAccountsStatus(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAccountsStatus
            Return MyBase.Channel.hwsGetAccountsStatus(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half for the status lookup; the returned IAsyncResult must later be given to
        ''' EndhwsGetAccountsStatus on this same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAccountsStatus(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAccountsStatus
            Return MyBase.Channel.BeginhwsGetAccountsStatus(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the status call begun by BeginhwsGetAccountsStatus and surfaces any error the
        ''' call raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAccountsStatus(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAccountsStatus
            Return MyBase.Channel.EndhwsGetAccountsStatus(result)
        End Function
        
        ''' <summary>
        ''' Reads index 0 of the array that hwsGetAccountsStatusAsync built and starts the channel
        ''' call with it.
        ''' </summary>
        Private Function OnBeginhwsGetAccountsStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetAccountsStatus(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the status ReturnInfo in a one-element array, because InvokeAsync stores the end
        ''' delegate's array as Results.
        ''' </summary>
        Private Function OnEndhwsGetAccountsStatus(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAccountsStatus(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetAccountsStatusCompleted only when a handler is attached, which the
        ''' backing-field test below decides.
        ''' </summary>
        Private Sub OnhwsGetAccountsStatusCompleted(ByVal state As Object)
            If (Not (Me.hwsGetAccountsStatusCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAccountsStatusCompleted(Me, New HeliosWCF.hwsGetAccountsStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Omitting userState means handlers receive Nothing as UserState for this status call.
        ''' </summary>
        Public Overloads Sub hwsGetAccountsStatusAsync(ByVal SessionID As String)
            Me.hwsGetAccountsStatusAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The three status delegates are created only on the first call and then reused for every
        ''' later call on this client.
        ''' </summary>
        Public Overloads Sub hwsGetAccountsStatusAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAccountsStatusDelegate Is Nothing) Then
                Me.onBeginhwsGetAccountsStatusDelegate = AddressOf Me.OnBeginhwsGetAccountsStatus
            End If
            If (Me.onEndhwsGetAccountsStatusDelegate Is Nothing) Then
                Me.onEndhwsGetAccountsStatusDelegate = AddressOf Me.OnEndhwsGetAccountsStatus
            End If
            If (Me.onhwsGetAccountsStatusCompletedDelegate Is Nothing) Then
                Me.onhwsGetAccountsStatusCompletedDelegate = AddressOf Me.OnhwsGetAccountsStatusCompleted
            End If
            ' The begin, end and completion stages are wired in that order; swapping the end and
            ' completion delegates would fail, since their signatures differ.
            MyBase.InvokeAsync(Me.onBeginhwsGetAccountsStatusDelegate, New Object() {SessionID}, Me.onEndhwsGetAccountsStatusDelegate, Me.onhwsGetAccountsStatusCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking time zone lookup keyed only by the session ID.
        ''' </summary>
        Public Function hwsGetTimeZones(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTimeZones
            Return MyBase.Channel.hwsGetTimeZones(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the time zone lookup. It passes callback and asyncState straight through,
        ''' so the caller's callback runs when the channel call completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTimeZones(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTimeZones
            Return MyBase.Channel.BeginhwsGetTimeZones(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginhwsGetTimeZones; calling it twice for one result
        ''' or with a foreign result is outside the IAsyncResult pattern.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetTimeZones(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTimeZones
            Return MyBase.Channel.EndhwsGetTimeZones(result)
        End Function
        
        ''' <summary>
        ''' The session ID is the only packed value, so only index 0 is read; a longer array would
        ''' not fail here, and the extra elements would be ignored.
        ''' </summary>
        Private Function OnBeginhwsGetTimeZones(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetTimeZones(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array; the completed event args receive this array as their Results.
        ''' </summary>
        Private Function OnEndhwsGetTimeZones(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetTimeZones(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the generic completion state into hwsGetTimeZonesCompletedEventArgs for
        ''' subscribers of hwsGetTimeZonesCompleted.
        ''' </summary>
        Private Sub OnhwsGetTimeZonesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetTimeZonesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTimeZonesCompleted(Me, New HeliosWCF.hwsGetTimeZonesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state to the full overload.
        ''' </summary>
        Public Overloads Sub hwsGetTimeZonesAsync(ByVal SessionID As String)
            Me.hwsGetTimeZonesAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Non-blocking time zone lookup; the result is delivered only through the
        ''' hwsGetTimeZonesCompleted event.
        ''' </summary>
        Public Overloads Sub hwsGetTimeZonesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetTimeZonesDelegate Is Nothing) Then
                Me.onBeginhwsGetTimeZonesDelegate = AddressOf Me.OnBeginhwsGetTimeZones
            End If
            If (Me.onEndhwsGetTimeZonesDelegate Is Nothing) Then
                Me.onEndhwsGetTimeZonesDelegate = AddressOf Me.OnEndhwsGetTimeZones
            End If
            If (Me.onhwsGetTimeZonesCompletedDelegate Is Nothing) Then
                Me.onhwsGetTimeZonesCompletedDelegate = AddressOf Me.OnhwsGetTimeZonesCompleted
            End If
            ' Packs the session ID alone; OnBeginhwsGetTimeZones expects exactly this layout.
            MyBase.InvokeAsync(Me.onBeginhwsGetTimeZonesDelegate, New Object() {SessionID}, Me.onEndhwsGetTimeZonesDelegate, Me.onhwsGetTimeZonesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Creates an account from six strings, forwarded in the contract's order: session,
        ''' account, icon, note, status ID, time zone ID. All are strings, so a misordered argument
        ''' compiles and reaches the wrong service parameter.
        ''' </summary>
        Public Function hwsNewAccount(ByVal SessionID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewAccount
            Return MyBase.Channel.hwsNewAccount(SessionID, Account, AccountIcon, Note, AccountStatusID, TimeZoneID)
        End Function
        
        ''' <summary>
        ''' Begin half of account creation; the six values come first, followed by callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewAccount(ByVal SessionID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewAccount
            Return MyBase.Channel.BeginhwsNewAccount(SessionID, Account, AccountIcon, Note, AccountStatusID, TimeZoneID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the creation call and returns the service's ReturnInfo, or rethrows the call's
        ''' error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewAccount(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewAccount
            Return MyBase.Channel.EndhwsNewAccount(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the six values that hwsNewAccountAsync packed, for example index 2 as
        ''' AccountIcon and index 5 as TimeZoneID. Every element is a String, so CType cannot detect
        ''' a shifted index; the indices must match the Async method's array position by position.
        ''' </summary>
        Private Function OnBeginhwsNewAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Account As String = CType(inValues(1),String)
            Dim AccountIcon As String = CType(inValues(2),String)
            Dim Note As String = CType(inValues(3),String)
            Dim AccountStatusID As String = CType(inValues(4),String)
            Dim TimeZoneID As String = CType(inValues(5),String)
            ' Re-enters through the public Begin method, so the async route and a direct Begin
            ' call share the same channel call.
            Return Me.BeginhwsNewAccount(SessionID, Account, AccountIcon, Note, AccountStatusID, TimeZoneID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the creation result for InvokeAsync, which passes it on as Results.
        ''' </summary>
        Private Function OnEndhwsNewAccount(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewAccount(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewAccountCompleted with the outcome of the creation call when at least one
        ''' handler is attached.
        ''' </summary>
        Private Sub OnhwsNewAccountCompleted(ByVal state As Object)
            If (Not (Me.hwsNewAccountCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewAccountCompleted(Me, New HeliosWCF.hwsNewAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same six arguments as the full overload, with userState fixed to Nothing.
        ''' </summary>
        Public Overloads Sub hwsNewAccountAsync(ByVal SessionID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String)
            Me.hwsNewAccountAsync(SessionID, Account, AccountIcon, Note, AccountStatusID, TimeZoneID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Non-blocking account creation; the delegate fields are filled on first use, and the
        ''' outcome arrives via hwsNewAccountCompleted.
        ''' </summary>
        Public Overloads Sub hwsNewAccountAsync(ByVal SessionID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewAccountDelegate Is Nothing) Then
                Me.onBeginhwsNewAccountDelegate = AddressOf Me.OnBeginhwsNewAccount
            End If
            If (Me.onEndhwsNewAccountDelegate Is Nothing) Then
                Me.onEndhwsNewAccountDelegate = AddressOf Me.OnEndhwsNewAccount
            End If
            If (Me.onhwsNewAccountCompletedDelegate Is Nothing) Then
                Me.onhwsNewAccountCompletedDelegate = AddressOf Me.OnhwsNewAccountCompleted
            End If
            ' Array length is 6, indices 0 to 5, in the same order OnBeginhwsNewAccount reads
            ' them; adding a parameter means changing both places together.
            MyBase.InvokeAsync(Me.onBeginhwsNewAccountDelegate, New Object() {SessionID, Account, AccountIcon, Note, AccountStatusID, TimeZoneID}, Me.onEndhwsNewAccountDelegate, Me.onhwsNewAccountCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Variant creation call with fourteen strings covering registration, contact, address and
        ''' location IDs rather than icon and time zone; each is forwarded positionally to the
        ''' channel.
        ''' </summary>
        Public Function hwsNewAccount_(ByVal SessionID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewAccount_
            Return MyBase.Channel.hwsNewAccount_(SessionID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID)
        End Function
        
        ''' <summary>
        ''' Begin half of the fourteen-field creation; callback and asyncState follow CityID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewAccount_(ByVal SessionID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewAccount_
            Return MyBase.Channel.BeginhwsNewAccount_(SessionID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the fourteen-field creation call and returns the ReturnInfo or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewAccount_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewAccount_
            Return MyBase.Channel.EndhwsNewAccount_(result)
        End Function
        
        ''' <summary>
        ''' Unpacks fourteen values, indices 0 to 13, in the order hwsNewAccount_Async packed them.
        ''' </summary>
        Private Function OnBeginhwsNewAccount_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' In this variant index 2 is Registration, whereas OnBeginhwsNewAccount reads
            ' AccountIcon there; the two layouts are separate and must not be mixed.
            Dim SessionID As String = CType(inValues(0),String)
            Dim Account As String = CType(inValues(1),String)
            Dim Registration As String = CType(inValues(2),String)
            Dim Name As String = CType(inValues(3),String)
            Dim EMail As String = CType(inValues(4),String)
            Dim Phones As String = CType(inValues(5),String)
            Dim Address As String = CType(inValues(6),String)
            Dim Neighborhood As String = CType(inValues(7),String)
            Dim ZipCode As String = CType(inValues(8),String)
            Dim Notes As String = CType(inValues(9),String)
            Dim StatusID As String = CType(inValues(10),String)
            Dim CountryID As String = CType(inValues(11),String)
            Dim StateID As String = CType(inValues(12),String)
            Dim CityID As String = CType(inValues(13),String)
            ' Passes the unpacked values to the public Begin method in the contract's order, with
            ' CityID taken from index 13.
            Return Me.BeginhwsNewAccount_(SessionID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element wrap so InvokeAsync can hand the ReturnInfo to the completion stage as
        ''' Results.
        ''' </summary>
        Private Function OnEndhwsNewAccount_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewAccount_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds hwsNewAccount_CompletedEventArgs from the generic completion state when the event
        ''' has subscribers.
        ''' </summary>
        Private Sub OnhwsNewAccount_Completed(ByVal state As Object)
            If (Not (Me.hwsNewAccount_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewAccount_Completed(Me, New HeliosWCF.hwsNewAccount_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all fourteen values plus a Nothing user state.
        ''' </summary>
        Public Overloads Sub hwsNewAccount_Async(ByVal SessionID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String)
            Me.hwsNewAccount_Async(SessionID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based form of the fourteen-field creation; the three delegates are cached in their
        ''' own fields, separate from the six-field variant's.
        ''' </summary>
        Public Overloads Sub hwsNewAccount_Async(ByVal SessionID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewAccount_Delegate Is Nothing) Then
                Me.onBeginhwsNewAccount_Delegate = AddressOf Me.OnBeginhwsNewAccount_
            End If
            If (Me.onEndhwsNewAccount_Delegate Is Nothing) Then
                Me.onEndhwsNewAccount_Delegate = AddressOf Me.OnEndhwsNewAccount_
            End If
            If (Me.onhwsNewAccount_CompletedDelegate Is Nothing) Then
                Me.onhwsNewAccount_CompletedDelegate = AddressOf Me.OnhwsNewAccount_Completed
            End If
            ' Fourteen-element array; OnBeginhwsNewAccount_ reads it back in this order, from
            ' SessionID at index 0 to CityID at index 13.
            MyBase.InvokeAsync(Me.onBeginhwsNewAccount_Delegate, New Object() {SessionID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID}, Me.onEndhwsNewAccount_Delegate, Me.onhwsNewAccount_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Updates an existing account. AccountID comes second, directly after the session, and the
        ''' remaining five values match hwsNewAccount's order.
        ''' </summary>
        Public Function hwsSetAccount(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetAccount
            Return MyBase.Channel.hwsSetAccount(SessionID, AccountID, Account, AccountIcon, Note, AccountStatusID, TimeZoneID)
        End Function
        
        ''' <summary>
        ''' Begin half of the update; the seven values come before callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetAccount(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetAccount
            Return MyBase.Channel.BeginhwsSetAccount(SessionID, AccountID, Account, AccountIcon, Note, AccountStatusID, TimeZoneID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the update begun by BeginhwsSetAccount and returns the service's ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetAccount(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetAccount
            Return MyBase.Channel.EndhwsSetAccount(result)
        End Function
        
        ''' <summary>
        ''' Reads seven values; compared with OnBeginhwsNewAccount, every field after the session ID
        ''' sits one index later because AccountID takes index 1, so TimeZoneID is at 6 rather than
        ''' 5.
        ''' </summary>
        Private Function OnBeginhwsSetAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim AccountID As String = CType(inValues(1),String)
            Dim Account As String = CType(inValues(2),String)
            Dim AccountIcon As String = CType(inValues(3),String)
            Dim Note As String = CType(inValues(4),String)
            Dim AccountStatusID As String = CType(inValues(5),String)
            Dim TimeZoneID As String = CType(inValues(6),String)
            ' Hands the unpacked values to the public Begin method so both asynchronous routes
            ' reach the channel the same way.
            Return Me.BeginhwsSetAccount(SessionID, AccountID, Account, AccountIcon, Note, AccountStatusID, TimeZoneID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the update result in a one-element array for InvokeAsync's Results.
        ''' </summary>
        Private Function OnEndhwsSetAccount(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetAccount(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetAccountCompleted with the update outcome only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsSetAccountCompleted(ByVal state As Object)
            If (Not (Me.hwsSetAccountCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetAccountCompleted(Me, New HeliosWCF.hwsSetAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven-argument overload that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsSetAccountAsync(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String)
            Me.hwsSetAccountAsync(SessionID, AccountID, Account, AccountIcon, Note, AccountStatusID, TimeZoneID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Non-blocking update; completion arrives through hwsSetAccountCompleted on the captured
        ''' delegates.
        ''' </summary>
        Public Overloads Sub hwsSetAccountAsync(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetAccountDelegate Is Nothing) Then
                Me.onBeginhwsSetAccountDelegate = AddressOf Me.OnBeginhwsSetAccount
            End If
            If (Me.onEndhwsSetAccountDelegate Is Nothing) Then
                Me.onEndhwsSetAccountDelegate = AddressOf Me.OnEndhwsSetAccount
            End If
            If (Me.onhwsSetAccountCompletedDelegate Is Nothing) Then
                Me.onhwsSetAccountCompletedDelegate = AddressOf Me.OnhwsSetAccountCompleted
            End If
            ' Seven-element array, indices 0 to 6, matching the reads in OnBeginhwsSetAccount.
            MyBase.InvokeAsync(Me.onBeginhwsSetAccountDelegate, New Object() {SessionID, AccountID, Account, AccountIcon, Note, AccountStatusID, TimeZoneID}, Me.onEndhwsSetAccountDelegate, Me.onhwsSetAccountCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Fifteen-field update variant: AccountID at position two, then the same fourteen-field
        ''' layout as hwsNewAccount_ minus its session.
        ''' </summary>
        Public Function hwsSetAccount_(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetAccount_
            Return MyBase.Channel.hwsSetAccount_(SessionID, AccountID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID)
        End Function
        
        ''' <summary>
        ''' Begin half of the fifteen-field update; callback and asyncState come after CityID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetAccount_(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetAccount_
            Return MyBase.Channel.BeginhwsSetAccount_(SessionID, AccountID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the fifteen-field update and returns the ReturnInfo or rethrows the call's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetAccount_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetAccount_
            Return MyBase.Channel.EndhwsSetAccount_(result)
        End Function
        
        ''' <summary>
        ''' Unpacks fifteen values; each field sits one index later than in OnBeginhwsNewAccount_
        ''' because AccountID is at index 1, so Registration is read from 3 and CityID from 14.
        ''' </summary>
        Private Function OnBeginhwsSetAccount_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim AccountID As String = CType(inValues(1),String)
            Dim Account As String = CType(inValues(2),String)
            Dim Registration As String = CType(inValues(3),String)
            Dim Name As String = CType(inValues(4),String)
            Dim EMail As String = CType(inValues(5),String)
            Dim Phones As String = CType(inValues(6),String)
            Dim Address As String = CType(inValues(7),String)
            Dim Neighborhood As String = CType(inValues(8),String)
            Dim ZipCode As String = CType(inValues(9),String)
            Dim Notes As String = CType(inValues(10),String)
            Dim StatusID As String = CType(inValues(11),String)
            Dim CountryID As String = CType(inValues(12),String)
            Dim StateID As String = CType(inValues(13),String)
            ' Index 14 is the last element, so the array from hwsSetAccount_Async must have
            ' exactly fifteen entries; a shorter one throws IndexOutOfRangeException, which fails
            ' the Begin stage.
            Dim CityID As String = CType(inValues(14),String)
            Return Me.BeginhwsSetAccount_(SessionID, AccountID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the update result for the completion stage.
        ''' </summary>
        Private Function OnEndhwsSetAccount_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetAccount_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the outcome of the fifteen-field update as hwsSetAccount_CompletedEventArgs to
        ''' any attached handlers.
        ''' </summary>
        Private Sub OnhwsSetAccount_Completed(ByVal state As Object)
            If (Not (Me.hwsSetAccount_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetAccount_Completed(Me, New HeliosWCF.hwsSetAccount_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the fifteen values through with a Nothing user state.
        ''' </summary>
        Public Overloads Sub hwsSetAccount_Async(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String)
            Me.hwsSetAccount_Async(SessionID, AccountID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based fifteen-field update; its three delegate fields are separate from the
        ''' seven-field update's.
        ''' </summary>
        Public Overloads Sub hwsSetAccount_Async(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetAccount_Delegate Is Nothing) Then
                Me.onBeginhwsSetAccount_Delegate = AddressOf Me.OnBeginhwsSetAccount_
            End If
            If (Me.onEndhwsSetAccount_Delegate Is Nothing) Then
                Me.onEndhwsSetAccount_Delegate = AddressOf Me.OnEndhwsSetAccount_
            End If
            If (Me.onhwsSetAccount_CompletedDelegate Is Nothing) Then
                Me.onhwsSetAccount_CompletedDelegate = AddressOf Me.OnhwsSetAccount_Completed
            End If
            ' Fifteen-element array whose order must match OnBeginhwsSetAccount_ position by
            ' position, from SessionID at 0 to CityID at 14.
            MyBase.InvokeAsync(Me.onBeginhwsSetAccount_Delegate, New Object() {SessionID, AccountID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID}, Me.onEndhwsSetAccount_Delegate, Me.onhwsSetAccount_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that forwards session ID, repository ID and account ID in that order; all
        ''' are strings, so swapping RepositoryID and AccountID would compile and send each to the
        ''' wrong service parameter.
        ''' </summary>
        Public Function hwsSetRepositoryAccount(ByVal SessionID As String, ByVal RepositoryID As String, ByVal AccountID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetRepositoryAccount
            Return MyBase.Channel.hwsSetRepositoryAccount(SessionID, RepositoryID, AccountID)
        End Function
        
    End Class
    
End Namespace
