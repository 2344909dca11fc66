' Exposes the Helios service operations to client code in three calling styles, built on WCF's
' ClientBase. Blocking methods and Begin/End pairs forward their arguments unchanged to
' MyBase.Channel. For the event style, an Async overload caches three delegates per operation,
' packs its arguments into an Object array and passes them to ClientBase.InvokeAsync. InvokeAsync
' runs the OnBegin adapter (which unpacks the array by position into the Begin method), then the
' OnEnd adapter (which wraps the End result in a one-element array), then the On...Completed
' handler, which raises the typed Completed event only when it has subscribers. The cached
' delegate fields and the event backing fields are per-instance state reused by every later call
' of the same operation.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Event-based entry point for creating a repository group. It returns at once, and the
        ''' ReturnInfo arrives later through the matching Completed event. userState is carried
        ''' unchanged to that event, so a caller with several calls in flight can tell their
        ''' completions apart.
        ''' </summary>
        Public Sub hwsNewRepositoryGroupAsync(ByVal SessionID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String, ByVal userState As Object)
            ' Each delegate is created on the first call and then reused from its field, so
            ' repeated calls do not allocate new delegates. The three fields must point at this
            ' operation's own OnBegin, OnEnd and Completed handlers, or InvokeAsync would run
            ' another operation's adapters.
            If (Me.onBeginhwsNewRepositoryGroupDelegate Is Nothing) Then
                Me.onBeginhwsNewRepositoryGroupDelegate = AddressOf Me.OnBeginhwsNewRepositoryGroup
            End If
            If (Me.onEndhwsNewRepositoryGroupDelegate Is Nothing) Then
                Me.onEndhwsNewRepositoryGroupDelegate = AddressOf Me.OnEndhwsNewRepositoryGroup
            End If
            If (Me.onhwsNewRepositoryGroupCompletedDelegate Is Nothing) Then
                Me.onhwsNewRepositoryGroupCompletedDelegate = AddressOf Me.OnhwsNewRepositoryGroupCompleted
            End If
            ' The five values are packed in the order SessionID, RepositoryGroup,
            ' RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID. The OnBegin adapter reads them
            ' back by index, so for example TimeZoneID must stay at index 4 in both places.
            MyBase.InvokeAsync(Me.onBeginhwsNewRepositoryGroupDelegate, New Object() {SessionID, RepositoryGroup, RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID}, Me.onEndhwsNewRepositoryGroupDelegate, Me.onhwsNewRepositoryGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. The calling thread waits on MyBase.Channel until the service replies. WCF
        ''' communication failures and service faults surface here as exceptions, not inside the
        ''' returned ReturnInfo.
        ''' </summary>
        Public Function hwsSetRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetRepositoryGroup
            Return MyBase.Channel.hwsSetRepositoryGroup(SessionID, RepositoryGroupID, RepositoryGroup, RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID)
        End Function
        
        ''' <summary>
        ''' Asynchronous-programming-model half of the update. The EditorBrowsable Advanced
        ''' attribute only hides it from default IntelliSense listings. A caller that starts the
        ''' call here must pass the returned IAsyncResult to EndhwsSetRepositoryGroup to collect the
        ''' ReturnInfo or the error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetRepositoryGroup
            Return MyBase.Channel.BeginhwsSetRepositoryGroup(SessionID, RepositoryGroupID, RepositoryGroup, RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginhwsSetRepositoryGroup. If the reply has not arrived
        ''' yet, this waits for it. Any transport or fault exception from the call is rethrown here,
        ''' not in Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetRepositoryGroup(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetRepositoryGroup
            Return MyBase.Channel.EndhwsSetRepositoryGroup(result)
        End Function
        
        ''' <summary>
        ''' Adapter matching the begin-operation delegate shape that ClientBase.InvokeAsync expects.
        ''' inValues is exactly the array built in hwsSetRepositoryGroupAsync. For example, an array
        ''' whose slot 0 is the session string and slot 1 is the group id becomes SessionID and
        ''' RepositoryGroupID below.
        ''' </summary>
        Private Function OnBeginhwsSetRepositoryGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' With Option Strict On, each Object slot needs an explicit CType to String. A slot
            ' holding Nothing simply yields a Nothing string, and the value is forwarded without
            ' any check.
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryGroupID As String = CType(inValues(1),String)
            Dim RepositoryGroup As String = CType(inValues(2),String)
            Dim RepositoryGroupIcon As String = CType(inValues(3),String)
            Dim RepositoryGroupNote As String = CType(inValues(4),String)
            Dim TimeZoneID As String = CType(inValues(5),String)
            ' The callback is InvokeAsync's own completion hook. Passing it through is what later
            ' lets the base class call OnEndhwsSetRepositoryGroup; dropping it would mean the
            ' Completed event never fires.
            Return Me.BeginhwsSetRepositoryGroup(SessionID, RepositoryGroupID, RepositoryGroup, RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync expects the end step to return its results as an Object array. The single
        ''' ReturnInfo is therefore wrapped in a one-element array, which reaches the event args as
        ''' invokeArgs.Results.
        ''' </summary>
        Private Function OnEndhwsSetRepositoryGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetRepositoryGroup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after InvokeAsync has finished the end step. ClientBase posts this through the
        ''' synchronization context captured when the Async call started, so on a UI thread the
        ''' handler runs back on that thread.
        ''' </summary>
        Private Sub OnhwsSetRepositoryGroupCompleted(ByVal state As Object)
            ' hwsSetRepositoryGroupCompletedEvent is the backing field Visual Basic generates for
            ' the event. When no handler is attached, nothing is built or raised and the result is
            ' discarded.
            If (Not (Me.hwsSetRepositoryGroupCompletedEvent) Is Nothing) Then
                ' state is always the InvokeAsyncCompletedEventArgs that ClientBase created for
                ' this call. If the end step threw, it carries the exception in Error instead of a
                ' result.
                Dim invokeArgs As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' event args. Handlers should check Error before reading the result.
                RaiseEvent hwsSetRepositoryGroupCompleted(Me, New hwsSetRepositoryGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload for callers that don't need to correlate completions. It passes
        ''' Nothing as userState.
        ''' </summary>
        Public Sub hwsSetRepositoryGroupAsync(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String)
            Me.hwsSetRepositoryGroupAsync(SessionID, RepositoryGroupID, RepositoryGroup, RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full event-style overload. It builds the OnBegin, OnEnd and Completed delegates on first
        ''' use and then hands the six update values to InvokeAsync.
        ''' </summary>
        Public Sub hwsSetRepositoryGroupAsync(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetRepositoryGroupDelegate Is Nothing) Then
                Me.onBeginhwsSetRepositoryGroupDelegate = AddressOf Me.OnBeginhwsSetRepositoryGroup
            End If
            If (Me.onEndhwsSetRepositoryGroupDelegate Is Nothing) Then
                Me.onEndhwsSetRepositoryGroupDelegate = AddressOf Me.OnEndhwsSetRepositoryGroup
            End If
            If (Me.onhwsSetRepositoryGroupCompletedDelegate Is Nothing) Then
                Me.onhwsSetRepositoryGroupCompletedDelegate = AddressOf Me.OnhwsSetRepositoryGroupCompleted
            End If
            ' Six values in parameter order, indices 0 to 5. Adding or reordering a parameter
            ' requires the same change in OnBeginhwsSetRepositoryGroup, or the values would be
            ' cast into the wrong arguments.
            MyBase.InvokeAsync(Me.onBeginhwsSetRepositoryGroupDelegate, New Object() {SessionID, RepositoryGroupID, RepositoryGroup, RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID}, Me.onEndhwsSetRepositoryGroupDelegate, Me.onhwsSetRepositoryGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking driver deletion. SessionID and DriverID go to the channel exactly as given,
        ''' with no local validation. The service's answer comes back as a ReturnInfo.
        ''' </summary>
        Public Function hwsDelDriver(ByVal SessionID As String, ByVal DriverID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelDriver
            Return MyBase.Channel.hwsDelDriver(SessionID, DriverID)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous driver deletion. The callback and asyncState are
        ''' forwarded untouched to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelDriver(ByVal SessionID As String, ByVal DriverID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelDriver
            Return MyBase.Channel.BeginhwsDelDriver(SessionID, DriverID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginhwsDelDriver call and returns its ReturnInfo. Errors raised while the
        ''' call was in flight appear here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelDriver(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelDriver
            Return MyBase.Channel.EndhwsDelDriver(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the two-slot array from hwsDelDriverAsync. SessionID is at index 0 and DriverID
        ''' at index 1. A shorter array would throw IndexOutOfRangeException inside InvokeAsync's
        ''' begin step.
        ''' </summary>
        Private Function OnBeginhwsDelDriver(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim DriverID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelDriver(SessionID, DriverID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single ReturnInfo from EndhwsDelDriver in a one-element Object array, the
        ''' shape InvokeAsync passes on as Results.
        ''' </summary>
        Private Function OnEndhwsDelDriver(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelDriver(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion handler for deletion. It raises hwsDelDriverCompleted only when at least one
        ''' handler is attached to the event's backing field.
        ''' </summary>
        Private Sub OnhwsDelDriverCompleted(ByVal state As Object)
            If (Not (Me.hwsDelDriverCompletedEvent) Is Nothing) Then
                ' Casts the posted state back to the base class's completion args so its four
                ' fields can be copied.
                Dim invokeArgs As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelDriverCompleted(Me, New hwsDelDriverCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Short overload. The completion will carry Nothing as UserState.
        ''' </summary>
        Public Sub hwsDelDriverAsync(ByVal SessionID As String, ByVal DriverID As String)
            Me.hwsDelDriverAsync(SessionID, DriverID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts an event-based deletion. The delegates are cached on this client instance, so
        ''' later deletions reuse them.
        ''' </summary>
        Public Sub hwsDelDriverAsync(ByVal SessionID As String, ByVal DriverID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelDriverDelegate Is Nothing) Then
                Me.onBeginhwsDelDriverDelegate = AddressOf Me.OnBeginhwsDelDriver
            End If
            If (Me.onEndhwsDelDriverDelegate Is Nothing) Then
                Me.onEndhwsDelDriverDelegate = AddressOf Me.OnEndhwsDelDriver
            End If
            If (Me.onhwsDelDriverCompletedDelegate Is Nothing) Then
                Me.onhwsDelDriverCompletedDelegate = AddressOf Me.OnhwsDelDriverCompleted
            End If
            ' Packs SessionID and DriverID as a two-element array in the order OnBeginhwsDelDriver
            ' reads them.
            MyBase.InvokeAsync(Me.onBeginhwsDelDriverDelegate, New Object() {SessionID, DriverID}, Me.onEndhwsDelDriverDelegate, Me.onhwsDelDriverCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of one driver by DriverID within the given session. The data returns
        ''' wrapped in the service's ReturnInfo type.
        ''' </summary>
        Public Function hwsGetDriver(ByVal SessionID As String, ByVal DriverID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetDriver
            Return MyBase.Channel.hwsGetDriver(SessionID, DriverID)
        End Function
        
        ''' <summary>
        ''' Begin half of the single-driver fetch. It returns the channel's IAsyncResult, which must
        ''' later go to EndhwsGetDriver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetDriver(ByVal SessionID As String, ByVal DriverID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetDriver
            Return MyBase.Channel.BeginhwsGetDriver(SessionID, DriverID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the ReturnInfo for a pending BeginhwsGetDriver. Exceptions from the call are
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetDriver(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetDriver
            Return MyBase.Channel.EndhwsGetDriver(result)
        End Function
        
        ''' <summary>
        ''' InvokeAsync begin step for the single-driver fetch. Index 0 is the session and index 1
        ''' is the driver id, matching hwsGetDriverAsync.
        ''' </summary>
        Private Function OnBeginhwsGetDriver(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim DriverID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetDriver(SessionID, DriverID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One ReturnInfo becomes a one-element result array for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetDriver(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetDriver(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetDriverCompleted with the copied results, error, cancel flag and user state.
        ''' Without subscribers it does nothing.
        ''' </summary>
        Private Sub OnhwsGetDriverCompleted(ByVal state As Object)
            If (Not (Me.hwsGetDriverCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetDriverCompleted(Me, New hwsGetDriverCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state, which forwards Nothing.
        ''' </summary>
        Public Sub hwsGetDriverAsync(ByVal SessionID As String, ByVal DriverID As String)
            Me.hwsGetDriverAsync(SessionID, DriverID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based single-driver fetch. It caches its three delegates and then calls
        ''' InvokeAsync.
        ''' </summary>
        Public Sub hwsGetDriverAsync(ByVal SessionID As String, ByVal DriverID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetDriverDelegate Is Nothing) Then
                Me.onBeginhwsGetDriverDelegate = AddressOf Me.OnBeginhwsGetDriver
            End If
            If (Me.onEndhwsGetDriverDelegate Is Nothing) Then
                Me.onEndhwsGetDriverDelegate = AddressOf Me.OnEndhwsGetDriver
            End If
            If (Me.onhwsGetDriverCompletedDelegate Is Nothing) Then
                Me.onhwsGetDriverCompletedDelegate = AddressOf Me.OnhwsGetDriverCompleted
            End If
            ' A two-value array holding SessionID then DriverID. This order must agree with
            ' OnBeginhwsGetDriver.
            MyBase.InvokeAsync(Me.onBeginhwsGetDriverDelegate, New Object() {SessionID, DriverID}, Me.onEndhwsGetDriverDelegate, Me.onhwsGetDriverCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only the session and returns the driver list, packaged as
        ''' ReturnInfo.
        ''' </summary>
        Public Function hwsGetDrivers(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetDrivers
            Return MyBase.Channel.hwsGetDrivers(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the driver list fetch. Only SessionID, the callback and asyncState are
        ''' forwarded.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetDrivers(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetDrivers
            Return MyBase.Channel.BeginhwsGetDrivers(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo for a pending BeginhwsGetDrivers call, or rethrows its failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetDrivers(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetDrivers
            Return MyBase.Channel.EndhwsGetDrivers(result)
        End Function
        
        ''' <summary>
        ''' The array from hwsGetDriversAsync has a single slot, so only index 0 is read.
        ''' </summary>
        Private Function OnBeginhwsGetDrivers(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetDrivers(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the driver list ReturnInfo for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetDrivers(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetDrivers(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the outcome of the driver list fetch to hwsGetDriversCompleted subscribers, if
        ''' any exist.
        ''' </summary>
        Private Sub OnhwsGetDriversCompleted(ByVal state As Object)
            If (Not (Me.hwsGetDriversCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetDriversCompleted(Me, New hwsGetDriversCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Sub hwsGetDriversAsync(ByVal SessionID As String)
            Me.hwsGetDriversAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based driver list fetch. The delegate fields are filled once per client instance.
        ''' </summary>
        Public Sub hwsGetDriversAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetDriversDelegate Is Nothing) Then
                Me.onBeginhwsGetDriversDelegate = AddressOf Me.OnBeginhwsGetDrivers
            End If
            If (Me.onEndhwsGetDriversDelegate Is Nothing) Then
                Me.onEndhwsGetDriversDelegate = AddressOf Me.OnEndhwsGetDrivers
            End If
            If (Me.onhwsGetDriversCompletedDelegate Is Nothing) Then
                Me.onhwsGetDriversCompletedDelegate = AddressOf Me.OnhwsGetDriversCompleted
            End If
            ' A one-element array holding only SessionID.
            MyBase.InvokeAsync(Me.onBeginhwsGetDriversDelegate, New Object() {SessionID}, Me.onEndhwsGetDriversDelegate, Me.onhwsGetDriversCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking search for drivers using the Driver string. Any matching rule is applied by the
        ''' service, since the string is forwarded unchanged.
        ''' </summary>
        Public Function hwsGetDriversByName(ByVal SessionID As String, ByVal Driver As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetDriversByName
            Return MyBase.Channel.hwsGetDriversByName(SessionID, Driver)
        End Function
        
        ''' <summary>
        ''' Begin half of the name search, forwarding both strings, the callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetDriversByName(ByVal SessionID As String, ByVal Driver As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetDriversByName
            Return MyBase.Channel.BeginhwsGetDriversByName(SessionID, Driver, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginhwsGetDriversByName call and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetDriversByName(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetDriversByName
            Return MyBase.Channel.EndhwsGetDriversByName(result)
        End Function
        
        ''' <summary>
        ''' Reads the session from index 0 and the search text from index 1 of the array built by
        ''' hwsGetDriversByNameAsync.
        ''' </summary>
        Private Function OnBeginhwsGetDriversByName(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Driver As String = CType(inValues(1),String)
            Return Me.BeginhwsGetDriversByName(SessionID, Driver, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the search result in a one-element Object array for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetDriversByName(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetDriversByName(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetDriversByNameCompleted for subscribers. If the call failed, the exception
        ''' reaches them through the Error argument.
        ''' </summary>
        Private Sub OnhwsGetDriversByNameCompleted(ByVal state As Object)
            If (Not (Me.hwsGetDriversByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetDriversByNameCompleted(Me, New hwsGetDriversByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as user state.
        ''' </summary>
        Public Sub hwsGetDriversByNameAsync(ByVal SessionID As String, ByVal Driver As String)
            Me.hwsGetDriversByNameAsync(SessionID, Driver, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based name search. It caches delegates on first use and hands two values to
        ''' InvokeAsync.
        ''' </summary>
        Public Sub hwsGetDriversByNameAsync(ByVal SessionID As String, ByVal Driver As String, ByVal userState As Object)
            If (Me.onBeginhwsGetDriversByNameDelegate Is Nothing) Then
                Me.onBeginhwsGetDriversByNameDelegate = AddressOf Me.OnBeginhwsGetDriversByName
            End If
            If (Me.onEndhwsGetDriversByNameDelegate Is Nothing) Then
                Me.onEndhwsGetDriversByNameDelegate = AddressOf Me.OnEndhwsGetDriversByName
            End If
            If (Me.onhwsGetDriversByNameCompletedDelegate Is Nothing) Then
                Me.onhwsGetDriversByNameCompletedDelegate = AddressOf Me.OnhwsGetDriversByNameCompleted
            End If
            ' SessionID then Driver. This order must match OnBeginhwsGetDriversByName.
            MyBase.InvokeAsync(Me.onBeginhwsGetDriversByNameDelegate, New Object() {SessionID, Driver}, Me.onEndhwsGetDriversByNameDelegate, Me.onhwsGetDriversByNameCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call, taking only the session, that returns driver status information as
        ''' ReturnInfo.
        ''' </summary>
        Public Function hwsGetDriversStatus(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetDriversStatus
            Return MyBase.Channel.hwsGetDriversStatus(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the status fetch, forwarding SessionID, the callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetDriversStatus(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetDriversStatus
            Return MyBase.Channel.BeginhwsGetDriversStatus(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the ReturnInfo for a pending BeginhwsGetDriversStatus or rethrows its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetDriversStatus(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetDriversStatus
            Return MyBase.Channel.EndhwsGetDriversStatus(result)
        End Function
        
        ''' <summary>
        ''' A single-slot unpack, since hwsGetDriversStatusAsync packs only SessionID.
        ''' </summary>
        Private Function OnBeginhwsGetDriversStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetDriversStatus(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the status ReturnInfo in a one-element array.
        ''' </summary>
        Private Function OnEndhwsGetDriversStatus(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetDriversStatus(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetDriversStatusCompleted when handlers are attached and otherwise drops the
        ''' result.
        ''' </summary>
        Private Sub OnhwsGetDriversStatusCompleted(ByVal state As Object)
            If (Not (Me.hwsGetDriversStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetDriversStatusCompleted(Me, New hwsGetDriversStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Sub hwsGetDriversStatusAsync(ByVal SessionID As String)
            Me.hwsGetDriversStatusAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based status fetch built on the cached delegate trio and InvokeAsync.
        ''' </summary>
        Public Sub hwsGetDriversStatusAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetDriversStatusDelegate Is Nothing) Then
                Me.onBeginhwsGetDriversStatusDelegate = AddressOf Me.OnBeginhwsGetDriversStatus
            End If
            If (Me.onEndhwsGetDriversStatusDelegate Is Nothing) Then
                Me.onEndhwsGetDriversStatusDelegate = AddressOf Me.OnEndhwsGetDriversStatus
            End If
            If (Me.onhwsGetDriversStatusCompletedDelegate Is Nothing) Then
                Me.onhwsGetDriversStatusCompletedDelegate = AddressOf Me.OnhwsGetDriversStatusCompleted
            End If
            ' A one-element array containing only SessionID.
            MyBase.InvokeAsync(Me.onBeginhwsGetDriversStatusDelegate, New Object() {SessionID}, Me.onEndhwsGetDriversStatusDelegate, Me.onhwsGetDriversStatusCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking creation of a driver from 21 string arguments. Values such as Expires,
        ''' BirthDate and the Status, Country, State and City ids are typed as String and passed to
        ''' the channel without parsing, so their format is whatever the caller supplies.
        ''' </summary>
        Public Function hwsNewDriver( _
                    ByVal SessionID As String,  _
                    ByVal Driver As String,  _
                    ByVal Address As String,  _
                    ByVal Region As String,  _
                    ByVal ZIPCode As String,  _
                    ByVal Phone As String,  _
                    ByVal EMail As String,  _
                    ByVal Identification1 As String,  _
                    ByVal Identification2 As String,  _
                    ByVal Identification3 As String,  _
                    ByVal DriverLicense1 As String,  _
                    ByVal DriverLicense2 As String,  _
                    ByVal Category As String,  _
                    ByVal Expires As String,  _
                    ByVal BirthDate As String,  _
                    ByVal Note As String,  _
                    ByVal IButton As String,  _
                    ByVal StatusID As String,  _
                    ByVal CountryID As String,  _
                    ByVal StateID As String,  _
                    ByVal CityID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewDriver
            Return MyBase.Channel.hwsNewDriver(SessionID, Driver, Address, Region, ZIPCode, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID)
        End Function
        
        ''' <summary>
        ''' Begin half of driver creation. The 21 values are followed by the callback and
        ''' asyncState, in the same order as the blocking version.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewDriver( _
                    ByVal SessionID As String,  _
                    ByVal Driver As String,  _
                    ByVal Address As String,  _
                    ByVal Region As String,  _
                    ByVal ZIPCode As String,  _
                    ByVal Phone As String,  _
                    ByVal EMail As String,  _
                    ByVal Identification1 As String,  _
                    ByVal Identification2 As String,  _
                    ByVal Identification3 As String,  _
                    ByVal DriverLicense1 As String,  _
                    ByVal DriverLicense2 As String,  _
                    ByVal Category As String,  _
                    ByVal Expires As String,  _
                    ByVal BirthDate As String,  _
                    ByVal Note As String,  _
                    ByVal IButton As String,  _
                    ByVal StatusID As String,  _
                    ByVal CountryID As String,  _
                    ByVal StateID As String,  _
                    ByVal CityID As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewDriver
            Return MyBase.Channel.BeginhwsNewDriver(SessionID, Driver, Address, Region, ZIPCode, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginhwsNewDriver call and returns its ReturnInfo, or rethrows any failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewDriver(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewDriver
            Return MyBase.Channel.EndhwsNewDriver(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the 21-slot array from hwsNewDriverAsync by fixed index. SessionID is at 0, Note
        ''' at 15, IButton at 16 and CityID at 20. Any change to the parameter list must keep these
        ''' indices aligned with the array built in the Async overload.
        ''' </summary>
        Private Function OnBeginhwsNewDriver(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Driver As String = CType(inValues(1),String)
            Dim Address As String = CType(inValues(2),String)
            Dim Region As String = CType(inValues(3),String)
            Dim ZIPCode As String = CType(inValues(4),String)
            Dim Phone As String = CType(inValues(5),String)
            Dim EMail As String = CType(inValues(6),String)
            Dim Identification1 As String = CType(inValues(7),String)
            Dim Identification2 As String = CType(inValues(8),String)
            Dim Identification3 As String = CType(inValues(9),String)
            Dim DriverLicense1 As String = CType(inValues(10),String)
            Dim DriverLicense2 As String = CType(inValues(11),String)
            Dim Category As String = CType(inValues(12),String)
            Dim Expires As String = CType(inValues(13),String)
            Dim BirthDate As String = CType(inValues(14),String)
            Dim Note As String = CType(inValues(15),String)
            Dim IButton As String = CType(inValues(16),String)
            Dim StatusID As String = CType(inValues(17),String)
            Dim CountryID As String = CType(inValues(18),String)
            Dim StateID As String = CType(inValues(19),String)
            Dim CityID As String = CType(inValues(20),String)
            ' The callback from InvokeAsync is passed through, so the base class can run
            ' OnEndhwsNewDriver when the reply arrives.
            Return Me.BeginhwsNewDriver(SessionID, Driver, Address, Region, ZIPCode, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Turns the single ReturnInfo into the Object array InvokeAsync expects.
        ''' </summary>
        Private Function OnEndhwsNewDriver(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewDriver(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewDriverCompleted with the call's outcome, but only when it has subscribers.
        ''' </summary>
        Private Sub OnhwsNewDriverCompleted(ByVal state As Object)
            If (Not (Me.hwsNewDriverCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewDriverCompleted(Me, New hwsNewDriverCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Short overload for creation. It forwards all 21 values and Nothing as user state.
        ''' </summary>
        Public Sub hwsNewDriverAsync( _
                    ByVal SessionID As String,  _
                    ByVal Driver As String,  _
                    ByVal Address As String,  _
                    ByVal Region As String,  _
                    ByVal ZIPCode As String,  _
                    ByVal Phone As String,  _
                    ByVal EMail As String,  _
                    ByVal Identification1 As String,  _
                    ByVal Identification2 As String,  _
                    ByVal Identification3 As String,  _
                    ByVal DriverLicense1 As String,  _
                    ByVal DriverLicense2 As String,  _
                    ByVal Category As String,  _
                    ByVal Expires As String,  _
                    ByVal BirthDate As String,  _
                    ByVal Note As String,  _
                    ByVal IButton As String,  _
                    ByVal StatusID As String,  _
                    ByVal CountryID As String,  _
                    ByVal StateID As String,  _
                    ByVal CityID As String)
            Me.hwsNewDriverAsync(SessionID, Driver, Address, Region, ZIPCode, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full event-based creation. It caches the three delegates and then starts the call
        ''' through InvokeAsync.
        ''' </summary>
        Public Sub hwsNewDriverAsync( _
                    ByVal SessionID As String,  _
                    ByVal Driver As String,  _
                    ByVal Address As String,  _
                    ByVal Region As String,  _
                    ByVal ZIPCode As String,  _
                    ByVal Phone As String,  _
                    ByVal EMail As String,  _
                    ByVal Identification1 As String,  _
                    ByVal Identification2 As String,  _
                    ByVal Identification3 As String,  _
                    ByVal DriverLicense1 As String,  _
                    ByVal DriverLicense2 As String,  _
                    ByVal Category As String,  _
                    ByVal Expires As String,  _
                    ByVal BirthDate As String,  _
                    ByVal Note As String,  _
                    ByVal IButton As String,  _
                    ByVal StatusID As String,  _
                    ByVal CountryID As String,  _
                    ByVal StateID As String,  _
                    ByVal CityID As String,  _
                    ByVal userState As Object)
            If (Me.onBeginhwsNewDriverDelegate Is Nothing) Then
                Me.onBeginhwsNewDriverDelegate = AddressOf Me.OnBeginhwsNewDriver
            End If
            If (Me.onEndhwsNewDriverDelegate Is Nothing) Then
                Me.onEndhwsNewDriverDelegate = AddressOf Me.OnEndhwsNewDriver
            End If
            If (Me.onhwsNewDriverCompletedDelegate Is Nothing) Then
                Me.onhwsNewDriverCompletedDelegate = AddressOf Me.OnhwsNewDriverCompleted
            End If
            ' All 21 values in declared order, indices 0 to 20. Inserting a parameter in the
            ' middle shifts every later index, so OnBeginhwsNewDriver must change with it.
            MyBase.InvokeAsync(Me.onBeginhwsNewDriverDelegate, New Object() {SessionID, Driver, Address, Region, ZIPCode, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID}, Me.onEndhwsNewDriverDelegate, Me.onhwsNewDriverCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking update of an existing driver. It takes the same fields as hwsNewDriver, with
        ''' DriverID inserted second to identify the record, for 22 strings in total.
        ''' </summary>
        Public Function hwsSetDriver( _
                    ByVal SessionID As String,  _
                    ByVal DriverID As String,  _
                    ByVal Driver As String,  _
                    ByVal Address As String,  _
                    ByVal Region As String,  _
                    ByVal ZIPCode As String,  _
                    ByVal Phone As String,  _
                    ByVal EMail As String,  _
                    ByVal Identification1 As String,  _
                    ByVal Identification2 As String,  _
                    ByVal Identification3 As String,  _
                    ByVal DriverLicense1 As String,  _
                    ByVal DriverLicense2 As String,  _
                    ByVal Category As String,  _
                    ByVal Expires As String,  _
                    ByVal BirthDate As String,  _
                    ByVal Note As String,  _
                    ByVal IButton As String,  _
                    ByVal StatusID As String,  _
                    ByVal CountryID As String,  _
                    ByVal StateID As String,  _
                    ByVal CityID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetDriver
            Return MyBase.Channel.hwsSetDriver(SessionID, DriverID, Driver, Address, Region, ZIPCode, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID)
        End Function
        
        ''' <summary>
        ''' Begin half of the driver update. It forwards the 22 values in the same order, followed
        ''' by the callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetDriver( _
                    ByVal SessionID As String,  _
                    ByVal DriverID As String,  _
                    ByVal Driver As String,  _
                    ByVal Address As String,  _
                    ByVal Region As String,  _
                    ByVal ZIPCode As String,  _
                    ByVal Phone As String,  _
                    ByVal EMail As String,  _
                    ByVal Identification1 As String,  _
                    ByVal Identification2 As String,  _
                    ByVal Identification3 As String,  _
                    ByVal DriverLicense1 As String,  _
                    ByVal DriverLicense2 As String,  _
                    ByVal Category As String,  _
                    ByVal Expires As String,  _
                    ByVal BirthDate As String,  _
                    ByVal Note As String,  _
                    ByVal IButton As String,  _
                    ByVal StatusID As String,  _
                    ByVal CountryID As String,  _
                    ByVal StateID As String,  _
                    ByVal CityID As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetDriver
            Return MyBase.Channel.BeginhwsSetDriver(SessionID, DriverID, Driver, Address, Region, ZIPCode, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginhwsSetDriver call and returns the service's ReturnInfo. An error raised
        ''' during the call is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetDriver(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetDriver
            Return MyBase.Channel.EndhwsSetDriver(result)
        End Function
        
    End Class
    
End Namespace
