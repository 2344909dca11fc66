' Implements part of a WCF client proxy for IHeliosService, covering schedule statistics by year,
' month and route, creation of schedules, schedule headers and schedule items, and arrival-delay
' queries. Most operations are offered three ways: a blocking call, a Begin/End pair using the
' IAsyncResult pattern, and an event-based Async method. The blocking call and the Begin/End pair
' forward straight to the channel that ClientBase holds. The Async method packs its arguments into
' an object array and passes it to ClientBase.InvokeAsync together with three cached delegates:
' OnBegin unpacks the array and calls Begin, OnEnd calls End and wraps the ReturnInfo in a
' one-element array, and the Completed callback turns the base class event args into the
' operation's own args and raises its event. The order of each packed array must match the indexes
' its OnBegin reads back.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Completion callback that InvokeAsync runs after OnEndhwsGetSchedulesStatisticsYear
        ''' returns or throws; through the AsyncOperation that ClientBase creates, it normally runs
        ''' on the synchronization context that was current when the Async method was called.
        ''' </summary>
        Private Sub OnhwsGetSchedulesStatisticsYearCompleted(ByVal state As Object)
            ' VB gives every event a hidden backing field named after the event with an Event
            ' suffix; it is Nothing while no handler is attached, and in that case the result,
            ' including any error, is dropped without notice.
            If (Not (Me.hwsGetSchedulesStatisticsYearCompletedEvent) Is Nothing) Then
                ' ClientBase always passes its own InvokeAsyncCompletedEventArgs as the state
                ' here, so this cast matches; any other state object would throw
                ' InvalidCastException.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results holds the array that the OnEnd method returned, or Nothing when the End
                ' call threw; Error, Cancelled and UserState are passed through unchanged, so a
                ' handler can match the reply to its request by UserState.
                RaiseEvent hwsGetSchedulesStatisticsYearCompleted(Me, New hwsGetSchedulesStatisticsYearCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesStatisticsYearAsync(ByVal SessionID As String, ByVal Year As String)
            ' The cast only gives Nothing a type; the argument count alone picks the overload that
            ' takes userState, and handlers then see Nothing as e.UserState.
            Me.hwsGetSchedulesStatisticsYearAsync(SessionID, Year, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesStatisticsYearAsync(ByVal SessionID As String, ByVal Year As String, ByVal userState As Object)
            ' The three delegates are created on the first call and kept in fields, so repeated
            ' Async calls reuse the same instances instead of allocating new ones each time.
            If (Me.onBeginhwsGetSchedulesStatisticsYearDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesStatisticsYearDelegate = AddressOf Me.OnBeginhwsGetSchedulesStatisticsYear
            End If
            If (Me.onEndhwsGetSchedulesStatisticsYearDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesStatisticsYearDelegate = AddressOf Me.OnEndhwsGetSchedulesStatisticsYear
            End If
            If (Me.onhwsGetSchedulesStatisticsYearCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesStatisticsYearCompletedDelegate = AddressOf Me.OnhwsGetSchedulesStatisticsYearCompleted
            End If
            ' InvokeAsync returns at once: it calls the Begin delegate with the packed array,
            ' later calls the End delegate, and then posts the Completed delegate with whatever
            ' the End delegate returned or threw.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesStatisticsYearDelegate, New Object() {SessionID, Year}, Me.onEndhwsGetSchedulesStatisticsYearDelegate, Me.onhwsGetSchedulesStatisticsYearCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetSchedulesStatisticsMonth(ByVal SessionID As String, ByVal Year As String, ByVal Month As String) As ReturnInfo Implements IHeliosService.hwsGetSchedulesStatisticsMonth
            ' Blocks until the service replies; a service fault or a communication error is thrown
            ' to the caller rather than returned in the ReturnInfo.
            Return MyBase.Channel.hwsGetSchedulesStatisticsMonth(SessionID, Year, Month)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetSchedulesStatisticsMonth(ByVal SessionID As String, ByVal Year As String, ByVal Month As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSchedulesStatisticsMonth
            ' Hidden from IntelliSense by EditorBrowsableState.Advanced; the IAsyncResult returned
            ' here must later be passed to EndhwsGetSchedulesStatisticsMonth and not to the End
            ' method of another operation.
            Return MyBase.Channel.BeginhwsGetSchedulesStatisticsMonth(SessionID, Year, Month, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetSchedulesStatisticsMonth(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetSchedulesStatisticsMonth
            ' Blocks if the call has not finished yet; an exception raised by the service surfaces
            ' here, and on the Async path InvokeAsync captures it into e.Error.
            Return MyBase.Channel.EndhwsGetSchedulesStatisticsMonth(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync; it reads the arguments back by position, so index 0 is
        ''' SessionID, 1 is Year and 2 is Month, exactly as the array was built in
        ''' hwsGetSchedulesStatisticsMonthAsync.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesStatisticsMonth(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType on a Nothing element gives Nothing, so a Nothing SessionID reaches the channel
            ' unchanged; an element of any other non-String type would throw InvalidCastException
            ' here.
            Dim SessionID As String = CType(inValues(0),String)
            Dim Year As String = CType(inValues(1),String)
            Dim Month As String = CType(inValues(2),String)
            Return Me.BeginhwsGetSchedulesStatisticsMonth(SessionID, Year, Month, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter; InvokeAsync expects an object array, and its single element becomes
        ''' e.Results(0) in the Completed callback.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesStatisticsMonth(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetSchedulesStatisticsMonth(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after the month request finishes, whether it succeeded, failed or was cancelled; a
        ''' failure shows up only through e.Error on the raised args.
        ''' </summary>
        Private Sub OnhwsGetSchedulesStatisticsMonthCompleted(ByVal state As Object)
            ' The check uses the event's hidden backing field; with no subscriber the reply is
            ' discarded.
            If (Not (Me.hwsGetSchedulesStatisticsMonthCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesStatisticsMonthCompleted(Me, New hwsGetSchedulesStatisticsMonthCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesStatisticsMonthAsync(ByVal SessionID As String, ByVal Year As String, ByVal Month As String)
            ' Forwards with no user state, so handlers cannot tell two concurrent month requests
            ' apart by e.UserState.
            Me.hwsGetSchedulesStatisticsMonthAsync(SessionID, Year, Month, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesStatisticsMonthAsync(ByVal SessionID As String, ByVal Year As String, ByVal Month As String, ByVal userState As Object)
            ' Each lazily created delegate is stored separately, so the same three instances serve
            ' every month request made through this client.
            If (Me.onBeginhwsGetSchedulesStatisticsMonthDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesStatisticsMonthDelegate = AddressOf Me.OnBeginhwsGetSchedulesStatisticsMonth
            End If
            If (Me.onEndhwsGetSchedulesStatisticsMonthDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesStatisticsMonthDelegate = AddressOf Me.OnEndhwsGetSchedulesStatisticsMonth
            End If
            If (Me.onhwsGetSchedulesStatisticsMonthCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesStatisticsMonthCompletedDelegate = AddressOf Me.OnhwsGetSchedulesStatisticsMonthCompleted
            End If
            ' The packed order {SessionID, Year, Month} must stay aligned with inValues(0) to
            ' inValues(2) in OnBeginhwsGetSchedulesStatisticsMonth; since every element is a
            ' String, a swap would not fail, it would just send Year as Month.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesStatisticsMonthDelegate, New Object() {SessionID, Year, Month}, Me.onEndhwsGetSchedulesStatisticsMonthDelegate, Me.onhwsGetSchedulesStatisticsMonthCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetSchedulesStatisticsRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal Year As String, ByVal Month As String) As ReturnInfo Implements IHeliosService.hwsGetSchedulesStatisticsRoute
            ' Synchronous route statistics call; it blocks the calling thread for the whole round
            ' trip.
            Return MyBase.Channel.hwsGetSchedulesStatisticsRoute(SessionID, RouteID, Year, Month)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetSchedulesStatisticsRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal Year As String, ByVal Month As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSchedulesStatisticsRoute
            ' Low-level asynchronous entry; callback and asyncState go to the channel untouched,
            ' so the callback may run on a worker thread rather than the caller's context.
            Return MyBase.Channel.BeginhwsGetSchedulesStatisticsRoute(SessionID, RouteID, Year, Month, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetSchedulesStatisticsRoute(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetSchedulesStatisticsRoute
            ' Pairs with BeginhwsGetSchedulesStatisticsRoute; each IAsyncResult should be ended
            ' once to collect the ReturnInfo or the exception.
            Return MyBase.Channel.EndhwsGetSchedulesStatisticsRoute(result)
        End Function
        
        ''' <summary>
        ''' Unpacks four positional strings; for example, a packed array {"s1", "r7", "2020", "05"}
        ''' yields SessionID "s1", RouteID "r7", Year "2020" and Month "05".
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesStatisticsRoute(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            ' RouteID sits at index 1, ahead of Year and Month, which shifts those two one place
            ' later than in the month operation.
            Dim RouteID As String = CType(inValues(1),String)
            Dim Year As String = CType(inValues(2),String)
            Dim Month As String = CType(inValues(3),String)
            ' Passing callback and asyncState through lets InvokeAsync regain control when the
            ' channel finishes the request.
            Return Me.BeginhwsGetSchedulesStatisticsRoute(SessionID, RouteID, Year, Month, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the route ReturnInfo so that the base class can store it as e.Results.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesStatisticsRoute(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetSchedulesStatisticsRoute(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds hwsGetSchedulesStatisticsRouteCompletedEventArgs from the generic args only when
        ''' something listens to the route event.
        ''' </summary>
        Private Sub OnhwsGetSchedulesStatisticsRouteCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesStatisticsRouteCompletedEvent) Is Nothing) Then
                ' The state object comes from ClientBase and is always its
                ' InvokeAsyncCompletedEventArgs on this path.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesStatisticsRouteCompleted(Me, New hwsGetSchedulesStatisticsRouteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesStatisticsRouteAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal Year As String, ByVal Month As String)
            ' Convenience overload; passes Nothing as userState and leaves all other arguments
            ' unchanged.
            Me.hwsGetSchedulesStatisticsRouteAsync(SessionID, RouteID, Year, Month, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesStatisticsRouteAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal Year As String, ByVal Month As String, ByVal userState As Object)
            ' Lazy one-time creation of the route Begin delegate; later calls find the field set
            ' and skip the assignment.
            If (Me.onBeginhwsGetSchedulesStatisticsRouteDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesStatisticsRouteDelegate = AddressOf Me.OnBeginhwsGetSchedulesStatisticsRoute
            End If
            If (Me.onEndhwsGetSchedulesStatisticsRouteDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesStatisticsRouteDelegate = AddressOf Me.OnEndhwsGetSchedulesStatisticsRoute
            End If
            If (Me.onhwsGetSchedulesStatisticsRouteCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesStatisticsRouteCompletedDelegate = AddressOf Me.OnhwsGetSchedulesStatisticsRouteCompleted
            End If
            ' The array {SessionID, RouteID, Year, Month} is read back by index 0 to 3 in
            ' OnBeginhwsGetSchedulesStatisticsRoute; adding or reordering a parameter means
            ' changing both places together.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesStatisticsRouteDelegate, New Object() {SessionID, RouteID, Year, Month}, Me.onEndhwsGetSchedulesStatisticsRouteDelegate, Me.onhwsGetSchedulesStatisticsRouteCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Creates a schedule over the channel; all seven values travel as strings, so the client
        ''' checks neither the format of the dates nor the format of WeekDays.
        ''' </summary>
        Public Function hwsNewSchedule(ByVal SessionID As String, ByVal RepositoryID As String, ByVal RouteID As String, ByVal Route As String, ByVal StartDate As String, ByVal EndDate As String, ByVal WeekDays As String) As ReturnInfo Implements IHeliosService.hwsNewSchedule
            Return MyBase.Channel.hwsNewSchedule(SessionID, RepositoryID, RouteID, Route, StartDate, EndDate, WeekDays)
        End Function

        ''' <summary>
        ''' Begin side of the create-schedule operation; it forwards the seven arguments in
        ''' declaration order plus callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewSchedule(ByVal SessionID As String, ByVal RepositoryID As String, ByVal RouteID As String, ByVal Route As String, ByVal StartDate As String, ByVal EndDate As String, ByVal WeekDays As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsNewSchedule
            ' The IAsyncResult the channel returns identifies this request and is the only valid
            ' argument for EndhwsNewSchedule.
            Return MyBase.Channel.BeginhwsNewSchedule(SessionID, RepositoryID, RouteID, Route, StartDate, EndDate, WeekDays, callback, asyncState)
        End Function

        ''' <summary>
        ''' Retrieves the create-schedule ReturnInfo, waiting if the call is still running.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewSchedule(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsNewSchedule
            Return MyBase.Channel.EndhwsNewSchedule(result)
        End Function

        ''' <summary>
        ''' Synchronous header creation; TypeID comes before RepositoryID here, unlike
        ''' hwsNewSchedule where RepositoryID comes right after SessionID.
        ''' </summary>
        Public Function hwsNewScheduleHeader(ByVal SessionID As String, ByVal TypeID As String, ByVal RepositoryID As String, ByVal Route As String, ByVal ScheduleDate As String) As ReturnInfo Implements IHeliosService.hwsNewScheduleHeader
            Return MyBase.Channel.hwsNewScheduleHeader(SessionID, TypeID, RepositoryID, Route, ScheduleDate)
        End Function

        ''' <summary>
        ''' Begin side for the schedule header; hidden from IntelliSense by the Advanced
        ''' editor-browsable state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewScheduleHeader(ByVal SessionID As String, ByVal TypeID As String, ByVal RepositoryID As String, ByVal Route As String, ByVal ScheduleDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsNewScheduleHeader
            Return MyBase.Channel.BeginhwsNewScheduleHeader(SessionID, TypeID, RepositoryID, Route, ScheduleDate, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a BeginhwsNewScheduleHeader call and returns its ReturnInfo, or throws what
        ''' the service raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewScheduleHeader(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsNewScheduleHeader
            Return MyBase.Channel.EndhwsNewScheduleHeader(result)
        End Function

        ''' <summary>
        ''' Synchronous creation of one schedule item; Sequence, times and Distance are strings and
        ''' are passed through without conversion.
        ''' </summary>
        Public Function hwsNewScheduleItem(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal DepartureTime As String, ByVal Distance As String) As ReturnInfo Implements IHeliosService.hwsNewScheduleItem
            Return MyBase.Channel.hwsNewScheduleItem(SessionID, ScheduleID, Sequence, ReferenceID, ArrivalTime, DepartureTime, Distance)
        End Function

        ''' <summary>
        ''' Begin side for a schedule item; the argument order mirrors hwsNewScheduleItem with
        ''' callback and asyncState appended.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewScheduleItem(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal DepartureTime As String, ByVal Distance As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsNewScheduleItem
            Return MyBase.Channel.BeginhwsNewScheduleItem(SessionID, ScheduleID, Sequence, ReferenceID, ArrivalTime, DepartureTime, Distance, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends a BeginhwsNewScheduleItem request and returns the service's ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewScheduleItem(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsNewScheduleItem
            Return MyBase.Channel.EndhwsNewScheduleItem(result)
        End Function

        ''' <summary>
        ''' Begin adapter for the event-based create-schedule call; it expects a seven-element
        ''' array, and a shorter array would throw IndexOutOfRangeException at the first missing
        ''' index.
        ''' </summary>
        Private Function OnBeginhwsNewSchedule(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Indexes 0 to 6 map to SessionID, RepositoryID, RouteID, Route, StartDate, EndDate
            ' and WeekDays, matching the array in hwsNewScheduleAsync.
            Dim SessionID As String = CType(inValues(0), String)
            Dim RepositoryID As String = CType(inValues(1), String)
            Dim RouteID As String = CType(inValues(2), String)
            Dim Route As String = CType(inValues(3), String)
            Dim StartDate As String = CType(inValues(4), String)
            Dim EndDate As String = CType(inValues(5), String)
            Dim WeekDays As String = CType(inValues(6), String)
            ' Routes through the public Begin method, so the event-based and Begin/End paths share
            ' one call into the channel.
            Return Me.BeginhwsNewSchedule(SessionID, RepositoryID, RouteID, Route, StartDate, EndDate, WeekDays, callback, asyncState)
        End Function

        ''' <summary>
        ''' End adapter; the one-element array later becomes e.Results in OnhwsNewScheduleCompleted.
        ''' </summary>
        Private Function OnEndhwsNewSchedule(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsNewSchedule(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Completion callback for create-schedule; it raises hwsNewScheduleCompleted only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnhwsNewScheduleCompleted(ByVal state As Object)
            If (Not (Me.hwsNewScheduleCompletedEvent) Is Nothing) Then
                ' Casts the generic completion args so that their four fields can be copied into
                ' the operation-specific args.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewScheduleCompleted(Me, New hwsNewScheduleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsNewScheduleAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal RouteID As String, ByVal Route As String, ByVal StartDate As String, ByVal EndDate As String, ByVal WeekDays As String)
            ' Forwards all seven schedule values and a typed Nothing user state to the full
            ' overload.
            Me.hwsNewScheduleAsync(SessionID, RepositoryID, RouteID, Route, StartDate, EndDate, WeekDays, CType(Nothing, Object))
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsNewScheduleAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal RouteID As String, ByVal Route As String, ByVal StartDate As String, ByVal EndDate As String, ByVal WeekDays As String, ByVal userState As Object)
            ' The three create-schedule delegates are cached in fields after the first Async call.
            If (Me.onBeginhwsNewScheduleDelegate Is Nothing) Then
                Me.onBeginhwsNewScheduleDelegate = AddressOf Me.OnBeginhwsNewSchedule
            End If
            If (Me.onEndhwsNewScheduleDelegate Is Nothing) Then
                Me.onEndhwsNewScheduleDelegate = AddressOf Me.OnEndhwsNewSchedule
            End If
            If (Me.onhwsNewScheduleCompletedDelegate Is Nothing) Then
                Me.onhwsNewScheduleCompletedDelegate = AddressOf Me.OnhwsNewScheduleCompleted
            End If
            ' The seven-element array must keep the order that OnBeginhwsNewSchedule reads;
            ' because StartDate and EndDate sit next to each other as strings, swapping them would
            ' pass unnoticed.
            Me.InvokeAsync(Me.onBeginhwsNewScheduleDelegate, New Object() {SessionID, RepositoryID, RouteID, Route, StartDate, EndDate, WeekDays}, Me.onEndhwsNewScheduleDelegate, Me.onhwsNewScheduleCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsGetSchedulesArrivalDelayReasons(ByVal SessionID As String) As ReturnInfo Implements IHeliosService.hwsGetSchedulesArrivalDelayReasons
            ' Fetches the arrival-delay reasons synchronously; SessionID is the only input.
            Return MyBase.Channel.hwsGetSchedulesArrivalDelayReasons(SessionID)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetSchedulesArrivalDelayReasons(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSchedulesArrivalDelayReasons
            ' Begin side for delay reasons; callback and asyncState go straight to the channel.
            Return MyBase.Channel.BeginhwsGetSchedulesArrivalDelayReasons(SessionID, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetSchedulesArrivalDelayReasons(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetSchedulesArrivalDelayReasons
            ' Ends the delay-reasons request and returns its ReturnInfo, or rethrows what the
            ' service raised.
            Return MyBase.Channel.EndhwsGetSchedulesArrivalDelayReasons(result)
        End Function

        ''' <summary>
        ''' Only one element is read from the array, so extra elements would be ignored and an empty
        ''' array would throw IndexOutOfRangeException.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesArrivalDelayReasons(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Return Me.BeginhwsGetSchedulesArrivalDelayReasons(SessionID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the delay-reasons reply in the one-element array that InvokeAsync expects.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesArrivalDelayReasons(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetSchedulesArrivalDelayReasons(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Completion callback for delay reasons; it passes Results, Error, Cancelled and UserState
        ''' on to the specific args.
        ''' </summary>
        Private Sub OnhwsGetSchedulesArrivalDelayReasonsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesArrivalDelayReasonsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesArrivalDelayReasonsCompleted(Me, New hwsGetSchedulesArrivalDelayReasonsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesArrivalDelayReasonsAsync(ByVal SessionID As String)
            ' Calls the userState overload with Nothing, so e.UserState is Nothing in the handler.
            Me.hwsGetSchedulesArrivalDelayReasonsAsync(SessionID, CType(Nothing, Object))
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesArrivalDelayReasonsAsync(ByVal SessionID As String, ByVal userState As Object)
            ' The first call creates the delay-reasons Begin delegate; later calls reuse it.
            If (Me.onBeginhwsGetSchedulesArrivalDelayReasonsDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesArrivalDelayReasonsDelegate = AddressOf Me.OnBeginhwsGetSchedulesArrivalDelayReasons
            End If
            If (Me.onEndhwsGetSchedulesArrivalDelayReasonsDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesArrivalDelayReasonsDelegate = AddressOf Me.OnEndhwsGetSchedulesArrivalDelayReasons
            End If
            If (Me.onhwsGetSchedulesArrivalDelayReasonsCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesArrivalDelayReasonsCompletedDelegate = AddressOf Me.OnhwsGetSchedulesArrivalDelayReasonsCompleted
            End If
            ' Even a single argument is wrapped in an array because InvokeAsync always takes its
            ' inputs as an object array.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesArrivalDelayReasonsDelegate, New Object() {SessionID}, Me.onEndhwsGetSchedulesArrivalDelayReasonsDelegate, Me.onhwsGetSchedulesArrivalDelayReasonsCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsGetSchedulesArrivalDelays(ByVal SessionID As String, ByVal ArrivalDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo Implements IHeliosService.hwsGetSchedulesArrivalDelays
            ' Queries arrival delays for one reason between StartDate and EndDate; the client
            ' sends both dates as the caller supplied them.
            Return MyBase.Channel.hwsGetSchedulesArrivalDelays(SessionID, ArrivalDelayReasonID, StartDate, EndDate)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetSchedulesArrivalDelays(ByVal SessionID As String, ByVal ArrivalDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSchedulesArrivalDelays
            ' Begin side for the arrival-delay query; the four strings go to the channel in
            ' declaration order.
            Return MyBase.Channel.BeginhwsGetSchedulesArrivalDelays(SessionID, ArrivalDelayReasonID, StartDate, EndDate, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetSchedulesArrivalDelays(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetSchedulesArrivalDelays
            ' Returns the arrival-delay ReturnInfo for the matching Begin call, waiting if needed.
            Return MyBase.Channel.EndhwsGetSchedulesArrivalDelays(result)
        End Function

        ''' <summary>
        ''' Unpacks SessionID, ArrivalDelayReasonID, StartDate and EndDate from indexes 0 to 3,
        ''' matching hwsGetSchedulesArrivalDelaysAsync.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesArrivalDelays(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim ArrivalDelayReasonID As String = CType(inValues(1), String)
            Dim StartDate As String = CType(inValues(2), String)
            Dim EndDate As String = CType(inValues(3), String)
            ' Hands the unpacked values to the public Begin method along with the base class
            ' callback.
            Return Me.BeginhwsGetSchedulesArrivalDelays(SessionID, ArrivalDelayReasonID, StartDate, EndDate, callback, asyncState)
        End Function

        ''' <summary>
        ''' Places the arrival-delay ReturnInfo at index 0, where e.Results will expose it.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesArrivalDelays(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetSchedulesArrivalDelays(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises hwsGetSchedulesArrivalDelaysCompleted only when a handler is attached; without
        ''' one, the reply and any error are lost.
        ''' </summary>
        Private Sub OnhwsGetSchedulesArrivalDelaysCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesArrivalDelaysCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesArrivalDelaysCompleted(Me, New hwsGetSchedulesArrivalDelaysCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesArrivalDelaysAsync(ByVal SessionID As String, ByVal ArrivalDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String)
            ' Supplies Nothing as userState; the four query values pass through unchanged.
            Me.hwsGetSchedulesArrivalDelaysAsync(SessionID, ArrivalDelayReasonID, StartDate, EndDate, CType(Nothing, Object))
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesArrivalDelaysAsync(ByVal SessionID As String, ByVal ArrivalDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' Caches the arrival-delay Begin delegate on first use.
            If (Me.onBeginhwsGetSchedulesArrivalDelaysDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesArrivalDelaysDelegate = AddressOf Me.OnBeginhwsGetSchedulesArrivalDelays
            End If
            If (Me.onEndhwsGetSchedulesArrivalDelaysDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesArrivalDelaysDelegate = AddressOf Me.OnEndhwsGetSchedulesArrivalDelays
            End If
            If (Me.onhwsGetSchedulesArrivalDelaysCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesArrivalDelaysCompletedDelegate = AddressOf Me.OnhwsGetSchedulesArrivalDelaysCompleted
            End If
            ' The order {SessionID, ArrivalDelayReasonID, StartDate, EndDate} must match the
            ' indexes read in OnBeginhwsGetSchedulesArrivalDelays.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesArrivalDelaysDelegate, New Object() {SessionID, ArrivalDelayReasonID, StartDate, EndDate}, Me.onEndhwsGetSchedulesArrivalDelaysDelegate, Me.onhwsGetSchedulesArrivalDelaysCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsGetSchedulesDelaysByDate(ByVal SessionID As String, ByVal ScheduleDate As String) As ReturnInfo Implements IHeliosService.hwsGetSchedulesDelaysByDate
            ' Synchronous lookup of delays for one ScheduleDate string.
            Return MyBase.Channel.hwsGetSchedulesDelaysByDate(SessionID, ScheduleDate)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetSchedulesDelaysByDate(ByVal SessionID As String, ByVal ScheduleDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSchedulesDelaysByDate
            ' Begin side of the delays-by-date query; it returns as soon as the request has been
            ' handed to the channel.
            Return MyBase.Channel.BeginhwsGetSchedulesDelaysByDate(SessionID, ScheduleDate, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetSchedulesDelaysByDate(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetSchedulesDelaysByDate
            ' Completes the delays-by-date request; the IAsyncResult must come from
            ' BeginhwsGetSchedulesDelaysByDate.
            Return MyBase.Channel.EndhwsGetSchedulesDelaysByDate(result)
        End Function

        ''' <summary>
        ''' Reads SessionID from index 0 and ScheduleDate from index 1 of the array that
        ''' hwsGetSchedulesDelaysByDateAsync built.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesDelaysByDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim ScheduleDate As String = CType(inValues(1), String)
            Return Me.BeginhwsGetSchedulesDelaysByDate(SessionID, ScheduleDate, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the delays-by-date result for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesDelaysByDate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetSchedulesDelaysByDate(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Completion callback for delays by date; it copies the four generic fields into the
        ''' specific event args.
        ''' </summary>
        Private Sub OnhwsGetSchedulesDelaysByDateCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesDelaysByDateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesDelaysByDateCompleted(Me, New hwsGetSchedulesDelaysByDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesDelaysByDateAsync(ByVal SessionID As String, ByVal ScheduleDate As String)
            ' Omitting userState forwards Nothing, which is fine while only one delays-by-date
            ' request is in flight.
            Me.hwsGetSchedulesDelaysByDateAsync(SessionID, ScheduleDate, CType(Nothing, Object))
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesDelaysByDateAsync(ByVal SessionID As String, ByVal ScheduleDate As String, ByVal userState As Object)
            ' Lazily sets the delays-by-date Begin delegate; the End and Completed delegates
            ' follow the same pattern below.
            If (Me.onBeginhwsGetSchedulesDelaysByDateDelegate Is Nothing) Then
                Me.onBeginhwsGetSchedulesDelaysByDateDelegate = AddressOf Me.OnBeginhwsGetSchedulesDelaysByDate
            End If
            If (Me.onEndhwsGetSchedulesDelaysByDateDelegate Is Nothing) Then
                Me.onEndhwsGetSchedulesDelaysByDateDelegate = AddressOf Me.OnEndhwsGetSchedulesDelaysByDate
            End If
            If (Me.onhwsGetSchedulesDelaysByDateCompletedDelegate Is Nothing) Then
                Me.onhwsGetSchedulesDelaysByDateCompletedDelegate = AddressOf Me.OnhwsGetSchedulesDelaysByDateCompleted
            End If
            ' Packs {SessionID, ScheduleDate} in the order OnBeginhwsGetSchedulesDelaysByDate
            ' reads.
            Me.InvokeAsync(Me.onBeginhwsGetSchedulesDelaysByDateDelegate, New Object() {SessionID, ScheduleDate}, Me.onEndhwsGetSchedulesDelaysByDateDelegate, Me.onhwsGetSchedulesDelaysByDateCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsGetSchedulesDelaysStatistics(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo Implements IHeliosService.hwsGetSchedulesDelaysStatistics
            ' Synchronous delay statistics between two date strings; it blocks until the reply
            ' arrives.
            Return MyBase.Channel.hwsGetSchedulesDelaysStatistics(SessionID, StartDate, EndDate)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetSchedulesDelaysStatistics(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSchedulesDelaysStatistics
            ' Begin side of the delay-statistics query; the three strings and the callback go
            ' straight to the channel.
            Return MyBase.Channel.BeginhwsGetSchedulesDelaysStatistics(SessionID, StartDate, EndDate, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetSchedulesDelaysStatistics(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetSchedulesDelaysStatistics
            ' Ends the delay-statistics call and returns its ReturnInfo, rethrowing any service
            ' exception.
            Return MyBase.Channel.EndhwsGetSchedulesDelaysStatistics(result)
        End Function

        ''' <summary>
        ''' Reads SessionID, StartDate and EndDate from indexes 0, 1 and 2.
        ''' </summary>
        Private Function OnBeginhwsGetSchedulesDelaysStatistics(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim StartDate As String = CType(inValues(1), String)
            Dim EndDate As String = CType(inValues(2), String)
            Return Me.BeginhwsGetSchedulesDelaysStatistics(SessionID, StartDate, EndDate, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the statistics reply so that e.Results(0) holds the ReturnInfo.
        ''' </summary>
        Private Function OnEndhwsGetSchedulesDelaysStatistics(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetSchedulesDelaysStatistics(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises the delay-statistics completed event only when a handler is attached to its
        ''' backing field.
        ''' </summary>
        Private Sub OnhwsGetSchedulesDelaysStatisticsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetSchedulesDelaysStatisticsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSchedulesDelaysStatisticsCompleted(Me, New hwsGetSchedulesDelaysStatisticsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetSchedulesDelaysStatisticsAsync(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String)
            ' Passes a typed Nothing as userState to the four-argument overload, which starts the
            ' call through InvokeAsync.
            Me.hwsGetSchedulesDelaysStatisticsAsync(SessionID, StartDate, EndDate, CType(Nothing, Object))
        End Sub

    End Class

End Namespace
