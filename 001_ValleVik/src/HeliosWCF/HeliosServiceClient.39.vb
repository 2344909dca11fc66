' Gives callers three ways to run each operation of the IHeliosService contract through a WCF
' ClientBase proxy: a blocking method that forwards straight to the channel, a Begin/End pair that
' forwards the asynchronous-result pattern to the channel, and an event-based Async method. The
' event-based path packs the arguments into an object array and hands it to ClientBase.InvokeAsync
' with three cached delegates. ClientBase then runs them in order: the first unpacks the array
' into the Begin call, the second wraps the End result in a one-element array, and the third
' raises the matching Completed event. Every operation here returns a ReturnInfo, so the groups
' differ only in argument count and order. The order written into each array must match the
' indexes its OnBegin method reads back.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Finishes a call started with BeginhwsDelUser and must receive the IAsyncResult that
        ''' Begin returned on this client. It waits for the outcome, so a fault or communication
        ''' error is thrown here rather than at Begin. The Advanced editor-browsable flag only hides
        ''' it from default IntelliSense lists; it stays public and callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelUser(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelUser
            Return MyBase.Channel.EndhwsDelUser(result)
        End Function
        
        ''' <summary>
        ''' Begin step handed to InvokeAsync. The array comes from hwsDelUserAsync in the order
        ''' {SessionID, UserID}, so index 0 is the session and index 1 the user. CType yields
        ''' Nothing for a Nothing element and throws InvalidCastException for a non-string one. The
        ''' callback and asyncState belong to ClientBase and are passed on unchanged so that it can
        ''' detect completion.
        ''' </summary>
        Private Function OnBeginhwsDelUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UserID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelUser(SessionID, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for InvokeAsync. ClientBase expects an object array, so the single ReturnInfo
        ''' is boxed into a one-element array that handlers later read as e.Results(0). If
        ''' EndhwsDelUser throws, ClientBase catches the exception and reports it through the
        ''' Completed event's Error instead of throwing to the caller of hwsDelUserAsync.
        ''' </summary>
        Private Function OnEndhwsDelUser(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelUser(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion step, which ClientBase posts through the synchronization context captured
        ''' when InvokeAsync was called, so a call started on a UI thread raises its event back on
        ''' that thread. hwsDelUserCompletedEvent is the backing field VB creates for the event and
        ''' is Nothing when no handler is attached; in that case the outcome, including any error,
        ''' is dropped without notice.
        ''' </summary>
        Private Sub OnhwsDelUserCompleted(ByVal state As Object)
            If (Not (Me.hwsDelUserCompletedEvent) Is Nothing) Then
                ' State is the InvokeAsyncCompletedEventArgs that ClientBase built; it is narrowed
                ' here so the typed per-operation args can be created from its four parts.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelUserCompleted(Me, New hwsDelUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state: handlers see UserState as Nothing and cannot use it to tell
        ''' overlapping calls apart.
        ''' </summary>
        Public Overloads Sub hwsDelUserAsync(ByVal SessionID As String, ByVal UserID As String)
            Me.hwsDelUserAsync(SessionID, UserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the event-based call and returns at once; the result arrives only through
        ''' hwsDelUserCompleted, so a handler should be attached before calling. Each of the three
        ''' delegates is created on first use and kept in a field for later calls. Each always
        ''' points to the same method, so the Is Nothing checks only avoid repeated allocation and
        ''' do not change behaviour.
        ''' </summary>
        Public Overloads Sub hwsDelUserAsync(ByVal SessionID As String, ByVal UserID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelUserDelegate Is Nothing) Then
                Me.onBeginhwsDelUserDelegate = AddressOf Me.OnBeginhwsDelUser
            End If
            If (Me.onEndhwsDelUserDelegate Is Nothing) Then
                Me.onEndhwsDelUserDelegate = AddressOf Me.OnEndhwsDelUser
            End If
            If (Me.onhwsDelUserCompletedDelegate Is Nothing) Then
                Me.onhwsDelUserCompletedDelegate = AddressOf Me.OnhwsDelUserCompleted
            End If
            ' Example: hwsDelUserAsync(s, u, tag) passes {s, u}, and ClientBase calls
            ' OnBeginhwsDelUser with that array, then OnEndhwsDelUser with the IAsyncResult, then
            ' OnhwsDelUserCompleted with UserState set to tag.
            MyBase.InvokeAsync(Me.onBeginhwsDelUserDelegate, New Object() {SessionID, UserID}, Me.onEndhwsDelUserDelegate, Me.onhwsDelUserCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: forwards to the channel and waits for the service's ReturnInfo, throwing
        ''' on faults or communication errors. ClientBase opens the proxy on the first call through
        ''' Channel if Open was not called earlier.
        ''' </summary>
        Public Function hwsDelUserGroup(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelUserGroup
            Return MyBase.Channel.hwsDelUserGroup(SessionID, UserID, GroupID)
        End Function
        
        ''' <summary>
        ''' Asynchronous-result form: returns at once with an IAsyncResult that must later be passed
        ''' to EndhwsDelUserGroup. The channel invokes callback when the reply is ready, which may
        ''' happen on a worker thread.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelUserGroup(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelUserGroup
            Return MyBase.Channel.BeginhwsDelUserGroup(SessionID, UserID, GroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the ReturnInfo for a BeginhwsDelUserGroup call and rethrows any failure of that
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelUserGroup(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelUserGroup
            Return MyBase.Channel.EndhwsDelUserGroup(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the three-element array built by hwsDelUserGroupAsync. All three values are
        ''' strings, so swapping UserID and GroupID here or in the array would compile and silently
        ''' send each value to the wrong parameter.
        ''' </summary>
        Private Function OnBeginhwsDelUserGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UserID As String = CType(inValues(1),String)
            Dim GroupID As String = CType(inValues(2),String)
            Return Me.BeginhwsDelUserGroup(SessionID, UserID, GroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single result so ClientBase can carry it as Results(0) in the completed
        ''' arguments.
        ''' </summary>
        Private Function OnEndhwsDelUserGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelUserGroup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsDelUserGroupCompleted only when a handler is attached. Results, Error,
        ''' Cancelled and UserState are copied from the ClientBase arguments in that order into the
        ''' typed args.
        ''' </summary>
        Private Sub OnhwsDelUserGroupCompleted(ByVal state As Object)
            If (Not (Me.hwsDelUserGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelUserGroupCompleted(Me, New hwsDelUserGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub hwsDelUserGroupAsync(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String)
            Me.hwsDelUserGroupAsync(SessionID, UserID, GroupID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate caching as the other Async methods, with its own three
        ''' fields, so the completions of different operations never share a handler path.
        ''' </summary>
        Public Overloads Sub hwsDelUserGroupAsync(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelUserGroupDelegate Is Nothing) Then
                Me.onBeginhwsDelUserGroupDelegate = AddressOf Me.OnBeginhwsDelUserGroup
            End If
            If (Me.onEndhwsDelUserGroupDelegate Is Nothing) Then
                Me.onEndhwsDelUserGroupDelegate = AddressOf Me.OnEndhwsDelUserGroup
            End If
            If (Me.onhwsDelUserGroupCompletedDelegate Is Nothing) Then
                Me.onhwsDelUserGroupCompletedDelegate = AddressOf Me.OnhwsDelUserGroupCompleted
            End If
            ' Example: hwsDelUserGroupAsync(s, u, g, tag) sends {s, u, g}, and
            ' OnBeginhwsDelUserGroup reads s, u and g back from indexes 0, 1 and 2.
            MyBase.InvokeAsync(Me.onBeginhwsDelUserGroupDelegate, New Object() {SessionID, UserID, GroupID}, Me.onEndhwsDelUserGroupDelegate, Me.onhwsDelUserGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form that returns the service's ReturnInfo for a session and group ID pair.
        ''' </summary>
        Public Function hwsGetGroup(ByVal SessionID As String, ByVal GroupID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetGroup
            Return MyBase.Channel.hwsGetGroup(SessionID, GroupID)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous-result pair; each call yields a distinct IAsyncResult
        ''' that must be ended exactly once with EndhwsGetGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetGroup(ByVal SessionID As String, ByVal GroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetGroup
            Return MyBase.Channel.BeginhwsGetGroup(SessionID, GroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the matching Begin call and returns its ReturnInfo, throwing if the call
        ''' failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetGroup(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetGroup
            Return MyBase.Channel.EndhwsGetGroup(result)
        End Function
        
        ''' <summary>
        ''' Reads {SessionID, GroupID} in the order that hwsGetGroupAsync writes them.
        ''' </summary>
        Private Function OnBeginhwsGetGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim GroupID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetGroup(SessionID, GroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the result into the one-element array that InvokeAsync requires.
        ''' </summary>
        Private Function OnEndhwsGetGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetGroup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' With no subscriber the event backing field is Nothing, and the result is ignored.
        ''' </summary>
        Private Sub OnhwsGetGroupCompleted(ByVal state As Object)
            If (Not (Me.hwsGetGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetGroupCompleted(Me, New hwsGetGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub hwsGetGroupAsync(ByVal SessionID As String, ByVal GroupID As String)
            Me.hwsGetGroupAsync(SessionID, GroupID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completion delegates on first use, then lets ClientBase drive
        ''' them in that order.
        ''' </summary>
        Public Overloads Sub hwsGetGroupAsync(ByVal SessionID As String, ByVal GroupID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetGroupDelegate Is Nothing) Then
                Me.onBeginhwsGetGroupDelegate = AddressOf Me.OnBeginhwsGetGroup
            End If
            If (Me.onEndhwsGetGroupDelegate Is Nothing) Then
                Me.onEndhwsGetGroupDelegate = AddressOf Me.OnEndhwsGetGroup
            End If
            If (Me.onhwsGetGroupCompletedDelegate Is Nothing) Then
                Me.onhwsGetGroupCompletedDelegate = AddressOf Me.OnhwsGetGroupCompleted
            End If
            ' Example: hwsGetGroupAsync(s, g) sends {s, g}, and the outcome arrives in
            ' hwsGetGroupCompleted with UserState Nothing.
            MyBase.InvokeAsync(Me.onBeginhwsGetGroupDelegate, New Object() {SessionID, GroupID}, Me.onEndhwsGetGroupDelegate, Me.onhwsGetGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form that forwards the session and group IDs unchanged to the channel.
        ''' </summary>
        Public Function hwsGetGroupRights(ByVal SessionID As String, ByVal GroupID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetGroupRights
            Return MyBase.Channel.hwsGetGroupRights(SessionID, GroupID)
        End Function
        
        ''' <summary>
        ''' Begin half; the caller keeps the returned IAsyncResult for EndhwsGetGroupRights.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetGroupRights(ByVal SessionID As String, ByVal GroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetGroupRights
            Return MyBase.Channel.BeginhwsGetGroupRights(SessionID, GroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; any error from the remote call is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetGroupRights(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetGroupRights
            Return MyBase.Channel.EndhwsGetGroupRights(result)
        End Function
        
        ''' <summary>
        ''' Reads index 0 as the session and index 1 as the group, matching the array built in
        ''' hwsGetGroupRightsAsync.
        ''' </summary>
        Private Function OnBeginhwsGetGroupRights(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim GroupID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetGroupRights(SessionID, GroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element array so that e.Results(0) holds the ReturnInfo.
        ''' </summary>
        Private Function OnEndhwsGetGroupRights(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetGroupRights(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Turns the generic ClientBase completion arguments into the typed
        ''' hwsGetGroupRightsCompletedEventArgs, and only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetGroupRightsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetGroupRightsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetGroupRightsCompleted(Me, New hwsGetGroupRightsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub hwsGetGroupRightsAsync(ByVal SessionID As String, ByVal GroupID As String)
            Me.hwsGetGroupRightsAsync(SessionID, GroupID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods, using this operation's own fields.
        ''' </summary>
        Public Overloads Sub hwsGetGroupRightsAsync(ByVal SessionID As String, ByVal GroupID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetGroupRightsDelegate Is Nothing) Then
                Me.onBeginhwsGetGroupRightsDelegate = AddressOf Me.OnBeginhwsGetGroupRights
            End If
            If (Me.onEndhwsGetGroupRightsDelegate Is Nothing) Then
                Me.onEndhwsGetGroupRightsDelegate = AddressOf Me.OnEndhwsGetGroupRights
            End If
            If (Me.onhwsGetGroupRightsCompletedDelegate Is Nothing) Then
                Me.onhwsGetGroupRightsCompletedDelegate = AddressOf Me.OnhwsGetGroupRightsCompleted
            End If
            ' Two-element argument array; the order must stay in step with
            ' OnBeginhwsGetGroupRights.
            MyBase.InvokeAsync(Me.onBeginhwsGetGroupRightsDelegate, New Object() {SessionID, GroupID}, Me.onEndhwsGetGroupRightsDelegate, Me.onhwsGetGroupRightsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form that takes only the session ID.
        ''' </summary>
        Public Function hwsGetGroups(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetGroups
            Return MyBase.Channel.hwsGetGroups(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half for the session-only group query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetGroups(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetGroups
            Return MyBase.Channel.BeginhwsGetGroups(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it must receive the IAsyncResult from BeginhwsGetGroups.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetGroups(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetGroups
            Return MyBase.Channel.EndhwsGetGroups(result)
        End Function
        
        ''' <summary>
        ''' The array built by hwsGetGroupsAsync has exactly one element, so only index 0 is read.
        ''' </summary>
        Private Function OnBeginhwsGetGroups(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetGroups(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo for ClientBase.
        ''' </summary>
        Private Function OnEndhwsGetGroups(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetGroups(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetGroupsCompleted on the captured context when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetGroupsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetGroupsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetGroupsCompleted(Me, New hwsGetGroupsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub hwsGetGroupsAsync(ByVal SessionID As String)
            Me.hwsGetGroupsAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on first use, then starts the call without blocking.
        ''' </summary>
        Public Overloads Sub hwsGetGroupsAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetGroupsDelegate Is Nothing) Then
                Me.onBeginhwsGetGroupsDelegate = AddressOf Me.OnBeginhwsGetGroups
            End If
            If (Me.onEndhwsGetGroupsDelegate Is Nothing) Then
                Me.onEndhwsGetGroupsDelegate = AddressOf Me.OnEndhwsGetGroups
            End If
            If (Me.onhwsGetGroupsCompletedDelegate Is Nothing) Then
                Me.onhwsGetGroupsCompletedDelegate = AddressOf Me.OnhwsGetGroupsCompleted
            End If
            ' Example: hwsGetGroupsAsync(s, tag) sends {s}, and OnBeginhwsGetGroups reads s from
            ' index 0.
            MyBase.InvokeAsync(Me.onBeginhwsGetGroupsDelegate, New Object() {SessionID}, Me.onEndhwsGetGroupsDelegate, Me.onhwsGetGroupsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form taking only the session ID; it forwards to the channel unchanged.
        ''' </summary>
        Public Function hwsGetRights(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRights
            Return MyBase.Channel.hwsGetRights(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the session-only rights query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRights(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRights
            Return MyBase.Channel.BeginhwsGetRights(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it throws if the remote call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRights(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRights
            Return MyBase.Channel.EndhwsGetRights(result)
        End Function
        
        ''' <summary>
        ''' Reads the single session value written by hwsGetRightsAsync.
        ''' </summary>
        Private Function OnBeginhwsGetRights(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetRights(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo so it can travel as Results(0).
        ''' </summary>
        Private Function OnEndhwsGetRights(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRights(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts and raises the completion only when hwsGetRightsCompleted has a subscriber.
        ''' </summary>
        Private Sub OnhwsGetRightsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRightsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRightsCompleted(Me, New hwsGetRightsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub hwsGetRightsAsync(ByVal SessionID As String)
            Me.hwsGetRightsAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup, then a non-blocking start through ClientBase.
        ''' </summary>
        Public Overloads Sub hwsGetRightsAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRightsDelegate Is Nothing) Then
                Me.onBeginhwsGetRightsDelegate = AddressOf Me.OnBeginhwsGetRights
            End If
            If (Me.onEndhwsGetRightsDelegate Is Nothing) Then
                Me.onEndhwsGetRightsDelegate = AddressOf Me.OnEndhwsGetRights
            End If
            If (Me.onhwsGetRightsCompletedDelegate Is Nothing) Then
                Me.onhwsGetRightsCompletedDelegate = AddressOf Me.OnhwsGetRightsCompleted
            End If
            ' Sends a one-element array holding the session ID.
            MyBase.InvokeAsync(Me.onBeginhwsGetRightsDelegate, New Object() {SessionID}, Me.onEndhwsGetRightsDelegate, Me.onhwsGetRightsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form that forwards the session and user IDs to the channel.
        ''' </summary>
        Public Function hwsGetUser(ByVal SessionID As String, ByVal UserID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUser
            Return MyBase.Channel.hwsGetUser(SessionID, UserID)
        End Function
        
        ''' <summary>
        ''' Begin half; the IAsyncResult must be ended with EndhwsGetUser, not with EndhwsGetUser_,
        ''' since the two are separate contract operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetUser(ByVal SessionID As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUser
            Return MyBase.Channel.BeginhwsGetUser(SessionID, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half for BeginhwsGetUser only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetUser(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUser
            Return MyBase.Channel.EndhwsGetUser(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is the session and index 1 the user, as written by hwsGetUserAsync.
        ''' </summary>
        Private Function OnBeginhwsGetUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UserID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUser(SessionID, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo for ClientBase.
        ''' </summary>
        Private Function OnEndhwsGetUser(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUser(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetUserCompleted, which is distinct from hwsGetUser_Completed, so a handler
        ''' for one never sees results of the other.
        ''' </summary>
        Private Sub OnhwsGetUserCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUserCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUserCompleted(Me, New hwsGetUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub hwsGetUserAsync(ByVal SessionID As String, ByVal UserID As String)
            Me.hwsGetUserAsync(SessionID, UserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches this operation's delegates on first use and starts the call.
        ''' </summary>
        Public Overloads Sub hwsGetUserAsync(ByVal SessionID As String, ByVal UserID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUserDelegate Is Nothing) Then
                Me.onBeginhwsGetUserDelegate = AddressOf Me.OnBeginhwsGetUser
            End If
            If (Me.onEndhwsGetUserDelegate Is Nothing) Then
                Me.onEndhwsGetUserDelegate = AddressOf Me.OnEndhwsGetUser
            End If
            If (Me.onhwsGetUserCompletedDelegate Is Nothing) Then
                Me.onhwsGetUserCompletedDelegate = AddressOf Me.OnhwsGetUserCompleted
            End If
            ' Example: hwsGetUserAsync(s, u) sends {s, u}, and the result comes back through
            ' hwsGetUserCompleted with UserState Nothing.
            MyBase.InvokeAsync(Me.onBeginhwsGetUserDelegate, New Object() {SessionID, UserID}, Me.onEndhwsGetUserDelegate, Me.onhwsGetUserCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Separate contract operation with the same signature as hwsGetUser; it forwards to its
        ''' own channel method, so results from the two are never mixed.
        ''' </summary>
        Public Function hwsGetUser_(ByVal SessionID As String, ByVal UserID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUser_
            Return MyBase.Channel.hwsGetUser_(SessionID, UserID)
        End Function
        
        ''' <summary>
        ''' Begin half for hwsGetUser_; the returned IAsyncResult must go to EndhwsGetUser_.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetUser_(ByVal SessionID As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUser_
            Return MyBase.Channel.BeginhwsGetUser_(SessionID, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half for BeginhwsGetUser_ only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetUser_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUser_
            Return MyBase.Channel.EndhwsGetUser_(result)
        End Function
        
        ''' <summary>
        ''' Unpacks {SessionID, UserID} in the order that hwsGetUser_Async writes them.
        ''' </summary>
        Private Function OnBeginhwsGetUser_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UserID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUser_(SessionID, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo for ClientBase.
        ''' </summary>
        Private Function OnEndhwsGetUser_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUser_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetUser_Completed only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetUser_Completed(ByVal state As Object)
            If (Not (Me.hwsGetUser_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUser_Completed(Me, New hwsGetUser_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub hwsGetUser_Async(ByVal SessionID As String, ByVal UserID As String)
            Me.hwsGetUser_Async(SessionID, UserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate fields, separate from the hwsGetUser ones, so the begin and end
        ''' calls of each operation stay paired.
        ''' </summary>
        Public Overloads Sub hwsGetUser_Async(ByVal SessionID As String, ByVal UserID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUser_Delegate Is Nothing) Then
                Me.onBeginhwsGetUser_Delegate = AddressOf Me.OnBeginhwsGetUser_
            End If
            If (Me.onEndhwsGetUser_Delegate Is Nothing) Then
                Me.onEndhwsGetUser_Delegate = AddressOf Me.OnEndhwsGetUser_
            End If
            If (Me.onhwsGetUser_CompletedDelegate Is Nothing) Then
                Me.onhwsGetUser_CompletedDelegate = AddressOf Me.OnhwsGetUser_Completed
            End If
            ' Two-element array; it must match the indexes read in OnBeginhwsGetUser_.
            MyBase.InvokeAsync(Me.onBeginhwsGetUser_Delegate, New Object() {SessionID, UserID}, Me.onEndhwsGetUser_Delegate, Me.onhwsGetUser_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form that forwards the session and user IDs.
        ''' </summary>
        Public Function hwsGetUserGroups(ByVal SessionID As String, ByVal UserID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUserGroups
            Return MyBase.Channel.hwsGetUserGroups(SessionID, UserID)
        End Function
        
        ''' <summary>
        ''' Begin half; it returns at once with an IAsyncResult for EndhwsGetUserGroups.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetUserGroups(ByVal SessionID As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUserGroups
            Return MyBase.Channel.BeginhwsGetUserGroups(SessionID, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it throws if the remote call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetUserGroups(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUserGroups
            Return MyBase.Channel.EndhwsGetUserGroups(result)
        End Function
        
        ''' <summary>
        ''' Reads index 0 as the session and index 1 as the user.
        ''' </summary>
        Private Function OnBeginhwsGetUserGroups(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UserID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUserGroups(SessionID, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the ReturnInfo into the array ClientBase expects.
        ''' </summary>
        Private Function OnEndhwsGetUserGroups(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUserGroups(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetUserGroupsCompleted on the captured context when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetUserGroupsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUserGroupsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUserGroupsCompleted(Me, New hwsGetUserGroupsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub hwsGetUserGroupsAsync(ByVal SessionID As String, ByVal UserID As String)
            Me.hwsGetUserGroupsAsync(SessionID, UserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup, then a non-blocking start.
        ''' </summary>
        Public Overloads Sub hwsGetUserGroupsAsync(ByVal SessionID As String, ByVal UserID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUserGroupsDelegate Is Nothing) Then
                Me.onBeginhwsGetUserGroupsDelegate = AddressOf Me.OnBeginhwsGetUserGroups
            End If
            If (Me.onEndhwsGetUserGroupsDelegate Is Nothing) Then
                Me.onEndhwsGetUserGroupsDelegate = AddressOf Me.OnEndhwsGetUserGroups
            End If
            If (Me.onhwsGetUserGroupsCompletedDelegate Is Nothing) Then
                Me.onhwsGetUserGroupsCompletedDelegate = AddressOf Me.OnhwsGetUserGroupsCompleted
            End If
            ' Example: hwsGetUserGroupsAsync(s, u, tag) sends {s, u}, and the handler receives
            ' UserState tag.
            MyBase.InvokeAsync(Me.onBeginhwsGetUserGroupsDelegate, New Object() {SessionID, UserID}, Me.onEndhwsGetUserGroupsDelegate, Me.onhwsGetUserGroupsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form that takes only the session ID, unlike hwsGetUserGroups, which also takes
        ''' a user ID.
        ''' </summary>
        Public Function hwsGetUserRights(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUserRights
            Return MyBase.Channel.hwsGetUserRights(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the session-only user-rights query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetUserRights(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUserRights
            Return MyBase.Channel.BeginhwsGetUserRights(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half for BeginhwsGetUserRights.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetUserRights(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUserRights
            Return MyBase.Channel.EndhwsGetUserRights(result)
        End Function
        
        ''' <summary>
        ''' Reads the single session value from index 0.
        ''' </summary>
        Private Function OnBeginhwsGetUserRights(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetUserRights(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo so it reaches handlers as Results(0).
        ''' </summary>
        Private Function OnEndhwsGetUserRights(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUserRights(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetUserRightsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetUserRightsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUserRightsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUserRightsCompleted(Me, New hwsGetUserRightsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the session ID with Nothing as user state, so handlers cannot tell these calls
        ''' apart by UserState.
        ''' </summary>
        Public Overloads Sub hwsGetUserRightsAsync(ByVal SessionID As String)
            Me.hwsGetUserRightsAsync(SessionID, Nothing)
        End Sub
        
    End Class
    
End Namespace
