' Passes Helios schedule-delay and reference operations from client code to a WCF channel,
' offering three calling styles for each operation. The synchronous methods and the Begin/End
' pairs hand their arguments straight to MyBase.Channel and return its ReturnInfo. The event-based
' Async methods take a different route. They pack the arguments into an object array and give
' ClientBase.InvokeAsync three delegates cached in per-instance fields. The OnBegin method unpacks
' the array by position and calls Begin. The OnEnd method calls End and wraps the ReturnInfo in a
' one-element array. The On...Completed method turns the outcome into that operation's Completed
' event. The array order in each Async method must match the indexes its OnBegin reads.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesDelaysStatisticsAsync(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' The three delegates are created on the first Async call and kept in fields, so later
            ' calls on the same client reuse them instead of building new ones. The Nothing check
            ' is the only guard, so once a field is set it stays set for the life of the client.
            If (Me.onBeginhwsGetSchedulesDelaysStatisticsDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesDelaysStatisticsDelegate = AddressOf Me.OnBeginhwsGetSchedulesDelaysStatistics
            End If
            If (Me.onEndhwsGetSchedulesDelaysStatisticsDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesDelaysStatisticsDelegate = AddressOf Me.OnEndhwsGetSchedulesDelaysStatistics
            End If
            If (Me.onhwsGetSchedulesDelaysStatisticsCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesDelaysStatisticsCompletedDelegate = AddressOf Me.OnhwsGetSchedulesDelaysStatisticsCompleted
            End If
            ' InvokeAsync returns at once and the request proceeds in the background. Its outcome
            ' arrives later through the completed delegate, and userState is carried along
            ' unchanged so a handler can tell which call finished. The array holds SessionID,
            ' StartDate and EndDate in that order, which is the order the matching OnBegin method
            ' reads by index.
            MyBase.InvokeAsync(Me.onBeginhwsGetSchedulesDelaysStatisticsDelegate, New Object() {SessionID, StartDate, EndDate}, Me.onEndhwsGetSchedulesDelaysStatisticsDelegate, Me.onhwsGetSchedulesDelaysStatisticsCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetSchedulesDepartureDelayReasons(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSchedulesDepartureDelayReasons
            ' Blocking call: the calling thread waits until the service replies. A communication
            ' failure or service fault is thrown here as an exception rather than being reported
            ' inside ReturnInfo.
            Return MyBase.Channel.hwsGetSchedulesDepartureDelayReasons(SessionID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSchedulesDepartureDelayReasons(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSchedulesDepartureDelayReasons
            ' Begin half of the asynchronous pattern. It returns an IAsyncResult immediately, runs
            ' callback when the reply arrives, and exposes asyncState on that result. Each Begin
            ' call needs one matching End call with the same IAsyncResult to obtain the data.
            Return MyBase.Channel.BeginhwsGetSchedulesDepartureDelayReasons(SessionID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSchedulesDepartureDelayReasons(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSchedulesDepartureDelayReasons
            ' Must receive the IAsyncResult from the matching Begin call. If the reply has not
            ' arrived yet, this call blocks until it does, and a failed request throws here
            ' instead of returning.
            Return MyBase.Channel.EndhwsGetSchedulesDepartureDelayReasons(result)
        End Function
        
        ''' <summary>
        ''' Adapts InvokeAsync's generic begin signature, which supplies the arguments as an object
        ''' array, to the typed Begin method. Index 0 is the only slot this operation reads, so the
        ''' array built in its Async method holds just SessionID.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesDepartureDelayReasons(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetSchedulesDepartureDelayReasons(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Adapts InvokeAsync's end step. The single ReturnInfo is boxed into a one-element array
        ''' because InvokeAsync carries results as Object(). That same array later appears as
        ''' e.Results in the completed handler, with the ReturnInfo at index 0.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesDepartureDelayReasons(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetSchedulesDepartureDelayReasons(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs once the call has finished. The state argument is the InvokeAsyncCompletedEventArgs
        ''' built by InvokeAsync, carrying the results array, any error, the cancelled flag and the
        ''' caller's userState.
        ''' </summary>
        Private Sub OnhwsGetSchedulesDepartureDelayReasonsCompleted(ByVal state As Object)
            ' VB creates the hidden backing field
            ' hwsGetSchedulesDepartureDelayReasonsCompletedEvent for the event, and it is Nothing
            ' while no handler is attached. In that case the outcome, including any error, is not
            ' reported anywhere, so attach a handler before calling the Async method.
            If (Not (Me.hwsGetSchedulesDepartureDelayReasonsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied through unchanged. A handler
                ' should therefore look at Error before relying on the ReturnInfo in the results.
                RaiseEvent hwsGetSchedulesDepartureDelayReasonsCompleted(Me, New hwsGetSchedulesDepartureDelayReasonsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesDepartureDelayReasonsAsync(ByVal SessionID As String)
            ' Convenience overload that passes Nothing as userState. With several calls of this
            ' operation in flight, their completed events cannot be told apart by state.
            Me.hwsGetSchedulesDepartureDelayReasonsAsync(SessionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesDepartureDelayReasonsAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Same lazy setup as the other Async methods, but these three fields belong to this
            ' operation alone, so each operation keeps its own set of delegates.
            If (Me.onBeginhwsGetSchedulesDepartureDelayReasonsDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesDepartureDelayReasonsDelegate = AddressOf Me.OnBeginhwsGetSchedulesDepartureDelayReasons
            End If
            If (Me.onEndhwsGetSchedulesDepartureDelayReasonsDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesDepartureDelayReasonsDelegate = AddressOf Me.OnEndhwsGetSchedulesDepartureDelayReasons
            End If
            If (Me.onhwsGetSchedulesDepartureDelayReasonsCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesDepartureDelayReasonsCompletedDelegate = AddressOf Me.OnhwsGetSchedulesDepartureDelayReasonsCompleted
            End If
            ' Only SessionID goes into the array, matching
            ' OnBeginhwsGetSchedulesDepartureDelayReasons, which reads index 0 and nothing else.
            MyBase.InvokeAsync(Me.onBeginhwsGetSchedulesDepartureDelayReasonsDelegate, New Object() {SessionID}, Me.onEndhwsGetSchedulesDepartureDelayReasonsDelegate, Me.onhwsGetSchedulesDepartureDelayReasonsCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetSchedulesDepartureDelays(ByVal SessionID As String, ByVal DepartureDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSchedulesDepartureDelays
            ' The four strings are passed unchanged. The client does no parsing or checking of
            ' StartDate and EndDate, so any format problem is left for the service to report.
            Return MyBase.Channel.hwsGetSchedulesDepartureDelays(SessionID, DepartureDelayReasonID, StartDate, EndDate)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSchedulesDepartureDelays(ByVal SessionID As String, ByVal DepartureDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSchedulesDepartureDelays
            ' This parameter order is the contract every caller relies on: SessionID,
            ' DepartureDelayReasonID, StartDate, EndDate, then callback and asyncState.
            Return MyBase.Channel.BeginhwsGetSchedulesDepartureDelays(SessionID, DepartureDelayReasonID, StartDate, EndDate, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSchedulesDepartureDelays(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSchedulesDepartureDelays
            ' Returns the ReturnInfo for an IAsyncResult obtained from
            ' BeginhwsGetSchedulesDepartureDelays, blocking if the reply is still pending.
            Return MyBase.Channel.EndhwsGetSchedulesDepartureDelays(result)
        End Function
        
        ''' <summary>
        ''' Unpacks by position. Because all four values are strings, a reordered array would still
        ''' cast without complaint. For the array {s, r, a, b}, index 1 yields r as the reason ID
        ''' and index 2 yields a as the start date. Swapping two entries in the Async method would
        ''' therefore send wrong values with no error on the client side.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesDepartureDelays(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim DepartureDelayReasonID As String = CType(inValues(1),String)
            Dim StartDate As String = CType(inValues(2),String)
            Dim EndDate As String = CType(inValues(3),String)
            Return Me.BeginhwsGetSchedulesDepartureDelays(SessionID, DepartureDelayReasonID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the result exactly as the other OnEnd methods do, so e.Results(0) is where the
        ''' completed event finds the ReturnInfo.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesDepartureDelays(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetSchedulesDepartureDelays(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the base class's completion arguments into this operation's own event-args
        ''' type, which is only done when at least one handler is listening.
        ''' </summary>
        Private Sub OnhwsGetSchedulesDepartureDelaysCompleted(ByVal state As Object)
            ' The hidden backing field of the event is Nothing when there are no subscribers, and
            ' then nothing is raised.
            If (Not (Me.hwsGetSchedulesDepartureDelaysCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesDepartureDelaysCompleted(Me, New hwsGetSchedulesDepartureDelaysCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesDepartureDelaysAsync(ByVal SessionID As String, ByVal DepartureDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String)
            ' Forwards with Nothing as userState, leaving the five-argument overload to do all the
            ' work.
            Me.hwsGetSchedulesDepartureDelaysAsync(SessionID, DepartureDelayReasonID, StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesDepartureDelaysAsync(ByVal SessionID As String, ByVal DepartureDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' Each field is tested separately, so any missing delegate is created without
            ' disturbing the ones already cached.
            If (Me.onBeginhwsGetSchedulesDepartureDelaysDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesDepartureDelaysDelegate = AddressOf Me.OnBeginhwsGetSchedulesDepartureDelays
            End If
            If (Me.onEndhwsGetSchedulesDepartureDelaysDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesDepartureDelaysDelegate = AddressOf Me.OnEndhwsGetSchedulesDepartureDelays
            End If
            If (Me.onhwsGetSchedulesDepartureDelaysCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesDepartureDelaysCompletedDelegate = AddressOf Me.OnhwsGetSchedulesDepartureDelaysCompleted
            End If
            ' The values are stored in the order OnBeginhwsGetSchedulesDepartureDelays reads them:
            ' index 0 SessionID, 1 DepartureDelayReasonID, 2 StartDate, 3 EndDate.
            MyBase.InvokeAsync(Me.onBeginhwsGetSchedulesDepartureDelaysDelegate, New Object() {SessionID, DepartureDelayReasonID, StartDate, EndDate}, Me.onEndhwsGetSchedulesDepartureDelaysDelegate, Me.onhwsGetSchedulesDepartureDelaysCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetSchedulesReferenceDelaysStatistics(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetSchedulesReferenceDelaysStatistics
            ' Same shape as hwsGetSchedulesDepartureDelays, except that the second argument is
            ' ReferenceID instead of a delay reason ID.
            Return MyBase.Channel.hwsGetSchedulesReferenceDelaysStatistics(SessionID, ReferenceID, StartDate, EndDate)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSchedulesReferenceDelaysStatistics(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetSchedulesReferenceDelaysStatistics
            ' The Begin call must be paired with EndhwsGetSchedulesReferenceDelaysStatistics on
            ' the returned IAsyncResult.
            Return MyBase.Channel.BeginhwsGetSchedulesReferenceDelaysStatistics(SessionID, ReferenceID, StartDate, EndDate, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSchedulesReferenceDelaysStatistics(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetSchedulesReferenceDelaysStatistics
            ' A failed request surfaces here as an exception, not in the returned ReturnInfo.
            Return MyBase.Channel.EndhwsGetSchedulesReferenceDelaysStatistics(result)
        End Function
        
        ''' <summary>
        ''' Reads indexes 0 to 3. An array with fewer than four entries would throw
        ''' IndexOutOfRangeException here, so the Async method must always supply all four values,
        ''' even when some are Nothing.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesReferenceDelaysStatistics(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ReferenceID As String = CType(inValues(1),String)
            Dim StartDate As String = CType(inValues(2),String)
            Dim EndDate As String = CType(inValues(3),String)
            Return Me.BeginhwsGetSchedulesReferenceDelaysStatistics(SessionID, ReferenceID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array, consumed later as e.Results by the completed handler.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesReferenceDelaysStatistics(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetSchedulesReferenceDelaysStatistics(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Called with the completion arguments from InvokeAsync once the background request has
        ''' ended, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnhwsGetSchedulesReferenceDelaysStatisticsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesReferenceDelaysStatisticsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                ' The error and cancellation state are carried into the typed event args so
                ' handlers can tell a failed call from one that returned data.
                RaiseEvent hwsGetSchedulesReferenceDelaysStatisticsCompleted(Me, New hwsGetSchedulesReferenceDelaysStatisticsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesReferenceDelaysStatisticsAsync(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String)
            ' No userState here, so handlers receive Nothing as UserState for calls made through
            ' this overload.
            Me.hwsGetSchedulesReferenceDelaysStatisticsAsync(SessionID, ReferenceID, StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesReferenceDelaysStatisticsAsync(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSchedulesReferenceDelaysStatisticsDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesReferenceDelaysStatisticsDelegate = AddressOf Me.OnBeginhwsGetSchedulesReferenceDelaysStatistics
            End If
            If (Me.onEndhwsGetSchedulesReferenceDelaysStatisticsDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesReferenceDelaysStatisticsDelegate = AddressOf Me.OnEndhwsGetSchedulesReferenceDelaysStatistics
            End If
            If (Me.onhwsGetSchedulesReferenceDelaysStatisticsCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesReferenceDelaysStatisticsCompletedDelegate = AddressOf Me.OnhwsGetSchedulesReferenceDelaysStatisticsCompleted
            End If
            ' Array order here is SessionID, ReferenceID, StartDate, EndDate, which must stay in
            ' step with OnBeginhwsGetSchedulesReferenceDelaysStatistics.
            MyBase.InvokeAsync(Me.onBeginhwsGetSchedulesReferenceDelaysStatisticsDelegate, New Object() {SessionID, ReferenceID, StartDate, EndDate}, Me.onEndhwsGetSchedulesReferenceDelaysStatisticsDelegate, Me.onhwsGetSchedulesReferenceDelaysStatisticsCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsSetScheduleArrivalDelayReason(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetScheduleArrivalDelayReason
            ' The client only passes the four strings and returns the service's ReturnInfo;
            ' Sequence is sent as a string like every other argument, with no conversion here.
            Return MyBase.Channel.hwsSetScheduleArrivalDelayReason(SessionID, ScheduleID, Sequence, ArrivalDelayReasonID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetScheduleArrivalDelayReason(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetScheduleArrivalDelayReason
            ' Parameters run SessionID, ScheduleID, Sequence, ArrivalDelayReasonID, and the
            ' OnBegin adapter and Async array below follow this order.
            Return MyBase.Channel.BeginhwsSetScheduleArrivalDelayReason(SessionID, ScheduleID, Sequence, ArrivalDelayReasonID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetScheduleArrivalDelayReason(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetScheduleArrivalDelayReason
            ' Must be given the IAsyncResult from BeginhwsSetScheduleArrivalDelayReason.
            Return MyBase.Channel.EndhwsSetScheduleArrivalDelayReason(result)
        End Function
        
        ''' <summary>
        ''' Index 2 holds Sequence and index 3 holds ArrivalDelayReasonID. Both are plain strings,
        ''' so the casts would not catch the two being swapped.
        ''' </summary>
        Private Function OnBeginhwsSetScheduleArrivalDelayReason(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ScheduleID As String = CType(inValues(1),String)
            Dim Sequence As String = CType(inValues(2),String)
            Dim ArrivalDelayReasonID As String = CType(inValues(3),String)
            Return Me.BeginhwsSetScheduleArrivalDelayReason(SessionID, ScheduleID, Sequence, ArrivalDelayReasonID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same one-element wrapping as the other OnEnd methods.
        ''' </summary>
        Private Function OnEndhwsSetScheduleArrivalDelayReason(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetScheduleArrivalDelayReason(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetScheduleArrivalDelayReasonCompleted only when a handler is attached;
        ''' otherwise the result is discarded.
        ''' </summary>
        Private Sub OnhwsSetScheduleArrivalDelayReasonCompleted(ByVal state As Object)
            If (Not (Me.hwsSetScheduleArrivalDelayReasonCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetScheduleArrivalDelayReasonCompleted(Me, New hwsSetScheduleArrivalDelayReasonCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsSetScheduleArrivalDelayReasonAsync(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String)
            ' Forwards to the five-argument overload with Nothing as userState.
            Me.hwsSetScheduleArrivalDelayReasonAsync(SessionID, ScheduleID, Sequence, ArrivalDelayReasonID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsSetScheduleArrivalDelayReasonAsync(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String, ByVal userState As Object)
            ' Lazy creation of this operation's three delegates, each only while its field is
            ' still Nothing.
            If (Me.onBeginhwsSetScheduleArrivalDelayReasonDelegate Is Nothing) Then
                Me.onBeginhwsSetScheduleArrivalDelayReasonDelegate = AddressOf Me.OnBeginhwsSetScheduleArrivalDelayReason
            End If
            If (Me.onEndhwsSetScheduleArrivalDelayReasonDelegate Is Nothing) Then
                Me.onEndhwsSetScheduleArrivalDelayReasonDelegate = AddressOf Me.OnEndhwsSetScheduleArrivalDelayReason
            End If
            If (Me.onhwsSetScheduleArrivalDelayReasonCompletedDelegate Is Nothing) Then
                Me.onhwsSetScheduleArrivalDelayReasonCompletedDelegate = AddressOf Me.OnhwsSetScheduleArrivalDelayReasonCompleted
            End If
            ' Array order SessionID, ScheduleID, Sequence, ArrivalDelayReasonID matches indexes 0
            ' to 3 in OnBeginhwsSetScheduleArrivalDelayReason.
            MyBase.InvokeAsync(Me.onBeginhwsSetScheduleArrivalDelayReasonDelegate, New Object() {SessionID, ScheduleID, Sequence, ArrivalDelayReasonID}, Me.onEndhwsSetScheduleArrivalDelayReasonDelegate, Me.onhwsSetScheduleArrivalDelayReasonCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsSetScheduleDelayReasons(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String, ByVal DepartureDelayReasonID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetScheduleDelayReasons
            ' Carries both ArrivalDelayReasonID and DepartureDelayReasonID in one request, whereas
            ' hwsSetScheduleArrivalDelayReason and hwsSetScheduleDepartureDelayReason each carry
            ' one reason ID.
            Return MyBase.Channel.hwsSetScheduleDelayReasons(SessionID, ScheduleID, Sequence, ArrivalDelayReasonID, DepartureDelayReasonID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetScheduleDelayReasons(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String, ByVal DepartureDelayReasonID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetScheduleDelayReasons
            ' Five data arguments, then callback and asyncState, which is the longest Begin
            ' signature here.
            Return MyBase.Channel.BeginhwsSetScheduleDelayReasons(SessionID, ScheduleID, Sequence, ArrivalDelayReasonID, DepartureDelayReasonID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetScheduleDelayReasons(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetScheduleDelayReasons
            ' Returns the ReturnInfo for the combined request, throwing if it failed.
            Return MyBase.Channel.EndhwsSetScheduleDelayReasons(result)
        End Function
        
        ''' <summary>
        ''' The only OnBegin here that reads five slots. Index 3 is ArrivalDelayReasonID and index 4
        ''' is DepartureDelayReasonID, matching the parameter order of
        ''' BeginhwsSetScheduleDelayReasons.
        ''' </summary>
        Private Function OnBeginhwsSetScheduleDelayReasons(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ScheduleID As String = CType(inValues(1),String)
            Dim Sequence As String = CType(inValues(2),String)
            Dim ArrivalDelayReasonID As String = CType(inValues(3),String)
            Dim DepartureDelayReasonID As String = CType(inValues(4),String)
            Return Me.BeginhwsSetScheduleDelayReasons(SessionID, ScheduleID, Sequence, ArrivalDelayReasonID, DepartureDelayReasonID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result is boxed into the array that InvokeAsync passes on as e.Results.
        ''' </summary>
        Private Function OnEndhwsSetScheduleDelayReasons(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetScheduleDelayReasons(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds hwsSetScheduleDelayReasonsCompletedEventArgs from the completion state only when
        ''' someone is subscribed.
        ''' </summary>
        Private Sub OnhwsSetScheduleDelayReasonsCompleted(ByVal state As Object)
            If (Not (Me.hwsSetScheduleDelayReasonsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetScheduleDelayReasonsCompleted(Me, New hwsSetScheduleDelayReasonsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsSetScheduleDelayReasonsAsync(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String, ByVal DepartureDelayReasonID As String)
            ' Forwards all five values plus Nothing for userState.
            Me.hwsSetScheduleDelayReasonsAsync(SessionID, ScheduleID, Sequence, ArrivalDelayReasonID, DepartureDelayReasonID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsSetScheduleDelayReasonsAsync(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String, ByVal DepartureDelayReasonID As String, ByVal userState As Object)
            ' Same lazy setup, using the fields dedicated to the combined delay-reasons operation.
            If (Me.onBeginhwsSetScheduleDelayReasonsDelegate Is Nothing) Then
                Me.onBeginhwsSetScheduleDelayReasonsDelegate = AddressOf Me.OnBeginhwsSetScheduleDelayReasons
            End If
            If (Me.onEndhwsSetScheduleDelayReasonsDelegate Is Nothing) Then
                Me.onEndhwsSetScheduleDelayReasonsDelegate = AddressOf Me.OnEndhwsSetScheduleDelayReasons
            End If
            If (Me.onhwsSetScheduleDelayReasonsCompletedDelegate Is Nothing) Then
                Me.onhwsSetScheduleDelayReasonsCompletedDelegate = AddressOf Me.OnhwsSetScheduleDelayReasonsCompleted
            End If
            ' The five array entries must stay in this order, because
            ' OnBeginhwsSetScheduleDelayReasons reads them by fixed index.
            MyBase.InvokeAsync(Me.onBeginhwsSetScheduleDelayReasonsDelegate, New Object() {SessionID, ScheduleID, Sequence, ArrivalDelayReasonID, DepartureDelayReasonID}, Me.onEndhwsSetScheduleDelayReasonsDelegate, Me.onhwsSetScheduleDelayReasonsCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsSetScheduleDepartureDelayReason(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal DepartureDelayReasonID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetScheduleDepartureDelayReason
            ' Departure counterpart of hwsSetScheduleArrivalDelayReason, with
            ' DepartureDelayReasonID in the fourth position.
            Return MyBase.Channel.hwsSetScheduleDepartureDelayReason(SessionID, ScheduleID, Sequence, DepartureDelayReasonID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetScheduleDepartureDelayReason(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal DepartureDelayReasonID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetScheduleDepartureDelayReason
            ' Must be followed by EndhwsSetScheduleDepartureDelayReason on the returned
            ' IAsyncResult.
            Return MyBase.Channel.BeginhwsSetScheduleDepartureDelayReason(SessionID, ScheduleID, Sequence, DepartureDelayReasonID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetScheduleDepartureDelayReason(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetScheduleDepartureDelayReason
            ' Blocks until the reply is available if it has not arrived yet.
            Return MyBase.Channel.EndhwsSetScheduleDepartureDelayReason(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID, ScheduleID, Sequence and DepartureDelayReasonID from indexes 0 to 3.
        ''' </summary>
        Private Function OnBeginhwsSetScheduleDepartureDelayReason(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ScheduleID As String = CType(inValues(1),String)
            Dim Sequence As String = CType(inValues(2),String)
            Dim DepartureDelayReasonID As String = CType(inValues(3),String)
            Return Me.BeginhwsSetScheduleDepartureDelayReason(SessionID, ScheduleID, Sequence, DepartureDelayReasonID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same wrapping into a one-element Object() as the other operations.
        ''' </summary>
        Private Function OnEndhwsSetScheduleDepartureDelayReason(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetScheduleDepartureDelayReason(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the departure-reason completed event with the result, error, cancelled flag and
        ''' user state.
        ''' </summary>
        Private Sub OnhwsSetScheduleDepartureDelayReasonCompleted(ByVal state As Object)
            If (Not (Me.hwsSetScheduleDepartureDelayReasonCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetScheduleDepartureDelayReasonCompleted(Me, New hwsSetScheduleDepartureDelayReasonCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsSetScheduleDepartureDelayReasonAsync(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal DepartureDelayReasonID As String)
            ' No userState, so the completed event sees Nothing as UserState.
            Me.hwsSetScheduleDepartureDelayReasonAsync(SessionID, ScheduleID, Sequence, DepartureDelayReasonID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsSetScheduleDepartureDelayReasonAsync(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal DepartureDelayReasonID As String, ByVal userState As Object)
            ' Lazy delegate setup for this operation's own three fields.
            If (Me.onBeginhwsSetScheduleDepartureDelayReasonDelegate Is Nothing) Then
                Me.onBeginhwsSetScheduleDepartureDelayReasonDelegate = AddressOf Me.OnBeginhwsSetScheduleDepartureDelayReason
            End If
            If (Me.onEndhwsSetScheduleDepartureDelayReasonDelegate Is Nothing) Then
                Me.onEndhwsSetScheduleDepartureDelayReasonDelegate = AddressOf Me.OnEndhwsSetScheduleDepartureDelayReason
            End If
            If (Me.onhwsSetScheduleDepartureDelayReasonCompletedDelegate Is Nothing) Then
                Me.onhwsSetScheduleDepartureDelayReasonCompletedDelegate = AddressOf Me.OnhwsSetScheduleDepartureDelayReasonCompleted
            End If
            ' Array order matches OnBeginhwsSetScheduleDepartureDelayReason: SessionID,
            ' ScheduleID, Sequence, DepartureDelayReasonID.
            MyBase.InvokeAsync(Me.onBeginhwsSetScheduleDepartureDelayReasonDelegate, New Object() {SessionID, ScheduleID, Sequence, DepartureDelayReasonID}, Me.onEndhwsSetScheduleDepartureDelayReasonDelegate, Me.onhwsSetScheduleDepartureDelayReasonCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsDelReference(ByVal SessionID As String, ByVal ReferenceID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelReference
            ' Takes only SessionID and ReferenceID and returns the service's ReturnInfo unchanged.
            Return MyBase.Channel.hwsDelReference(SessionID, ReferenceID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelReference(ByVal SessionID As String, ByVal ReferenceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelReference
            ' Begin half for hwsDelReference, to be paired with EndhwsDelReference.
            Return MyBase.Channel.BeginhwsDelReference(SessionID, ReferenceID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelReference(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelReference
            ' A failure of the request is thrown here rather than returned.
            Return MyBase.Channel.EndhwsDelReference(result)
        End Function
        
        ''' <summary>
        ''' Reads index 0 as SessionID and index 1 as ReferenceID, so the Async caller must place
        ''' them in that order.
        ''' </summary>
        Private Function OnBeginhwsDelReference(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ReferenceID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelReference(SessionID, ReferenceID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ReturnInfo becomes element 0 of the results array seen by the completed handler.
        ''' </summary>
        Private Function OnEndhwsDelReference(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelReference(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsDelReferenceCompleted only if at least one handler is attached.
        ''' </summary>
        Private Sub OnhwsDelReferenceCompleted(ByVal state As Object)
            If (Not (Me.hwsDelReferenceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelReferenceCompleted(Me, New hwsDelReferenceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsDelReferenceAsync(ByVal SessionID As String, ByVal ReferenceID As String)
            ' Forwards to the overload that takes userState, passing Nothing.
            Me.hwsDelReferenceAsync(SessionID, ReferenceID, Nothing)
        End Sub
        
    End Class
    
End Namespace
