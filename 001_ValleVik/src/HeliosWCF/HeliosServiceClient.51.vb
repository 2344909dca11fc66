' Client-side proxy members that send Helios service operations over a WCF channel, each in up to
' three call styles. The synchronous method and the Begin/End pair forward straight to
' MyBase.Channel. The event-based style packs its arguments into an Object array and hands
' ClientBase.InvokeAsync four things: a begin adapter that unpacks the array by position and calls
' Begin, an end adapter that calls End and wraps the ReturnInfo in a one-element array, a
' completion handler that raises the operation's Completed event, and the caller's userState. The
' three adapter delegates are cached in per-operation fields on the first Async call. The
' positions used to pack each array must match the indexes read back in the matching OnBegin
' method.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Event-based GetSystemFencesAttributions call. SessionID is the only element of the
        ''' argument array, so its begin adapter reads index 0 alone. userState is not sent to the
        ''' service; it is handed back on the Completed event args so a handler can tell which call
        ''' finished.
        ''' </summary>
        Public Overloads Sub hwsGetSystemFencesAttributionsAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Each delegate field stays Nothing until the first call. From then on the same
            ' delegate instance is reused, so a repeated call allocates only its argument array.
            If (Me.onBeginhwsGetSystemFencesAttributionsDelegate Is Nothing) Then
                Me.onBeginhwsGetSystemFencesAttributionsDelegate = AddressOf Me.OnBeginhwsGetSystemFencesAttributions
            End If
            If (Me.onEndhwsGetSystemFencesAttributionsDelegate Is Nothing) Then
                Me.onEndhwsGetSystemFencesAttributionsDelegate = AddressOf Me.OnEndhwsGetSystemFencesAttributions
            End If
            If (Me.onhwsGetSystemFencesAttributionsCompletedDelegate Is Nothing) Then
                Me.onhwsGetSystemFencesAttributionsCompletedDelegate = AddressOf Me.OnhwsGetSystemFencesAttributionsCompleted
            End If
            ' InvokeAsync returns at once. The base class calls the begin delegate with the array,
            ' then calls the end delegate when the reply arrives. It posts the completion delegate
            ' through the synchronization context captured at this call, passing
            ' InvokeAsyncCompletedEventArgs that hold the end delegate's array, any error, the
            ' cancel flag and userState.
            MyBase.InvokeAsync(Me.onBeginhwsGetSystemFencesAttributionsDelegate, New Object() {SessionID}, Me.onEndhwsGetSystemFencesAttributionsDelegate, Me.onhwsGetSystemFencesAttributionsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: the calling thread waits on the channel until a ReturnInfo reply arrives
        ''' or an exception is thrown. Nothing here catches exceptions, so communication and fault
        ''' errors reach the caller unchanged.
        ''' </summary>
        Public Function hwsGetSystemRule(ByVal SessionID As String, ByVal RuleID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSystemRule
            Return MyBase.Channel.hwsGetSystemRule(SessionID, RuleID)
        End Function
        
        ''' <summary>
        ''' Advanced browsability keeps the raw Begin/End pair out of default IntelliSense listings
        ''' and points callers to the Async/Completed pattern. The method itself passes callback and
        ''' asyncState through to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSystemRule(ByVal SessionID As String, ByVal RuleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSystemRule
            Return MyBase.Channel.BeginhwsGetSystemRule(SessionID, RuleID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginhwsGetSystemRule. Following the standard
        ''' Begin/End pattern, the channel surfaces the call's error here, which is why the end
        ''' adapter below runs it inside InvokeAsync's completion path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSystemRule(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSystemRule
            Return MyBase.Channel.EndhwsGetSystemRule(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync. inValues is the array built in hwsGetSystemRuleAsync, so
        ''' index 0 is SessionID and index 1 is RuleID. Option Strict On forbids implicit narrowing
        ''' from Object, hence the explicit CType; a Nothing element becomes a Nothing string.
        ''' </summary>
        Private Function OnBeginhwsGetSystemRule(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RuleID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetSystemRule(SessionID, RuleID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter. It returns a one-element array because InvokeAsync carries results as
        ''' Object(), and the Completed args are built from that array. If EndhwsGetSystemRule
        ''' throws, no array is produced and the base class reports the exception through the args'
        ''' Error instead.
        ''' </summary>
        Private Function OnEndhwsGetSystemRule(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetSystemRule(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion handler, run with the state the base class posts for this call. The event's
        ''' delegate is Nothing while no handler is subscribed, so the check avoids building args
        ''' that nobody would receive.
        ''' </summary>
        Private Sub OnhwsGetSystemRuleCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSystemRuleCompletedEvent) Is Nothing) Then
                ' state is typed Object. Under Option Strict On it must be cast explicitly before
                ' Results, Error, Cancelled and UserState can be read.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Error and cancellation are passed to the handler rather than thrown. A handler
                ' therefore has to check them before using the result.
                RaiseEvent hwsGetSystemRuleCompleted(Me, New hwsGetSystemRuleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Handlers cannot tell apart
        ''' overlapping calls started through it.
        ''' </summary>
        Public Overloads Sub hwsGetSystemRuleAsync(ByVal SessionID As String, ByVal RuleID As String)
            Me.hwsGetSystemRuleAsync(SessionID, RuleID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The packing order, SessionID then RuleID, must stay in step with the indexes read in
        ''' OnBeginhwsGetSystemRule. Swapping them would send RuleID where the session identifier
        ''' belongs.
        ''' </summary>
        Public Overloads Sub hwsGetSystemRuleAsync(ByVal SessionID As String, ByVal RuleID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSystemRuleDelegate Is Nothing) Then
                Me.onBeginhwsGetSystemRuleDelegate = AddressOf Me.OnBeginhwsGetSystemRule
            End If
            If (Me.onEndhwsGetSystemRuleDelegate Is Nothing) Then
                Me.onEndhwsGetSystemRuleDelegate = AddressOf Me.OnEndhwsGetSystemRule
            End If
            If (Me.onhwsGetSystemRuleCompletedDelegate Is Nothing) Then
                Me.onhwsGetSystemRuleCompletedDelegate = AddressOf Me.OnhwsGetSystemRuleCompleted
            End If
            ' userState travels beside the argument array, not inside it, so it never reaches the
            ' service.
            MyBase.InvokeAsync(Me.onBeginhwsGetSystemRuleDelegate, New Object() {SessionID, RuleID}, Me.onEndhwsGetSystemRuleDelegate, Me.onhwsGetSystemRuleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only the session identifier and blocks until the service replies with a ReturnInfo
        ''' or the channel throws.
        ''' </summary>
        Public Function hwsGetSystemRules(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSystemRules
            Return MyBase.Channel.hwsGetSystemRules(SessionID)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The callback fires when the reply is ready and must
        ''' pass the same IAsyncResult to EndhwsGetSystemRules to obtain the ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSystemRules(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSystemRules
            Return MyBase.Channel.BeginhwsGetSystemRules(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call it once per Begin. Under the standard pattern it waits if the operation has not
        ''' finished yet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSystemRules(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSystemRules
            Return MyBase.Channel.EndhwsGetSystemRules(result)
        End Function
        
        ''' <summary>
        ''' Single-argument begin adapter: index 0 holds SessionID as packed by
        ''' hwsGetSystemRulesAsync.
        ''' </summary>
        Private Function OnBeginhwsGetSystemRules(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetSystemRules(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same wrapping as the other end adapters: the ReturnInfo sits at index 0 of the returned
        ''' array.
        ''' </summary>
        Private Function OnEndhwsGetSystemRules(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetSystemRules(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on whatever thread the synchronization context captured in hwsGetSystemRulesAsync
        ''' posts to. With no such context, the default posts to a thread-pool thread, so handlers
        ''' must not assume a UI thread.
        ''' </summary>
        Private Sub OnhwsGetSystemRulesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSystemRulesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSystemRulesCompleted(Me, New hwsGetSystemRulesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetSystemRulesAsync(ByVal SessionID As String)
            Me.hwsGetSystemRulesAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy caching as above: three fields for this operation, filled on the first call
        ''' and reused afterwards.
        ''' </summary>
        Public Overloads Sub hwsGetSystemRulesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSystemRulesDelegate Is Nothing) Then
                Me.onBeginhwsGetSystemRulesDelegate = AddressOf Me.OnBeginhwsGetSystemRules
            End If
            If (Me.onEndhwsGetSystemRulesDelegate Is Nothing) Then
                Me.onEndhwsGetSystemRulesDelegate = AddressOf Me.OnEndhwsGetSystemRules
            End If
            If (Me.onhwsGetSystemRulesCompletedDelegate Is Nothing) Then
                Me.onhwsGetSystemRulesCompletedDelegate = AddressOf Me.OnhwsGetSystemRulesCompleted
            End If
            ' The argument array has one element, matching the single index read by
            ' OnBeginhwsGetSystemRules.
            MyBase.InvokeAsync(Me.onBeginhwsGetSystemRulesDelegate, New Object() {SessionID}, Me.onEndhwsGetSystemRulesDelegate, Me.onhwsGetSystemRulesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Fifteen arguments, all sent as text, including the Has* flags, the times, the delay and
        ''' the e-mail list. The proxy performs no validation or conversion, so their format is
        ''' whatever the service accepts. [Operator] is bracketed because Operator is a reserved
        ''' word in Visual Basic.
        ''' </summary>
        Public Function hwsNewSystemFence(ByVal SessionID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewSystemFence
            Return MyBase.Channel.hwsNewSystemFence(SessionID, Fence, [Operator], HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID)
        End Function
        
        ''' <summary>
        ''' The same fifteen values come first, followed by the asynchronous callback and the state
        ''' object that is returned on the IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewSystemFence(ByVal SessionID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewSystemFence
            Return MyBase.Channel.BeginhwsNewSystemFence(SessionID, Fence, [Operator], HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo for the call started by BeginhwsNewSystemFence, or raises that
        ''' call's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewSystemFence(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewSystemFence
            Return MyBase.Channel.EndhwsNewSystemFence(result)
        End Function
        
        ''' <summary>
        ''' Unpacks fifteen positions in the order hwsNewSystemFenceAsync packs them: 0 SessionID, 1
        ''' Fence, 2 Operator, 3 HasWeekdays, up to 14 SeverityID. Adding a parameter means shifting
        ''' every later index here and in the packing array together.
        ''' </summary>
        Private Function OnBeginhwsNewSystemFence(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Fence As String = CType(inValues(1),String)
            ' The brackets let the reserved word Operator serve as a local variable name.
            Dim [Operator] As String = CType(inValues(2),String)
            Dim HasWeekdays As String = CType(inValues(3),String)
            Dim Weekdays As String = CType(inValues(4),String)
            Dim HasTime As String = CType(inValues(5),String)
            Dim TimeIni As String = CType(inValues(6),String)
            Dim TimeEnd As String = CType(inValues(7),String)
            Dim HasDelay As String = CType(inValues(8),String)
            Dim Delay As String = CType(inValues(9),String)
            Dim HasEMails As String = CType(inValues(10),String)
            Dim EMails As String = CType(inValues(11),String)
            Dim AccountID As String = CType(inValues(12),String)
            Dim ReferenceID As String = CType(inValues(13),String)
            ' Index 14 is the last element of the fifteen-element array. A shorter array would
            ' throw IndexOutOfRangeException here.
            Dim SeverityID As String = CType(inValues(14),String)
            Return Me.BeginhwsNewSystemFence(SessionID, Fence, [Operator], HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single ReturnInfo so InvokeAsync can carry it as Results.
        ''' </summary>
        Private Function OnEndhwsNewSystemFence(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewSystemFence(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewSystemFenceCompleted only when a handler is attached. The args carry
        ''' Results together with Error and Cancelled, which must be checked first.
        ''' </summary>
        Private Sub OnhwsNewSystemFenceCompleted(ByVal state As Object)
            If (Not (Me.hwsNewSystemFenceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewSystemFenceCompleted(Me, New hwsNewSystemFenceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub hwsNewSystemFenceAsync(ByVal SessionID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String)
            Me.hwsNewSystemFenceAsync(SessionID, Fence, [Operator], HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The fifteen-element argument array ends at index 14 with SeverityID. userState is not
        ''' part of the array and goes to InvokeAsync separately.
        ''' </summary>
        Public Overloads Sub hwsNewSystemFenceAsync(ByVal SessionID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewSystemFenceDelegate Is Nothing) Then
                Me.onBeginhwsNewSystemFenceDelegate = AddressOf Me.OnBeginhwsNewSystemFence
            End If
            If (Me.onEndhwsNewSystemFenceDelegate Is Nothing) Then
                Me.onEndhwsNewSystemFenceDelegate = AddressOf Me.OnEndhwsNewSystemFence
            End If
            If (Me.onhwsNewSystemFenceCompletedDelegate Is Nothing) Then
                Me.onhwsNewSystemFenceCompletedDelegate = AddressOf Me.OnhwsNewSystemFenceCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsNewSystemFenceDelegate, New Object() {SessionID, Fence, [Operator], HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID}, Me.onEndhwsNewSystemFenceDelegate, Me.onhwsNewSystemFenceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends FenceID and RepositoryID along with the session identifier and blocks until a
        ''' ReturnInfo reply or an exception.
        ''' </summary>
        Public Function hwsNewSystemFenceAttribution(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewSystemFenceAttribution
            Return MyBase.Channel.hwsNewSystemFenceAttribution(SessionID, FenceID, RepositoryID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. The IAsyncResult it returns is the handle that
        ''' EndhwsNewSystemFenceAttribution requires.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewSystemFenceAttribution(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewSystemFenceAttribution
            Return MyBase.Channel.BeginhwsNewSystemFenceAttribution(SessionID, FenceID, RepositoryID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewSystemFenceAttribution(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewSystemFenceAttribution
            Return MyBase.Channel.EndhwsNewSystemFenceAttribution(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is SessionID, 1 is FenceID and 2 is RepositoryID, matching the array built in
        ''' hwsNewSystemFenceAttributionAsync.
        ''' </summary>
        Private Function OnBeginhwsNewSystemFenceAttribution(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim FenceID As String = CType(inValues(1),String)
            Dim RepositoryID As String = CType(inValues(2),String)
            Return Me.BeginhwsNewSystemFenceAttribution(SessionID, FenceID, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter with the same one-element layout as the others.
        ''' </summary>
        Private Function OnEndhwsNewSystemFenceAttribution(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewSystemFenceAttribution(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the posted state into the operation's own Completed args. When no handler is
        ''' subscribed, it does nothing.
        ''' </summary>
        Private Sub OnhwsNewSystemFenceAttributionCompleted(ByVal state As Object)
            If (Not (Me.hwsNewSystemFenceAttributionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewSystemFenceAttributionCompleted(Me, New hwsNewSystemFenceAttributionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub hwsNewSystemFenceAttributionAsync(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String)
            Me.hwsNewSystemFenceAttributionAsync(SessionID, FenceID, RepositoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its three adapters on first use, then packs the three identifiers in the order
        ''' the begin adapter reads them.
        ''' </summary>
        Public Overloads Sub hwsNewSystemFenceAttributionAsync(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewSystemFenceAttributionDelegate Is Nothing) Then
                Me.onBeginhwsNewSystemFenceAttributionDelegate = AddressOf Me.OnBeginhwsNewSystemFenceAttribution
            End If
            If (Me.onEndhwsNewSystemFenceAttributionDelegate Is Nothing) Then
                Me.onEndhwsNewSystemFenceAttributionDelegate = AddressOf Me.OnEndhwsNewSystemFenceAttribution
            End If
            If (Me.onhwsNewSystemFenceAttributionCompletedDelegate Is Nothing) Then
                Me.onhwsNewSystemFenceAttributionCompletedDelegate = AddressOf Me.OnhwsNewSystemFenceAttributionCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsNewSystemFenceAttributionDelegate, New Object() {SessionID, FenceID, RepositoryID}, Me.onEndhwsNewSystemFenceAttributionDelegate, Me.onhwsNewSystemFenceAttributionCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Seven strings. RuleConditions and RuleActions each go over the wire as a single string,
        ''' so any structure inside them is built by the caller, not by this proxy.
        ''' </summary>
        Public Function hwsNewSystemRule(ByVal SessionID As String, ByVal Rule As String, ByVal AccountID As String, ByVal RepositoryID As String, ByVal SeverityID As String, ByVal RuleConditions As String, ByVal RuleActions As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewSystemRule
            Return MyBase.Channel.hwsNewSystemRule(SessionID, Rule, AccountID, RepositoryID, SeverityID, RuleConditions, RuleActions)
        End Function
        
        ''' <summary>
        ''' Same seven values followed by callback and asyncState. Finish with EndhwsNewSystemRule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewSystemRule(ByVal SessionID As String, ByVal Rule As String, ByVal AccountID As String, ByVal RepositoryID As String, ByVal SeverityID As String, ByVal RuleConditions As String, ByVal RuleActions As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewSystemRule
            Return MyBase.Channel.BeginhwsNewSystemRule(SessionID, Rule, AccountID, RepositoryID, SeverityID, RuleConditions, RuleActions, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewSystemRule(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewSystemRule
            Return MyBase.Channel.EndhwsNewSystemRule(result)
        End Function
        
        ''' <summary>
        ''' Seven positions: 0 SessionID, 1 Rule, 2 AccountID, 3 RepositoryID, 4 SeverityID, 5
        ''' RuleConditions, 6 RuleActions. Reordering the parameters of hwsNewSystemRuleAsync
        ''' requires the same change here.
        ''' </summary>
        Private Function OnBeginhwsNewSystemRule(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Rule As String = CType(inValues(1),String)
            Dim AccountID As String = CType(inValues(2),String)
            Dim RepositoryID As String = CType(inValues(3),String)
            Dim SeverityID As String = CType(inValues(4),String)
            Dim RuleConditions As String = CType(inValues(5),String)
            Dim RuleActions As String = CType(inValues(6),String)
            Return Me.BeginhwsNewSystemRule(SessionID, Rule, AccountID, RepositoryID, SeverityID, RuleConditions, RuleActions, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo at index 0 for InvokeAsync's Results.
        ''' </summary>
        Private Function OnEndhwsNewSystemRule(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewSystemRule(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewSystemRuleCompleted with the posted args, passing any error along rather
        ''' than throwing it.
        ''' </summary>
        Private Sub OnhwsNewSystemRuleCompleted(ByVal state As Object)
            If (Not (Me.hwsNewSystemRuleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewSystemRuleCompleted(Me, New hwsNewSystemRuleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub hwsNewSystemRuleAsync(ByVal SessionID As String, ByVal Rule As String, ByVal AccountID As String, ByVal RepositoryID As String, ByVal SeverityID As String, ByVal RuleConditions As String, ByVal RuleActions As String)
            Me.hwsNewSystemRuleAsync(SessionID, Rule, AccountID, RepositoryID, SeverityID, RuleConditions, RuleActions, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily builds and caches the three adapters, then hands the seven-element array and
        ''' userState to InvokeAsync.
        ''' </summary>
        Public Overloads Sub hwsNewSystemRuleAsync(ByVal SessionID As String, ByVal Rule As String, ByVal AccountID As String, ByVal RepositoryID As String, ByVal SeverityID As String, ByVal RuleConditions As String, ByVal RuleActions As String, ByVal userState As Object)
            If (Me.onBeginhwsNewSystemRuleDelegate Is Nothing) Then
                Me.onBeginhwsNewSystemRuleDelegate = AddressOf Me.OnBeginhwsNewSystemRule
            End If
            If (Me.onEndhwsNewSystemRuleDelegate Is Nothing) Then
                Me.onEndhwsNewSystemRuleDelegate = AddressOf Me.OnEndhwsNewSystemRule
            End If
            If (Me.onhwsNewSystemRuleCompletedDelegate Is Nothing) Then
                Me.onhwsNewSystemRuleCompletedDelegate = AddressOf Me.OnhwsNewSystemRuleCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsNewSystemRuleDelegate, New Object() {SessionID, Rule, AccountID, RepositoryID, SeverityID, RuleConditions, RuleActions}, Me.onEndhwsNewSystemRuleDelegate, Me.onhwsNewSystemRuleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same values as hwsNewSystemFence, with FenceID inserted as the second argument: sixteen
        ''' strings in all, forwarded unchanged to the channel.
        ''' </summary>
        Public Function hwsSetSystemFence(ByVal SessionID As String, ByVal FenceID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetSystemFence
            Return MyBase.Channel.hwsSetSystemFence(SessionID, FenceID, Fence, [Operator], HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID)
        End Function
        
        ''' <summary>
        ''' Sixteen values plus callback and asyncState. The order must match the service contract
        ''' exactly, because every parameter is a String and a misplaced one still compiles.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetSystemFence(ByVal SessionID As String, ByVal FenceID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetSystemFence
            Return MyBase.Channel.BeginhwsSetSystemFence(SessionID, FenceID, Fence, [Operator], HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo for a call started by BeginhwsSetSystemFence.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetSystemFence(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetSystemFence
            Return MyBase.Channel.EndhwsSetSystemFence(result)
        End Function
        
        ''' <summary>
        ''' FenceID at index 1 shifts every later field by one compared with
        ''' OnBeginhwsNewSystemFence. For example, Fence moves from 1 to 2, Operator from 2 to 3 and
        ''' SeverityID from 14 to 15, so copying index code between the two adapters would silently
        ''' misassign values.
        ''' </summary>
        Private Function OnBeginhwsSetSystemFence(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim FenceID As String = CType(inValues(1),String)
            Dim Fence As String = CType(inValues(2),String)
            Dim [Operator] As String = CType(inValues(3),String)
            Dim HasWeekdays As String = CType(inValues(4),String)
            Dim Weekdays As String = CType(inValues(5),String)
            Dim HasTime As String = CType(inValues(6),String)
            Dim TimeIni As String = CType(inValues(7),String)
            Dim TimeEnd As String = CType(inValues(8),String)
            Dim HasDelay As String = CType(inValues(9),String)
            Dim Delay As String = CType(inValues(10),String)
            Dim HasEMails As String = CType(inValues(11),String)
            Dim EMails As String = CType(inValues(12),String)
            Dim AccountID As String = CType(inValues(13),String)
            Dim ReferenceID As String = CType(inValues(14),String)
            ' Index 15 is the last element of the sixteen-element array built in
            ' hwsSetSystemFenceAsync.
            Dim SeverityID As String = CType(inValues(15),String)
            Return Me.BeginhwsSetSystemFence(SessionID, FenceID, Fence, [Operator], HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter: the ReturnInfo is placed at index 0.
        ''' </summary>
        Private Function OnEndhwsSetSystemFence(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetSystemFence(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetSystemFenceCompleted only when a handler is attached. Error and Cancelled
        ''' are forwarded for the handler to check.
        ''' </summary>
        Private Sub OnhwsSetSystemFenceCompleted(ByVal state As Object)
            If (Not (Me.hwsSetSystemFenceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetSystemFenceCompleted(Me, New hwsSetSystemFenceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub hwsSetSystemFenceAsync(ByVal SessionID As String, ByVal FenceID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String)
            Me.hwsSetSystemFenceAsync(SessionID, FenceID, Fence, [Operator], HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sixteen-element packing; the order must mirror the indexes in OnBeginhwsSetSystemFence.
        ''' </summary>
        Public Overloads Sub hwsSetSystemFenceAsync(ByVal SessionID As String, ByVal FenceID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetSystemFenceDelegate Is Nothing) Then
                Me.onBeginhwsSetSystemFenceDelegate = AddressOf Me.OnBeginhwsSetSystemFence
            End If
            If (Me.onEndhwsSetSystemFenceDelegate Is Nothing) Then
                Me.onEndhwsSetSystemFenceDelegate = AddressOf Me.OnEndhwsSetSystemFence
            End If
            If (Me.onhwsSetSystemFenceCompletedDelegate Is Nothing) Then
                Me.onhwsSetSystemFenceCompletedDelegate = AddressOf Me.OnhwsSetSystemFenceCompleted
            End If
            ' Delegates are reused from the fields after the first call; only the array and
            ' userState vary per call.
            MyBase.InvokeAsync(Me.onBeginhwsSetSystemFenceDelegate, New Object() {SessionID, FenceID, Fence, [Operator], HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID}, Me.onEndhwsSetSystemFenceDelegate, Me.onhwsSetSystemFenceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends UnitID and CameraID with the session identifier and blocks until a ReturnInfo
        ''' arrives or the channel throws.
        ''' </summary>
        Public Function hwsDelUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelUnitCamera
            Return MyBase.Channel.hwsDelUnitCamera(SessionID, UnitID, CameraID)
        End Function
        
        ''' <summary>
        ''' Starts the call without waiting; pair it with exactly one EndhwsDelUnitCamera on the
        ''' returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelUnitCamera
            Return MyBase.Channel.BeginhwsDelUnitCamera(SessionID, UnitID, CameraID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the reply's ReturnInfo, or raises the error recorded for the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelUnitCamera(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelUnitCamera
            Return MyBase.Channel.EndhwsDelUnitCamera(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter: index 0 is SessionID, 1 is UnitID and 2 is CameraID, unpacked with
        ''' explicit casts under Option Strict On.
        ''' </summary>
        Private Function OnBeginhwsDelUnitCamera(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Dim CameraID As String = CType(inValues(2),String)
            Return Me.BeginhwsDelUnitCamera(SessionID, UnitID, CameraID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the ReturnInfo at index 0, the same layout every end adapter here uses.
        ''' </summary>
        Private Function OnEndhwsDelUnitCamera(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelUnitCamera(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
