' Wraps a WCF channel to IHeliosService so a caller can reach the remote operations as blocking
' calls, as Begin/End pairs, or as event-based Async calls. The blocking and Begin/End members
' forward straight to MyBase.Channel. The Async path packs its arguments into an Object array and
' passes it to ClientBase.InvokeAsync with three delegates cached in instance fields. InvokeAsync
' runs the OnBegin delegate, which unpacks the array by position and calls Begin. It then runs the
' OnEnd delegate, which calls End and wraps the ReturnInfo in a one-element array, and finally the
' OnCompleted delegate, which raises the matching Completed event. Option Strict forces every
' Object-to-String unpack to use an explicit CType.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides the Begin/End pair from default IntelliSense lists,
        ''' steering callers to hwsSetRuleAsync, but the pair stays public because the
        ''' IHeliosService contract requires it and the Async path is built on top of it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetRule(ByVal SessionID As String, ByVal RuleID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsSetRule
            ' Passes all 38 rule values plus callback and asyncState to the channel in the same
            ' order as the contract signature. Every value is a String, so a swapped pair still
            ' compiles and is only visible in the remote result.
            Return MyBase.Channel.BeginhwsSetRule(SessionID, RuleID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called exactly once with the IAsyncResult that BeginhwsSetRule returned; any
        ''' fault raised by the remote call surfaces here rather than in Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetRule(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsSetRule
            ' Blocks until the channel operation finishes if the result is not yet complete, then
            ' yields the service's ReturnInfo.
            Return MyBase.Channel.EndhwsSetRule(result)
        End Function
        
        ''' <summary>
        ''' Invoked by ClientBase.InvokeAsync, not by callers; inValues is the array built in the
        ''' second hwsSetRuleAsync overload, so each index below is tied to that array's element
        ''' order.
        ''' </summary>
        Private Function OnBeginhwsSetRule(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' With Option Strict On the Object element needs an explicit CType; a Nothing element
            ' converts to a Nothing string, while a non-string element would throw
            ' InvalidCastException at this point.
            Dim SessionID As String = CType(inValues(0),String)
            Dim RuleID As String = CType(inValues(1),String)
            Dim Rule As String = CType(inValues(2),String)
            Dim Status As String = CType(inValues(3),String)
            Dim MainPower As String = CType(inValues(4),String)
            Dim GPRS As String = CType(inValues(5),String)
            Dim InputMask As String = CType(inValues(6),String)
            Dim InputControl As String = CType(inValues(7),String)
            Dim ReferenceID As String = CType(inValues(8),String)
            Dim ZoneControl As String = CType(inValues(9),String)
            Dim MinSpeed As String = CType(inValues(10),String)
            Dim MaxSpeed As String = CType(inValues(11),String)
            Dim Tolerance As String = CType(inValues(12),String)
            Dim ScheduleControl As String = CType(inValues(13),String)
            Dim DaysOfWeek As String = CType(inValues(14),String)
            Dim StartTime As String = CType(inValues(15),String)
            Dim EndTime As String = CType(inValues(16),String)
            Dim ActionMask As String = CType(inValues(17),String)
            Dim TimeInterval As String = CType(inValues(18),String)
            Dim OutputMask As String = CType(inValues(19),String)
            ' The four output groups use four consecutive slots each, starting at index 20, so a
            ' field sits at 20 + 4 × (output − 1) + position. For example, Output3ToggleTimes is
            ' 20 + 8 + 3 = 31, matching the read below.
            Dim Output1State As String = CType(inValues(20),String)
            Dim Output1ActiveTime As String = CType(inValues(21),String)
            Dim Output1InactiveTime As String = CType(inValues(22),String)
            Dim Output1ToggleTimes As String = CType(inValues(23),String)
            Dim Output2State As String = CType(inValues(24),String)
            Dim Output2ActiveTime As String = CType(inValues(25),String)
            Dim Output2InactiveTime As String = CType(inValues(26),String)
            Dim Output2ToggleTimes As String = CType(inValues(27),String)
            Dim Output3State As String = CType(inValues(28),String)
            Dim Output3ActiveTime As String = CType(inValues(29),String)
            Dim Output3InactiveTime As String = CType(inValues(30),String)
            Dim Output3ToggleTimes As String = CType(inValues(31),String)
            Dim Output4State As String = CType(inValues(32),String)
            Dim Output4ActiveTime As String = CType(inValues(33),String)
            Dim Output4InactiveTime As String = CType(inValues(34),String)
            Dim Output4ToggleTimes As String = CType(inValues(35),String)
            ' VoiceCall and SMS close the array at indices 36 and 37, so the array must hold 38
            ' elements or this read throws IndexOutOfRangeException.
            Dim VoiceCall As String = CType(inValues(36),String)
            Dim SMS As String = CType(inValues(37),String)
            ' Calls the public Begin method rather than the channel directly, so the Async path
            ' and direct Begin callers share one route. callback and asyncState come from
            ' InvokeAsync and must be passed through unchanged for it to detect completion.
            Return Me.BeginhwsSetRule(SessionID, RuleID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Adapts the typed End method to the delegate shape InvokeAsync expects, which returns
        ''' results as an Object array.
        ''' </summary>
        Private Function OnEndhwsSetRule(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetRule(result)
            ' The single ReturnInfo goes in slot 0; InvokeAsync hands this array on as the Results
            ' of the completion arguments.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs as the completion step of InvokeAsync; state is the InvokeAsyncCompletedEventArgs
        ''' that InvokeAsync built from the Results, any exception, the cancelled flag and the
        ''' userState.
        ''' </summary>
        Private Sub OnhwsSetRuleCompleted(ByVal state As Object)
            ' hwsSetRuleCompletedEvent is the backing field VB creates for the hwsSetRuleCompleted
            ' event. Testing it skips the cast and argument allocation when no handler is
            ' attached, since nobody would receive them.
            If (Not (Me.hwsSetRuleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are copied into the typed event arguments so a
                ' handler can tell a failed call from a successful one and match the result to the
                ' request it started.
                RaiseEvent hwsSetRuleCompleted(Me, New hwsSetRuleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload for callers that do not need to correlate completions; it supplies
        ''' Nothing as userState, so the handler sees UserState = Nothing.
        ''' </summary>
        Public Sub hwsSetRuleAsync(ByVal SessionID As String, ByVal RuleID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String)
            Me.hwsSetRuleAsync(SessionID, RuleID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking; the outcome arrives only through the
        ''' hwsSetRuleCompleted event, so a handler has to be attached before the call completes for
        ''' the result to be seen.
        ''' </summary>
        Public Sub hwsSetRuleAsync(ByVal SessionID As String, ByVal RuleID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String, ByVal userState As Object)
            ' The three delegates are created on first use and kept in instance fields, so
            ' repeated calls reuse the same delegate objects instead of allocating new ones each
            ' time.
            If (Me.onBeginhwsSetRuleDelegate Is Nothing) Then
                Me.onBeginhwsSetRuleDelegate = AddressOf Me.OnBeginhwsSetRule
            End If
            ' OnEnd is paired with the OnBegin delegate above; InvokeAsync calls it with the
            ' IAsyncResult produced by OnBegin.
            If (Me.onEndhwsSetRuleDelegate Is Nothing) Then
                Me.onEndhwsSetRuleDelegate = AddressOf Me.OnEndhwsSetRule
            End If
            ' The completion delegate is what turns the finished call into the public
            ' hwsSetRuleCompleted event.
            If (Me.onhwsSetRuleCompletedDelegate Is Nothing) Then
                Me.onhwsSetRuleCompletedDelegate = AddressOf Me.OnhwsSetRuleCompleted
            End If
            ' The array order here defines the indices OnBeginhwsSetRule reads: SessionID at 0,
            ' the outputs from 20, SMS at 37. Reordering either side without the other silently
            ' shifts every value after the change.
            MyBase.InvokeAsync(Me.onBeginhwsSetRuleDelegate, New Object() {SessionID, RuleID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS}, Me.onEndhwsSetRuleDelegate, Me.onhwsSetRuleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: the caller's thread waits for the service reply and receives ReturnInfo
        ''' directly, with no event raised.
        ''' </summary>
        Public Function hwsDelSystemFence(ByVal SessionID As String, ByVal FenceID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsDelSystemFence
            Return MyBase.Channel.hwsDelSystemFence(SessionID, FenceID)
        End Function
        
        ''' <summary>
        ''' Same hidden APM pattern as for hwsSetRule; the Begin call returns at once and the
        ''' IAsyncResult must later go to EndhwsDelSystemFence.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelSystemFence(ByVal SessionID As String, ByVal FenceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsDelSystemFence
            Return MyBase.Channel.BeginhwsDelSystemFence(SessionID, FenceID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Yields the ReturnInfo of the remote delete, or rethrows the failure of the remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelSystemFence(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsDelSystemFence
            Return MyBase.Channel.EndhwsDelSystemFence(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID from index 0 and FenceID from index 1, matching the two-element array
        ''' built in hwsDelSystemFenceAsync.
        ''' </summary>
        Private Function OnBeginhwsDelSystemFence(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim FenceID As String = CType(inValues(1),String)
            ' Routed through the public Begin method so behaviour is the same whether a caller
            ' uses Begin/End directly or the Async wrapper.
            Return Me.BeginhwsDelSystemFence(SessionID, FenceID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the typed result in a one-element array for InvokeAsync, which passes it on as
        ''' Results.
        ''' </summary>
        Private Function OnEndhwsDelSystemFence(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelSystemFence(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised through InvokeAsync's completion step; without an attached handler the state is
        ''' ignored and no event arguments are built.
        ''' </summary>
        Private Sub OnhwsDelSystemFenceCompleted(ByVal state As Object)
            If (Not (Me.hwsDelSystemFenceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelSystemFenceCompleted(Me, New hwsDelSystemFenceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Leaves userState as Nothing, which is fine when only one delete is outstanding but gives
        ''' a handler no way to tell several concurrent deletes apart.
        ''' </summary>
        Public Sub hwsDelSystemFenceAsync(ByVal SessionID As String, ByVal FenceID As String)
            Me.hwsDelSystemFenceAsync(SessionID, FenceID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the three delegates on first use, then starts the call; the result arrives
        ''' only through hwsDelSystemFenceCompleted.
        ''' </summary>
        Public Sub hwsDelSystemFenceAsync(ByVal SessionID As String, ByVal FenceID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelSystemFenceDelegate Is Nothing) Then
                Me.onBeginhwsDelSystemFenceDelegate = AddressOf Me.OnBeginhwsDelSystemFence
            End If
            If (Me.onEndhwsDelSystemFenceDelegate Is Nothing) Then
                Me.onEndhwsDelSystemFenceDelegate = AddressOf Me.OnEndhwsDelSystemFence
            End If
            If (Me.onhwsDelSystemFenceCompletedDelegate Is Nothing) Then
                Me.onhwsDelSystemFenceCompletedDelegate = AddressOf Me.OnhwsDelSystemFenceCompleted
            End If
            ' Array order {SessionID, FenceID} must stay in step with the indices 0 and 1 read in
            ' OnBeginhwsDelSystemFence.
            MyBase.InvokeAsync(Me.onBeginhwsDelSystemFenceDelegate, New Object() {SessionID, FenceID}, Me.onEndhwsDelSystemFenceDelegate, Me.onhwsDelSystemFenceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking three identifiers; like the other operations it yields a
        ''' ReturnInfo.
        ''' </summary>
        Public Function hwsDelSystemFenceAttribution(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsDelSystemFenceAttribution
            Return MyBase.Channel.hwsDelSystemFenceAttribution(SessionID, FenceID, RepositoryID)
        End Function
        
        ''' <summary>
        ''' APM entry for the three-argument delete; the returned IAsyncResult is the only handle
        ''' EndhwsDelSystemFenceAttribution accepts.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelSystemFenceAttribution(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsDelSystemFenceAttribution
            Return MyBase.Channel.BeginhwsDelSystemFenceAttribution(SessionID, FenceID, RepositoryID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelSystemFenceAttribution(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsDelSystemFenceAttribution
            Return MyBase.Channel.EndhwsDelSystemFenceAttribution(result)
        End Function
        
        ''' <summary>
        ''' Worked order: the array {SessionID, FenceID, RepositoryID} gives indices 0, 1 and 2,
        ''' which are read back in that order below.
        ''' </summary>
        Private Function OnBeginhwsDelSystemFenceAttribution(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim FenceID As String = CType(inValues(1),String)
            Dim RepositoryID As String = CType(inValues(2),String)
            ' Passing callback and asyncState through untouched lets InvokeAsync learn when the
            ' channel call has finished.
            Return Me.BeginhwsDelSystemFenceAttribution(SessionID, FenceID, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calls End on the same IAsyncResult that OnBegin returned and wraps the ReturnInfo for
        ''' InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsDelSystemFenceAttribution(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelSystemFenceAttribution(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Casts the InvokeAsync state back to its real type before copying its four fields into
        ''' the typed event arguments.
        ''' </summary>
        Private Sub OnhwsDelSystemFenceAttributionCompleted(ByVal state As Object)
            If (Not (Me.hwsDelSystemFenceAttributionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelSystemFenceAttributionCompleted(Me, New hwsDelSystemFenceAttributionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Omits the correlation token; the completion event then reports UserState = Nothing.
        ''' </summary>
        Public Sub hwsDelSystemFenceAttributionAsync(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String)
            Me.hwsDelSystemFenceAttributionAsync(SessionID, FenceID, RepositoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the attribution delete, wiring the cached Begin, End and Completed
        ''' delegates into InvokeAsync.
        ''' </summary>
        Public Sub hwsDelSystemFenceAttributionAsync(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelSystemFenceAttributionDelegate Is Nothing) Then
                Me.onBeginhwsDelSystemFenceAttributionDelegate = AddressOf Me.OnBeginhwsDelSystemFenceAttribution
            End If
            If (Me.onEndhwsDelSystemFenceAttributionDelegate Is Nothing) Then
                Me.onEndhwsDelSystemFenceAttributionDelegate = AddressOf Me.OnEndhwsDelSystemFenceAttribution
            End If
            If (Me.onhwsDelSystemFenceAttributionCompletedDelegate Is Nothing) Then
                Me.onhwsDelSystemFenceAttributionCompletedDelegate = AddressOf Me.OnhwsDelSystemFenceAttributionCompleted
            End If
            ' Element order here must match indices 0 to 2 in OnBeginhwsDelSystemFenceAttribution,
            ' because all three values are strings and a swap would not be caught.
            MyBase.InvokeAsync(Me.onBeginhwsDelSystemFenceAttributionDelegate, New Object() {SessionID, FenceID, RepositoryID}, Me.onEndhwsDelSystemFenceAttributionDelegate, Me.onhwsDelSystemFenceAttributionCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous delete of a rule by RuleID within the given session, returning the service's
        ''' ReturnInfo.
        ''' </summary>
        Public Function hwsDelSystemRule(ByVal SessionID As String, ByVal RuleID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsDelSystemRule
            Return MyBase.Channel.hwsDelSystemRule(SessionID, RuleID)
        End Function
        
        ''' <summary>
        ''' Begin half of the rule delete; pairs with EndhwsDelSystemRule and with the Async wrapper
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelSystemRule(ByVal SessionID As String, ByVal RuleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsDelSystemRule
            Return MyBase.Channel.BeginhwsDelSystemRule(SessionID, RuleID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelSystemRule(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsDelSystemRule
            Return MyBase.Channel.EndhwsDelSystemRule(result)
        End Function
        
        ''' <summary>
        ''' Unpacks {SessionID, RuleID} from indices 0 and 1, as built in hwsDelSystemRuleAsync.
        ''' </summary>
        Private Function OnBeginhwsDelSystemRule(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RuleID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelSystemRule(SessionID, RuleID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Adapter from the typed End method to the Object-array result shape InvokeAsync needs.
        ''' </summary>
        Private Function OnEndhwsDelSystemRule(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelSystemRule(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds hwsDelSystemRuleCompletedEventArgs only when hwsDelSystemRuleCompleted has at
        ''' least one handler.
        ''' </summary>
        Private Sub OnhwsDelSystemRuleCompleted(ByVal state As Object)
            If (Not (Me.hwsDelSystemRuleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelSystemRuleCompleted(Me, New hwsDelSystemRuleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Defaults userState to Nothing by delegating to the three-argument overload.
        ''' </summary>
        Public Sub hwsDelSystemRuleAsync(ByVal SessionID As String, ByVal RuleID As String)
            Me.hwsDelSystemRuleAsync(SessionID, RuleID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate fields are filled once and reused, so the first call pays the allocation
        ''' and later calls do not.
        ''' </summary>
        Public Sub hwsDelSystemRuleAsync(ByVal SessionID As String, ByVal RuleID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelSystemRuleDelegate Is Nothing) Then
                Me.onBeginhwsDelSystemRuleDelegate = AddressOf Me.OnBeginhwsDelSystemRule
            End If
            If (Me.onEndhwsDelSystemRuleDelegate Is Nothing) Then
                Me.onEndhwsDelSystemRuleDelegate = AddressOf Me.OnEndhwsDelSystemRule
            End If
            If (Me.onhwsDelSystemRuleCompletedDelegate Is Nothing) Then
                Me.onhwsDelSystemRuleCompletedDelegate = AddressOf Me.OnhwsDelSystemRuleCompleted
            End If
            ' Two-element argument array whose order fixes the indices read in
            ' OnBeginhwsDelSystemRule.
            MyBase.InvokeAsync(Me.onBeginhwsDelSystemRuleDelegate, New Object() {SessionID, RuleID}, Me.onEndhwsDelSystemRuleDelegate, Me.onhwsDelSystemRuleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous fetch of a single fence by FenceID; the fence data, if any, travels inside
        ''' the ReturnInfo.
        ''' </summary>
        Public Function hwsGetSystemFence(ByVal SessionID As String, ByVal FenceID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsGetSystemFence
            Return MyBase.Channel.hwsGetSystemFence(SessionID, FenceID)
        End Function
        
        ''' <summary>
        ''' APM form of the single-fence fetch, hidden from default IntelliSense like the other
        ''' Begin/End pairs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSystemFence(ByVal SessionID As String, ByVal FenceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSystemFence
            Return MyBase.Channel.BeginhwsGetSystemFence(SessionID, FenceID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSystemFence(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsGetSystemFence
            Return MyBase.Channel.EndhwsGetSystemFence(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID at 0 and FenceID at 1 from the array built in hwsGetSystemFenceAsync.
        ''' </summary>
        Private Function OnBeginhwsGetSystemFence(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim FenceID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetSystemFence(SessionID, FenceID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The fetched ReturnInfo becomes element 0 of the Results array handed to the completion
        ''' event.
        ''' </summary>
        Private Function OnEndhwsGetSystemFence(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetSystemFence(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion step for the single-fence fetch, raising hwsGetSystemFenceCompleted with the
        ''' copied outcome fields.
        ''' </summary>
        Private Sub OnhwsGetSystemFenceCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSystemFenceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSystemFenceCompleted(Me, New hwsGetSystemFenceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the fetch without a correlation token; UserState in the event is Nothing.
        ''' </summary>
        Public Sub hwsGetSystemFenceAsync(ByVal SessionID As String, ByVal FenceID As String)
            Me.hwsGetSystemFenceAsync(SessionID, FenceID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires the three fetch delegates, then hands the call to InvokeAsync.
        ''' </summary>
        Public Sub hwsGetSystemFenceAsync(ByVal SessionID As String, ByVal FenceID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSystemFenceDelegate Is Nothing) Then
                Me.onBeginhwsGetSystemFenceDelegate = AddressOf Me.OnBeginhwsGetSystemFence
            End If
            If (Me.onEndhwsGetSystemFenceDelegate Is Nothing) Then
                Me.onEndhwsGetSystemFenceDelegate = AddressOf Me.OnEndhwsGetSystemFence
            End If
            If (Me.onhwsGetSystemFenceCompletedDelegate Is Nothing) Then
                Me.onhwsGetSystemFenceCompletedDelegate = AddressOf Me.OnhwsGetSystemFenceCompleted
            End If
            ' Array {SessionID, FenceID} must match the two reads in OnBeginhwsGetSystemFence.
            MyBase.InvokeAsync(Me.onBeginhwsGetSystemFenceDelegate, New Object() {SessionID, FenceID}, Me.onEndhwsGetSystemFenceDelegate, Me.onhwsGetSystemFenceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only the session, unlike the single-fence fetch, and returns whatever the service
        ''' packs into ReturnInfo.
        ''' </summary>
        Public Function hwsGetSystemFences(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsGetSystemFences
            Return MyBase.Channel.hwsGetSystemFences(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the session-wide fence listing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSystemFences(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSystemFences
            Return MyBase.Channel.BeginhwsGetSystemFences(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSystemFences(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsGetSystemFences
            Return MyBase.Channel.EndhwsGetSystemFences(result)
        End Function
        
        ''' <summary>
        ''' A single-element array: SessionID is the only value at index 0.
        ''' </summary>
        Private Function OnBeginhwsGetSystemFences(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetSystemFences(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the listing's ReturnInfo in a one-element array for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetSystemFences(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetSystemFences(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetSystemFencesCompleted only when a handler is attached, copying Results,
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnhwsGetSystemFencesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSystemFencesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSystemFencesCompleted(Me, New hwsGetSystemFencesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the correlation token.
        ''' </summary>
        Public Sub hwsGetSystemFencesAsync(ByVal SessionID As String)
            Me.hwsGetSystemFencesAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the listing delegates on first use and starts the call through InvokeAsync.
        ''' </summary>
        Public Sub hwsGetSystemFencesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSystemFencesDelegate Is Nothing) Then
                Me.onBeginhwsGetSystemFencesDelegate = AddressOf Me.OnBeginhwsGetSystemFences
            End If
            If (Me.onEndhwsGetSystemFencesDelegate Is Nothing) Then
                Me.onEndhwsGetSystemFencesDelegate = AddressOf Me.OnEndhwsGetSystemFences
            End If
            If (Me.onhwsGetSystemFencesCompletedDelegate Is Nothing) Then
                Me.onhwsGetSystemFencesCompletedDelegate = AddressOf Me.OnhwsGetSystemFencesCompleted
            End If
            ' The one-element array {SessionID} matches the single read at index 0 in
            ' OnBeginhwsGetSystemFences.
            MyBase.InvokeAsync(Me.onBeginhwsGetSystemFencesDelegate, New Object() {SessionID}, Me.onEndhwsGetSystemFencesDelegate, Me.onhwsGetSystemFencesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Session-wide listing of fence attributions, returned inside a ReturnInfo like every
        ''' other operation here.
        ''' </summary>
        Public Function hwsGetSystemFencesAttributions(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsGetSystemFencesAttributions
            Return MyBase.Channel.hwsGetSystemFencesAttributions(SessionID)
        End Function
        
        ''' <summary>
        ''' APM entry for the attribution listing; the IAsyncResult must be passed to
        ''' EndhwsGetSystemFencesAttributions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSystemFencesAttributions(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSystemFencesAttributions
            Return MyBase.Channel.BeginhwsGetSystemFencesAttributions(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSystemFencesAttributions(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsGetSystemFencesAttributions
            Return MyBase.Channel.EndhwsGetSystemFencesAttributions(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID from index 0, the only element of the argument array.
        ''' </summary>
        Private Function OnBeginhwsGetSystemFencesAttributions(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetSystemFencesAttributions(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Adapts End to the Object-array result shape; the ReturnInfo sits at index 0.
        ''' </summary>
        Private Function OnEndhwsGetSystemFencesAttributions(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetSystemFencesAttributions(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion step for the attribution listing; it skips all work when
        ''' hwsGetSystemFencesAttributionsCompleted has no handler.
        ''' </summary>
        Private Sub OnhwsGetSystemFencesAttributionsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSystemFencesAttributionsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSystemFencesAttributionsCompleted(Me, New hwsGetSystemFencesAttributionsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Overloads alongside the userState overload it calls; it passes Nothing, so the
        ''' completion event reports UserState = Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetSystemFencesAttributionsAsync(ByVal SessionID As String)
            Me.hwsGetSystemFencesAttributionsAsync(SessionID, Nothing)
        End Sub
        
    End Class
    
End Namespace
