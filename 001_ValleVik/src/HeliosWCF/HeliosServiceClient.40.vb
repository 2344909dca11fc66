' Client-side proxy for the IHeliosService contract: user rights, user logs, users by status, and
' the creation of groups, group rights and users are offered as blocking calls, Begin/End pairs
' and event-based Async calls. The blocking and Begin/End methods pass their arguments straight to
' the base class Channel and return the service's ReturnInfo unchanged. The Async methods pack
' their arguments into an object array and give three cached delegates to ClientBase.InvokeAsync.
' InvokeAsync then calls the OnBegin adapter to unpack the array and start the Begin call, calls
' the OnEnd adapter to wrap the result, and finally calls the Completed handler, which raises the
' matching event. The state kept here is only those lazily assigned delegate fields, one set of
' three per operation.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Event-based form of the user-rights call. It returns at once, and the outcome arrives
        ''' later through the completion delegate. userState is handed to InvokeAsync untouched, so
        ''' a handler can tell which of several outstanding calls finished.
        ''' </summary>
        Public Overloads Sub hwsGetUserRightsAsync(ByVal SessionID As String, ByVal userState As Object)
            ' The three delegate fields are filled on the first call and reused afterwards, so
            ' repeated calls create no new delegates. If two threads race here, both assign
            ' equivalent delegates to the same methods, so the fields end up the same.
            If (Me.onBeginhwsGetUserRightsDelegate Is Nothing) Then
                Me.onBeginhwsGetUserRightsDelegate = AddressOf Me.OnBeginhwsGetUserRights
            End If
            If (Me.onEndhwsGetUserRightsDelegate Is Nothing) Then
                Me.onEndhwsGetUserRightsDelegate = AddressOf Me.OnEndhwsGetUserRights
            End If
            If (Me.onhwsGetUserRightsCompletedDelegate Is Nothing) Then
                Me.onhwsGetUserRightsCompletedDelegate = AddressOf Me.OnhwsGetUserRightsCompleted
            End If
            ' InvokeAsync starts the call through the begin delegate, passing this array as its
            ' inValues. When the reply arrives it runs the end delegate, then posts the completed
            ' delegate to the synchronization context that was current at this call, such as the
            ' UI thread. Any exception from Begin or End is captured into the completion
            ' arguments' Error rather than thrown here.
            MyBase.InvokeAsync(Me.onBeginhwsGetUserRightsDelegate, New Object() {SessionID}, Me.onEndhwsGetUserRightsDelegate, Me.onhwsGetUserRightsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: the thread waits for the service reply, and communication errors or
        ''' faults are thrown to the caller. Both date bounds are plain strings sent as given, so
        ''' any format rules are up to the service.
        ''' </summary>
        Public Function hwsGetUserLogByDate(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUserLogByDate
            Return MyBase.Channel.hwsGetUserLogByDate(SessionID, StartDateTime, EndDateTime)
        End Function
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this member from IntelliSense unless advanced members are
        ''' shown. A call started here has to be finished by passing the returned IAsyncResult to
        ''' EndhwsGetUserLogByDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUserLogByDate(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUserLogByDate
            Return MyBase.Channel.BeginhwsGetUserLogByDate(SessionID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by the matching Begin completes, then returns its
        ''' ReturnInfo. Errors from the service call surface here rather than in Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUserLogByDate(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUserLogByDate
            Return MyBase.Channel.EndhwsGetUserLogByDate(result)
        End Function
        
        ''' <summary>
        ''' Has the shape InvokeAsync expects for a begin delegate. The positions read below must
        ''' match the order the Async overload builds its array in. For example, {"s1", "a", "b"}
        ''' gives SessionID "s1", StartDateTime "a" and EndDateTime "b". Because every element is a
        ''' String, a reordered array compiles and runs but sends values in the wrong fields.
        ''' </summary>
        Private Function OnBeginhwsGetUserLogByDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            Dim EndDateTime As String = CType(inValues(2),String)
            Return Me.BeginhwsGetUserLogByDate(SessionID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync expects results as an object array. The single ReturnInfo is placed at index
        ''' 0 and reaches the completion handler as e.Results.
        ''' </summary>
        Private Function OnEndhwsGetUserLogByDate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUserLogByDate(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after the call ends. It is posted by InvokeAsync with an
        ''' InvokeAsyncCompletedEventArgs as state.
        ''' </summary>
        Private Sub OnhwsGetUserLogByDateCompleted(ByVal state As Object)
            ' hwsGetUserLogByDateCompletedEvent is the backing field VB keeps for the event. When
            ' no handler is attached, the cast and the event-args allocation are skipped entirely.
            If (Not (Me.hwsGetUserLogByDateCompletedEvent) Is Nothing) Then
                ' The cast holds only because InvokeAsync always passes this argument type to the
                ' completed callback. Invoking this method from anywhere else with another object
                ' would throw InvalidCastException.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' event args. When the call failed, Error holds the exception, so handlers should
                ' check Error and Cancelled before relying on the result.
                RaiseEvent hwsGetUserLogByDateCompleted(Me, New hwsGetUserLogByDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that forwards with a Nothing userState. Completions of parallel
        ''' calls made this way cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub hwsGetUserLogByDateAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String)
            Me.hwsGetUserLogByDateAsync(SessionID, StartDateTime, EndDateTime, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Full event-based overload. The three date-log delegates are kept separate from those of
        ''' the other operations, so only hwsGetUserLogByDateCompleted fires for this call.
        ''' </summary>
        Public Overloads Sub hwsGetUserLogByDateAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUserLogByDateDelegate Is Nothing) Then
                Me.onBeginhwsGetUserLogByDateDelegate = AddressOf Me.OnBeginhwsGetUserLogByDate
            End If
            If (Me.onEndhwsGetUserLogByDateDelegate Is Nothing) Then
                Me.onEndhwsGetUserLogByDateDelegate = AddressOf Me.OnEndhwsGetUserLogByDate
            End If
            If (Me.onhwsGetUserLogByDateCompletedDelegate Is Nothing) Then
                Me.onhwsGetUserLogByDateCompletedDelegate = AddressOf Me.OnhwsGetUserLogByDateCompleted
            End If
            ' Array order SessionID, StartDateTime, EndDateTime is what OnBeginhwsGetUserLogByDate
            ' reads back at indexes 0, 1 and 2.
            MyBase.InvokeAsync(Me.onBeginhwsGetUserLogByDateDelegate, New Object() {SessionID, StartDateTime, EndDateTime}, Me.onEndhwsGetUserLogByDateDelegate, Me.onhwsGetUserLogByDateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking per-user log query. It takes the same session and date bounds as the date query
        ''' plus UserID, all forwarded unchanged to the channel.
        ''' </summary>
        Public Function hwsGetUserLogByUser(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal UserID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUserLogByUser
            Return MyBase.Channel.hwsGetUserLogByUser(SessionID, StartDateTime, EndDateTime, UserID)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin half. The IAsyncResult it returns must later go to
        ''' EndhwsGetUserLogByUser.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUserLogByUser(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUserLogByUser
            Return MyBase.Channel.BeginhwsGetUserLogByUser(SessionID, StartDateTime, EndDateTime, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed and returns the ReturnInfo of the call begun by
        ''' BeginhwsGetUserLogByUser. Service errors are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUserLogByUser(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUserLogByUser
            Return MyBase.Channel.EndhwsGetUserLogByUser(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the four-element array built by hwsGetUserLogByUserAsync. For example, {"s1",
        ''' "a", "b", "u7"} calls BeginhwsGetUserLogByUser with UserID "u7" taken from index 3.
        ''' </summary>
        Private Function OnBeginhwsGetUserLogByUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            Dim EndDateTime As String = CType(inValues(2),String)
            Dim UserID As String = CType(inValues(3),String)
            Return Me.BeginhwsGetUserLogByUser(SessionID, StartDateTime, EndDateTime, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the one ReturnInfo in a one-element array, as InvokeAsync requires, for the
        ''' completion handler.
        ''' </summary>
        Private Function OnEndhwsGetUserLogByUser(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUserLogByUser(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the InvokeAsync completion state into hwsGetUserLogByUserCompletedEventArgs. It
        ''' raises the event only when handlers are attached.
        ''' </summary>
        Private Sub OnhwsGetUserLogByUserCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUserLogByUserCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUserLogByUserCompleted(Me, New hwsGetUserLogByUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing as the state.
        ''' </summary>
        Public Overloads Sub hwsGetUserLogByUserAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal UserID As String)
            Me.hwsGetUserLogByUserAsync(SessionID, StartDateTime, EndDateTime, UserID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The per-user delegates are created on first use and reused afterwards, in the same way
        ''' as for the other operations.
        ''' </summary>
        Public Overloads Sub hwsGetUserLogByUserAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal UserID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUserLogByUserDelegate Is Nothing) Then
                Me.onBeginhwsGetUserLogByUserDelegate = AddressOf Me.OnBeginhwsGetUserLogByUser
            End If
            If (Me.onEndhwsGetUserLogByUserDelegate Is Nothing) Then
                Me.onEndhwsGetUserLogByUserDelegate = AddressOf Me.OnEndhwsGetUserLogByUser
            End If
            If (Me.onhwsGetUserLogByUserCompletedDelegate Is Nothing) Then
                Me.onhwsGetUserLogByUserCompletedDelegate = AddressOf Me.OnhwsGetUserLogByUserCompleted
            End If
            ' The array order SessionID, StartDateTime, EndDateTime, UserID must stay in step with
            ' the indexes read in OnBeginhwsGetUserLogByUser.
            MyBase.InvokeAsync(Me.onBeginhwsGetUserLogByUserDelegate, New Object() {SessionID, StartDateTime, EndDateTime, UserID}, Me.onEndhwsGetUserLogByUserDelegate, Me.onhwsGetUserLogByUserCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking status query. StatusID is sent as a string exactly as given, and the client
        ''' does no validation.
        ''' </summary>
        Public Function hwsGetUsersByStatus(ByVal SessionID As String, ByVal StatusID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUsersByStatus
            Return MyBase.Channel.hwsGetUsersByStatus(SessionID, StatusID)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin half of the status query. Finish it with EndhwsGetUsersByStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUsersByStatus(ByVal SessionID As String, ByVal StatusID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUsersByStatus
            Return MyBase.Channel.BeginhwsGetUsersByStatus(SessionID, StatusID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo of the pending status query, blocking until it arrives. Errors
        ''' from the call are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUsersByStatus(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUsersByStatus
            Return MyBase.Channel.EndhwsGetUsersByStatus(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is SessionID and index 1 is StatusID, matching the two-element array built in
        ''' hwsGetUsersByStatusAsync.
        ''' </summary>
        Private Function OnBeginhwsGetUsersByStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StatusID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUsersByStatus(SessionID, StatusID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array that the completion handler receives as e.Results.
        ''' </summary>
        Private Function OnEndhwsGetUsersByStatus(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUsersByStatus(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetUsersByStatusCompleted on the context captured by InvokeAsync. It does
        ''' nothing when no handler is attached.
        ''' </summary>
        Private Sub OnhwsGetUsersByStatusCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUsersByStatusCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUsersByStatusCompleted(Me, New hwsGetUsersByStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsGetUsersByStatusAsync(ByVal SessionID As String, ByVal StatusID As String)
            Me.hwsGetUsersByStatusAsync(SessionID, StatusID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The status query uses its own delegate fields, so its completions are never routed to
        ''' the handler of another operation.
        ''' </summary>
        Public Overloads Sub hwsGetUsersByStatusAsync(ByVal SessionID As String, ByVal StatusID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUsersByStatusDelegate Is Nothing) Then
                Me.onBeginhwsGetUsersByStatusDelegate = AddressOf Me.OnBeginhwsGetUsersByStatus
            End If
            If (Me.onEndhwsGetUsersByStatusDelegate Is Nothing) Then
                Me.onEndhwsGetUsersByStatusDelegate = AddressOf Me.OnEndhwsGetUsersByStatus
            End If
            If (Me.onhwsGetUsersByStatusCompletedDelegate Is Nothing) Then
                Me.onhwsGetUsersByStatusCompletedDelegate = AddressOf Me.OnhwsGetUsersByStatusCompleted
            End If
            ' The order SessionID, StatusID must match OnBeginhwsGetUsersByStatus.
            MyBase.InvokeAsync(Me.onBeginhwsGetUsersByStatusDelegate, New Object() {SessionID, StatusID}, Me.onEndhwsGetUsersByStatusDelegate, Me.onhwsGetUsersByStatusCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' A separate contract operation with the same parameters as hwsGetUsersByStatus. It is
        ''' reached only through the underscore-suffixed names, and calling one never runs the
        ''' other.
        ''' </summary>
        Public Function hwsGetUsersByStatus_(ByVal SessionID As String, ByVal StatusID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUsersByStatus_
            Return MyBase.Channel.hwsGetUsersByStatus_(SessionID, StatusID)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin half. Pair it with EndhwsGetUsersByStatus_, not with
        ''' EndhwsGetUsersByStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUsersByStatus_(ByVal SessionID As String, ByVal StatusID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUsersByStatus_
            Return MyBase.Channel.BeginhwsGetUsersByStatus_(SessionID, StatusID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the pending ReturnInfo of the underscore variant. Errors from the call are
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUsersByStatus_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUsersByStatus_
            Return MyBase.Channel.EndhwsGetUsersByStatus_(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID and StatusID from indexes 0 and 1, in the order
        ''' hwsGetUsersByStatus_Async packs them.
        ''' </summary>
        Private Function OnBeginhwsGetUsersByStatus_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StatusID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUsersByStatus_(SessionID, StatusID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element array holding the ReturnInfo of the underscore variant.
        ''' </summary>
        Private Function OnEndhwsGetUsersByStatus_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUsersByStatus_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetUsersByStatus_Completed, not hwsGetUsersByStatusCompleted. Handlers on one
        ''' event do not see completions of the other.
        ''' </summary>
        Private Sub OnhwsGetUsersByStatus_Completed(ByVal state As Object)
            If (Not (Me.hwsGetUsersByStatus_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUsersByStatus_Completed(Me, New hwsGetUsersByStatus_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsGetUsersByStatus_Async(ByVal SessionID As String, ByVal StatusID As String)
            Me.hwsGetUsersByStatus_Async(SessionID, StatusID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' These delegate fields belong to the underscore variant. Sharing them with
        ''' hwsGetUsersByStatus would send completions to the wrong event.
        ''' </summary>
        Public Overloads Sub hwsGetUsersByStatus_Async(ByVal SessionID As String, ByVal StatusID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUsersByStatus_Delegate Is Nothing) Then
                Me.onBeginhwsGetUsersByStatus_Delegate = AddressOf Me.OnBeginhwsGetUsersByStatus_
            End If
            If (Me.onEndhwsGetUsersByStatus_Delegate Is Nothing) Then
                Me.onEndhwsGetUsersByStatus_Delegate = AddressOf Me.OnEndhwsGetUsersByStatus_
            End If
            If (Me.onhwsGetUsersByStatus_CompletedDelegate Is Nothing) Then
                Me.onhwsGetUsersByStatus_CompletedDelegate = AddressOf Me.OnhwsGetUsersByStatus_Completed
            End If
            ' The order SessionID, StatusID must match OnBeginhwsGetUsersByStatus_.
            MyBase.InvokeAsync(Me.onBeginhwsGetUsersByStatus_Delegate, New Object() {SessionID, StatusID}, Me.onEndhwsGetUsersByStatus_Delegate, Me.onhwsGetUsersByStatus_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Group is written in brackets because it is a VB keyword. The brackets only make it a
        ''' normal identifier and do not change the value sent. Group, Description and Type pass
        ''' through to the channel unchanged.
        ''' </summary>
        Public Function hwsNewGroup(ByVal SessionID As String, ByVal [Group] As String, ByVal Description As String, ByVal Type As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewGroup
            Return MyBase.Channel.hwsNewGroup(SessionID, [Group], Description, Type)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin half for creating a group. Finish it with EndhwsNewGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewGroup(ByVal SessionID As String, ByVal [Group] As String, ByVal Description As String, ByVal Type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewGroup
            Return MyBase.Channel.BeginhwsNewGroup(SessionID, [Group], Description, Type, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's ReturnInfo for the group creation. A failure in the call is thrown
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewGroup(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewGroup
            Return MyBase.Channel.EndhwsNewGroup(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the four values in the order hwsNewGroupAsync builds them: SessionID, Group,
        ''' Description, Type. For example, {"s1", "admins", "desc", "t"} gives Group "admins" from
        ''' index 1.
        ''' </summary>
        Private Function OnBeginhwsNewGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim [Group] As String = CType(inValues(1),String)
            Dim Description As String = CType(inValues(2),String)
            Dim Type As String = CType(inValues(3),String)
            Return Me.BeginhwsNewGroup(SessionID, [Group], Description, Type, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array passed on by InvokeAsync as e.Results.
        ''' </summary>
        Private Function OnEndhwsNewGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewGroup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewGroupCompleted when at least one handler is attached.
        ''' </summary>
        Private Sub OnhwsNewGroupCompleted(ByVal state As Object)
            If (Not (Me.hwsNewGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewGroupCompleted(Me, New hwsNewGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsNewGroupAsync(ByVal SessionID As String, ByVal [Group] As String, ByVal Description As String, ByVal Type As String)
            Me.hwsNewGroupAsync(SessionID, [Group], Description, Type, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The group-creation delegates are built once and reused for later calls.
        ''' </summary>
        Public Overloads Sub hwsNewGroupAsync(ByVal SessionID As String, ByVal [Group] As String, ByVal Description As String, ByVal Type As String, ByVal userState As Object)
            If (Me.onBeginhwsNewGroupDelegate Is Nothing) Then
                Me.onBeginhwsNewGroupDelegate = AddressOf Me.OnBeginhwsNewGroup
            End If
            If (Me.onEndhwsNewGroupDelegate Is Nothing) Then
                Me.onEndhwsNewGroupDelegate = AddressOf Me.OnEndhwsNewGroup
            End If
            If (Me.onhwsNewGroupCompletedDelegate Is Nothing) Then
                Me.onhwsNewGroupCompletedDelegate = AddressOf Me.OnhwsNewGroupCompleted
            End If
            ' The array order must match the indexes read in OnBeginhwsNewGroup. Swapping
            ' Description and Type would still compile and would send each in the other's place.
            MyBase.InvokeAsync(Me.onBeginhwsNewGroupDelegate, New Object() {SessionID, [Group], Description, Type}, Me.onEndhwsNewGroupDelegate, Me.onhwsNewGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that links a right to a group. Both identifiers are strings passed
        ''' unchanged to the channel.
        ''' </summary>
        Public Function hwsNewGroupRight(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewGroupRight
            Return MyBase.Channel.hwsNewGroupRight(SessionID, GroupID, RightID)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin half. Finish it with EndhwsNewGroupRight.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewGroupRight(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewGroupRight
            Return MyBase.Channel.BeginhwsNewGroupRight(SessionID, GroupID, RightID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the ReturnInfo of the pending group-right call. Errors are thrown
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewGroupRight(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewGroupRight
            Return MyBase.Channel.EndhwsNewGroupRight(result)
        End Function
        
        ''' <summary>
        ''' Index 1 is GroupID and index 2 is RightID, the order hwsNewGroupRightAsync uses.
        ''' </summary>
        Private Function OnBeginhwsNewGroupRight(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim GroupID As String = CType(inValues(1),String)
            Dim RightID As String = CType(inValues(2),String)
            Return Me.BeginhwsNewGroupRight(SessionID, GroupID, RightID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element array for InvokeAsync's results.
        ''' </summary>
        Private Function OnEndhwsNewGroupRight(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewGroupRight(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the completion state and raises hwsNewGroupRightCompleted only when handlers
        ''' exist.
        ''' </summary>
        Private Sub OnhwsNewGroupRightCompleted(ByVal state As Object)
            If (Not (Me.hwsNewGroupRightCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewGroupRightCompleted(Me, New hwsNewGroupRightCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsNewGroupRightAsync(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String)
            Me.hwsNewGroupRightAsync(SessionID, GroupID, RightID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The group-right delegates are assigned on first use.
        ''' </summary>
        Public Overloads Sub hwsNewGroupRightAsync(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewGroupRightDelegate Is Nothing) Then
                Me.onBeginhwsNewGroupRightDelegate = AddressOf Me.OnBeginhwsNewGroupRight
            End If
            If (Me.onEndhwsNewGroupRightDelegate Is Nothing) Then
                Me.onEndhwsNewGroupRightDelegate = AddressOf Me.OnEndhwsNewGroupRight
            End If
            If (Me.onhwsNewGroupRightCompletedDelegate Is Nothing) Then
                Me.onhwsNewGroupRightCompletedDelegate = AddressOf Me.OnhwsNewGroupRightCompleted
            End If
            ' The order SessionID, GroupID, RightID must match OnBeginhwsNewGroupRight.
            MyBase.InvokeAsync(Me.onBeginhwsNewGroupRightDelegate, New Object() {SessionID, GroupID, RightID}, Me.onEndhwsNewGroupRightDelegate, Me.onhwsNewGroupRightCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking user creation with eleven string arguments. All of them are strings, so a
        ''' caller that swaps two, such as Phone and EMail, gets no compile error and sends wrong
        ''' data.
        ''' </summary>
        Public Function hwsNewUser(ByVal SessionID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewUser
            Return MyBase.Channel.hwsNewUser(SessionID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin half with the same eleven values plus callback and state. Finish it
        ''' with EndhwsNewUser.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewUser(ByVal SessionID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewUser
            Return MyBase.Channel.BeginhwsNewUser(SessionID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo of the pending user creation, and throws any error from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewUser(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewUser
            Return MyBase.Channel.EndhwsNewUser(result)
        End Function
        
        ''' <summary>
        ''' Unpacks indexes 0 through 10 in exactly the order hwsNewUserAsync packs them. An
        ''' eleven-element array is required, and a shorter one throws IndexOutOfRangeException at
        ''' the first missing index.
        ''' </summary>
        Private Function OnBeginhwsNewUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim User As String = CType(inValues(1),String)
            Dim Name As String = CType(inValues(2),String)
            Dim Phone As String = CType(inValues(3),String)
            Dim Address As String = CType(inValues(4),String)
            Dim EMail As String = CType(inValues(5),String)
            Dim Notes As String = CType(inValues(6),String)
            Dim StatusID As String = CType(inValues(7),String)
            Dim CountryID As String = CType(inValues(8),String)
            Dim StateID As String = CType(inValues(9),String)
            ' Index 10 is the last of the eleven values. For example, {"s1", "jdoe", ..., "c9"}
            ' gives CityID "c9".
            Dim CityID As String = CType(inValues(10),String)
            Return Me.BeginhwsNewUser(SessionID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element array wrapping the ReturnInfo of the user creation.
        ''' </summary>
        Private Function OnEndhwsNewUser(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewUser(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewUserCompleted on the captured context when handlers are attached.
        ''' </summary>
        Private Sub OnhwsNewUserCompleted(ByVal state As Object)
            If (Not (Me.hwsNewUserCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewUserCompleted(Me, New hwsNewUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all eleven values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsNewUserAsync(ByVal SessionID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String)
            Me.hwsNewUserAsync(SessionID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Uses its own lazily assigned delegate fields, separate from those of hwsNewUser_.
        ''' </summary>
        Public Overloads Sub hwsNewUserAsync(ByVal SessionID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewUserDelegate Is Nothing) Then
                Me.onBeginhwsNewUserDelegate = AddressOf Me.OnBeginhwsNewUser
            End If
            If (Me.onEndhwsNewUserDelegate Is Nothing) Then
                Me.onEndhwsNewUserDelegate = AddressOf Me.OnEndhwsNewUser
            End If
            If (Me.onhwsNewUserCompletedDelegate Is Nothing) Then
                Me.onhwsNewUserCompletedDelegate = AddressOf Me.OnhwsNewUserCompleted
            End If
            ' The eleven-element array must keep the order SessionID, User, Name, Phone, Address,
            ' EMail, Notes, StatusID, CountryID, StateID, CityID that OnBeginhwsNewUser reads.
            MyBase.InvokeAsync(Me.onBeginhwsNewUserDelegate, New Object() {SessionID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID}, Me.onEndhwsNewUserDelegate, Me.onhwsNewUserCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Separate contract operation with the hwsNewUser parameters plus AccountID as a twelfth
        ''' string. It is forwarded unchanged to the channel.
        ''' </summary>
        Public Function hwsNewUser_(ByVal SessionID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewUser_
            Return MyBase.Channel.hwsNewUser_(SessionID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, AccountID)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin half of the twelve-argument user creation. Pair it with
        ''' EndhwsNewUser_.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewUser_(ByVal SessionID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewUser_
            Return MyBase.Channel.BeginhwsNewUser_(SessionID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, AccountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo of the pending call begun by BeginhwsNewUser_, and throws any
        ''' error from it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewUser_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewUser_
            Return MyBase.Channel.EndhwsNewUser_(result)
        End Function
        
        ''' <summary>
        ''' Reads twelve values. Indexes 0 through 10 mean the same as in OnBeginhwsNewUser, so a
        ''' twelve-element array is required.
        ''' </summary>
        Private Function OnBeginhwsNewUser_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim User As String = CType(inValues(1),String)
            Dim Name As String = CType(inValues(2),String)
            Dim Phone As String = CType(inValues(3),String)
            Dim Address As String = CType(inValues(4),String)
            Dim EMail As String = CType(inValues(5),String)
            Dim Notes As String = CType(inValues(6),String)
            Dim StatusID As String = CType(inValues(7),String)
            Dim CountryID As String = CType(inValues(8),String)
            Dim StateID As String = CType(inValues(9),String)
            Dim CityID As String = CType(inValues(10),String)
            ' AccountID comes from index 11. For example, a twelve-element array ending in "acc3"
            ' sends AccountID "acc3".
            Dim AccountID As String = CType(inValues(11),String)
            Return Me.BeginhwsNewUser_(SessionID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, AccountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo from EndhwsNewUser_ in the one-element array form that InvokeAsync
        ''' expects.
        ''' </summary>
        Private Function OnEndhwsNewUser_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewUser_(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
