' Wraps the remote service's alert report, event report and event lookup operations for callers,
' offering each one in three forms: a blocking call, a Begin/End pair, and an event-based Async
' method. The blocking and Begin/End members forward directly to the ClientBase channel. The Async
' path runs through ClientBase.InvokeAsync, which first calls a private OnBegin method that
' unpacks an Object array into typed arguments. It then calls an OnEnd method that wraps the
' returned ReturnInfo in a one-element array, and finally an On...Completed method that raises the
' typed completed event. Each operation caches the delegates for those three steps in its own
' fields on first use, and the order of values in each Object array must match the indices its
' OnBegin reads.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Runs inside InvokeAsync as the begin step. inValues is the array built in the second
        ''' hwsGetAlertsReportAsync overload, so index 0 is SessionID and index 5 is SeveritiesList.
        ''' callback and asyncState are supplied by InvokeAsync, not by the caller.
        ''' </summary>
        Private Function OnBeginhwsGetAlertsReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType on an element holding Nothing yields Nothing, so a null argument given to the
            ' Async method reaches the service call unchanged.
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            Dim EndDateTime As String = CType(inValues(2),String)
            Dim RepositoriesList As String = CType(inValues(3),String)
            Dim EventsList As String = CType(inValues(4),String)
            Dim SeveritiesList As String = CType(inValues(5),String)
            ' Every value is a String, so reordering these indices or the array would still
            ' compile and would silently send, for example, the events list as the repositories
            ' list.
            Return Me.BeginhwsGetAlertsReport(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, SeveritiesList, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs once the channel signals completion. Calling End here collects the reply or
        ''' rethrows a fault or transport error, and InvokeAsync then hands that exception to the
        ''' completed step as Error instead of Results.
        ''' </summary>
        Private Function OnEndhwsGetAlertsReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAlertsReport(result)
            ' This one-element array becomes e.Results in the completed step, with the ReturnInfo
            ' at position 0.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' state is the InvokeAsyncCompletedEventArgs that InvokeAsync builds from the End outcome,
        ''' the error, the cancellation flag and userState.
        ''' </summary>
        Private Sub OnhwsGetAlertsReportCompleted(ByVal state As Object)
            ' hwsGetAlertsReportCompletedEvent is the backing field Visual Basic creates for the
            ' event. With no handler attached, the outcome and any error are dropped, even though
            ' the request was already sent and answered.
            If (Not (Me.hwsGetAlertsReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Copies the four values into this operation's own event-args type, so handlers
                ' receive a typed result instead of the raw Object array.
                RaiseEvent hwsGetAlertsReportCompleted(Me, New hwsGetAlertsReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetAlertsReportAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String)
            ' Passes Nothing as userState, so handlers cannot tell concurrent calls of this
            ' operation apart by their state.
            Me.hwsGetAlertsReportAsync(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, SeveritiesList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetAlertsReportAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and kept in a field so later
            ' calls reuse it. If two threads reach this point together, both assign a delegate to
            ' the same method, so the stored value is equivalent either way.
            If (Me.onBeginhwsGetAlertsReportDelegate Is Nothing) Then
                Me.onBeginhwsGetAlertsReportDelegate = AddressOf Me.OnBeginhwsGetAlertsReport
            End If
            If (Me.onEndhwsGetAlertsReportDelegate Is Nothing) Then
                Me.onEndhwsGetAlertsReportDelegate = AddressOf Me.OnEndhwsGetAlertsReport
            End If
            If (Me.onhwsGetAlertsReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetAlertsReportCompletedDelegate = AddressOf Me.OnhwsGetAlertsReportCompleted
            End If
            ' The order of this array fixes the indices OnBeginhwsGetAlertsReport reads: SessionID
            ' 0, StartDateTime 1, EndDateTime 2, RepositoriesList 3, EventsList 4, SeveritiesList
            ' 5. InvokeAsync returns at once, and the completed handler runs later through the
            ' synchronization context captured when this call was made.
            Me.InvokeAsync(Me.onBeginhwsGetAlertsReportDelegate, New Object() {SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, SeveritiesList}, Me.onEndhwsGetAlertsReportDelegate, Me.onhwsGetAlertsReportCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetEventByMsgID(ByVal SessionID As String, ByVal MsgID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsGetEventByMsgID
            ' Blocks until the reply arrives, using the channel that ClientBase manages. Faults
            ' and communication failures reach the caller as exceptions, with no wrapping here.
            Return MyBase.Channel.hwsGetEventByMsgID(SessionID, MsgID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetEventByMsgID(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetEventByMsgID
            ' Starts the call without waiting. The returned IAsyncResult must later be passed to
            ' EndhwsGetEventByMsgID to obtain the ReturnInfo, and callback fires once that is
            ' possible.
            Return MyBase.Channel.BeginhwsGetEventByMsgID(SessionID, MsgID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetEventByMsgID(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsGetEventByMsgID
            ' Blocks if the operation has not finished yet, and rethrows any error the call
            ' produced.
            Return MyBase.Channel.EndhwsGetEventByMsgID(result)
        End Function
        
        ''' <summary>
        ''' Two-value counterpart of the alerts begin step: index 0 is SessionID and index 1 is
        ''' MsgID, matching the array built in hwsGetEventByMsgIDAsync.
        ''' </summary>
        Private Function OnBeginhwsGetEventByMsgID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim MsgID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetEventByMsgID(SessionID, MsgID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetEventByMsgID(ByVal result As System.IAsyncResult) As Object()
            ' If End throws, InvokeAsync catches the exception and delivers it as e.Error, so this
            ' method does not handle it itself.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetEventByMsgID(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetEventByMsgIDCompleted(ByVal state As Object)
            ' Without a subscriber to hwsGetEventByMsgIDCompleted the completion is ignored.
            ' Attach the handler before calling hwsGetEventByMsgIDAsync, because a handler added
            ' after the completion has been raised misses it.
            If (Not (Me.hwsGetEventByMsgIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' When the call failed, e.Results is Nothing, and it is passed on unchanged
                ' alongside the error.
                RaiseEvent hwsGetEventByMsgIDCompleted(Me, New hwsGetEventByMsgIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventByMsgIDAsync(ByVal SessionID As String, ByVal MsgID As String)
            ' userState is Nothing here; use the three-argument overload to tag a call and match
            ' it in the handler.
            Me.hwsGetEventByMsgIDAsync(SessionID, MsgID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventByMsgIDAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal userState As Object)
            ' Each operation keeps its own three delegate fields, so the first Async call of each
            ' operation allocates its delegates independently of the others.
            If (Me.onBeginhwsGetEventByMsgIDDelegate Is Nothing) Then
                Me.onBeginhwsGetEventByMsgIDDelegate = AddressOf Me.OnBeginhwsGetEventByMsgID
            End If
            If (Me.onEndhwsGetEventByMsgIDDelegate Is Nothing) Then
                Me.onEndhwsGetEventByMsgIDDelegate = AddressOf Me.OnEndhwsGetEventByMsgID
            End If
            If (Me.onhwsGetEventByMsgIDCompletedDelegate Is Nothing) Then
                Me.onhwsGetEventByMsgIDCompletedDelegate = AddressOf Me.OnhwsGetEventByMsgIDCompleted
            End If
            ' Example: hwsGetEventByMsgIDAsync(s, m, tag) builds {s, m}. OnBeginhwsGetEventByMsgID
            ' reads s at 0 and m at 1, and the completed event later carries tag as UserState.
            Me.InvokeAsync(Me.onBeginhwsGetEventByMsgIDDelegate, New Object() {SessionID, MsgID}, Me.onEndhwsGetEventByMsgIDDelegate, Me.onhwsGetEventByMsgIDCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetEventsByCoordinates(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsGetEventsByCoordinates
            ' Latitude, Longitude and Radius travel as strings, so no numeric parsing or range
            ' check happens on this side; whatever text is given is sent as is.
            Return MyBase.Channel.hwsGetEventsByCoordinates(SessionID, StartDateTime, EndDateTime, Latitude, Longitude, Radius)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetEventsByCoordinates(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetEventsByCoordinates
            ' Arguments run SessionID, StartDateTime, EndDateTime, Latitude, Longitude, Radius,
            ' then callback and asyncState, the same order as the contract method it implements.
            Return MyBase.Channel.BeginhwsGetEventsByCoordinates(SessionID, StartDateTime, EndDateTime, Latitude, Longitude, Radius, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetEventsByCoordinates(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsGetEventsByCoordinates
            ' The IAsyncResult must be the one BeginhwsGetEventsByCoordinates returned; a result
            ' from another operation does not belong to this call.
            Return MyBase.Channel.EndhwsGetEventsByCoordinates(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the six-value array built in hwsGetEventsByCoordinatesAsync.
        ''' </summary>
        Private Function OnBeginhwsGetEventsByCoordinates(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            Dim EndDateTime As String = CType(inValues(2),String)
            ' Indices 3, 4 and 5 are easy to confuse because all three are strings. Swapping
            ' Latitude and Longitude in the Async array would still compile, and the service would
            ' be queried with the two coordinates exchanged.
            Dim Latitude As String = CType(inValues(3),String)
            Dim Longitude As String = CType(inValues(4),String)
            Dim Radius As String = CType(inValues(5),String)
            Return Me.BeginhwsGetEventsByCoordinates(SessionID, StartDateTime, EndDateTime, Latitude, Longitude, Radius, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetEventsByCoordinates(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetEventsByCoordinates(result)
            ' Wrapping the result as an array lets InvokeAsync treat every operation's result in
            ' the same way, whatever its type.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetEventsByCoordinatesCompleted(ByVal state As Object)
            ' Same subscriber check as the other operations. The event-args constructor takes
            ' Results, Error, Cancelled and UserState in that order.
            If (Not (Me.hwsGetEventsByCoordinatesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetEventsByCoordinatesCompleted(Me, New hwsGetEventsByCoordinatesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventsByCoordinatesAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String)
            ' Forwards with a Nothing userState to the overload that does the work.
            Me.hwsGetEventsByCoordinatesAsync(SessionID, StartDateTime, EndDateTime, Latitude, Longitude, Radius, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventsByCoordinatesAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal userState As Object)
            If (Me.onBeginhwsGetEventsByCoordinatesDelegate Is Nothing) Then
                Me.onBeginhwsGetEventsByCoordinatesDelegate = AddressOf Me.OnBeginhwsGetEventsByCoordinates
            End If
            If (Me.onEndhwsGetEventsByCoordinatesDelegate Is Nothing) Then
                Me.onEndhwsGetEventsByCoordinatesDelegate = AddressOf Me.OnEndhwsGetEventsByCoordinates
            End If
            If (Me.onhwsGetEventsByCoordinatesCompletedDelegate Is Nothing) Then
                Me.onhwsGetEventsByCoordinatesCompletedDelegate = AddressOf Me.OnhwsGetEventsByCoordinatesCompleted
            End If
            ' Each call starts a separate request even if an earlier one is still running, and
            ' each raises its own completed event. Only userState tells them apart.
            Me.InvokeAsync(Me.onBeginhwsGetEventsByCoordinatesDelegate, New Object() {SessionID, StartDateTime, EndDateTime, Latitude, Longitude, Radius}, Me.onEndhwsGetEventsByCoordinatesDelegate, Me.onhwsGetEventsByCoordinatesCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetEventsByMsgID(ByVal SessionID As String, ByVal MsgID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsGetEventsByMsgID
            ' Takes the same two arguments as hwsGetEventByMsgID and also returns a ReturnInfo;
            ' what differs between the two results is decided by the service.
            Return MyBase.Channel.hwsGetEventsByMsgID(SessionID, MsgID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetEventsByMsgID(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetEventsByMsgID
            ' Starts the plural lookup without blocking; pair it with EndhwsGetEventsByMsgID.
            Return MyBase.Channel.BeginhwsGetEventsByMsgID(SessionID, MsgID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetEventsByMsgID(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsGetEventsByMsgID
            ' Waits for and returns the reply of the matching Begin call, rethrowing its error if
            ' there was one.
            Return MyBase.Channel.EndhwsGetEventsByMsgID(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID at 0 and MsgID at 1. The array from hwsGetEventsByMsgIDAsync has exactly
        ''' two entries, so reading a further index would throw IndexOutOfRangeException.
        ''' </summary>
        Private Function OnBeginhwsGetEventsByMsgID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim MsgID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetEventsByMsgID(SessionID, MsgID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetEventsByMsgID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetEventsByMsgID(result)
            ' Same single-slot packing as the other end steps, so the completed step finds the
            ' ReturnInfo at Results(0).
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetEventsByMsgIDCompleted(ByVal state As Object)
            ' No handler means the reply is discarded after the round trip.
            If (Not (Me.hwsGetEventsByMsgIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetEventsByMsgIDCompleted(Me, New hwsGetEventsByMsgIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventsByMsgIDAsync(ByVal SessionID As String, ByVal MsgID As String)
            ' Supplies Nothing as userState.
            Me.hwsGetEventsByMsgIDAsync(SessionID, MsgID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventsByMsgIDAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal userState As Object)
            ' The delegates are created lazily and reused, as for the other operations.
            If (Me.onBeginhwsGetEventsByMsgIDDelegate Is Nothing) Then
                Me.onBeginhwsGetEventsByMsgIDDelegate = AddressOf Me.OnBeginhwsGetEventsByMsgID
            End If
            If (Me.onEndhwsGetEventsByMsgIDDelegate Is Nothing) Then
                Me.onEndhwsGetEventsByMsgIDDelegate = AddressOf Me.OnEndhwsGetEventsByMsgID
            End If
            If (Me.onhwsGetEventsByMsgIDCompletedDelegate Is Nothing) Then
                Me.onhwsGetEventsByMsgIDCompletedDelegate = AddressOf Me.OnhwsGetEventsByMsgIDCompleted
            End If
            ' Builds the two-value array in the order OnBeginhwsGetEventsByMsgID reads it.
            Me.InvokeAsync(Me.onBeginhwsGetEventsByMsgIDDelegate, New Object() {SessionID, MsgID}, Me.onEndhwsGetEventsByMsgIDDelegate, Me.onhwsGetEventsByMsgIDCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetEventsReport1(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsGetEventsReport1
            ' First of three report variants. This one takes SessionID, the two date-time strings
            ' and RepositoriesList; variant 2 adds EventsList and variant 3 adds SeveritiesList,
            ' so they differ only by their trailing string arguments.
            Return MyBase.Channel.hwsGetEventsReport1(SessionID, StartDateTime, EndDateTime, RepositoriesList)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetEventsReport1(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetEventsReport1
            ' Non-blocking form of the first report; callback fires when EndhwsGetEventsReport1
            ' can return without waiting.
            Return MyBase.Channel.BeginhwsGetEventsReport1(SessionID, StartDateTime, EndDateTime, RepositoriesList, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetEventsReport1(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsGetEventsReport1
            ' Returns the report's ReturnInfo or rethrows the call's error.
            Return MyBase.Channel.EndhwsGetEventsReport1(result)
        End Function
        
        ''' <summary>
        ''' Four-entry array: indices 0 to 3 map to SessionID, StartDateTime, EndDateTime and
        ''' RepositoriesList.
        ''' </summary>
        Private Function OnBeginhwsGetEventsReport1(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            Dim EndDateTime As String = CType(inValues(2),String)
            Dim RepositoriesList As String = CType(inValues(3),String)
            Return Me.BeginhwsGetEventsReport1(SessionID, StartDateTime, EndDateTime, RepositoriesList, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetEventsReport1(ByVal result As System.IAsyncResult) As Object()
            ' Any exception here is carried to the completed event as Error rather than thrown to
            ' the caller of the Async method.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetEventsReport1(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetEventsReport1Completed(ByVal state As Object)
            ' Raised only when at least one handler is attached.
            If (Not (Me.hwsGetEventsReport1CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetEventsReport1Completed(Me, New hwsGetEventsReport1CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventsReport1Async(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String)
            ' Forwards with Nothing as userState.
            Me.hwsGetEventsReport1Async(SessionID, StartDateTime, EndDateTime, RepositoriesList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventsReport1Async(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal userState As Object)
            If (Me.onBeginhwsGetEventsReport1Delegate Is Nothing) Then
                Me.onBeginhwsGetEventsReport1Delegate = AddressOf Me.OnBeginhwsGetEventsReport1
            End If
            If (Me.onEndhwsGetEventsReport1Delegate Is Nothing) Then
                Me.onEndhwsGetEventsReport1Delegate = AddressOf Me.OnEndhwsGetEventsReport1
            End If
            If (Me.onhwsGetEventsReport1CompletedDelegate Is Nothing) Then
                Me.onhwsGetEventsReport1CompletedDelegate = AddressOf Me.OnhwsGetEventsReport1Completed
            End If
            ' The array order must match OnBeginhwsGetEventsReport1; inserting a value in the
            ' middle would shift every later index.
            Me.InvokeAsync(Me.onBeginhwsGetEventsReport1Delegate, New Object() {SessionID, StartDateTime, EndDateTime, RepositoriesList}, Me.onEndhwsGetEventsReport1Delegate, Me.onhwsGetEventsReport1CompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetEventsReport2(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsGetEventsReport2
            ' Adds EventsList to the four arguments of the first report and sends all five
            ' straight to the channel.
            Return MyBase.Channel.hwsGetEventsReport2(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetEventsReport2(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetEventsReport2
            ' The callback and asyncState come last, after the five report arguments.
            Return MyBase.Channel.BeginhwsGetEventsReport2(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetEventsReport2(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsGetEventsReport2
            ' Completes the second report call begun above.
            Return MyBase.Channel.EndhwsGetEventsReport2(result)
        End Function
        
        ''' <summary>
        ''' Five-entry array; EventsList sits at index 4, after RepositoriesList at 3.
        ''' </summary>
        Private Function OnBeginhwsGetEventsReport2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            Dim EndDateTime As String = CType(inValues(2),String)
            Dim RepositoriesList As String = CType(inValues(3),String)
            ' Example: the Async call with (s, a, b, r, ev) builds {s, a, b, r, ev}, so ev is read
            ' back from index 4 here.
            Dim EventsList As String = CType(inValues(4),String)
            Return Me.BeginhwsGetEventsReport2(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetEventsReport2(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetEventsReport2(result)
            ' Wrapped in a one-element array for InvokeAsync.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetEventsReport2Completed(ByVal state As Object)
            ' The event is raised only when it has subscribers.
            If (Not (Me.hwsGetEventsReport2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetEventsReport2Completed(Me, New hwsGetEventsReport2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventsReport2Async(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String)
            ' Supplies Nothing as userState.
            Me.hwsGetEventsReport2Async(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventsReport2Async(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal userState As Object)
            If (Me.onBeginhwsGetEventsReport2Delegate Is Nothing) Then
                Me.onBeginhwsGetEventsReport2Delegate = AddressOf Me.OnBeginhwsGetEventsReport2
            End If
            If (Me.onEndhwsGetEventsReport2Delegate Is Nothing) Then
                Me.onEndhwsGetEventsReport2Delegate = AddressOf Me.OnEndhwsGetEventsReport2
            End If
            If (Me.onhwsGetEventsReport2CompletedDelegate Is Nothing) Then
                Me.onhwsGetEventsReport2CompletedDelegate = AddressOf Me.OnhwsGetEventsReport2Completed
            End If
            ' Passes the five arguments in the order OnBeginhwsGetEventsReport2 reads them,
            ' together with the cached delegates and the caller's userState.
            Me.InvokeAsync(Me.onBeginhwsGetEventsReport2Delegate, New Object() {SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList}, Me.onEndhwsGetEventsReport2Delegate, Me.onhwsGetEventsReport2CompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetEventsReport3(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsGetEventsReport3
            ' Takes the same six arguments as the alerts report, in the same order, but calls a
            ' separate contract operation.
            Return MyBase.Channel.hwsGetEventsReport3(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, SeveritiesList)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetEventsReport3(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetEventsReport3
            ' Starts the third report without waiting for the reply.
            Return MyBase.Channel.BeginhwsGetEventsReport3(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, SeveritiesList, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetEventsReport3(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsGetEventsReport3
            ' Ends the call started by BeginhwsGetEventsReport3.
            Return MyBase.Channel.EndhwsGetEventsReport3(result)
        End Function
        
        ''' <summary>
        ''' Uses the same six-position layout as the alerts report begin step, so the two arrays
        ''' line up index by index.
        ''' </summary>
        Private Function OnBeginhwsGetEventsReport3(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            Dim EndDateTime As String = CType(inValues(2),String)
            Dim RepositoriesList As String = CType(inValues(3),String)
            Dim EventsList As String = CType(inValues(4),String)
            ' SeveritiesList is the last entry, at index 5.
            Dim SeveritiesList As String = CType(inValues(5),String)
            Return Me.BeginhwsGetEventsReport3(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, SeveritiesList, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetEventsReport3(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetEventsReport3(result)
            ' The single-slot result array again carries the ReturnInfo at position 0.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetEventsReport3Completed(ByVal state As Object)
            ' Dropped silently when no handler is attached to hwsGetEventsReport3Completed.
            If (Not (Me.hwsGetEventsReport3CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetEventsReport3Completed(Me, New hwsGetEventsReport3CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventsReport3Async(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String)
            ' Forwards with a Nothing userState.
            Me.hwsGetEventsReport3Async(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, SeveritiesList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventsReport3Async(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String, ByVal userState As Object)
            If (Me.onBeginhwsGetEventsReport3Delegate Is Nothing) Then
                Me.onBeginhwsGetEventsReport3Delegate = AddressOf Me.OnBeginhwsGetEventsReport3
            End If
            If (Me.onEndhwsGetEventsReport3Delegate Is Nothing) Then
                Me.onEndhwsGetEventsReport3Delegate = AddressOf Me.OnEndhwsGetEventsReport3
            End If
            If (Me.onhwsGetEventsReport3CompletedDelegate Is Nothing) Then
                Me.onhwsGetEventsReport3CompletedDelegate = AddressOf Me.OnhwsGetEventsReport3Completed
            End If
            ' Array order SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList,
            ' SeveritiesList, matching indices 0 to 5 in OnBeginhwsGetEventsReport3.
            Me.InvokeAsync(Me.onBeginhwsGetEventsReport3Delegate, New Object() {SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, SeveritiesList}, Me.onEndhwsGetEventsReport3Delegate, Me.onhwsGetEventsReport3CompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetEventStatus(ByVal SessionID As String, ByVal MsgID As String) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.hwsGetEventStatus
            ' Blocking status query for one message id, forwarded unchanged to the channel.
            Return MyBase.Channel.hwsGetEventStatus(SessionID, MsgID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetEventStatus(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetEventStatus
            ' Non-blocking form; its result must go to EndhwsGetEventStatus.
            Return MyBase.Channel.BeginhwsGetEventStatus(SessionID, MsgID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetEventStatus(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements IHeliosService.EndhwsGetEventStatus
            ' Returns the status reply or rethrows the error from the call.
            Return MyBase.Channel.EndhwsGetEventStatus(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is SessionID and index 1 is MsgID, the same two-value layout as the other
        ''' message-id lookups.
        ''' </summary>
        Private Function OnBeginhwsGetEventStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim MsgID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetEventStatus(SessionID, MsgID, callback, asyncState)
        End Function
        
        Private Function OnEndhwsGetEventStatus(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetEventStatus(result)
            ' Single-slot array holding the ReturnInfo for the completed step.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetEventStatusCompleted(ByVal state As Object)
            ' With no handler attached, the status reply and any error are dropped.
            If (Not (Me.hwsGetEventStatusCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetEventStatusCompleted(Me, New hwsGetEventStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventStatusAsync(ByVal SessionID As String, ByVal MsgID As String)
            ' Passes Nothing as userState.
            Me.hwsGetEventStatusAsync(SessionID, MsgID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub hwsGetEventStatusAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetEventStatusDelegate Is Nothing) Then
                Me.onBeginhwsGetEventStatusDelegate = AddressOf Me.OnBeginhwsGetEventStatus
            End If
            If (Me.onEndhwsGetEventStatusDelegate Is Nothing) Then
                Me.onEndhwsGetEventStatusDelegate = AddressOf Me.OnEndhwsGetEventStatus
            End If
            If (Me.onhwsGetEventStatusCompletedDelegate Is Nothing) Then
                Me.onhwsGetEventStatusCompletedDelegate = AddressOf Me.OnhwsGetEventStatusCompleted
            End If
            ' Builds {SessionID, MsgID} for OnBeginhwsGetEventStatus and returns before the reply
            ' arrives; the outcome reaches callers only through hwsGetEventStatusCompleted.
            Me.InvokeAsync(Me.onBeginhwsGetEventStatusDelegate, New Object() {SessionID, MsgID}, Me.onEndhwsGetEventStatusDelegate, Me.onhwsGetEventStatusCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
