' Client-side proxy operations for a WCF service contract: assigning an account to a repository,
' and reading, listing, creating, updating and deleting rules, each returning a ReturnInfo.
' Operations come in up to three forms: a blocking call forwarded straight to the base channel, a
' Begin/End pair on that channel using the IAsyncResult pattern, and an event-based Async
' overload. The Async form hands ClientBase.InvokeAsync three cached delegates. The OnBegin helper
' unpacks a positional Object array into typed arguments, the OnEnd helper wraps the single
' ReturnInfo in a one-element array, and the completed helper raises the matching Completed event.
' The order of each packed array must match the indexes its OnBegin helper reads, because nothing
' checks names or count.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of IHeliosService)
        Implements IHeliosService
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern for assigning an account to a repository. It
        ''' passes the three identifiers, the callback and the state to the channel and returns at
        ''' once. The returned IAsyncResult must later go to EndhwsSetRepositoryAccount. The
        ''' attribute only hides this member from default IntelliSense lists; it does not restrict
        ''' who may call it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetRepositoryAccount(ByVal SessionID As String, ByVal RepositoryID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsSetRepositoryAccount
            ' The callback and asyncState go to the channel untouched, so the callback gets this
            ' same asyncState through IAsyncResult.AsyncState.
            Return MyBase.Channel.BeginhwsSetRepositoryAccount(SessionID, RepositoryID, AccountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginhwsSetRepositoryAccount. Under the channel's Begin/End
        ''' pattern it waits for the reply if needed. Faults and communication errors from the call
        ''' surface here, not in Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetRepositoryAccount(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsSetRepositoryAccount
            ' Pass the exact IAsyncResult returned by the matching Begin call; a result from a
            ' different operation is not a valid input.
            Return MyBase.Channel.EndhwsSetRepositoryAccount(result)
        End Function
        
        ''' <summary>
        ''' Adapter with the begin-operation shape that InvokeAsync expects. InvokeAsync calls it
        ''' with the array built in hwsSetRepositoryAccountAsync, so index 0 is SessionID, 1 is
        ''' RepositoryID and 2 is AccountID.
        ''' </summary>
        Private Function OnBeginhwsSetRepositoryAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The positions are fixed only by the packing order in the Async overload. Because
            ' every value is a string, swapping two entries there still compiles but sends each
            ' value under the wrong parameter.
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Dim AccountID As String = CType(inValues(2),String)
            ' Callback and asyncState here are the ones InvokeAsync supplies for its own
            ' completion tracking, not the caller's userState.
            Return Me.BeginhwsSetRepositoryAccount(SessionID, RepositoryID, AccountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for InvokeAsync. It calls the typed End method and wraps the ReturnInfo in a
        ''' one-element array, which InvokeAsync exposes as Results, so the reply sits at
        ''' Results(0). If End throws, InvokeAsync records the exception as the completion's Error
        ''' instead of letting it escape.
        ''' </summary>
        Private Function OnEndhwsSetRepositoryAccount(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsSetRepositoryAccount(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback. InvokeAsync posts it through the AsyncOperation it created when the
        ''' call started, so it runs on the caller's synchronization context when one exists, for
        ''' example a UI thread.
        ''' </summary>
        Private Sub OnhwsSetRepositoryAccountCompleted(ByVal state As Object)
            ' Reads the event's backing field, so with no handler attached nothing is allocated,
            ' the state is never cast, and the finished result is dropped without error.
            If (Not (Me.hwsSetRepositoryAccountCompletedEvent) Is Nothing) Then
                ' The state is the InvokeAsyncCompletedEventArgs built by InvokeAsync. It carries
                ' the Results array from OnEndhwsSetRepositoryAccount, any captured Error, the
                ' Cancelled flag and the caller's userState.
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Re-wraps the generic completion data in this operation's own args type, so
                ' handlers of this event receive Results, Error, Cancelled and UserState
                ' unchanged.
                RaiseEvent hwsSetRepositoryAccountCompleted(Me, New hwsSetRepositoryAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that starts the call with Nothing as userState. Handlers then
        ''' cannot use UserState to tell apart several calls in flight on this client.
        ''' </summary>
        Public Overloads Sub hwsSetRepositoryAccountAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal AccountID As String)
            Me.hwsSetRepositoryAccountAsync(SessionID, RepositoryID, AccountID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that returns at once and reports later through
        ''' hwsSetRepositoryAccountCompleted. Attach the handler before calling, because the
        ''' completed helper checks for a handler only when the call finishes.
        ''' </summary>
        Public Overloads Sub hwsSetRepositoryAccountAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal AccountID As String, ByVal userState As Object)
            ' Each of the three delegates is created on the first call and kept in a field for the
            ' life of this client instance. Later calls reuse the same instances instead of
            ' allocating new ones.
            If (Me.onBeginhwsSetRepositoryAccountDelegate Is Nothing) Then
                Me.onBeginhwsSetRepositoryAccountDelegate = AddressOf Me.OnBeginhwsSetRepositoryAccount
            End If
            If (Me.onEndhwsSetRepositoryAccountDelegate Is Nothing) Then
                Me.onEndhwsSetRepositoryAccountDelegate = AddressOf Me.OnEndhwsSetRepositoryAccount
            End If
            If (Me.onhwsSetRepositoryAccountCompletedDelegate Is Nothing) Then
                Me.onhwsSetRepositoryAccountCompletedDelegate = AddressOf Me.OnhwsSetRepositoryAccountCompleted
            End If
            ' Packs the arguments by position; this order is the contract that
            ' OnBeginhwsSetRepositoryAccount reads by index. userState travels untouched to the
            ' completed event. InvokeAsync then drives begin, end and completion in that order.
            MyBase.InvokeAsync(Me.onBeginhwsSetRepositoryAccountDelegate, New Object() {SessionID, RepositoryID, AccountID}, Me.onEndhwsSetRepositoryAccountDelegate, Me.onhwsSetRepositoryAccountCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete of one rule by identifier within a session. The call goes straight to
        ''' the channel, so faults and timeouts surface as exceptions from this method.
        ''' </summary>
        Public Function hwsDelRule(ByVal SessionID As String, ByVal RuleID As String) As ReturnInfo Implements IHeliosService.hwsDelRule
            Return MyBase.Channel.hwsDelRule(SessionID, RuleID)
        End Function
        
        ''' <summary>
        ''' Begin half of the rule delete; pair it with EndhwsDelRule on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelRule(ByVal SessionID As String, ByVal RuleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsDelRule
            Return MyBase.Channel.BeginhwsDelRule(SessionID, RuleID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a delete started by BeginhwsDelRule and returns the service's ReturnInfo;
        ''' errors from the call surface here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelRule(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsDelRule
            Return MyBase.Channel.EndhwsDelRule(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the two-element array built in hwsDelRuleAsync: index 0 is SessionID and index 1
        ''' is RuleID.
        ''' </summary>
        Private Function OnBeginhwsDelRule(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RuleID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelRule(SessionID, RuleID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces the same one-element result shape as every End adapter here, so the completion
        ''' finds the reply at Results(0).
        ''' </summary>
        Private Function OnEndhwsDelRule(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsDelRule(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsDelRuleCompleted only if a handler is attached when the delete finishes;
        ''' otherwise the result is discarded.
        ''' </summary>
        Private Sub OnhwsDelRuleCompleted(ByVal state As Object)
            If (Not (Me.hwsDelRuleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelRuleCompleted(Me, New hwsDelRuleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the delete with no user state; the completion reports Nothing as UserState.
        ''' </summary>
        Public Overloads Sub hwsDelRuleAsync(ByVal SessionID As String, ByVal RuleID As String)
            Me.hwsDelRuleAsync(SessionID, RuleID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without blocking. The delegates are cached on the first call, as in
        ''' the other Async overloads, before InvokeAsync runs.
        ''' </summary>
        Public Overloads Sub hwsDelRuleAsync(ByVal SessionID As String, ByVal RuleID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelRuleDelegate Is Nothing) Then
                Me.onBeginhwsDelRuleDelegate = AddressOf Me.OnBeginhwsDelRule
            End If
            If (Me.onEndhwsDelRuleDelegate Is Nothing) Then
                Me.onEndhwsDelRuleDelegate = AddressOf Me.OnEndhwsDelRule
            End If
            If (Me.onhwsDelRuleCompletedDelegate Is Nothing) Then
                Me.onhwsDelRuleCompletedDelegate = AddressOf Me.OnhwsDelRuleCompleted
            End If
            ' Two values, SessionID then RuleID, matching the indexes read in OnBeginhwsDelRule.
            MyBase.InvokeAsync(Me.onBeginhwsDelRuleDelegate, New Object() {SessionID, RuleID}, Me.onEndhwsDelRuleDelegate, Me.onhwsDelRuleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of one rule by identifier. Channel forwarding and exception behaviour are
        ''' the same as for hwsDelRule.
        ''' </summary>
        Public Function hwsGetRule(ByVal SessionID As String, ByVal RuleID As String) As ReturnInfo Implements IHeliosService.hwsGetRule
            Return MyBase.Channel.hwsGetRule(SessionID, RuleID)
        End Function
        
        ''' <summary>
        ''' Begin half of fetching one rule; the IAsyncResult must be handed to EndhwsGetRule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRule(ByVal SessionID As String, ByVal RuleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetRule
            Return MyBase.Channel.BeginhwsGetRule(SessionID, RuleID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the fetched rule's ReturnInfo once the call started by BeginhwsGetRule
        ''' completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRule(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetRule
            Return MyBase.Channel.EndhwsGetRule(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID and RuleID back from positions 0 and 1 of the array packed in
        ''' hwsGetRuleAsync.
        ''' </summary>
        Private Function OnBeginhwsGetRule(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RuleID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRule(SessionID, RuleID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the reply so that Results(0) holds the fetched rule's ReturnInfo for the completed
        ''' event.
        ''' </summary>
        Private Function OnEndhwsGetRule(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetRule(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for the single-rule fetch. It builds hwsGetRuleCompletedEventArgs
        ''' from the InvokeAsync state only when a handler is listening.
        ''' </summary>
        Private Sub OnhwsGetRuleCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRuleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRuleCompleted(Me, New hwsGetRuleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetRuleAsync(ByVal SessionID As String, ByVal RuleID As String)
            Me.hwsGetRuleAsync(SessionID, RuleID, Nothing)
        End Sub
        
        ''' <summary>
        ''' A distinct userState per call lets one hwsGetRuleCompleted handler match each reply to
        ''' its request when several fetches are in flight on this client.
        ''' </summary>
        Public Overloads Sub hwsGetRuleAsync(ByVal SessionID As String, ByVal RuleID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRuleDelegate Is Nothing) Then
                Me.onBeginhwsGetRuleDelegate = AddressOf Me.OnBeginhwsGetRule
            End If
            If (Me.onEndhwsGetRuleDelegate Is Nothing) Then
                Me.onEndhwsGetRuleDelegate = AddressOf Me.OnEndhwsGetRule
            End If
            If (Me.onhwsGetRuleCompletedDelegate Is Nothing) Then
                Me.onhwsGetRuleCompletedDelegate = AddressOf Me.OnhwsGetRuleCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetRuleDelegate, New Object() {SessionID, RuleID}, Me.onEndhwsGetRuleDelegate, Me.onhwsGetRuleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Lists rules for the session. The session identifier is the only argument, so this proxy
        ''' passes nothing that narrows the list.
        ''' </summary>
        Public Function hwsGetRules(ByVal SessionID As String) As ReturnInfo Implements IHeliosService.hwsGetRules
            Return MyBase.Channel.hwsGetRules(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the rule listing; it takes only the session identifier plus callback and
        ''' state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRules(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetRules
            Return MyBase.Channel.BeginhwsGetRules(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a listing started by BeginhwsGetRules and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRules(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetRules
            Return MyBase.Channel.EndhwsGetRules(result)
        End Function
        
        ''' <summary>
        ''' Single-value array: only index 0 is read, matching the one-entry array built in
        ''' hwsGetRulesAsync.
        ''' </summary>
        Private Function OnBeginhwsGetRules(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetRules(SessionID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetRules(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetRules(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetRulesCompleted with the listing result, or does nothing when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnhwsGetRulesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRulesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRulesCompleted(Me, New hwsGetRulesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state for the rule listing.
        ''' </summary>
        Public Overloads Sub hwsGetRulesAsync(ByVal SessionID As String)
            Me.hwsGetRulesAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs only SessionID. Adding a parameter to this operation means growing this array and
        ''' the index reads in OnBeginhwsGetRules together.
        ''' </summary>
        Public Overloads Sub hwsGetRulesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRulesDelegate Is Nothing) Then
                Me.onBeginhwsGetRulesDelegate = AddressOf Me.OnBeginhwsGetRules
            End If
            If (Me.onEndhwsGetRulesDelegate Is Nothing) Then
                Me.onEndhwsGetRulesDelegate = AddressOf Me.OnEndhwsGetRules
            End If
            If (Me.onhwsGetRulesCompletedDelegate Is Nothing) Then
                Me.onhwsGetRulesCompletedDelegate = AddressOf Me.OnhwsGetRulesCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetRulesDelegate, New Object() {SessionID}, Me.onEndhwsGetRulesDelegate, Me.onhwsGetRulesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Fetches the rules tied to one unit in a session, forwarding SessionID and UnitID to the
        ''' channel in that order.
        ''' </summary>
        Public Function hwsGetUnitRules(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo Implements IHeliosService.hwsGetUnitRules
            Return MyBase.Channel.hwsGetUnitRules(SessionID, UnitID)
        End Function
        
        ''' <summary>
        ''' Begin half of the per-unit rule query; pair it with EndhwsGetUnitRules.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetUnitRules(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetUnitRules
            Return MyBase.Channel.BeginhwsGetUnitRules(SessionID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the per-unit query and returns its ReturnInfo; errors from the call surface
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetUnitRules(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetUnitRules
            Return MyBase.Channel.EndhwsGetUnitRules(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is SessionID and index 1 is UnitID, matching the order packed in
        ''' hwsGetUnitRulesAsync.
        ''' </summary>
        Private Function OnBeginhwsGetUnitRules(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUnitRules(SessionID, UnitID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetUnitRules(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetUnitRules(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion for the per-unit query; the args are built and the event raised only if a
        ''' handler is present.
        ''' </summary>
        Private Sub OnhwsGetUnitRulesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUnitRulesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUnitRulesCompleted(Me, New hwsGetUnitRulesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the per-unit query with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetUnitRulesAsync(ByVal SessionID As String, ByVal UnitID As String)
            Me.hwsGetUnitRulesAsync(SessionID, UnitID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based per-unit query. The delegates are cached on the first call, then InvokeAsync
        ''' is given the two-value array.
        ''' </summary>
        Public Overloads Sub hwsGetUnitRulesAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUnitRulesDelegate Is Nothing) Then
                Me.onBeginhwsGetUnitRulesDelegate = AddressOf Me.OnBeginhwsGetUnitRules
            End If
            If (Me.onEndhwsGetUnitRulesDelegate Is Nothing) Then
                Me.onEndhwsGetUnitRulesDelegate = AddressOf Me.OnEndhwsGetUnitRules
            End If
            If (Me.onhwsGetUnitRulesCompletedDelegate Is Nothing) Then
                Me.onhwsGetUnitRulesCompletedDelegate = AddressOf Me.OnhwsGetUnitRulesCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetUnitRulesDelegate, New Object() {SessionID, UnitID}, Me.onEndhwsGetUnitRulesDelegate, Me.onhwsGetUnitRulesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking create of a rule. All 37 parameters, including times, masks, speeds and output
        ''' settings, are strings. The proxy does no parsing or checking and passes them to the
        ''' channel in declaration order.
        ''' </summary>
        Public Function hwsNewRule(ByVal SessionID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String) As ReturnInfo Implements IHeliosService.hwsNewRule
            Return MyBase.Channel.hwsNewRule(SessionID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS)
        End Function
        
        ''' <summary>
        ''' Begin form of the create, taking the same 37 strings followed by callback and state;
        ''' pair it with EndhwsNewRule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewRule(ByVal SessionID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsNewRule
            Return MyBase.Channel.BeginhwsNewRule(SessionID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a create started by BeginhwsNewRule and returns the service's ReturnInfo for
        ''' the new rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewRule(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsNewRule
            Return MyBase.Channel.EndhwsNewRule(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the 37-entry array from hwsNewRuleAsync by fixed index, 0 through 36. Every
        ''' index must line up with the array literal there.
        ''' </summary>
        Private Function OnBeginhwsNewRule(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Rule As String = CType(inValues(1),String)
            Dim Status As String = CType(inValues(2),String)
            Dim MainPower As String = CType(inValues(3),String)
            Dim GPRS As String = CType(inValues(4),String)
            Dim InputMask As String = CType(inValues(5),String)
            Dim InputControl As String = CType(inValues(6),String)
            Dim ReferenceID As String = CType(inValues(7),String)
            Dim ZoneControl As String = CType(inValues(8),String)
            Dim MinSpeed As String = CType(inValues(9),String)
            Dim MaxSpeed As String = CType(inValues(10),String)
            Dim Tolerance As String = CType(inValues(11),String)
            Dim ScheduleControl As String = CType(inValues(12),String)
            Dim DaysOfWeek As String = CType(inValues(13),String)
            Dim StartTime As String = CType(inValues(14),String)
            Dim EndTime As String = CType(inValues(15),String)
            Dim ActionMask As String = CType(inValues(16),String)
            Dim TimeInterval As String = CType(inValues(17),String)
            Dim OutputMask As String = CType(inValues(18),String)
            ' Output fields repeat in groups of four: State, ActiveTime, InactiveTime,
            ' ToggleTimes. The groups start at 19, 23, 27 and 31, so for example Output3ActiveTime
            ' is at 27 + 1 = 28.
            Dim Output1State As String = CType(inValues(19),String)
            Dim Output1ActiveTime As String = CType(inValues(20),String)
            Dim Output1InactiveTime As String = CType(inValues(21),String)
            Dim Output1ToggleTimes As String = CType(inValues(22),String)
            Dim Output2State As String = CType(inValues(23),String)
            Dim Output2ActiveTime As String = CType(inValues(24),String)
            Dim Output2InactiveTime As String = CType(inValues(25),String)
            Dim Output2ToggleTimes As String = CType(inValues(26),String)
            Dim Output3State As String = CType(inValues(27),String)
            Dim Output3ActiveTime As String = CType(inValues(28),String)
            Dim Output3InactiveTime As String = CType(inValues(29),String)
            Dim Output3ToggleTimes As String = CType(inValues(30),String)
            Dim Output4State As String = CType(inValues(31),String)
            Dim Output4ActiveTime As String = CType(inValues(32),String)
            Dim Output4InactiveTime As String = CType(inValues(33),String)
            Dim Output4ToggleTimes As String = CType(inValues(34),String)
            ' VoiceCall and SMS close the list at 35 and 36. An array with fewer than 37 entries
            ' would throw IndexOutOfRangeException at the first missing index.
            Dim VoiceCall As String = CType(inValues(35),String)
            Dim SMS As String = CType(inValues(36),String)
            Return Me.BeginhwsNewRule(SessionID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the create's ReturnInfo in the one-element array that becomes Results for
        ''' hwsNewRuleCompleted.
        ''' </summary>
        Private Function OnEndhwsNewRule(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsNewRule(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewRuleCompleted only when a handler is attached at completion time.
        ''' </summary>
        Private Sub OnhwsNewRuleCompleted(ByVal state As Object)
            If (Not (Me.hwsNewRuleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewRuleCompleted(Me, New hwsNewRuleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards all 37 values and passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsNewRuleAsync(ByVal SessionID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String)
            Me.hwsNewRuleAsync(SessionID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based create. The long argument list is packed into one Object array for
        ''' InvokeAsync. A reorder here or in OnBeginhwsNewRule still compiles, because every entry
        ''' is a string, but sends values under the wrong names.
        ''' </summary>
        Public Overloads Sub hwsNewRuleAsync(ByVal SessionID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String, ByVal userState As Object)
            If (Me.onBeginhwsNewRuleDelegate Is Nothing) Then
                Me.onBeginhwsNewRuleDelegate = AddressOf Me.OnBeginhwsNewRule
            End If
            If (Me.onEndhwsNewRuleDelegate Is Nothing) Then
                Me.onEndhwsNewRuleDelegate = AddressOf Me.OnEndhwsNewRule
            End If
            If (Me.onhwsNewRuleCompletedDelegate Is Nothing) Then
                Me.onhwsNewRuleCompletedDelegate = AddressOf Me.OnhwsNewRuleCompleted
            End If
            ' The array literal must keep exactly the parameter-list order; its 37 entries map to
            ' indexes 0 to 36 in OnBeginhwsNewRule.
            MyBase.InvokeAsync(Me.onBeginhwsNewRuleDelegate, New Object() {SessionID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS}, Me.onEndhwsNewRuleDelegate, Me.onhwsNewRuleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking update of an existing rule. It takes the same fields as hwsNewRule with RuleID
        ''' inserted second, giving 38 string arguments, forwarded unchanged to the channel. Errors
        ''' surface as exceptions from this call.
        ''' </summary>
        Public Function hwsSetRule(ByVal SessionID As String, ByVal RuleID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String) As ReturnInfo Implements IHeliosService.hwsSetRule
            Return MyBase.Channel.hwsSetRule(SessionID, RuleID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS)
        End Function
        
    End Class
    
End Namespace
