' Client proxy for IHeliosService that forwards each service operation to the WCF channel held by
' ClientBase in three forms: a blocking call, a Begin/End pair on the IAsyncResult pattern, and an
' event-based XxxAsync method with a matching XxxCompleted event. On the event-based path,
' XxxAsync packs its arguments into an object array and hands three cached delegates to
' ClientBase.InvokeAsync. InvokeAsync calls OnBeginXxx, which unpacks the array by position and
' calls BeginXxx. When the reply is in, it calls OnEndXxx, which calls EndXxx and wraps the
' ReturnInfo in a one-element array, and finally it posts OnXxxCompleted, which raises the event.
' The delegate fields and event backing fields are per-instance state shared by each operation's
' methods, and the positions used to pack the array must match the indices OnBeginXxx reads.
Imports System.ComponentModel
Imports System.ServiceModel

Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Completion callback for the RepositoryUnits operation. InvokeAsync posts it through the
        ''' SynchronizationContext that was current when hwsGetRepositoryUnitsAsync ran, so under a
        ''' UI context the event fires on the UI thread, and with no context it runs on a
        ''' thread-pool thread. state is the InvokeAsyncCompletedEventArgs that ClientBase built
        ''' after the End step.
        ''' </summary>
        Private Sub OnhwsGetRepositoryUnitsCompleted(ByVal state As Object)
            ' The event's backing field is Nothing when no handler is attached; the result,
            ' including any error, is then dropped without notice.
            If (Not (Me.hwsGetRepositoryUnitsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' An exception thrown by the End step is carried in e.Error rather than thrown
                ' here, so handlers should check Error and Cancelled before using the result taken
                ' from e.Results.
                RaiseEvent hwsGetRepositoryUnitsCompleted(Me, New hwsGetRepositoryUnitsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetRepositoryUnitsAsync(ByVal SessionID As String, ByVal RID As String)
            ' Passes Nothing as userState, so the handler sees e.UserState = Nothing and cannot
            ' tell two overlapping calls made through this overload apart.
            Me.hwsGetRepositoryUnitsAsync(SessionID, RID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetRepositoryUnitsAsync(ByVal SessionID As String, ByVal RID As String, ByVal userState As Object)
            ' Each delegate is created on the first async call of this operation and kept in its
            ' field, so later calls on the same client reuse it.
            If (Me.onBeginhwsGetRepositoryUnitsDelegate Is Nothing) Then
                Me.onBeginhwsGetRepositoryUnitsDelegate = AddressOf Me.OnBeginhwsGetRepositoryUnits
            End If
            If (Me.onEndhwsGetRepositoryUnitsDelegate Is Nothing) Then
                Me.onEndhwsGetRepositoryUnitsDelegate = AddressOf Me.OnEndhwsGetRepositoryUnits
            End If
            If (Me.onhwsGetRepositoryUnitsCompletedDelegate Is Nothing) Then
                Me.onhwsGetRepositoryUnitsCompletedDelegate = AddressOf Me.OnhwsGetRepositoryUnitsCompleted
            End If
            ' InvokeAsync returns before the reply arrives. The array {SessionID, RID} is exactly
            ' what the begin delegate receives, so SessionID must stay at index 0 and RID at index
            ' 1; userState is not in the array and comes back unchanged as e.UserState.
            MyBase.InvokeAsync(Me.onBeginhwsGetRepositoryUnitsDelegate, New Object() {SessionID, RID}, Me.onEndhwsGetRepositoryUnitsDelegate, Me.onhwsGetRepositoryUnitsCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetRepositories(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositories
            ' Blocking form: the call holds the caller's thread until the service answers, and a
            ' fault or communication failure is thrown straight to the caller rather than reported
            ' through an event.
            Return MyBase.Channel.hwsGetRepositories(SessionID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRepositories(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositories
            ' Starts the operation and returns its IAsyncResult at once; callback, if given, runs
            ' when the reply arrives without the synchronization-context marshaling the
            ' event-based path adds, and asyncState is exposed as the result's AsyncState.
            Return MyBase.Channel.BeginhwsGetRepositories(SessionID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRepositories(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositories
            ' Must receive the IAsyncResult returned by the matching BeginhwsGetRepositories; it
            ' waits if the call has not yet finished and rethrows any fault the call ended with.
            Return MyBase.Channel.EndhwsGetRepositories(result)
        End Function
        
        ''' <summary>
        ''' Adapter with the signature InvokeAsync expects for its begin delegate: it turns the
        ''' packed argument array back into typed arguments and starts the call through
        ''' BeginhwsGetRepositories, passing on the callback and state ClientBase supplies.
        ''' </summary>
        Private Function OnBeginhwsGetRepositories(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Reads index 0, the only slot hwsGetRepositoriesAsync fills; a Nothing entry stays a
            ' Nothing string and is sent as such.
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetRepositories(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for InvokeAsync: ClientBase expects results as an object array, so the
        ''' single ReturnInfo is wrapped and ends up at e.Results(0) in the completion callback. An
        ''' exception from EndhwsGetRepositories leaves this method and is caught by ClientBase,
        ''' which reports it as the completion error.
        ''' </summary>
        Private Function OnEndhwsGetRepositories(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositories(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same shape as the RepositoryUnits handler: runs on the captured context and forwards
        ''' results, error, cancellation flag and user state into
        ''' hwsGetRepositoriesCompletedEventArgs.
        ''' </summary>
        Private Sub OnhwsGetRepositoriesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRepositoriesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRepositoriesCompleted(Me, New hwsGetRepositoriesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetRepositoriesAsync(ByVal SessionID As String)
            Me.hwsGetRepositoriesAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetRepositoriesAsync(ByVal SessionID As String, ByVal userState As Object)
            ' The three fields are checked independently; once all are set, these checks do
            ' nothing on later calls.
            If (Me.onBeginhwsGetRepositoriesDelegate Is Nothing) Then
                Me.onBeginhwsGetRepositoriesDelegate = AddressOf Me.OnBeginhwsGetRepositories
            End If
            If (Me.onEndhwsGetRepositoriesDelegate Is Nothing) Then
                Me.onEndhwsGetRepositoriesDelegate = AddressOf Me.OnEndhwsGetRepositories
            End If
            If (Me.onhwsGetRepositoriesCompletedDelegate Is Nothing) Then
                Me.onhwsGetRepositoriesCompletedDelegate = AddressOf Me.OnhwsGetRepositoriesCompleted
            End If
            ' SessionID is the single element of the array, matching OnBeginhwsGetRepositories,
            ' which reads only index 0. Example: hwsGetRepositoriesAsync("s1", token) sends {"s1"}
            ' and later raises hwsGetRepositoriesCompleted with e.UserState = token.
            MyBase.InvokeAsync(Me.onBeginhwsGetRepositoriesDelegate, New Object() {SessionID}, Me.onEndhwsGetRepositoriesDelegate, Me.onhwsGetRepositoriesCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetRepositoriesTypes(ByVal SessionID As String, ByVal Filter As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositoriesTypes
            ' Filter is sent to the service as given; this proxy neither checks it nor treats
            ' Nothing specially.
            Return MyBase.Channel.hwsGetRepositoriesTypes(SessionID, Filter)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRepositoriesTypes(ByVal SessionID As String, ByVal Filter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositoriesTypes
            Return MyBase.Channel.BeginhwsGetRepositoriesTypes(SessionID, Filter, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRepositoriesTypes(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositoriesTypes
            Return MyBase.Channel.EndhwsGetRepositoriesTypes(result)
        End Function
        
        ''' <summary>
        ''' Unpacks two positional arguments for the types operation: index 0 is SessionID and index
        ''' 1 is Filter, the same order hwsGetRepositoriesTypesAsync uses to build the array.
        ''' </summary>
        Private Function OnBeginhwsGetRepositoriesTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Filter As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRepositoriesTypes(SessionID, Filter, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo so the completion handler finds it at Results(0); on success the
        ''' array has exactly one element.
        ''' </summary>
        Private Function OnEndhwsGetRepositoriesTypes(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositoriesTypes(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetRepositoriesTypesCompleted only when at least one handler is attached, on
        ''' the context captured when InvokeAsync was called.
        ''' </summary>
        Private Sub OnhwsGetRepositoriesTypesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRepositoriesTypesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRepositoriesTypesCompleted(Me, New hwsGetRepositoriesTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetRepositoriesTypesAsync(ByVal SessionID As String, ByVal Filter As String)
            Me.hwsGetRepositoriesTypesAsync(SessionID, Filter, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetRepositoriesTypesAsync(ByVal SessionID As String, ByVal Filter As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRepositoriesTypesDelegate Is Nothing) Then
                Me.onBeginhwsGetRepositoriesTypesDelegate = AddressOf Me.OnBeginhwsGetRepositoriesTypes
            End If
            If (Me.onEndhwsGetRepositoriesTypesDelegate Is Nothing) Then
                Me.onEndhwsGetRepositoriesTypesDelegate = AddressOf Me.OnEndhwsGetRepositoriesTypes
            End If
            If (Me.onhwsGetRepositoriesTypesCompletedDelegate Is Nothing) Then
                Me.onhwsGetRepositoriesTypesCompletedDelegate = AddressOf Me.OnhwsGetRepositoriesTypesCompleted
            End If
            ' Example: hwsGetRepositoriesTypesAsync("s1", "f") builds {"s1", "f"}, and
            ' OnBeginhwsGetRepositoriesTypes reads "s1" from index 0 and "f" from index 1.
            ' Building {Filter, SessionID} instead would swap the two values on the wire without
            ' any error, since both are strings.
            MyBase.InvokeAsync(Me.onBeginhwsGetRepositoriesTypesDelegate, New Object() {SessionID, Filter}, Me.onEndhwsGetRepositoriesTypesDelegate, Me.onhwsGetRepositoriesTypesCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetUnits(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUnits
            ' Blocking call for the units operation; only SessionID is sent.
            Return MyBase.Channel.hwsGetUnits(SessionID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetUnits(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUnits
            ' Any asyncState given here is independent of the userState used by hwsGetUnitsAsync;
            ' when reached through OnBeginhwsGetUnits, callback and asyncState are ClientBase's
            ' own values.
            Return MyBase.Channel.BeginhwsGetUnits(SessionID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetUnits(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUnits
            Return MyBase.Channel.EndhwsGetUnits(result)
        End Function
        
        Private Function OnBeginhwsGetUnits(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            ' callback and asyncState belong to ClientBase here, which uses them to run
            ' OnEndhwsGetUnits and then post the completion; they are not the caller's userState.
            Return Me.BeginhwsGetUnits(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If EndhwsGetUnits throws, no array is built and ClientBase reports the exception in
        ''' e.Error of the hwsGetUnitsCompleted arguments.
        ''' </summary>
        Private Function OnEndhwsGetUnits(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUnits(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetUnitsCompleted(ByVal state As Object)
            ' Handlers attached after hwsGetUnitsAsync was called still receive the event, because
            ' this check runs when the completion is posted, not when the call started.
            If (Not (Me.hwsGetUnitsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUnitsCompleted(Me, New hwsGetUnitsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetUnitsAsync(ByVal SessionID As String)
            Me.hwsGetUnitsAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetUnitsAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Delegate caching is per client instance; a new HeliosServiceClient builds its own
            ' delegates on its first hwsGetUnitsAsync call.
            If (Me.onBeginhwsGetUnitsDelegate Is Nothing) Then
                Me.onBeginhwsGetUnitsDelegate = AddressOf Me.OnBeginhwsGetUnits
            End If
            If (Me.onEndhwsGetUnitsDelegate Is Nothing) Then
                Me.onEndhwsGetUnitsDelegate = AddressOf Me.OnEndhwsGetUnits
            End If
            If (Me.onhwsGetUnitsCompletedDelegate Is Nothing) Then
                Me.onhwsGetUnitsCompletedDelegate = AddressOf Me.OnhwsGetUnitsCompleted
            End If
            ' After this hand-off ClientBase owns the call; this method returns before the reply
            ' arrives.
            MyBase.InvokeAsync(Me.onBeginhwsGetUnitsDelegate, New Object() {SessionID}, Me.onEndhwsGetUnitsDelegate, Me.onhwsGetUnitsCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetUnitsReport(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUnitsReport
            ' Blocking request for the units report; the caller gets back whatever ReturnInfo the
            ' service sends.
            Return MyBase.Channel.hwsGetUnitsReport(SessionID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetUnitsReport(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUnitsReport
            Return MyBase.Channel.BeginhwsGetUnitsReport(SessionID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetUnitsReport(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUnitsReport
            ' Each IAsyncResult from BeginhwsGetUnitsReport is paired with one End call on this
            ' same operation, which yields its ReturnInfo or rethrows its fault.
            Return MyBase.Channel.EndhwsGetUnitsReport(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID from index 0 of the array built by hwsGetUnitsReportAsync and starts the
        ''' report request.
        ''' </summary>
        Private Function OnBeginhwsGetUnitsReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetUnitsReport(SessionID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetUnitsReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUnitsReport(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Results from the report call reach subscribers as hwsGetUnitsReportCompletedEventArgs;
        ''' nothing is raised when the event has no handlers.
        ''' </summary>
        Private Sub OnhwsGetUnitsReportCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUnitsReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUnitsReportCompleted(Me, New hwsGetUnitsReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetUnitsReportAsync(ByVal SessionID As String)
            Me.hwsGetUnitsReportAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetUnitsReportAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUnitsReportDelegate Is Nothing) Then
                Me.onBeginhwsGetUnitsReportDelegate = AddressOf Me.OnBeginhwsGetUnitsReport
            End If
            If (Me.onEndhwsGetUnitsReportDelegate Is Nothing) Then
                Me.onEndhwsGetUnitsReportDelegate = AddressOf Me.OnEndhwsGetUnitsReport
            End If
            If (Me.onhwsGetUnitsReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetUnitsReportCompletedDelegate = AddressOf Me.OnhwsGetUnitsReportCompleted
            End If
            ' Example: overlapping calls hwsGetUnitsReportAsync(s, 1) and
            ' hwsGetUnitsReportAsync(s, 2) each raise hwsGetUnitsReportCompleted once, and
            ' e.UserState, 1 or 2, is how the handler tells which reply it holds.
            MyBase.InvokeAsync(Me.onBeginhwsGetUnitsReportDelegate, New Object() {SessionID}, Me.onEndhwsGetUnitsReportDelegate, Me.onhwsGetUnitsReportCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsDelRepositoryUnit(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelRepositoryUnit
            ' Arguments go in contract order SessionID, RepositoryID, UnitID; all three are plain
            ' strings, so a call with two of them swapped still type-checks.
            Return MyBase.Channel.hwsDelRepositoryUnit(SessionID, RepositoryID, UnitID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelRepositoryUnit(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelRepositoryUnit
            Return MyBase.Channel.BeginhwsDelRepositoryUnit(SessionID, RepositoryID, UnitID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelRepositoryUnit(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelRepositoryUnit
            Return MyBase.Channel.EndhwsDelRepositoryUnit(result)
        End Function
        
        ''' <summary>
        ''' Three-slot unpack: index 0 SessionID, 1 RepositoryID, 2 UnitID. An array shorter than
        ''' three would throw IndexOutOfRangeException here; hwsDelRepositoryUnitAsync supplies all
        ''' three.
        ''' </summary>
        Private Function OnBeginhwsDelRepositoryUnit(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Dim UnitID As String = CType(inValues(2),String)
            Return Me.BeginhwsDelRepositoryUnit(SessionID, RepositoryID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The delete's ReturnInfo is wrapped the same way as the query operations, so handlers
        ''' read it at Results(0).
        ''' </summary>
        Private Function OnEndhwsDelRepositoryUnit(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelRepositoryUnit(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsDelRepositoryUnitCompleted(ByVal state As Object)
            If (Not (Me.hwsDelRepositoryUnitCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelRepositoryUnitCompleted(Me, New hwsDelRepositoryUnitCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsDelRepositoryUnitAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String)
            Me.hwsDelRepositoryUnitAsync(SessionID, RepositoryID, UnitID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsDelRepositoryUnitAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelRepositoryUnitDelegate Is Nothing) Then
                Me.onBeginhwsDelRepositoryUnitDelegate = AddressOf Me.OnBeginhwsDelRepositoryUnit
            End If
            If (Me.onEndhwsDelRepositoryUnitDelegate Is Nothing) Then
                Me.onEndhwsDelRepositoryUnitDelegate = AddressOf Me.OnEndhwsDelRepositoryUnit
            End If
            If (Me.onhwsDelRepositoryUnitCompletedDelegate Is Nothing) Then
                Me.onhwsDelRepositoryUnitCompletedDelegate = AddressOf Me.OnhwsDelRepositoryUnitCompleted
            End If
            ' Example: hwsDelRepositoryUnitAsync("s1", "r7", "u3") builds {"s1", "r7", "u3"};
            ' OnBeginhwsDelRepositoryUnit sends RepositoryID "r7" and UnitID "u3", and the
            ' ReturnInfo arrives inside the e.Results passed to the completed arguments.
            MyBase.InvokeAsync(Me.onBeginhwsDelRepositoryUnitDelegate, New Object() {SessionID, RepositoryID, UnitID}, Me.onEndhwsDelRepositoryUnitDelegate, Me.onhwsDelRepositoryUnitCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsDelUnit(ByVal SessionID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelUnit
            ' Sends only SessionID and UnitID, with no repository argument, unlike
            ' hwsDelRepositoryUnit.
            Return MyBase.Channel.hwsDelUnit(SessionID, UnitID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelUnit(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelUnit
            Return MyBase.Channel.BeginhwsDelUnit(SessionID, UnitID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelUnit(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelUnit
            Return MyBase.Channel.EndhwsDelUnit(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is SessionID and index 1 is UnitID, matching the two-element array from
        ''' hwsDelUnitAsync.
        ''' </summary>
        Private Function OnBeginhwsDelUnit(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelUnit(SessionID, UnitID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsDelUnit(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelUnit(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' A failure of the End step for this deletion reaches subscribers through Error on
        ''' hwsDelUnitCompletedEventArgs, not as an exception from hwsDelUnitAsync.
        ''' </summary>
        Private Sub OnhwsDelUnitCompleted(ByVal state As Object)
            If (Not (Me.hwsDelUnitCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelUnitCompleted(Me, New hwsDelUnitCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsDelUnitAsync(ByVal SessionID As String, ByVal UnitID As String)
            Me.hwsDelUnitAsync(SessionID, UnitID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsDelUnitAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelUnitDelegate Is Nothing) Then
                Me.onBeginhwsDelUnitDelegate = AddressOf Me.OnBeginhwsDelUnit
            End If
            If (Me.onEndhwsDelUnitDelegate Is Nothing) Then
                Me.onEndhwsDelUnitDelegate = AddressOf Me.OnEndhwsDelUnit
            End If
            If (Me.onhwsDelUnitCompletedDelegate Is Nothing) Then
                Me.onhwsDelUnitCompletedDelegate = AddressOf Me.OnhwsDelUnitCompleted
            End If
            ' SessionID sits at index 0 and UnitID at index 1; userState travels separately
            ' through ClientBase to e.UserState.
            MyBase.InvokeAsync(Me.onBeginhwsDelUnitDelegate, New Object() {SessionID, UnitID}, Me.onEndhwsDelUnitDelegate, Me.onhwsDelUnitCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsDelUnitsDevice(ByVal SessionID As String, ByVal DeviceID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelUnitsDevice
            ' Takes a DeviceID in place of a UnitID; the proxy passes it through unchanged.
            Return MyBase.Channel.hwsDelUnitsDevice(SessionID, DeviceID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelUnitsDevice(ByVal SessionID As String, ByVal DeviceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelUnitsDevice
            Return MyBase.Channel.BeginhwsDelUnitsDevice(SessionID, DeviceID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelUnitsDevice(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelUnitsDevice
            Return MyBase.Channel.EndhwsDelUnitsDevice(result)
        End Function
        
        Private Function OnBeginhwsDelUnitsDevice(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            ' DeviceID is read from index 1, the second slot hwsDelUnitsDeviceAsync fills.
            Dim DeviceID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelUnitsDevice(SessionID, DeviceID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsDelUnitsDevice(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelUnitsDevice(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The e passed on here is the arguments ClientBase produced after OnEndhwsDelUnitsDevice
        ''' either returned its one-element array or threw.
        ''' </summary>
        Private Sub OnhwsDelUnitsDeviceCompleted(ByVal state As Object)
            If (Not (Me.hwsDelUnitsDeviceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelUnitsDeviceCompleted(Me, New hwsDelUnitsDeviceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsDelUnitsDeviceAsync(ByVal SessionID As String, ByVal DeviceID As String)
            Me.hwsDelUnitsDeviceAsync(SessionID, DeviceID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsDelUnitsDeviceAsync(ByVal SessionID As String, ByVal DeviceID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelUnitsDeviceDelegate Is Nothing) Then
                Me.onBeginhwsDelUnitsDeviceDelegate = AddressOf Me.OnBeginhwsDelUnitsDevice
            End If
            If (Me.onEndhwsDelUnitsDeviceDelegate Is Nothing) Then
                Me.onEndhwsDelUnitsDeviceDelegate = AddressOf Me.OnEndhwsDelUnitsDevice
            End If
            If (Me.onhwsDelUnitsDeviceCompletedDelegate Is Nothing) Then
                Me.onhwsDelUnitsDeviceCompletedDelegate = AddressOf Me.OnhwsDelUnitsDeviceCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsDelUnitsDeviceDelegate, New Object() {SessionID, DeviceID}, Me.onEndhwsDelUnitsDeviceDelegate, Me.onhwsDelUnitsDeviceCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetProtocolCommandsProfile(ByVal SessionID As String, ByVal ProtocolID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetProtocolCommandsProfile
            ' Blocking request for the commands profile of the protocol given by ProtocolID.
            Return MyBase.Channel.hwsGetProtocolCommandsProfile(SessionID, ProtocolID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetProtocolCommandsProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetProtocolCommandsProfile
            Return MyBase.Channel.BeginhwsGetProtocolCommandsProfile(SessionID, ProtocolID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetProtocolCommandsProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetProtocolCommandsProfile
            Return MyBase.Channel.EndhwsGetProtocolCommandsProfile(result)
        End Function
        
        ''' <summary>
        ''' Two-slot unpack with the same layout as the events-profile adapter: index 0 SessionID,
        ''' index 1 ProtocolID.
        ''' </summary>
        Private Function OnBeginhwsGetProtocolCommandsProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ProtocolID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetProtocolCommandsProfile(SessionID, ProtocolID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetProtocolCommandsProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetProtocolCommandsProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetProtocolCommandsProfileCompleted on the captured context with the single
        ''' ReturnInfo inside e.Results.
        ''' </summary>
        Private Sub OnhwsGetProtocolCommandsProfileCompleted(ByVal state As Object)
            If (Not (Me.hwsGetProtocolCommandsProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetProtocolCommandsProfileCompleted(Me, New hwsGetProtocolCommandsProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetProtocolCommandsProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String)
            Me.hwsGetProtocolCommandsProfileAsync(SessionID, ProtocolID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetProtocolCommandsProfileAsync(ByVal SessionID As String, ByVal ProtocolID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetProtocolCommandsProfileDelegate Is Nothing) Then
                Me.onBeginhwsGetProtocolCommandsProfileDelegate = AddressOf Me.OnBeginhwsGetProtocolCommandsProfile
            End If
            If (Me.onEndhwsGetProtocolCommandsProfileDelegate Is Nothing) Then
                Me.onEndhwsGetProtocolCommandsProfileDelegate = AddressOf Me.OnEndhwsGetProtocolCommandsProfile
            End If
            If (Me.onhwsGetProtocolCommandsProfileCompletedDelegate Is Nothing) Then
                Me.onhwsGetProtocolCommandsProfileCompletedDelegate = AddressOf Me.OnhwsGetProtocolCommandsProfileCompleted
            End If
            ' Example: hwsGetProtocolCommandsProfileAsync("s1", "p2", x) sends {"s1", "p2"}; the
            ' completed handler receives e.UserState = x and the ReturnInfo at e.Results(0).
            MyBase.InvokeAsync(Me.onBeginhwsGetProtocolCommandsProfileDelegate, New Object() {SessionID, ProtocolID}, Me.onEndhwsGetProtocolCommandsProfileDelegate, Me.onhwsGetProtocolCommandsProfileCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetProtocolEventsProfile(ByVal SessionID As String, ByVal ProtocolID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetProtocolEventsProfile
            ' Blocking request for the events profile; it takes the same arguments as the
            ' commands-profile call but goes to a separate contract operation.
            Return MyBase.Channel.hwsGetProtocolEventsProfile(SessionID, ProtocolID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetProtocolEventsProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetProtocolEventsProfile
            ' The IAsyncResult returned here must be handed to EndhwsGetProtocolEventsProfile to
            ' collect the ReturnInfo.
            Return MyBase.Channel.BeginhwsGetProtocolEventsProfile(SessionID, ProtocolID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetProtocolEventsProfile(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetProtocolEventsProfile
            ' Returns the ReturnInfo of the finished call or rethrows the fault it ended with.
            Return MyBase.Channel.EndhwsGetProtocolEventsProfile(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for the events-profile operation in the shape InvokeAsync expects:
        ''' inValues must hold SessionID at index 0 and ProtocolID at index 1.
        ''' </summary>
        Private Function OnBeginhwsGetProtocolEventsProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ProtocolID As String = CType(inValues(1),String)
            ' callback and asyncState come from ClientBase and are passed through untouched so it
            ' can finish the call.
            Return Me.BeginhwsGetProtocolEventsProfile(SessionID, ProtocolID, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
