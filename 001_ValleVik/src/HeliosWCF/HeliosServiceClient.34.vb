' Client-side proxy methods for a WCF service contract, with each operation exposed in up to three
' ways. The synchronous method and the Begin/End pair pass their arguments straight to the
' ClientBase channel. The event-based Async method gives ClientBase.InvokeAsync three delegates:
' OnBegin turns a positional Object array back into typed arguments and calls Begin, OnEnd calls
' End and wraps the ReturnInfo in a one-element array, and OnCompleted raises the Completed event.
' Each delegate is cached in a per-operation field on first use, and each Async method's argument
' order must match the indices its OnBegin reads.
Option Strict On
Option Explicit On

Imports System.ServiceModel


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Convenience overload that starts the call with no user state. Completion still arrives
        ''' through the event-based path, so the result cannot be matched to a caller-supplied
        ''' token.
        ''' </summary>
        Public Sub hwsGetEmbeddedRoutesAsync(ByVal SessionID As String)
            Me.hwsGetEmbeddedRoutesAsync(SessionID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Starts the embedded-routes request without blocking. InvokeAsync later runs the begin
        ''' delegate, then the end delegate, then the completion delegate, in that order. The user
        ''' state travels unchanged to the completed event arguments, so a caller that starts
        ''' several requests can use it to tell the replies apart.
        ''' </summary>
        Public Sub hwsGetEmbeddedRoutesAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Each of the three delegate fields is created only when it is still Nothing. The
            ' first Async call allocates them, and every later call on the same client reuses the
            ' same instances.
            If (Me.onBeginhwsGetEmbeddedRoutesDelegate Is Nothing) Then
                Me.onBeginhwsGetEmbeddedRoutesDelegate = AddressOf Me.OnBeginhwsGetEmbeddedRoutes
            End If
            If (Me.onEndhwsGetEmbeddedRoutesDelegate Is Nothing) Then
                Me.onEndhwsGetEmbeddedRoutesDelegate = AddressOf Me.OnEndhwsGetEmbeddedRoutes
            End If
            If (Me.onhwsGetEmbeddedRoutesCompletedDelegate Is Nothing) Then
                Me.onhwsGetEmbeddedRoutesCompletedDelegate = AddressOf Me.OnhwsGetEmbeddedRoutesCompleted
            End If
            ' The single-element array holds the only argument, SessionID, at index 0. The begin
            ' handler must read that index when it rebuilds the typed call.
            Me.InvokeAsync(Me.onBeginhwsGetEmbeddedRoutesDelegate, New Object() {SessionID}, Me.onEndhwsGetEmbeddedRoutesDelegate, Me.onhwsGetEmbeddedRoutesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: the calling thread waits until the service replies. A communication or
        ''' fault error surfaces here as an exception rather than as an error value.
        ''' </summary>
        Public Function hwsGetSchedulesByDate(ByVal SessionID As String, ByVal ScheduleDate As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSchedulesByDate
            Return MyBase.Channel.hwsGetSchedulesByDate(SessionID, ScheduleDate)
        End Function
        
        ''' <summary>
        ''' Hidden from basic IntelliSense listings because callers are expected to use the
        ''' synchronous or event-based forms. This starts the request on the channel and returns the
        ''' IAsyncResult that must later be passed to the matching End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSchedulesByDate(ByVal SessionID As String, ByVal ScheduleDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSchedulesByDate
            Return MyBase.Channel.BeginhwsGetSchedulesByDate(SessionID, ScheduleDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call begun with BeginhwsGetSchedulesByDate and returns its ReturnInfo.
        ''' Following the Begin/End pattern, any exception raised while the call was in flight is
        ''' rethrown from this call, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSchedulesByDate(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSchedulesByDate
            Return MyBase.Channel.EndhwsGetSchedulesByDate(result)
        End Function
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls with the packed argument array. Index 0 is the session
        ''' and index 1 is the date, matching the order built in hwsGetSchedulesByDateAsync. A
        ''' mismatch would not fail to compile, because both values are String; the values would
        ''' simply be swapped.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesByDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String
            SessionID = CType(inValues(0),String)
            Dim ScheduleDate As String
            ScheduleDate = CType(inValues(1),String)
            Return Me.BeginhwsGetSchedulesByDate(SessionID, ScheduleDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync once the request finishes. If End throws, InvokeAsync records the
        ''' exception as the completion error instead of returning results, so this wrapper does no
        ''' error handling of its own.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesByDate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetSchedulesByDate(result)
            ' InvokeAsync carries results as an Object array. The single ReturnInfo therefore goes
            ' at index 0, which is where the typed completed-event arguments receive it from
            ' e.Results.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync posts completion, through the synchronization context captured
        ''' when the call started. In a UI application the event therefore arrives on the thread
        ''' that started the request.
        ''' </summary>
        Private Sub OnhwsGetSchedulesByDateCompleted(ByVal state As Object)
            ' With no handler attached, the args object is never built and the reply is discarded
            ' without notice.
            If (Not (Me.hwsGetSchedulesByDateCompletedEvent) Is Nothing) Then
                ' The state InvokeAsync passes to this callback is its own completion args type.
                ' The explicit cast is needed under Option Strict because the parameter is typed
                ' as Object.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on unchanged. Handlers should check
                ' Error before reading the result, because Results is not filled when End failed.
                RaiseEvent hwsGetSchedulesByDateCompleted(Me, New hwsGetSchedulesByDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the by-date call with a null user state, delegating to the full overload.
        ''' </summary>
        Public Sub hwsGetSchedulesByDateAsync(ByVal SessionID As String, ByVal ScheduleDate As String)
            Me.hwsGetSchedulesByDateAsync(SessionID, ScheduleDate, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based form of hwsGetSchedulesByDate: it returns at once, and the outcome is
        ''' delivered later through hwsGetSchedulesByDateCompleted.
        ''' </summary>
        Public Sub hwsGetSchedulesByDateAsync(ByVal SessionID As String, ByVal ScheduleDate As String, ByVal userState As Object)
            ' The begin, end and completed delegates are created lazily and kept for later calls
            ' on this client instance.
            If (Me.onBeginhwsGetSchedulesByDateDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesByDateDelegate = AddressOf Me.OnBeginhwsGetSchedulesByDate
            End If
            If (Me.onEndhwsGetSchedulesByDateDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesByDateDelegate = AddressOf Me.OnEndhwsGetSchedulesByDate
            End If
            If (Me.onhwsGetSchedulesByDateCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesByDateCompletedDelegate = AddressOf Me.OnhwsGetSchedulesByDateCompleted
            End If
            ' Packs SessionID and ScheduleDate, in that order, into the array that
            ' OnBeginhwsGetSchedulesByDate unpacks by position.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesByDateDelegate, New Object() {SessionID, ScheduleDate}, Me.onEndhwsGetSchedulesByDateDelegate, Me.onhwsGetSchedulesByDateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous interval query. StartDate and EndDate go to the service as the caller's
        ''' strings, with no parsing or range checking on this side.
        ''' </summary>
        Public Function hwsGetSchedulesByInterval(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSchedulesByInterval
            Return MyBase.Channel.hwsGetSchedulesByInterval(SessionID, StartDate, EndDate)
        End Function
        
        ''' <summary>
        ''' Starts the interval query; the returned IAsyncResult is the token
        ''' EndhwsGetSchedulesByInterval needs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSchedulesByInterval(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSchedulesByInterval
            Return MyBase.Channel.BeginhwsGetSchedulesByInterval(SessionID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the interval query started by the matching Begin call has finished, if it
        ''' has not already, and then returns its ReturnInfo or rethrows its failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSchedulesByInterval(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSchedulesByInterval
            Return MyBase.Channel.EndhwsGetSchedulesByInterval(result)
        End Function
        
        ''' <summary>
        ''' Rebuilds the three typed arguments from the positional array. For example,
        ''' hwsGetSchedulesByIntervalAsync("s", "a", "b") arrives here as {"s", "a", "b"}, giving
        ''' SessionID "s", StartDate "a" and EndDate "b".
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesByInterval(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String
            SessionID = CType(inValues(0),String)
            Dim StartDate As String
            StartDate = CType(inValues(1),String)
            Dim EndDate As String
            EndDate = CType(inValues(2),String)
            ' The callback and asyncState come from InvokeAsync, not from the user, and are passed
            ' on so it can drive the end and completion steps.
            Return Me.BeginhwsGetSchedulesByInterval(SessionID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Bridges the typed End result into the Object array form that InvokeAsync stores in its
        ''' completion args.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesByInterval(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetSchedulesByInterval(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetSchedulesByIntervalCompleted only when a handler is attached, translating
        ''' the generic completion state into the interval-specific event arguments.
        ''' </summary>
        Private Sub OnhwsGetSchedulesByIntervalCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesByIntervalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesByIntervalCompleted(Me, New hwsGetSchedulesByIntervalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the interval query without user state; the completed event will report UserState
        ''' as Nothing.
        ''' </summary>
        Public Sub hwsGetSchedulesByIntervalAsync(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String)
            Me.hwsGetSchedulesByIntervalAsync(SessionID, StartDate, EndDate, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of hwsGetSchedulesByInterval. Its three delegate fields are
        ''' initialised the first time this method runs on a client.
        ''' </summary>
        Public Sub hwsGetSchedulesByIntervalAsync(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSchedulesByIntervalDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesByIntervalDelegate = AddressOf Me.OnBeginhwsGetSchedulesByInterval
            End If
            If (Me.onEndhwsGetSchedulesByIntervalDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesByIntervalDelegate = AddressOf Me.OnEndhwsGetSchedulesByInterval
            End If
            If (Me.onhwsGetSchedulesByIntervalCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesByIntervalCompletedDelegate = AddressOf Me.OnhwsGetSchedulesByIntervalCompleted
            End If
            ' The array order {SessionID, StartDate, EndDate} fixes indices 0 to 2 read by
            ' OnBeginhwsGetSchedulesByInterval.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesByIntervalDelegate, New Object() {SessionID, StartDate, EndDate}, Me.onEndhwsGetSchedulesByIntervalDelegate, Me.onhwsGetSchedulesByIntervalCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous lookup of one schedule item. ScheduleID and Sequence are both passed as
        ''' strings exactly as given.
        ''' </summary>
        Public Function hwsGetScheduleItem(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetScheduleItem
            Return MyBase.Channel.hwsGetScheduleItem(SessionID, ScheduleID, Sequence)
        End Function
        
        ''' <summary>
        ''' Begins the schedule-item lookup on the channel without waiting for the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetScheduleItem(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetScheduleItem
            Return MyBase.Channel.BeginhwsGetScheduleItem(SessionID, ScheduleID, Sequence, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the schedule-item lookup and returns its ReturnInfo. It must receive the
        ''' IAsyncResult from BeginhwsGetScheduleItem.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetScheduleItem(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetScheduleItem
            Return MyBase.Channel.EndhwsGetScheduleItem(result)
        End Function
        
        ''' <summary>
        ''' Unpacks session, schedule ID and sequence from indices 0, 1 and 2. All three are String,
        ''' so only the packing order in hwsGetScheduleItemAsync keeps the ID and sequence from
        ''' being swapped.
        ''' </summary>
        Private Function OnBeginhwsGetScheduleItem(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String
            SessionID = CType(inValues(0),String)
            Dim ScheduleID As String
            ScheduleID = CType(inValues(1),String)
            Dim Sequence As String
            Sequence = CType(inValues(2),String)
            ' Forwards to the public Begin method, so the event-based path and the Begin/End path
            ' reach the channel in the same way.
            Return Me.BeginhwsGetScheduleItem(SessionID, ScheduleID, Sequence, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the schedule-item result for InvokeAsync; an exception from End becomes the
        ''' completion error rather than escaping here.
        ''' </summary>
        Private Function OnEndhwsGetScheduleItem(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetScheduleItem(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Delivers the schedule-item reply, along with any error, cancellation flag and user
        ''' state, to subscribers of hwsGetScheduleItemCompleted.
        ''' </summary>
        Private Sub OnhwsGetScheduleItemCompleted(ByVal state As Object)
            If (Not (Me.hwsGetScheduleItemCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetScheduleItemCompleted(Me, New hwsGetScheduleItemCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the schedule-item lookup with no user state by calling the four-argument
        ''' overload.
        ''' </summary>
        Public Sub hwsGetScheduleItemAsync(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String)
            Me.hwsGetScheduleItemAsync(SessionID, ScheduleID, Sequence, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Starts the schedule-item lookup and returns immediately; the reply is raised later as
        ''' hwsGetScheduleItemCompleted.
        ''' </summary>
        Public Sub hwsGetScheduleItemAsync(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal userState As Object)
            If (Me.onBeginhwsGetScheduleItemDelegate Is Nothing) Then
                Me.onBeginhwsGetScheduleItemDelegate = AddressOf Me.OnBeginhwsGetScheduleItem
            End If
            If (Me.onEndhwsGetScheduleItemDelegate Is Nothing) Then
                Me.onEndhwsGetScheduleItemDelegate = AddressOf Me.OnEndhwsGetScheduleItem
            End If
            If (Me.onhwsGetScheduleItemCompletedDelegate Is Nothing) Then
                Me.onhwsGetScheduleItemCompletedDelegate = AddressOf Me.OnhwsGetScheduleItemCompleted
            End If
            ' Argument order {SessionID, ScheduleID, Sequence} matches indices 0, 1 and 2 in
            ' OnBeginhwsGetScheduleItem.
            Me.InvokeAsync(Me.onBeginhwsGetScheduleItemDelegate, New Object() {SessionID, ScheduleID, Sequence}, Me.onEndhwsGetScheduleItemDelegate, Me.onhwsGetScheduleItemCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous request keyed by session and a date string, returning a ReturnInfo like the
        ''' other operations.
        ''' </summary>
        Public Function hwsGetSchedulesListByDate(ByVal SessionID As String, ByVal ScheduleDate As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSchedulesListByDate
            Return MyBase.Channel.hwsGetSchedulesListByDate(SessionID, ScheduleDate)
        End Function
        
        ''' <summary>
        ''' Begin half of the list-by-date call; pair each result with EndhwsGetSchedulesListByDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSchedulesListByDate(ByVal SessionID As String, ByVal ScheduleDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSchedulesListByDate
            Return MyBase.Channel.BeginhwsGetSchedulesListByDate(SessionID, ScheduleDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the list-by-date call and returns its ReturnInfo, rethrowing any failure recorded
        ''' while it was in flight.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSchedulesListByDate(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSchedulesListByDate
            Return MyBase.Channel.EndhwsGetSchedulesListByDate(result)
        End Function
        
        ''' <summary>
        ''' Positional unpacking for the list-by-date call: index 0 is the session and index 1 is
        ''' the date, as packed by hwsGetSchedulesListByDateAsync.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesListByDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String
            SessionID = CType(inValues(0),String)
            Dim ScheduleDate As String
            ScheduleDate = CType(inValues(1),String)
            Return Me.BeginhwsGetSchedulesListByDate(SessionID, ScheduleDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the list-by-date ReturnInfo as the only element of the results array.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesListByDate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetSchedulesListByDate(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips building event arguments when hwsGetSchedulesListByDateCompleted has no
        ''' subscribers.
        ''' </summary>
        Private Sub OnhwsGetSchedulesListByDateCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesListByDateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesListByDateCompleted(Me, New hwsGetSchedulesListByDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state for the list-by-date call.
        ''' </summary>
        Public Sub hwsGetSchedulesListByDateAsync(ByVal SessionID As String, ByVal ScheduleDate As String)
            Me.hwsGetSchedulesListByDateAsync(SessionID, ScheduleDate, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based list-by-date call. Repeated calls reuse the cached delegates, so only the
        ''' first call creates them.
        ''' </summary>
        Public Sub hwsGetSchedulesListByDateAsync(ByVal SessionID As String, ByVal ScheduleDate As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSchedulesListByDateDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesListByDateDelegate = AddressOf Me.OnBeginhwsGetSchedulesListByDate
            End If
            If (Me.onEndhwsGetSchedulesListByDateDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesListByDateDelegate = AddressOf Me.OnEndhwsGetSchedulesListByDate
            End If
            If (Me.onhwsGetSchedulesListByDateCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesListByDateCompletedDelegate = AddressOf Me.OnhwsGetSchedulesListByDateCompleted
            End If
            ' SessionID is packed before ScheduleDate, the order OnBeginhwsGetSchedulesListByDate
            ' expects.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesListByDateDelegate, New Object() {SessionID, ScheduleDate}, Me.onEndhwsGetSchedulesListByDateDelegate, Me.onhwsGetSchedulesListByDateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous report request with four string arguments, sent in the order session,
        ''' reference, start and end.
        ''' </summary>
        Public Function hwsGetSchedulesReferenceReport(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSchedulesReferenceReport
            Return MyBase.Channel.hwsGetSchedulesReferenceReport(SessionID, ReferenceID, StartDate, EndDate)
        End Function
        
        ''' <summary>
        ''' Starts the reference report request, passing the caller's callback and state straight to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSchedulesReferenceReport(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSchedulesReferenceReport
            Return MyBase.Channel.BeginhwsGetSchedulesReferenceReport(SessionID, ReferenceID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the reference report's ReturnInfo once the call begun by the matching Begin
        ''' method completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSchedulesReferenceReport(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSchedulesReferenceReport
            Return MyBase.Channel.EndhwsGetSchedulesReferenceReport(result)
        End Function
        
        ''' <summary>
        ''' Reads four positional values. For hwsGetSchedulesReferenceReportAsync("s", "r", "a",
        ''' "b"), index 1 gives ReferenceID "r", and indices 2 and 3 give StartDate "a" and EndDate
        ''' "b".
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesReferenceReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String
            SessionID = CType(inValues(0),String)
            Dim ReferenceID As String
            ReferenceID = CType(inValues(1),String)
            Dim StartDate As String
            StartDate = CType(inValues(2),String)
            Dim EndDate As String
            EndDate = CType(inValues(3),String)
            ' Reaches the channel through the public Begin method, so any change to that method
            ' also affects the event-based path.
            Return Me.BeginhwsGetSchedulesReferenceReport(SessionID, ReferenceID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the reference report ReturnInfo into the one-element array that InvokeAsync
        ''' hands back as Results.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesReferenceReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetSchedulesReferenceReport(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the reference report completion event; handlers receive the same UserState object
        ''' the caller passed to the Async overload.
        ''' </summary>
        Private Sub OnhwsGetSchedulesReferenceReportCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesReferenceReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesReferenceReportCompleted(Me, New hwsGetSchedulesReferenceReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the reference report with a null user state.
        ''' </summary>
        Public Sub hwsGetSchedulesReferenceReportAsync(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String)
            Me.hwsGetSchedulesReferenceReportAsync(SessionID, ReferenceID, StartDate, EndDate, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Non-blocking reference report. Its three delegates are created once per client and
        ''' reused afterwards.
        ''' </summary>
        Public Sub hwsGetSchedulesReferenceReportAsync(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSchedulesReferenceReportDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesReferenceReportDelegate = AddressOf Me.OnBeginhwsGetSchedulesReferenceReport
            End If
            If (Me.onEndhwsGetSchedulesReferenceReportDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesReferenceReportDelegate = AddressOf Me.OnEndhwsGetSchedulesReferenceReport
            End If
            If (Me.onhwsGetSchedulesReferenceReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesReferenceReportCompletedDelegate = AddressOf Me.OnhwsGetSchedulesReferenceReportCompleted
            End If
            ' The four arguments are packed in the same order the begin handler reads them, from
            ' index 0 to index 3.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesReferenceReportDelegate, New Object() {SessionID, ReferenceID, StartDate, EndDate}, Me.onEndhwsGetSchedulesReferenceReportDelegate, Me.onhwsGetSchedulesReferenceReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous statistics request over a start and end date string pair.
        ''' </summary>
        Public Function hwsGetSchedulesReferencesStatistics(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSchedulesReferencesStatistics
            Return MyBase.Channel.hwsGetSchedulesReferencesStatistics(SessionID, StartDate, EndDate)
        End Function
        
        ''' <summary>
        ''' Begins the statistics request; the returned IAsyncResult must be passed to
        ''' EndhwsGetSchedulesReferencesStatistics.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSchedulesReferencesStatistics(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSchedulesReferencesStatistics
            Return MyBase.Channel.BeginhwsGetSchedulesReferencesStatistics(SessionID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the statistics request and returns its ReturnInfo, or rethrows the error
        ''' recorded during the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSchedulesReferencesStatistics(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSchedulesReferencesStatistics
            Return MyBase.Channel.EndhwsGetSchedulesReferencesStatistics(result)
        End Function
        
        ''' <summary>
        ''' Unpacks session, start and end from indices 0 to 2, mirroring the array built in the
        ''' matching Async method.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesReferencesStatistics(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String
            SessionID = CType(inValues(0),String)
            Dim StartDate As String
            StartDate = CType(inValues(1),String)
            Dim EndDate As String
            EndDate = CType(inValues(2),String)
            Return Me.BeginhwsGetSchedulesReferencesStatistics(SessionID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the statistics result for InvokeAsync's Object-array results slot.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesReferencesStatistics(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetSchedulesReferencesStatistics(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the statistics completion event when a handler is subscribed; with no handler the
        ''' outcome, including any error, is discarded.
        ''' </summary>
        Private Sub OnhwsGetSchedulesReferencesStatisticsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesReferencesStatisticsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesReferencesStatisticsCompleted(Me, New hwsGetSchedulesReferencesStatisticsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the statistics request without user state.
        ''' </summary>
        Public Sub hwsGetSchedulesReferencesStatisticsAsync(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String)
            Me.hwsGetSchedulesReferencesStatisticsAsync(SessionID, StartDate, EndDate, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based statistics request that returns immediately and reports through
        ''' hwsGetSchedulesReferencesStatisticsCompleted.
        ''' </summary>
        Public Sub hwsGetSchedulesReferencesStatisticsAsync(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSchedulesReferencesStatisticsDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesReferencesStatisticsDelegate = AddressOf Me.OnBeginhwsGetSchedulesReferencesStatistics
            End If
            If (Me.onEndhwsGetSchedulesReferencesStatisticsDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesReferencesStatisticsDelegate = AddressOf Me.OnEndhwsGetSchedulesReferencesStatistics
            End If
            If (Me.onhwsGetSchedulesReferencesStatisticsCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesReferencesStatisticsCompletedDelegate = AddressOf Me.OnhwsGetSchedulesReferencesStatisticsCompleted
            End If
            ' Packs {SessionID, StartDate, EndDate} to match the indices in
            ' OnBeginhwsGetSchedulesReferencesStatistics.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesReferencesStatisticsDelegate, New Object() {SessionID, StartDate, EndDate}, Me.onEndhwsGetSchedulesReferencesStatisticsDelegate, Me.onhwsGetSchedulesReferencesStatisticsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous variant of the statistics request that also sends RoutesList as a single
        ''' string. This client does not split or validate its contents.
        ''' </summary>
        Public Function hwsGetSchedulesReferencesStatistics2(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal RoutesList As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSchedulesReferencesStatistics2
            Return MyBase.Channel.hwsGetSchedulesReferencesStatistics2(SessionID, StartDate, EndDate, RoutesList)
        End Function
        
        ''' <summary>
        ''' Begins the routes-filtered statistics request on the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSchedulesReferencesStatistics2(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal RoutesList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSchedulesReferencesStatistics2
            Return MyBase.Channel.BeginhwsGetSchedulesReferencesStatistics2(SessionID, StartDate, EndDate, RoutesList, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the routes-filtered statistics request and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSchedulesReferencesStatistics2(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSchedulesReferencesStatistics2
            Return MyBase.Channel.EndhwsGetSchedulesReferencesStatistics2(result)
        End Function
        
        ''' <summary>
        ''' Reads the four positional values. RoutesList is at index 3, after the two dates, and is
        ''' passed through as one string.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesReferencesStatistics2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String
            SessionID = CType(inValues(0),String)
            Dim StartDate As String
            StartDate = CType(inValues(1),String)
            Dim EndDate As String
            EndDate = CType(inValues(2),String)
            Dim RoutesList As String
            ' All four casts must succeed before Begin is called. The array built by the matching
            ' Async method always holds exactly four entries.
            RoutesList = CType(inValues(3),String)
            Return Me.BeginhwsGetSchedulesReferencesStatistics2(SessionID, StartDate, EndDate, RoutesList, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the routes-filtered statistics result at index 0 of the results array.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesReferencesStatistics2(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetSchedulesReferencesStatistics2(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Translates the generic completion state into
        ''' hwsGetSchedulesReferencesStatistics2CompletedEventArgs and raises the event for any
        ''' subscribers.
        ''' </summary>
        Private Sub OnhwsGetSchedulesReferencesStatistics2Completed(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesReferencesStatistics2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesReferencesStatistics2Completed(Me, New hwsGetSchedulesReferencesStatistics2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the routes-filtered statistics request with no user state.
        ''' </summary>
        Public Sub hwsGetSchedulesReferencesStatistics2Async(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal RoutesList As String)
            Me.hwsGetSchedulesReferencesStatistics2Async(SessionID, StartDate, EndDate, RoutesList, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Non-blocking routes-filtered statistics request; the first call on a client creates the
        ''' three delegates and later calls reuse them.
        ''' </summary>
        Public Sub hwsGetSchedulesReferencesStatistics2Async(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal RoutesList As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSchedulesReferencesStatistics2Delegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesReferencesStatistics2Delegate = AddressOf Me.OnBeginhwsGetSchedulesReferencesStatistics2
            End If
            If (Me.onEndhwsGetSchedulesReferencesStatistics2Delegate Is Nothing) Then
                Me.onEndhwsGetSchedulesReferencesStatistics2Delegate = AddressOf Me.OnEndhwsGetSchedulesReferencesStatistics2
            End If
            If (Me.onhwsGetSchedulesReferencesStatistics2CompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesReferencesStatistics2CompletedDelegate = AddressOf Me.OnhwsGetSchedulesReferencesStatistics2Completed
            End If
            ' The packing order {SessionID, StartDate, EndDate, RoutesList} must stay in step with
            ' indices 0 to 3 in OnBeginhwsGetSchedulesReferencesStatistics2.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesReferencesStatistics2Delegate, New Object() {SessionID, StartDate, EndDate, RoutesList}, Me.onEndhwsGetSchedulesReferencesStatistics2Delegate, Me.onhwsGetSchedulesReferencesStatistics2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous yearly statistics request. Year is sent as a string, so no numeric check
        ''' happens on this side.
        ''' </summary>
        Public Function hwsGetSchedulesStatisticsYear(ByVal SessionID As String, ByVal Year As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSchedulesStatisticsYear
            Return MyBase.Channel.hwsGetSchedulesStatisticsYear(SessionID, Year)
        End Function
        
        ''' <summary>
        ''' Begins the yearly statistics request; the returned IAsyncResult is needed by
        ''' EndhwsGetSchedulesStatisticsYear.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSchedulesStatisticsYear(ByVal SessionID As String, ByVal Year As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSchedulesStatisticsYear
            Return MyBase.Channel.BeginhwsGetSchedulesStatisticsYear(SessionID, Year, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the yearly statistics request and returns its ReturnInfo, rethrowing any
        ''' failure from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSchedulesStatisticsYear(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSchedulesStatisticsYear
            Return MyBase.Channel.EndhwsGetSchedulesStatisticsYear(result)
        End Function
        
        ''' <summary>
        ''' Rebuilds the yearly request from the positional array: index 0 is the session and index
        ''' 1 is the year.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesStatisticsYear(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String
            SessionID = CType(inValues(0),String)
            Dim Year As String
            Year = CType(inValues(1),String)
            Return Me.BeginhwsGetSchedulesStatisticsYear(SessionID, Year, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the yearly statistics ReturnInfo as the only element of the array InvokeAsync
        ''' expects from an end delegate.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesStatisticsYear(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetSchedulesStatisticsYear(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
