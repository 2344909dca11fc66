' Lets callers run the IHeliosService operations in three ways, each forwarding to the WCF channel
' held by ClientBase: a blocking call, a Begin/End pair built on IAsyncResult, and an event-based
' XxxAsync method. On the event path, XxxAsync packs its arguments into an Object array and hands
' three cached delegates to ClientBase.InvokeAsync. The base class then calls OnBeginXxx to unpack
' the array and start BeginXxx, OnEndXxx to finish with EndXxx and wrap the ReturnInfo, and
' OnXxxCompleted to raise XxxCompleted. The array order written by XxxAsync must match the indexes
' read back by OnBeginXxx.
Option Strict On
Option Explicit On

Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Starts the course-analysis report request without blocking, so the outcome arrives
        ''' through the completion delegate rather than a return value. userState is carried
        ''' unchanged into the completed event args, so a caller with several requests in flight can
        ''' tell the replies apart.
        ''' </summary>
        Public Sub hwsGetCourseAnalysisReportAsync(ByVal SessionID As String, ByVal ScheduleID As String, ByVal userState As Object)
            ' Each of the three delegate fields is filled only when it is still Nothing. The first
            ' call creates the delegates and later calls reuse them instead of allocating new
            ' ones.
            If (Me.onBeginhwsGetCourseAnalysisReportDelegate Is Nothing) Then
                Me.onBeginhwsGetCourseAnalysisReportDelegate = AddressOf Me.OnBeginhwsGetCourseAnalysisReport
            End If
            If (Me.onEndhwsGetCourseAnalysisReportDelegate Is Nothing) Then
                Me.onEndhwsGetCourseAnalysisReportDelegate = AddressOf Me.OnEndhwsGetCourseAnalysisReport
            End If
            If (Me.onhwsGetCourseAnalysisReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetCourseAnalysisReportCompletedDelegate = AddressOf Me.OnhwsGetCourseAnalysisReportCompleted
            End If
            ' The array holds SessionID at index 0 and ScheduleID at index 1, the order the begin
            ' delegate must read back. InvokeAsync calls the begin delegate with this array and
            ' calls the end delegate when the channel finishes. It then passes the results, any
            ' exception and userState to the completed delegate.
            MyBase.InvokeAsync(Me.onBeginhwsGetCourseAnalysisReportDelegate, New Object() {SessionID, ScheduleID}, Me.onEndhwsGetCourseAnalysisReportDelegate, Me.onhwsGetCourseAnalysisReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: the calling thread waits for the reply. A communication failure or
        ''' service fault surfaces as an exception thrown from the channel, not as a value inside
        ''' the returned ReturnInfo.
        ''' </summary>
        Public Function hwsGetSpeedProfileReport(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo Implements IHeliosService.hwsGetSpeedProfileReport
            ' MyBase.Channel is the IHeliosService proxy kept by ClientBase, so this method adds
            ' no checks or conversion of its own.
            Return MyBase.Channel.hwsGetSpeedProfileReport(SessionID, RepositoryID, StartDateTime, EndDateTime)
        End Function
        
        ''' <summary>
        ''' The EditorBrowsable Advanced setting keeps this pair out of normal IntelliSense lists.
        ''' Ordinary callers use the blocking or Async form, while OnBeginhwsGetSpeedProfileReport
        ''' and IAsyncResult-style code call this pair directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSpeedProfileReport(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSpeedProfileReport
            ' callback and asyncState go straight to the channel. The callback fires when the
            ' reply arrives and must finish the call by passing the same IAsyncResult to
            ' EndhwsGetSpeedProfileReport.
            Return MyBase.Channel.BeginhwsGetSpeedProfileReport(SessionID, RepositoryID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginhwsGetSpeedProfileReport. It waits if the call is still
        ''' running, and rethrows any failure the call met instead of returning a ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSpeedProfileReport(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetSpeedProfileReport
            Return MyBase.Channel.EndhwsGetSpeedProfileReport(result)
        End Function
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls with the array built by hwsGetSpeedProfileReportAsync.
        ''' For example, the array {"s1", "r7", a, b} yields SessionID "s1", RepositoryID "r7",
        ''' StartDateTime a and EndDateTime b. All four are strings, so reordering one side without
        ''' the other swaps the arguments sent to the service, and Option Strict cannot catch it.
        ''' </summary>
        Private Function OnBeginhwsGetSpeedProfileReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The explicit CType keeps Option Strict satisfied, and an element that is Nothing
            ' stays Nothing.
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Dim StartDateTime As String = CType(inValues(2),String)
            Dim EndDateTime As String = CType(inValues(3),String)
            Return Me.BeginhwsGetSpeedProfileReport(SessionID, RepositoryID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync once the channel reports completion. The single ReturnInfo is
        ''' wrapped in a one-element array, which becomes Results in the completed args. An
        ''' exception from the End call is caught by InvokeAsync and reported through Error instead.
        ''' </summary>
        Private Function OnEndhwsGetSpeedProfileReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetSpeedProfileReport(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' state carries the InvokeAsyncCompletedEventArgs that ClientBase builds after
        ''' OnEndhwsGetSpeedProfileReport has run or failed.
        ''' </summary>
        Private Sub OnhwsGetSpeedProfileReportCompleted(ByVal state As Object)
            ' hwsGetSpeedProfileReportCompletedEvent is the hidden backing field Visual Basic
            ' creates for the event. It is Nothing while no handler is attached, and then the
            ' outcome is dropped without raising anything.
            If (Not (Me.hwsGetSpeedProfileReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results here is the one-element array from OnEndhwsGetSpeedProfileReport, and it
                ' arrives together with Error, Cancelled and the caller's UserState.
                RaiseEvent hwsGetSpeedProfileReportCompleted(Me, New hwsGetSpeedProfileReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so every reply to this overload reaches the completed event
        ''' with the same empty state.
        ''' </summary>
        Public Sub hwsGetSpeedProfileReportAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String)
            Me.hwsGetSpeedProfileReportAsync(SessionID, RepositoryID, StartDateTime, EndDateTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is handed to InvokeAsync. The ReturnInfo, or the error,
        ''' reaches the caller only through hwsGetSpeedProfileReportCompleted, so a caller with no
        ''' handler attached never sees the result.
        ''' </summary>
        Public Sub hwsGetSpeedProfileReportAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal userState As Object)
            ' The delegates are created lazily, so the first request pays for the three AddressOf
            ' bindings and later ones reuse them.
            If (Me.onBeginhwsGetSpeedProfileReportDelegate Is Nothing) Then
                Me.onBeginhwsGetSpeedProfileReportDelegate = AddressOf Me.OnBeginhwsGetSpeedProfileReport
            End If
            If (Me.onEndhwsGetSpeedProfileReportDelegate Is Nothing) Then
                Me.onEndhwsGetSpeedProfileReportDelegate = AddressOf Me.OnEndhwsGetSpeedProfileReport
            End If
            If (Me.onhwsGetSpeedProfileReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetSpeedProfileReportCompletedDelegate = AddressOf Me.OnhwsGetSpeedProfileReportCompleted
            End If
            ' The four values go in at indexes 0 to 3 in the same order
            ' OnBeginhwsGetSpeedProfileReport reads them. Changing the order here without changing
            ' it there would pass repository and time values to the wrong parameters.
            MyBase.InvokeAsync(Me.onBeginhwsGetSpeedProfileReportDelegate, New Object() {SessionID, RepositoryID, StartDateTime, EndDateTime}, Me.onEndhwsGetSpeedProfileReportDelegate, Me.onhwsGetSpeedProfileReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the same four strings as the speed profile report and forwards them unchanged, so
        ''' the two differ only in the service operation the channel invokes.
        ''' </summary>
        Public Function hwsGetStoppedTimeReport(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo Implements IHeliosService.hwsGetStoppedTimeReport
            Return MyBase.Channel.hwsGetStoppedTimeReport(SessionID, RepositoryID, StartDateTime, EndDateTime)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetStoppedTimeReport(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetStoppedTimeReport
            Return MyBase.Channel.BeginhwsGetStoppedTimeReport(SessionID, RepositoryID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetStoppedTimeReport(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetStoppedTimeReport
            ' Blocks until the request finishes if it has not yet. Any failure of the call is
            ' thrown from here rather than from the Begin method.
            Return MyBase.Channel.EndhwsGetStoppedTimeReport(result)
        End Function
        
        ''' <summary>
        ''' Same unpacking as the speed profile adapter: index 0 SessionID, 1 RepositoryID, 2
        ''' StartDateTime, 3 EndDateTime. The array comes from hwsGetStoppedTimeReportAsync.
        ''' </summary>
        Private Function OnBeginhwsGetStoppedTimeReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Dim StartDateTime As String = CType(inValues(2),String)
            Dim EndDateTime As String = CType(inValues(3),String)
            Return Me.BeginhwsGetStoppedTimeReport(SessionID, RepositoryID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The one-element array keeps the shape InvokeAsync expects, so Results(0) is the
        ''' ReturnInfo from EndhwsGetStoppedTimeReport.
        ''' </summary>
        Private Function OnEndhwsGetStoppedTimeReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetStoppedTimeReport(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetStoppedTimeReportCompleted(ByVal state As Object)
            ' If no handler is attached to hwsGetStoppedTimeReportCompleted, the finished result
            ' is discarded silently.
            If (Not (Me.hwsGetStoppedTimeReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Error and Cancelled pass through alongside the results, so a handler can tell a
                ' failed call from a successful one.
                RaiseEvent hwsGetStoppedTimeReportCompleted(Me, New hwsGetStoppedTimeReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing so that all callers share one code path.
        ''' </summary>
        Public Sub hwsGetStoppedTimeReportAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String)
            Me.hwsGetStoppedTimeReportAsync(SessionID, RepositoryID, StartDateTime, EndDateTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call starts a separate request on the shared client. Passing a distinct userState
        ''' is how the handler matches a reply to its request.
        ''' </summary>
        Public Sub hwsGetStoppedTimeReportAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal userState As Object)
            If (Me.onBeginhwsGetStoppedTimeReportDelegate Is Nothing) Then
                Me.onBeginhwsGetStoppedTimeReportDelegate = AddressOf Me.OnBeginhwsGetStoppedTimeReport
            End If
            If (Me.onEndhwsGetStoppedTimeReportDelegate Is Nothing) Then
                Me.onEndhwsGetStoppedTimeReportDelegate = AddressOf Me.OnEndhwsGetStoppedTimeReport
            End If
            If (Me.onhwsGetStoppedTimeReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetStoppedTimeReportCompletedDelegate = AddressOf Me.OnhwsGetStoppedTimeReportCompleted
            End If
            ' Four-element array, indexes 0 to 3, read back by OnBeginhwsGetStoppedTimeReport in
            ' the same order.
            MyBase.InvokeAsync(Me.onBeginhwsGetStoppedTimeReportDelegate, New Object() {SessionID, RepositoryID, StartDateTime, EndDateTime}, Me.onEndhwsGetStoppedTimeReportDelegate, Me.onhwsGetStoppedTimeReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes no repository argument, only SessionID and the two time bounds, so the call
        ''' carries three strings instead of four.
        ''' </summary>
        Public Function hwsGetTraveledDistanceReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo Implements IHeliosService.hwsGetTraveledDistanceReport
            Return MyBase.Channel.hwsGetTraveledDistanceReport(SessionID, StartDateTime, EndDateTime)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTraveledDistanceReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetTraveledDistanceReport
            Return MyBase.Channel.BeginhwsGetTraveledDistanceReport(SessionID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetTraveledDistanceReport(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetTraveledDistanceReport
            Return MyBase.Channel.EndhwsGetTraveledDistanceReport(result)
        End Function
        
        ''' <summary>
        ''' Reads only three elements: SessionID at 0, StartDateTime at 1 and EndDateTime at 2.
        ''' Reading index 3, as the four-argument adapters do, would throw IndexOutOfRangeException
        ''' on this array.
        ''' </summary>
        Private Function OnBeginhwsGetTraveledDistanceReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            Dim EndDateTime As String = CType(inValues(2),String)
            Return Me.BeginhwsGetTraveledDistanceReport(SessionID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo exactly as the other operations do, so completed handlers can treat
        ''' every operation's Results the same way.
        ''' </summary>
        Private Function OnEndhwsGetTraveledDistanceReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetTraveledDistanceReport(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetTraveledDistanceReportCompleted(ByVal state As Object)
            ' The event is raised only when a handler is attached; otherwise the result is lost.
            If (Not (Me.hwsGetTraveledDistanceReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTraveledDistanceReportCompleted(Me, New hwsGetTraveledDistanceReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Nothing as userState, which reaches the handler unchanged through UserState.
        ''' </summary>
        Public Sub hwsGetTraveledDistanceReportAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String)
            Me.hwsGetTraveledDistanceReportAsync(SessionID, StartDateTime, EndDateTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate fields for this operation are separate from those of the other operations,
        ''' so starting one operation never replaces another's callbacks.
        ''' </summary>
        Public Sub hwsGetTraveledDistanceReportAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal userState As Object)
            If (Me.onBeginhwsGetTraveledDistanceReportDelegate Is Nothing) Then
                Me.onBeginhwsGetTraveledDistanceReportDelegate = AddressOf Me.OnBeginhwsGetTraveledDistanceReport
            End If
            If (Me.onEndhwsGetTraveledDistanceReportDelegate Is Nothing) Then
                Me.onEndhwsGetTraveledDistanceReportDelegate = AddressOf Me.OnEndhwsGetTraveledDistanceReport
            End If
            If (Me.onhwsGetTraveledDistanceReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetTraveledDistanceReportCompletedDelegate = AddressOf Me.OnhwsGetTraveledDistanceReportCompleted
            End If
            ' Three-element array; StartDateTime sits at index 1 here, not at index 2 as in the
            ' four-argument operations.
            MyBase.InvokeAsync(Me.onBeginhwsGetTraveledDistanceReportDelegate, New Object() {SessionID, StartDateTime, EndDateTime}, Me.onEndhwsGetTraveledDistanceReportDelegate, Me.onhwsGetTraveledDistanceReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Uses UnitID in the second position, where the report operations use RepositoryID; the
        ''' value is passed to the channel as given.
        ''' </summary>
        Public Function hwsGetSpeedLimits(ByVal SessionID As String, ByVal UnitID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo Implements IHeliosService.hwsGetSpeedLimits
            Return MyBase.Channel.hwsGetSpeedLimits(SessionID, UnitID, StartDateTime, EndDateTime)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetSpeedLimits(ByVal SessionID As String, ByVal UnitID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetSpeedLimits
            Return MyBase.Channel.BeginhwsGetSpeedLimits(SessionID, UnitID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetSpeedLimits(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetSpeedLimits
            Return MyBase.Channel.EndhwsGetSpeedLimits(result)
        End Function
        
        ''' <summary>
        ''' Index 1 is read as UnitID. For example, {"s1", "u3", a, b} yields SessionID "s1" and
        ''' UnitID "u3", matching the array built by hwsGetSpeedLimitsAsync.
        ''' </summary>
        Private Function OnBeginhwsGetSpeedLimits(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Dim StartDateTime As String = CType(inValues(2),String)
            Dim EndDateTime As String = CType(inValues(3),String)
            Return Me.BeginhwsGetSpeedLimits(SessionID, UnitID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any exception from EndhwsGetSpeedLimits propagates to InvokeAsync, which reports it
        ''' through the completed event's Error.
        ''' </summary>
        Private Function OnEndhwsGetSpeedLimits(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetSpeedLimits(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetSpeedLimitsCompleted(ByVal state As Object)
            ' With no handler attached to hwsGetSpeedLimitsCompleted, the reply is dropped and
            ' nothing is raised.
            If (Not (Me.hwsGetSpeedLimitsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetSpeedLimitsCompleted(Me, New hwsGetSpeedLimitsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGetSpeedLimitsAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal StartDateTime As String, ByVal EndDateTime As String)
            Me.hwsGetSpeedLimitsAsync(SessionID, UnitID, StartDateTime, EndDateTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the delegates on first use, then queues the request through InvokeAsync with
        ''' userState attached.
        ''' </summary>
        Public Sub hwsGetSpeedLimitsAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal userState As Object)
            If (Me.onBeginhwsGetSpeedLimitsDelegate Is Nothing) Then
                Me.onBeginhwsGetSpeedLimitsDelegate = AddressOf Me.OnBeginhwsGetSpeedLimits
            End If
            If (Me.onEndhwsGetSpeedLimitsDelegate Is Nothing) Then
                Me.onEndhwsGetSpeedLimitsDelegate = AddressOf Me.OnEndhwsGetSpeedLimits
            End If
            If (Me.onhwsGetSpeedLimitsCompletedDelegate Is Nothing) Then
                Me.onhwsGetSpeedLimitsCompletedDelegate = AddressOf Me.OnhwsGetSpeedLimitsCompleted
            End If
            ' UnitID is at index 1, the position OnBeginhwsGetSpeedLimits reads it from.
            MyBase.InvokeAsync(Me.onBeginhwsGetSpeedLimitsDelegate, New Object() {SessionID, UnitID, StartDateTime, EndDateTime}, Me.onEndhwsGetSpeedLimitsDelegate, Me.onhwsGetSpeedLimitsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Two-argument delete call that returns the service's ReturnInfo. Exceptions from the
        ''' channel reach the caller directly.
        ''' </summary>
        Public Function hwsDelSchedule(ByVal SessionID As String, ByVal ScheduleID As String) As ReturnInfo Implements IHeliosService.hwsDelSchedule
            Return MyBase.Channel.hwsDelSchedule(SessionID, ScheduleID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelSchedule(ByVal SessionID As String, ByVal ScheduleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsDelSchedule
            Return MyBase.Channel.BeginhwsDelSchedule(SessionID, ScheduleID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelSchedule(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsDelSchedule
            Return MyBase.Channel.EndhwsDelSchedule(result)
        End Function
        
        ''' <summary>
        ''' Unpacks a two-element array: SessionID at 0 and ScheduleID at 1.
        ''' </summary>
        Private Function OnBeginhwsDelSchedule(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ScheduleID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelSchedule(SessionID, ScheduleID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As with the report operations, the outcome is a single ReturnInfo placed at Results(0).
        ''' </summary>
        Private Function OnEndhwsDelSchedule(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsDelSchedule(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsDelScheduleCompleted(ByVal state As Object)
            ' Raised only when a handler is attached; a delete started through hwsDelScheduleAsync
            ' without one gives no notice of success or failure.
            If (Not (Me.hwsDelScheduleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelScheduleCompleted(Me, New hwsDelScheduleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsDelScheduleAsync(ByVal SessionID As String, ByVal ScheduleID As String)
            Me.hwsDelScheduleAsync(SessionID, ScheduleID, Nothing)
        End Sub
        
        ''' <summary>
        ''' A request is sent on every call, so calling twice with the same ScheduleID issues two
        ''' delete requests.
        ''' </summary>
        Public Sub hwsDelScheduleAsync(ByVal SessionID As String, ByVal ScheduleID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelScheduleDelegate Is Nothing) Then
                Me.onBeginhwsDelScheduleDelegate = AddressOf Me.OnBeginhwsDelSchedule
            End If
            If (Me.onEndhwsDelScheduleDelegate Is Nothing) Then
                Me.onEndhwsDelScheduleDelegate = AddressOf Me.OnEndhwsDelSchedule
            End If
            If (Me.onhwsDelScheduleCompletedDelegate Is Nothing) Then
                Me.onhwsDelScheduleCompletedDelegate = AddressOf Me.OnhwsDelScheduleCompleted
            End If
            ' The two-element array order must stay SessionID then ScheduleID to match
            ' OnBeginhwsDelSchedule.
            MyBase.InvokeAsync(Me.onBeginhwsDelScheduleDelegate, New Object() {SessionID, ScheduleID}, Me.onEndhwsDelScheduleDelegate, Me.onhwsDelScheduleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Passes StartDate and EndDate straight through; this client applies no parsing or range
        ''' check to them.
        ''' </summary>
        Public Function hwsDelSchedulesByDate(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo Implements IHeliosService.hwsDelSchedulesByDate
            Return MyBase.Channel.hwsDelSchedulesByDate(SessionID, StartDate, EndDate)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelSchedulesByDate(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsDelSchedulesByDate
            Return MyBase.Channel.BeginhwsDelSchedulesByDate(SessionID, StartDate, EndDate, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelSchedulesByDate(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsDelSchedulesByDate
            Return MyBase.Channel.EndhwsDelSchedulesByDate(result)
        End Function
        
        ''' <summary>
        ''' Three elements: SessionID at 0, StartDate at 1 and EndDate at 2, as packed by
        ''' hwsDelSchedulesByDateAsync.
        ''' </summary>
        Private Function OnBeginhwsDelSchedulesByDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDate As String = CType(inValues(1),String)
            Dim EndDate As String = CType(inValues(2),String)
            Return Me.BeginhwsDelSchedulesByDate(SessionID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the result for InvokeAsync in the same one-element array form as every other
        ''' operation here.
        ''' </summary>
        Private Function OnEndhwsDelSchedulesByDate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsDelSchedulesByDate(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsDelSchedulesByDateCompleted(ByVal state As Object)
            ' The delete outcome is delivered only when a handler is attached to
            ' hwsDelSchedulesByDateCompleted.
            If (Not (Me.hwsDelSchedulesByDateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelSchedulesByDateCompleted(Me, New hwsDelSchedulesByDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsDelSchedulesByDateAsync(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String)
            Me.hwsDelSchedulesByDateAsync(SessionID, StartDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three delegates and queues the date-range delete through InvokeAsync.
        ''' </summary>
        Public Sub hwsDelSchedulesByDateAsync(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.onBeginhwsDelSchedulesByDateDelegate Is Nothing) Then
                Me.onBeginhwsDelSchedulesByDateDelegate = AddressOf Me.OnBeginhwsDelSchedulesByDate
            End If
            If (Me.onEndhwsDelSchedulesByDateDelegate Is Nothing) Then
                Me.onEndhwsDelSchedulesByDateDelegate = AddressOf Me.OnEndhwsDelSchedulesByDate
            End If
            If (Me.onhwsDelSchedulesByDateCompletedDelegate Is Nothing) Then
                Me.onhwsDelSchedulesByDateCompletedDelegate = AddressOf Me.OnhwsDelSchedulesByDateCompleted
            End If
            ' Array order SessionID, StartDate, EndDate matches the indexes used by
            ' OnBeginhwsDelSchedulesByDate.
            MyBase.InvokeAsync(Me.onBeginhwsDelSchedulesByDateDelegate, New Object() {SessionID, StartDate, EndDate}, Me.onEndhwsDelSchedulesByDateDelegate, Me.onhwsDelSchedulesByDateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Combines a repository with a date range; all four strings go to the channel in parameter
        ''' order.
        ''' </summary>
        Public Function hwsDelSchedulesByRepository(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo Implements IHeliosService.hwsDelSchedulesByRepository
            Return MyBase.Channel.hwsDelSchedulesByRepository(SessionID, RepositoryID, StartDate, EndDate)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelSchedulesByRepository(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsDelSchedulesByRepository
            Return MyBase.Channel.BeginhwsDelSchedulesByRepository(SessionID, RepositoryID, StartDate, EndDate, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelSchedulesByRepository(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsDelSchedulesByRepository
            Return MyBase.Channel.EndhwsDelSchedulesByRepository(result)
        End Function
        
        ''' <summary>
        ''' Index 1 is RepositoryID, and 2 and 3 are the dates. A three-element array from the
        ''' date-only delete would fail here at index 3.
        ''' </summary>
        Private Function OnBeginhwsDelSchedulesByRepository(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Dim StartDate As String = CType(inValues(2),String)
            Dim EndDate As String = CType(inValues(3),String)
            Return Me.BeginhwsDelSchedulesByRepository(SessionID, RepositoryID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results(0) holds the ReturnInfo for the completed event, or the call's exception is
        ''' reported through Error.
        ''' </summary>
        Private Function OnEndhwsDelSchedulesByRepository(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsDelSchedulesByRepository(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsDelSchedulesByRepositoryCompleted(ByVal state As Object)
            ' No handler attached means the completion is discarded without raising the event.
            If (Not (Me.hwsDelSchedulesByRepositoryCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelSchedulesByRepositoryCompleted(Me, New hwsDelSchedulesByRepositoryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsDelSchedulesByRepositoryAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDate As String, ByVal EndDate As String)
            Me.hwsDelSchedulesByRepositoryAsync(SessionID, RepositoryID, StartDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate fields, so it runs independently of the date-only delete even
        ''' while both are pending.
        ''' </summary>
        Public Sub hwsDelSchedulesByRepositoryAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.onBeginhwsDelSchedulesByRepositoryDelegate Is Nothing) Then
                Me.onBeginhwsDelSchedulesByRepositoryDelegate = AddressOf Me.OnBeginhwsDelSchedulesByRepository
            End If
            If (Me.onEndhwsDelSchedulesByRepositoryDelegate Is Nothing) Then
                Me.onEndhwsDelSchedulesByRepositoryDelegate = AddressOf Me.OnEndhwsDelSchedulesByRepository
            End If
            If (Me.onhwsDelSchedulesByRepositoryCompletedDelegate Is Nothing) Then
                Me.onhwsDelSchedulesByRepositoryCompletedDelegate = AddressOf Me.OnhwsDelSchedulesByRepositoryCompleted
            End If
            ' Four-element array in the order OnBeginhwsDelSchedulesByRepository reads back.
            MyBase.InvokeAsync(Me.onBeginhwsDelSchedulesByRepositoryDelegate, New Object() {SessionID, RepositoryID, StartDate, EndDate}, Me.onEndhwsDelSchedulesByRepositoryDelegate, Me.onhwsDelSchedulesByRepositoryCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The only argument is SessionID, so the service decides which routes come back from the
        ''' session alone.
        ''' </summary>
        Public Function hwsGetEmbeddedRoutes(ByVal SessionID As String) As ReturnInfo Implements IHeliosService.hwsGetEmbeddedRoutes
            Return MyBase.Channel.hwsGetEmbeddedRoutes(SessionID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetEmbeddedRoutes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetEmbeddedRoutes
            Return MyBase.Channel.BeginhwsGetEmbeddedRoutes(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetEmbeddedRoutes(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetEmbeddedRoutes
            Return MyBase.Channel.EndhwsGetEmbeddedRoutes(result)
        End Function
        
        ''' <summary>
        ''' Reads only index 0, so the single-element array built for this operation is enough.
        ''' </summary>
        Private Function OnBeginhwsGetEmbeddedRoutes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetEmbeddedRoutes(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The one-element wrap matches the other operations, and the completed handler finds the
        ''' ReturnInfo at Results(0).
        ''' </summary>
        Private Function OnEndhwsGetEmbeddedRoutes(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetEmbeddedRoutes(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetEmbeddedRoutesCompleted(ByVal state As Object)
            ' Checks the event's backing field so that nothing is raised while no handler is
            ' attached.
            If (Not (Me.hwsGetEmbeddedRoutesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState together, so the handler sees
                ' either the ReturnInfo or the exception from the End call.
                RaiseEvent hwsGetEmbeddedRoutesCompleted(Me, New hwsGetEmbeddedRoutesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
