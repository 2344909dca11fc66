' Client-side proxy for a remote service whose operations all take a session identifier plus
' string arguments and return a ReturnInfo, each forwarded over the base class's channel. Most
' operations come in three shapes: a blocking call, a Begin/End pair that passes the channel's
' IAsyncResult through unchanged, and an event-based Async method. The Async method hands
' ClientBase.InvokeAsync three cached delegates. The first is an OnBegin unpacker that rebuilds
' typed arguments from an Object array, the second an OnEnd wrapper that turns the ReturnInfo into
' a one-element Object array, and the third an On...Completed handler that raises the matching
' Completed event. The order in which each Async method packs its values must match the indices
' its OnBegin unpacker reads.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Runs once per hwsDelStateAsync call, after InvokeAsync has finished the End step.
        ''' ClientBase posts it through the AsyncOperation captured when InvokeAsync started, so
        ''' under a synchronization context such as a UI thread's, the handler runs on that context
        ''' rather than on the thread that completed the I/O.
        ''' </summary>
        Private Sub OnhwsDelStateCompleted(ByVal state As Object)
            ' hwsDelStateCompletedEvent is the backing delegate VB creates for the
            ' hwsDelStateCompleted event. When nobody has subscribed it is Nothing, and the
            ' outcome, including any error carried in the arguments, is dropped without notice.
            If (Not (Me.hwsDelStateCompletedEvent) Is Nothing) Then
                ' The state object is the InvokeAsyncCompletedEventArgs that InvokeAsync built.
                ' Error holds any exception thrown by the Begin or End step, and UserState is the
                ' object that was passed to hwsDelStateAsync.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' The typed arguments wrap the raw Results array with Error, Cancelled and
                ' UserState, so a subscriber with several calls in flight can match each
                ' completion by comparing UserState with the value it passed in.
                RaiseEvent hwsDelStateCompleted(Me, New hwsDelStateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so completions from overlapping calls made through this
        ''' overload cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub hwsDelStateAsync(ByVal SessionID As String, ByVal StateID As String)
            Me.hwsDelStateAsync(SessionID, StateID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome reaches the caller only through the hwsDelStateCompleted
        ''' event, never as a return value or a thrown exception.
        ''' </summary>
        Public Overloads Sub hwsDelStateAsync(ByVal SessionID As String, ByVal StateID As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and kept in a field, so later
            ' calls reuse the same instances instead of allocating new ones every time.
            If (Me.onBeginhwsDelStateDelegate Is Nothing) Then
                Me.onBeginhwsDelStateDelegate = AddressOf Me.OnBeginhwsDelState
            End If
            If (Me.onEndhwsDelStateDelegate Is Nothing) Then
                Me.onEndhwsDelStateDelegate = AddressOf Me.OnEndhwsDelState
            End If
            If (Me.onhwsDelStateCompletedDelegate Is Nothing) Then
                Me.onhwsDelStateCompletedDelegate = AddressOf Me.OnhwsDelStateCompleted
            End If
            ' InvokeAsync calls the Begin delegate with {SessionID, StateID}, later calls the End
            ' delegate with the resulting IAsyncResult, and then posts the Completed delegate with
            ' userState. SessionID sits at index 0 and StateID at index 1.
            Me.InvokeAsync(Me.onBeginhwsDelStateDelegate, New Object() {SessionID, StateID}, Me.onEndhwsDelStateDelegate, Me.onhwsDelStateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: the calling thread waits on the channel until the service replies, and a
        ''' failure surfaces here as an exception rather than through an event.
        ''' </summary>
        Public Function hwsGetCitiesByState(ByVal SessionID As String, ByVal StateID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetCitiesByState
            Return MyBase.Channel.hwsGetCitiesByState(SessionID, StateID)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern, marked Advanced so editors hide it from default
        ''' member lists. Callback fires when the channel finishes, and asyncState comes back on the
        ''' returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetCitiesByState(ByVal SessionID As String, ByVal StateID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetCitiesByState
            Return MyBase.Channel.BeginhwsGetCitiesByState(SessionID, StateID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginhwsGetCitiesByState; any failure of the
        ''' exchange is rethrown here when the result is collected.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetCitiesByState(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetCitiesByState
            Return MyBase.Channel.EndhwsGetCitiesByState(result)
        End Function
        
        ''' <summary>
        ''' Adapter for InvokeAsync, which carries arguments only as an Object array. For the array
        ''' {"s1", "7"} built in hwsGetCitiesByStateAsync, SessionID becomes "s1" and StateID
        ''' becomes "7". Option Strict On requires the explicit CType from Object to String, and an
        ''' array shorter than two elements throws IndexOutOfRangeException before any request is
        ''' sent.
        ''' </summary>
        Private Function OnBeginhwsGetCitiesByState(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StateID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetCitiesByState(SessionID, StateID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync expects the End step to yield an Object array, so the single ReturnInfo is
        ''' wrapped as element 0 and becomes e.Results in the completed handler. An exception from
        ''' EndhwsGetCitiesByState is caught by InvokeAsync and reported through Error instead.
        ''' </summary>
        Private Function OnEndhwsGetCitiesByState(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetCitiesByState(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same completion path as the delete-state handler; Results here holds the one-element
        ''' array produced by OnEndhwsGetCitiesByState.
        ''' </summary>
        Private Sub OnhwsGetCitiesByStateCompleted(ByVal state As Object)
            ' Checking the backing field first means no event arguments are built when no handler
            ' is attached.
            If (Not (Me.hwsGetCitiesByStateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetCitiesByStateCompleted(Me, New hwsGetCitiesByStateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Every completion started through this overload reports UserState as Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetCitiesByStateAsync(ByVal SessionID As String, ByVal StateID As String)
            Me.hwsGetCitiesByStateAsync(SessionID, StateID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own three delegate fields, separate from those of the other operations, so each
        ''' operation is wired to its own unpacker, wrapper and handler.
        ''' </summary>
        Public Overloads Sub hwsGetCitiesByStateAsync(ByVal SessionID As String, ByVal StateID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetCitiesByStateDelegate Is Nothing) Then
                Me.onBeginhwsGetCitiesByStateDelegate = AddressOf Me.OnBeginhwsGetCitiesByState
            End If
            If (Me.onEndhwsGetCitiesByStateDelegate Is Nothing) Then
                Me.onEndhwsGetCitiesByStateDelegate = AddressOf Me.OnEndhwsGetCitiesByState
            End If
            If (Me.onhwsGetCitiesByStateCompletedDelegate Is Nothing) Then
                Me.onhwsGetCitiesByStateCompletedDelegate = AddressOf Me.OnhwsGetCitiesByStateCompleted
            End If
            ' Packs SessionID at index 0 and StateID at index 1, matching the reads in
            ' OnBeginhwsGetCitiesByState. Swapping them here would send the state identifier as
            ' the session without any error.
            Me.InvokeAsync(Me.onBeginhwsGetCitiesByStateDelegate, New Object() {SessionID, StateID}, Me.onEndhwsGetCitiesByStateDelegate, Me.onhwsGetCitiesByStateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only a session identifier, forwards it unchanged to the channel, and blocks until
        ''' the ReturnInfo arrives.
        ''' </summary>
        Public Function hwsGetCountries(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetCountries
            Return MyBase.Channel.hwsGetCountries(SessionID)
        End Function
        
        ''' <summary>
        ''' Only one service argument besides callback and asyncState, so the event-based path for
        ''' this operation uses a single-element array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetCountries(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetCountries
            Return MyBase.Channel.BeginhwsGetCountries(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetCountries(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetCountries
            Return MyBase.Channel.EndhwsGetCountries(result)
        End Function
        
        ''' <summary>
        ''' Reads only index 0: for {"s1"}, SessionID becomes "s1". An empty array would fail with
        ''' IndexOutOfRangeException before any request is made.
        ''' </summary>
        Private Function OnBeginhwsGetCountries(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetCountries(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo the same way as the other End adapters, so every completed handler
        ''' finds its result as element 0 of Results.
        ''' </summary>
        Private Function OnEndhwsGetCountries(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetCountries(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetCountriesCompleted on the context captured by InvokeAsync; with no
        ''' subscriber, the result and any error are discarded.
        ''' </summary>
        Private Sub OnhwsGetCountriesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetCountriesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetCountriesCompleted(Me, New hwsGetCountriesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the two-argument overload with Nothing for userState.
        ''' </summary>
        Public Overloads Sub hwsGetCountriesAsync(ByVal SessionID As String)
            Me.hwsGetCountriesAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the countries request without blocking; the delegates are created once and stored
        ''' on the first call.
        ''' </summary>
        Public Overloads Sub hwsGetCountriesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetCountriesDelegate Is Nothing) Then
                Me.onBeginhwsGetCountriesDelegate = AddressOf Me.OnBeginhwsGetCountries
            End If
            If (Me.onEndhwsGetCountriesDelegate Is Nothing) Then
                Me.onEndhwsGetCountriesDelegate = AddressOf Me.OnEndhwsGetCountries
            End If
            If (Me.onhwsGetCountriesCompletedDelegate Is Nothing) Then
                Me.onhwsGetCountriesCompletedDelegate = AddressOf Me.OnhwsGetCountriesCompleted
            End If
            ' The argument array holds just SessionID, which matches the single index read by
            ' OnBeginhwsGetCountries.
            Me.InvokeAsync(Me.onBeginhwsGetCountriesDelegate, New Object() {SessionID}, Me.onEndhwsGetCountriesDelegate, Me.onhwsGetCountriesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same one-argument shape as hwsGetCountries; blocks the caller until the channel returns
        ''' or throws.
        ''' </summary>
        Public Function hwsGetRisks(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRisks
            Return MyBase.Channel.hwsGetRisks(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin form for the risks request; asyncState is returned unchanged on the IAsyncResult
        ''' for the caller's own use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRisks(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRisks
            Return MyBase.Channel.BeginhwsGetRisks(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with an IAsyncResult from BeginhwsGetRisks.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRisks(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRisks
            Return MyBase.Channel.EndhwsGetRisks(result)
        End Function
        
        ''' <summary>
        ''' For {"s1"}, SessionID becomes "s1" and BeginhwsGetRisks is called with the callback that
        ''' InvokeAsync supplied, which later drives OnEndhwsGetRisks.
        ''' </summary>
        Private Function OnBeginhwsGetRisks(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetRisks(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any exception from EndhwsGetRisks propagates out of this adapter and is reported by
        ''' InvokeAsync as Error on the completed arguments.
        ''' </summary>
        Private Function OnEndhwsGetRisks(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRisks(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the base-class completion arguments into hwsGetRisksCompletedEventArgs and
        ''' raises the event only when at least one handler is attached.
        ''' </summary>
        Private Sub OnhwsGetRisksCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRisksCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRisksCompleted(Me, New hwsGetRisksCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Leaves UserState as Nothing for the resulting completion.
        ''' </summary>
        Public Overloads Sub hwsGetRisksAsync(ByVal SessionID As String)
            Me.hwsGetRisksAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the request completes; the caller learns the result only by subscribing
        ''' to hwsGetRisksCompleted before or during the call.
        ''' </summary>
        Public Overloads Sub hwsGetRisksAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRisksDelegate Is Nothing) Then
                Me.onBeginhwsGetRisksDelegate = AddressOf Me.OnBeginhwsGetRisks
            End If
            If (Me.onEndhwsGetRisksDelegate Is Nothing) Then
                Me.onEndhwsGetRisksDelegate = AddressOf Me.OnEndhwsGetRisks
            End If
            If (Me.onhwsGetRisksCompletedDelegate Is Nothing) Then
                Me.onhwsGetRisksCompletedDelegate = AddressOf Me.OnhwsGetRisksCompleted
            End If
            ' The single-element array {SessionID} is what OnBeginhwsGetRisks reads at index 0.
            Me.InvokeAsync(Me.onBeginhwsGetRisksDelegate, New Object() {SessionID}, Me.onEndhwsGetRisksDelegate, Me.onhwsGetRisksCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes CountryID as its second argument, unlike the city calls, which take StateID in
        ''' that position; both are passed to the channel unchanged.
        ''' </summary>
        Public Function hwsGetStatesByCountry(ByVal SessionID As String, ByVal CountryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetStatesByCountry
            Return MyBase.Channel.hwsGetStatesByCountry(SessionID, CountryID)
        End Function
        
        ''' <summary>
        ''' Begin form with CountryID ahead of callback and asyncState, mirroring the blocking
        ''' signature.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetStatesByCountry(ByVal SessionID As String, ByVal CountryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetStatesByCountry
            Return MyBase.Channel.BeginhwsGetStatesByCountry(SessionID, CountryID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetStatesByCountry(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetStatesByCountry
            Return MyBase.Channel.EndhwsGetStatesByCountry(result)
        End Function
        
        ''' <summary>
        ''' For {"s1", "42"}, SessionID becomes "s1" and CountryID becomes "42". The positions must
        ''' stay in step with the array built in hwsGetStatesByCountryAsync.
        ''' </summary>
        Private Function OnBeginhwsGetStatesByCountry(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim CountryID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetStatesByCountry(SessionID, CountryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the result as element 0, so Results for this operation always has length one when
        ''' the End step succeeds.
        ''' </summary>
        Private Function OnEndhwsGetStatesByCountry(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetStatesByCountry(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetStatesByCountryCompleted carrying Results, Error, Cancelled and the
        ''' caller's UserState.
        ''' </summary>
        Private Sub OnhwsGetStatesByCountryCompleted(ByVal state As Object)
            If (Not (Me.hwsGetStatesByCountryCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetStatesByCountryCompleted(Me, New hwsGetStatesByCountryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no userState.
        ''' </summary>
        Public Overloads Sub hwsGetStatesByCountryAsync(ByVal SessionID As String, ByVal CountryID As String)
            Me.hwsGetStatesByCountryAsync(SessionID, CountryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires the states-by-country delegates, then hands the request to InvokeAsync and
        ''' returns.
        ''' </summary>
        Public Overloads Sub hwsGetStatesByCountryAsync(ByVal SessionID As String, ByVal CountryID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetStatesByCountryDelegate Is Nothing) Then
                Me.onBeginhwsGetStatesByCountryDelegate = AddressOf Me.OnBeginhwsGetStatesByCountry
            End If
            If (Me.onEndhwsGetStatesByCountryDelegate Is Nothing) Then
                Me.onEndhwsGetStatesByCountryDelegate = AddressOf Me.OnEndhwsGetStatesByCountry
            End If
            If (Me.onhwsGetStatesByCountryCompletedDelegate Is Nothing) Then
                Me.onhwsGetStatesByCountryCompletedDelegate = AddressOf Me.OnhwsGetStatesByCountryCompleted
            End If
            ' SessionID sits at index 0 and CountryID at index 1.
            Me.InvokeAsync(Me.onBeginhwsGetStatesByCountryDelegate, New Object() {SessionID, CountryID}, Me.onEndhwsGetStatesByCountryDelegate, Me.onhwsGetStatesByCountryCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Three service arguments are sent in the order SessionID, StateID, City; the service's
        ''' ReturnInfo is handed back as is.
        ''' </summary>
        Public Function hwsNewCity(ByVal SessionID As String, ByVal StateID As String, ByVal City As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewCity
            Return MyBase.Channel.hwsNewCity(SessionID, StateID, City)
        End Function
        
        ''' <summary>
        ''' Begin form of the new-city request, taking the same three values ahead of callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewCity(ByVal SessionID As String, ByVal StateID As String, ByVal City As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewCity
            Return MyBase.Channel.BeginhwsNewCity(SessionID, StateID, City, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewCity(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewCity
            Return MyBase.Channel.EndhwsNewCity(result)
        End Function
        
        ''' <summary>
        ''' For {"s1", "7", "Riverton"}, SessionID becomes "s1", StateID "7" and City "Riverton".
        ''' Index 2 must be the city name because hwsNewCityAsync places it last.
        ''' </summary>
        Private Function OnBeginhwsNewCity(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StateID As String = CType(inValues(1),String)
            Dim City As String = CType(inValues(2),String)
            Return Me.BeginhwsNewCity(SessionID, StateID, City, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single ReturnInfo becomes element 0 of the array that InvokeAsync stores as Results.
        ''' </summary>
        Private Function OnEndhwsNewCity(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewCity(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Fires hwsNewCityCompleted only when a handler is attached; otherwise the reply to the
        ''' create request, success or failure, goes unobserved.
        ''' </summary>
        Private Sub OnhwsNewCityCompleted(ByVal state As Object)
            If (Not (Me.hwsNewCityCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewCityCompleted(Me, New hwsNewCityCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all three values with Nothing for userState.
        ''' </summary>
        Public Overloads Sub hwsNewCityAsync(ByVal SessionID As String, ByVal StateID As String, ByVal City As String)
            Me.hwsNewCityAsync(SessionID, StateID, City, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the create request without waiting; the handler that later reports the result is
        ''' cached in onhwsNewCityCompletedDelegate.
        ''' </summary>
        Public Overloads Sub hwsNewCityAsync(ByVal SessionID As String, ByVal StateID As String, ByVal City As String, ByVal userState As Object)
            If (Me.onBeginhwsNewCityDelegate Is Nothing) Then
                Me.onBeginhwsNewCityDelegate = AddressOf Me.OnBeginhwsNewCity
            End If
            If (Me.onEndhwsNewCityDelegate Is Nothing) Then
                Me.onEndhwsNewCityDelegate = AddressOf Me.OnEndhwsNewCity
            End If
            If (Me.onhwsNewCityCompletedDelegate Is Nothing) Then
                Me.onhwsNewCityCompletedDelegate = AddressOf Me.OnhwsNewCityCompleted
            End If
            ' Packs the three values in the positions OnBeginhwsNewCity reads: session at 0, state
            ' at 1, city at 2.
            Me.InvokeAsync(Me.onBeginhwsNewCityDelegate, New Object() {SessionID, StateID, City}, Me.onEndhwsNewCityDelegate, Me.onhwsNewCityCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Country name comes before CountryCode here, and that order must be kept in the
        ''' asynchronous forms.
        ''' </summary>
        Public Function hwsNewCountry(ByVal SessionID As String, ByVal Country As String, ByVal CountryCode As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewCountry
            Return MyBase.Channel.hwsNewCountry(SessionID, Country, CountryCode)
        End Function
        
        ''' <summary>
        ''' Begin form of the new-country request; the channel's IAsyncResult is returned unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewCountry(ByVal SessionID As String, ByVal Country As String, ByVal CountryCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewCountry
            Return MyBase.Channel.BeginhwsNewCountry(SessionID, Country, CountryCode, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewCountry(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewCountry
            Return MyBase.Channel.EndhwsNewCountry(result)
        End Function
        
        ''' <summary>
        ''' For {"s1", "Exampleland", "EX"}, Country becomes "Exampleland" and CountryCode becomes
        ''' "EX". Swapping indices 1 and 2 would store the code as the name without any error.
        ''' </summary>
        Private Function OnBeginhwsNewCountry(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Country As String = CType(inValues(1),String)
            Dim CountryCode As String = CType(inValues(2),String)
            Return Me.BeginhwsNewCountry(SessionID, Country, CountryCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same single-element wrapping as the other End adapters.
        ''' </summary>
        Private Function OnEndhwsNewCountry(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewCountry(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewCountryCompleted with the wrapped ReturnInfo, or with Error set if the
        ''' exchange failed.
        ''' </summary>
        Private Sub OnhwsNewCountryCompleted(ByVal state As Object)
            If (Not (Me.hwsNewCountryCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewCountryCompleted(Me, New hwsNewCountryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsNewCountryAsync(ByVal SessionID As String, ByVal Country As String, ByVal CountryCode As String)
            Me.hwsNewCountryAsync(SessionID, Country, CountryCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Wires the new-country delegates on first use and starts the request.
        ''' </summary>
        Public Overloads Sub hwsNewCountryAsync(ByVal SessionID As String, ByVal Country As String, ByVal CountryCode As String, ByVal userState As Object)
            If (Me.onBeginhwsNewCountryDelegate Is Nothing) Then
                Me.onBeginhwsNewCountryDelegate = AddressOf Me.OnBeginhwsNewCountry
            End If
            If (Me.onEndhwsNewCountryDelegate Is Nothing) Then
                Me.onEndhwsNewCountryDelegate = AddressOf Me.OnEndhwsNewCountry
            End If
            If (Me.onhwsNewCountryCompletedDelegate Is Nothing) Then
                Me.onhwsNewCountryCompletedDelegate = AddressOf Me.OnhwsNewCountryCompleted
            End If
            ' Array order is SessionID, Country, CountryCode, matching indices 0 to 2 in
            ' OnBeginhwsNewCountry.
            Me.InvokeAsync(Me.onBeginhwsNewCountryDelegate, New Object() {SessionID, Country, CountryCode}, Me.onEndhwsNewCountryDelegate, Me.onhwsNewCountryCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Four service arguments: session, the owning country's identifier, the state name and its
        ''' code.
        ''' </summary>
        Public Function hwsNewState(ByVal SessionID As String, ByVal CountryID As String, ByVal State As String, ByVal StateCode As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewState
            Return MyBase.Channel.hwsNewState(SessionID, CountryID, State, StateCode)
        End Function
        
        ''' <summary>
        ''' Begin form of the new-state request with all four values ahead of callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewState(ByVal SessionID As String, ByVal CountryID As String, ByVal State As String, ByVal StateCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewState
            Return MyBase.Channel.BeginhwsNewState(SessionID, CountryID, State, StateCode, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewState(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewState
            Return MyBase.Channel.EndhwsNewState(result)
        End Function
        
        ''' <summary>
        ''' For {"s1", "42", "North", "NO"}, CountryID becomes "42", State "North" and StateCode
        ''' "NO". All four indices must be present, or the read of index 3 throws.
        ''' </summary>
        Private Function OnBeginhwsNewState(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim CountryID As String = CType(inValues(1),String)
            Dim State As String = CType(inValues(2),String)
            Dim StateCode As String = CType(inValues(3),String)
            Return Me.BeginhwsNewState(SessionID, CountryID, State, StateCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo for InvokeAsync; a failure in EndhwsNewState becomes Error on the
        ''' completed arguments.
        ''' </summary>
        Private Function OnEndhwsNewState(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewState(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewStateCompleted on the captured context when a subscriber exists.
        ''' </summary>
        Private Sub OnhwsNewStateCompleted(ByVal state As Object)
            If (Not (Me.hwsNewStateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewStateCompleted(Me, New hwsNewStateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the four values with no userState.
        ''' </summary>
        Public Overloads Sub hwsNewStateAsync(ByVal SessionID As String, ByVal CountryID As String, ByVal State As String, ByVal StateCode As String)
            Me.hwsNewStateAsync(SessionID, CountryID, State, StateCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the new-state request and returns without waiting for the service.
        ''' </summary>
        Public Overloads Sub hwsNewStateAsync(ByVal SessionID As String, ByVal CountryID As String, ByVal State As String, ByVal StateCode As String, ByVal userState As Object)
            If (Me.onBeginhwsNewStateDelegate Is Nothing) Then
                Me.onBeginhwsNewStateDelegate = AddressOf Me.OnBeginhwsNewState
            End If
            If (Me.onEndhwsNewStateDelegate Is Nothing) Then
                Me.onEndhwsNewStateDelegate = AddressOf Me.OnEndhwsNewState
            End If
            If (Me.onhwsNewStateCompletedDelegate Is Nothing) Then
                Me.onhwsNewStateCompletedDelegate = AddressOf Me.OnhwsNewStateCompleted
            End If
            ' Index order is session, country identifier, state name, state code, matching
            ' OnBeginhwsNewState.
            Me.InvokeAsync(Me.onBeginhwsNewStateDelegate, New Object() {SessionID, CountryID, State, StateCode}, Me.onEndhwsNewStateDelegate, Me.onhwsNewStateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Update call: StateID precedes CityID, and both are passed unchanged along with the new
        ''' City value.
        ''' </summary>
        Public Function hwsSetCity(ByVal SessionID As String, ByVal StateID As String, ByVal CityID As String, ByVal City As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetCity
            Return MyBase.Channel.hwsSetCity(SessionID, StateID, CityID, City)
        End Function
        
        ''' <summary>
        ''' Begin form of the city update, keeping the same four-value order.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetCity(ByVal SessionID As String, ByVal StateID As String, ByVal CityID As String, ByVal City As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetCity
            Return MyBase.Channel.BeginhwsSetCity(SessionID, StateID, CityID, City, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetCity(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetCity
            Return MyBase.Channel.EndhwsSetCity(result)
        End Function
        
        ''' <summary>
        ''' For {"s1", "7", "15", "Riverton"}, StateID becomes "7", CityID "15" and City "Riverton".
        ''' StateID and CityID are both strings, so a swap would compile and go unnoticed.
        ''' </summary>
        Private Function OnBeginhwsSetCity(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StateID As String = CType(inValues(1),String)
            Dim CityID As String = CType(inValues(2),String)
            Dim City As String = CType(inValues(3),String)
            Return Me.BeginhwsSetCity(SessionID, StateID, CityID, City, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the update's ReturnInfo as element 0 of the results array.
        ''' </summary>
        Private Function OnEndhwsSetCity(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetCity(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetCityCompleted so the caller learns whether the update succeeded from Error
        ''' and Results.
        ''' </summary>
        Private Sub OnhwsSetCityCompleted(ByVal state As Object)
            If (Not (Me.hwsSetCityCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetCityCompleted(Me, New hwsSetCityCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState for this update.
        ''' </summary>
        Public Overloads Sub hwsSetCityAsync(ByVal SessionID As String, ByVal StateID As String, ByVal CityID As String, ByVal City As String)
            Me.hwsSetCityAsync(SessionID, StateID, CityID, City, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires the set-city delegates and starts the update without blocking.
        ''' </summary>
        Public Overloads Sub hwsSetCityAsync(ByVal SessionID As String, ByVal StateID As String, ByVal CityID As String, ByVal City As String, ByVal userState As Object)
            If (Me.onBeginhwsSetCityDelegate Is Nothing) Then
                Me.onBeginhwsSetCityDelegate = AddressOf Me.OnBeginhwsSetCity
            End If
            If (Me.onEndhwsSetCityDelegate Is Nothing) Then
                Me.onEndhwsSetCityDelegate = AddressOf Me.OnEndhwsSetCity
            End If
            If (Me.onhwsSetCityCompletedDelegate Is Nothing) Then
                Me.onhwsSetCityCompletedDelegate = AddressOf Me.OnhwsSetCityCompleted
            End If
            ' Packs session, state identifier, city identifier and city name at indices 0 to 3.
            Me.InvokeAsync(Me.onBeginhwsSetCityDelegate, New Object() {SessionID, StateID, CityID, City}, Me.onEndhwsSetCityDelegate, Me.onhwsSetCityCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Country update: the identifier selects the record, and Country and CountryCode carry the
        ''' new values, in that order.
        ''' </summary>
        Public Function hwsSetCountry(ByVal SessionID As String, ByVal CountryID As String, ByVal Country As String, ByVal CountryCode As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetCountry
            Return MyBase.Channel.hwsSetCountry(SessionID, CountryID, Country, CountryCode)
        End Function
        
        ''' <summary>
        ''' Begin form of the country update with the same argument order as the blocking call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetCountry(ByVal SessionID As String, ByVal CountryID As String, ByVal Country As String, ByVal CountryCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetCountry
            Return MyBase.Channel.BeginhwsSetCountry(SessionID, CountryID, Country, CountryCode, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetCountry(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetCountry
            Return MyBase.Channel.EndhwsSetCountry(result)
        End Function
        
        ''' <summary>
        ''' For {"s1", "42", "Exampleland", "EX"}, CountryID becomes "42", Country "Exampleland" and
        ''' CountryCode "EX".
        ''' </summary>
        Private Function OnBeginhwsSetCountry(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim CountryID As String = CType(inValues(1),String)
            Dim Country As String = CType(inValues(2),String)
            Dim CountryCode As String = CType(inValues(3),String)
            Return Me.BeginhwsSetCountry(SessionID, CountryID, Country, CountryCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the update's ReturnInfo as element 0 so the completed handler receives it through
        ''' Results.
        ''' </summary>
        Private Function OnEndhwsSetCountry(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetCountry(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetCountryCompleted only when a handler is attached; otherwise the update's
        ''' result and any error are not reported.
        ''' </summary>
        Private Sub OnhwsSetCountryCompleted(ByVal state As Object)
            If (Not (Me.hwsSetCountryCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetCountryCompleted(Me, New hwsSetCountryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the four values to the overload that takes a userState, passing Nothing for it.
        ''' </summary>
        Public Overloads Sub hwsSetCountryAsync(ByVal SessionID As String, ByVal CountryID As String, ByVal Country As String, ByVal CountryCode As String)
            Me.hwsSetCountryAsync(SessionID, CountryID, Country, CountryCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
