' Exposes the remote IHeliosService operations on a WCF client in three forms: a blocking call, a
' Begin/End pair and an event-based Async method. The operations cover km reports, positions,
' tracking grids, addresses, repository notes and fuel supply and consumption. The blocking and
' Begin/End members forward straight to the base class's Channel with the same arguments and
' return the service's ReturnInfo unchanged. An Async call packs its arguments into an object
' array and hands InvokeAsync three delegates: OnBegin unpacks the array by index and calls Begin,
' OnEnd calls End and wraps the ReturnInfo in a one-item array, and On…Completed raises the
' matching Completed event. Those delegates are cached in instance fields on first use and reused
' by later calls, and an End call must receive the IAsyncResult its own Begin returned.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Runs as InvokeAsync's begin delegate. inValues is the one-element array built in
        ''' hwsGetKmReportAsync, so index 0 is the session ID. The IAsyncResult returned here is
        ''' what InvokeAsync later passes to OnEndhwsGetKmReport.
        ''' </summary>
        Private Function OnBeginhwsGetKmReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' With Option Strict On, the cast from Object must be explicit. A Nothing slot yields
            ' a Nothing SessionID, while a non-String value throws InvalidCastException before any
            ' request is sent.
            Dim SessionID As String = CType(inValues(0),String)
            return Me.BeginhwsGetKmReport(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs as the end delegate once the channel signals completion. An exception thrown by
        ''' EndhwsGetKmReport here is what InvokeAsync reports in the completed args' Error, with no
        ''' Results.
        ''' </summary>
        Private Function OnEndhwsGetKmReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetKmReport(result)
            ' InvokeAsync expects results as an object array, so the single ReturnInfo is wrapped.
            ' Slot 0 of Results is where the completed event args find it again.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync. state is the InvokeAsyncCompletedEventArgs
        ''' built by the base class and posted through the SynchronizationContext captured when the
        ''' call started, so for a call made on a UI thread the handler runs on that thread.
        ''' </summary>
        Private Sub OnhwsGetKmReportCompleted(ByVal state As Object)
            ' hwsGetKmReportCompletedEvent is the backing delegate of the hwsGetKmReportCompleted
            ' event. When no handler is attached, the cast and the new args object are skipped and
            ' the result or error is discarded.
            If (Not (Me.hwsGetKmReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Repackages the base args into the operation's own args type. Results, Error,
                ' Cancelled and the caller's userState pass through unchanged, so a handler can
                ' match this completion to the call that started it.
                RaiseEvent hwsGetKmReportCompleted(Me, New hwsGetKmReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetKmReportAsync(ByVal SessionID As String)
            ' Passes Nothing as userState, so handlers of overlapping calls made through this
            ' overload get no token to tell their completions apart.
            Me.hwsGetKmReportAsync(SessionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetKmReportAsync(ByVal SessionID As String, ByVal userState As Object)
            ' The three delegates are created on the first async call and kept in instance fields,
            ' so later calls reuse the same delegate objects instead of allocating new ones.
            If (Me.onBeginhwsGetKmReportDelegate Is Nothing) Then
                Me.onBeginhwsGetKmReportDelegate = AddressOf Me.OnBeginhwsGetKmReport
            End If
            If (Me.onEndhwsGetKmReportDelegate Is Nothing) Then
                Me.onEndhwsGetKmReportDelegate = AddressOf Me.OnEndhwsGetKmReport
            End If
            If (Me.onhwsGetKmReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetKmReportCompletedDelegate = AddressOf Me.OnhwsGetKmReportCompleted
            End If
            ' The order of values in this array is the contract with OnBeginhwsGetKmReport, which
            ' reads them back by index. userState travels separately to the completed event. This
            ' method returns at once, and the result arrives only through hwsGetKmReportCompleted.
            Me.InvokeAsync(Me.onBeginhwsGetKmReportDelegate, New Object() {SessionID}, Me.onEndhwsGetKmReportDelegate, Me.onhwsGetKmReportCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetPosition(ByVal SessionID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetPosition
            ' Blocking call that hands the arguments in the same order to the base class's Channel
            ' and returns its ReturnInfo. Communication faults surface as exceptions thrown from
            ' this call.
            Return MyBase.Channel.hwsGetPosition(SessionID, UnitID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetPosition(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetPosition
            ' EditorBrowsable Advanced hides this member from IntelliSense by default. Callers who
            ' use it directly must later pass the returned IAsyncResult to EndhwsGetPosition to
            ' collect the result.
            Return MyBase.Channel.BeginhwsGetPosition(SessionID, UnitID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetPosition(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetPosition
            ' Blocks until the operation started by BeginhwsGetPosition finishes. result must be
            ' the IAsyncResult that Begin call returned, not one from a different operation.
            Return MyBase.Channel.EndhwsGetPosition(result)
        End Function
        
        ''' <summary>
        ''' Reads two slots, index 0 as SessionID and index 1 as UnitID, matching {SessionID,
        ''' UnitID} built in hwsGetPositionAsync. Both are Strings, so swapping the order in only
        ''' one place would still compile and send the values to the wrong parameters.
        ''' </summary>
        Private Function OnBeginhwsGetPosition(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            return Me.BeginhwsGetPosition(SessionID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' For a returned ReturnInfo r, this yields the one-element array {r}, so the handler's
        ''' Results(0) is r.
        ''' </summary>
        Private Function OnEndhwsGetPosition(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetPosition(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised only when a handler is attached. Otherwise the InvokeAsyncCompletedEventArgs in
        ''' state is dropped, together with any result or error it carries.
        ''' </summary>
        Private Sub OnhwsGetPositionCompleted(ByVal state As Object)
            If (Not (Me.hwsGetPositionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetPositionCompleted(Me, New hwsGetPositionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetPositionAsync(ByVal SessionID As String, ByVal UnitID As String)
            ' Forwards with userState Nothing, so the completed event's UserState will be Nothing.
            Me.hwsGetPositionAsync(SessionID, UnitID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetPositionAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal userState As Object)
            ' Each of the three checks is independent: a field that is still Nothing is filled,
            ' and fields already set are kept as they are.
            If (Me.onBeginhwsGetPositionDelegate Is Nothing) Then
                Me.onBeginhwsGetPositionDelegate = AddressOf Me.OnBeginhwsGetPosition
            End If
            If (Me.onEndhwsGetPositionDelegate Is Nothing) Then
                Me.onEndhwsGetPositionDelegate = AddressOf Me.OnEndhwsGetPosition
            End If
            If (Me.onhwsGetPositionCompletedDelegate Is Nothing) Then
                Me.onhwsGetPositionCompletedDelegate = AddressOf Me.OnhwsGetPositionCompleted
            End If
            ' Example: hwsGetPositionAsync("s1", "u7", tag) builds {"s1", "u7"},
            ' OnBeginhwsGetPosition reads "s1" and "u7" back, and the handler later sees tag as
            ' UserState.
            Me.InvokeAsync(Me.onBeginhwsGetPositionDelegate, New Object() {SessionID, UnitID}, Me.onEndhwsGetPositionDelegate, Me.onhwsGetPositionCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetTrackingGridShort(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTrackingGridShort
            ' Adds no checks of its own. SessionID reaches the channel exactly as given, Nothing
            ' included.
            Return MyBase.Channel.hwsGetTrackingGridShort(SessionID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTrackingGridShort(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTrackingGridShort
            ' callback and asyncState go to the channel unchanged. When this is reached through
            ' OnBeginhwsGetTrackingGridShort, they are the ones supplied by InvokeAsync rather
            ' than by user code.
            Return MyBase.Channel.BeginhwsGetTrackingGridShort(SessionID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetTrackingGridShort(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTrackingGridShort
            ' Completes a BeginhwsGetTrackingGridShort call. A fault raised by the service for
            ' that call is thrown here rather than in Begin.
            Return MyBase.Channel.EndhwsGetTrackingGridShort(result)
        End Function
        
        ''' <summary>
        ''' Single-argument unpacking: only inValues(0) is read, so the array from
        ''' hwsGetTrackingGridShortAsync must hold the session ID first.
        ''' </summary>
        Private Function OnBeginhwsGetTrackingGridShort(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            return Me.BeginhwsGetTrackingGridShort(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync on completion. Its return array becomes the Results of the args
        ''' that OnhwsGetTrackingGridShortCompleted receives.
        ''' </summary>
        Private Function OnEndhwsGetTrackingGridShort(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetTrackingGridShort(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the base class's completion args into hwsGetTrackingGridShortCompletedEventArgs
        ''' for subscribers of hwsGetTrackingGridShortCompleted.
        ''' </summary>
        Private Sub OnhwsGetTrackingGridShortCompleted(ByVal state As Object)
            If (Not (Me.hwsGetTrackingGridShortCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTrackingGridShortCompleted(Me, New hwsGetTrackingGridShortCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetTrackingGridShortAsync(ByVal SessionID As String)
            ' Same as the two-argument overload with no userState token.
            Me.hwsGetTrackingGridShortAsync(SessionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetTrackingGridShortAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Caching here keeps one delegate per instance for each of begin, end and completed.
            ' These fields are separate from those of the other operations, so each operation
            ' wires its own trio.
            If (Me.onBeginhwsGetTrackingGridShortDelegate Is Nothing) Then
                Me.onBeginhwsGetTrackingGridShortDelegate = AddressOf Me.OnBeginhwsGetTrackingGridShort
            End If
            If (Me.onEndhwsGetTrackingGridShortDelegate Is Nothing) Then
                Me.onEndhwsGetTrackingGridShortDelegate = AddressOf Me.OnEndhwsGetTrackingGridShort
            End If
            If (Me.onhwsGetTrackingGridShortCompletedDelegate Is Nothing) Then
                Me.onhwsGetTrackingGridShortCompletedDelegate = AddressOf Me.OnhwsGetTrackingGridShortCompleted
            End If
            ' Starts the call without blocking. Example: hwsGetTrackingGridShortAsync("s1") sends
            ' {"s1"} to the begin delegate and later raises hwsGetTrackingGridShortCompleted.
            Me.InvokeAsync(Me.onBeginhwsGetTrackingGridShortDelegate, New Object() {SessionID}, Me.onEndhwsGetTrackingGridShortDelegate, Me.onhwsGetTrackingGridShortCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetTrackingGrid(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTrackingGrid
            ' The Implements clause binds this to IHeliosService.hwsGetTrackingGrid. It is a
            ' separate operation from hwsGetTrackingGridShort above and hwsGetTrackingGrid_ below,
            ' although all three take only a session ID.
            Return MyBase.Channel.hwsGetTrackingGrid(SessionID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTrackingGrid(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTrackingGrid
            ' Routes through the same Channel as the blocking call, so both styles can be mixed on
            ' one client instance.
            Return MyBase.Channel.BeginhwsGetTrackingGrid(SessionID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetTrackingGrid(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTrackingGrid
            ' Throws whatever the service call faulted with. When invoked by the Async path, that
            ' exception ends up in the completed args' Error.
            Return MyBase.Channel.EndhwsGetTrackingGrid(result)
        End Function
        
        ''' <summary>
        ''' Takes the session ID from slot 0 of the array built in hwsGetTrackingGridAsync and
        ''' starts the channel call with InvokeAsync's callback and state.
        ''' </summary>
        Private Function OnBeginhwsGetTrackingGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            return Me.BeginhwsGetTrackingGrid(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the result for InvokeAsync. Reached only through the Async path, since Begin/End
        ''' callers call EndhwsGetTrackingGrid themselves.
        ''' </summary>
        Private Function OnEndhwsGetTrackingGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetTrackingGrid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Dispatches completion of hwsGetTrackingGridAsync to hwsGetTrackingGridCompleted
        ''' handlers, if any are attached.
        ''' </summary>
        Private Sub OnhwsGetTrackingGridCompleted(ByVal state As Object)
            If (Not (Me.hwsGetTrackingGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTrackingGridCompleted(Me, New hwsGetTrackingGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetTrackingGridAsync(ByVal SessionID As String)
            ' Forwards with userState Nothing.
            Me.hwsGetTrackingGridAsync(SessionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetTrackingGridAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Fills any of the three delegate fields that is still Nothing, then reuses them on
            ' every later call.
            If (Me.onBeginhwsGetTrackingGridDelegate Is Nothing) Then
                Me.onBeginhwsGetTrackingGridDelegate = AddressOf Me.OnBeginhwsGetTrackingGrid
            End If
            If (Me.onEndhwsGetTrackingGridDelegate Is Nothing) Then
                Me.onEndhwsGetTrackingGridDelegate = AddressOf Me.OnEndhwsGetTrackingGrid
            End If
            If (Me.onhwsGetTrackingGridCompletedDelegate Is Nothing) Then
                Me.onhwsGetTrackingGridCompletedDelegate = AddressOf Me.OnhwsGetTrackingGridCompleted
            End If
            ' The object array, the three cached delegates and userState are all InvokeAsync needs
            ' to run begin, end and completed in that order.
            Me.InvokeAsync(Me.onBeginhwsGetTrackingGridDelegate, New Object() {SessionID}, Me.onEndhwsGetTrackingGridDelegate, Me.onhwsGetTrackingGridCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetTrackingGrid_(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTrackingGrid_
            ' Bound through Implements to IHeliosService.hwsGetTrackingGrid_, which is a distinct
            ' operation from hwsGetTrackingGrid. Edits to one do not carry over to the other.
            Return MyBase.Channel.hwsGetTrackingGrid_(SessionID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTrackingGrid_(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTrackingGrid_
            ' Begin half of the hwsGetTrackingGrid_ pair. Pair it only with
            ' EndhwsGetTrackingGrid_.
            Return MyBase.Channel.BeginhwsGetTrackingGrid_(SessionID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetTrackingGrid_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTrackingGrid_
            ' Must receive the IAsyncResult from BeginhwsGetTrackingGrid_. Passing one from
            ' BeginhwsGetTrackingGrid mixes two different operations.
            Return MyBase.Channel.EndhwsGetTrackingGrid_(result)
        End Function
        
        ''' <summary>
        ''' Reads inValues(0) from the array built in hwsGetTrackingGrid_Async.
        ''' </summary>
        Private Function OnBeginhwsGetTrackingGrid_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            return Me.BeginhwsGetTrackingGrid_(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same one-slot wrapping as the other end delegates.
        ''' </summary>
        Private Function OnEndhwsGetTrackingGrid_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetTrackingGrid_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetTrackingGrid_Completed with the base args' fields copied into
        ''' hwsGetTrackingGrid_CompletedEventArgs.
        ''' </summary>
        Private Sub OnhwsGetTrackingGrid_Completed(ByVal state As Object)
            If (Not (Me.hwsGetTrackingGrid_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTrackingGrid_Completed(Me, New hwsGetTrackingGrid_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetTrackingGrid_Async(ByVal SessionID As String)
            ' Forwards with userState Nothing.
            Me.hwsGetTrackingGrid_Async(SessionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetTrackingGrid_Async(ByVal SessionID As String, ByVal userState As Object)
            ' These delegate fields and the event use the same trailing-underscore name as the
            ' operation, so they stay separate from the hwsGetTrackingGrid ones.
            If (Me.onBeginhwsGetTrackingGrid_Delegate Is Nothing) Then
                Me.onBeginhwsGetTrackingGrid_Delegate = AddressOf Me.OnBeginhwsGetTrackingGrid_
            End If
            If (Me.onEndhwsGetTrackingGrid_Delegate Is Nothing) Then
                Me.onEndhwsGetTrackingGrid_Delegate = AddressOf Me.OnEndhwsGetTrackingGrid_
            End If
            If (Me.onhwsGetTrackingGrid_CompletedDelegate Is Nothing) Then
                Me.onhwsGetTrackingGrid_CompletedDelegate = AddressOf Me.OnhwsGetTrackingGrid_Completed
            End If
            ' Sends {SessionID} with this operation's own begin, end and completed delegates.
            Me.InvokeAsync(Me.onBeginhwsGetTrackingGrid_Delegate, New Object() {SessionID}, Me.onEndhwsGetTrackingGrid_Delegate, Me.onhwsGetTrackingGrid_CompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsSetAddress(ByVal SessionID As String, ByVal MsgID As String, ByVal Address As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetAddress
            ' Three string arguments go to the channel in the order SessionID, MsgID, Address. The
            ' result is the service's ReturnInfo, not the address.
            Return MyBase.Channel.hwsSetAddress(SessionID, MsgID, Address)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetAddress(ByVal SessionID As String, ByVal MsgID As String, ByVal Address As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetAddress
            ' Begin half of the hwsSetAddress pair. The five arguments pass to the channel
            ' unchanged.
            Return MyBase.Channel.BeginhwsSetAddress(SessionID, MsgID, Address, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetAddress(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetAddress
            ' Finishes a BeginhwsSetAddress call and returns its ReturnInfo.
            Return MyBase.Channel.EndhwsSetAddress(result)
        End Function
        
        ''' <summary>
        ''' Three-slot unpacking: indexes 0, 1 and 2 hold SessionID, MsgID and Address. For example,
        ''' {"s1", "m9", "Main St 1"} becomes SessionID "s1", MsgID "m9" and Address "Main St 1".
        ''' Reordering the array in hwsSetAddressAsync without changing these indexes sends the
        ''' values to the wrong parameters.
        ''' </summary>
        Private Function OnBeginhwsSetAddress(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim MsgID As String = CType(inValues(1),String)
            Dim Address As String = CType(inValues(2),String)
            return Me.BeginhwsSetAddress(SessionID, MsgID, Address, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo as Results(0) for the completed args.
        ''' </summary>
        Private Function OnEndhwsSetAddress(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsSetAddress(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetAddressCompleted only when someone has subscribed. Otherwise the outcome of
        ''' the update, including any error, goes unobserved.
        ''' </summary>
        Private Sub OnhwsSetAddressCompleted(ByVal state As Object)
            If (Not (Me.hwsSetAddressCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetAddressCompleted(Me, New hwsSetAddressCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsSetAddressAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal Address As String)
            ' Forwards with userState Nothing.
            Me.hwsSetAddressAsync(SessionID, MsgID, Address, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsSetAddressAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal Address As String, ByVal userState As Object)
            ' Lazy creation of this operation's delegate trio, done on the first
            ' hwsSetAddressAsync call.
            If (Me.onBeginhwsSetAddressDelegate Is Nothing) Then
                Me.onBeginhwsSetAddressDelegate = AddressOf Me.OnBeginhwsSetAddress
            End If
            If (Me.onEndhwsSetAddressDelegate Is Nothing) Then
                Me.onEndhwsSetAddressDelegate = AddressOf Me.OnEndhwsSetAddress
            End If
            If (Me.onhwsSetAddressCompletedDelegate Is Nothing) Then
                Me.onhwsSetAddressCompletedDelegate = AddressOf Me.OnhwsSetAddressCompleted
            End If
            ' The array order {SessionID, MsgID, Address} must match the indexes read in
            ' OnBeginhwsSetAddress.
            Me.InvokeAsync(Me.onBeginhwsSetAddressDelegate, New Object() {SessionID, MsgID, Address}, Me.onEndhwsSetAddressDelegate, Me.onhwsSetAddressCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsSetRepositoryNote(ByVal SessionID As String, ByVal RepositoryID As String, ByVal Note As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetRepositoryNote
            ' Passes RepositoryID and Note through without validation and returns the channel's
            ' ReturnInfo.
            Return MyBase.Channel.hwsSetRepositoryNote(SessionID, RepositoryID, Note)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetRepositoryNote(ByVal SessionID As String, ByVal RepositoryID As String, ByVal Note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetRepositoryNote
            ' Begin half of the hwsSetRepositoryNote pair.
            Return MyBase.Channel.BeginhwsSetRepositoryNote(SessionID, RepositoryID, Note, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetRepositoryNote(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetRepositoryNote
            ' Completes a BeginhwsSetRepositoryNote call. Faults from the service surface here.
            Return MyBase.Channel.EndhwsSetRepositoryNote(result)
        End Function
        
        ''' <summary>
        ''' Slots 0, 1 and 2 hold SessionID, RepositoryID and Note, as built in
        ''' hwsSetRepositoryNoteAsync.
        ''' </summary>
        Private Function OnBeginhwsSetRepositoryNote(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Dim Note As String = CType(inValues(2),String)
            return Me.BeginhwsSetRepositoryNote(SessionID, RepositoryID, Note, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsSetRepositoryNote(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsSetRepositoryNote(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Dispatches completion to hwsSetRepositoryNoteCompleted, keeping the caller's UserState.
        ''' </summary>
        Private Sub OnhwsSetRepositoryNoteCompleted(ByVal state As Object)
            If (Not (Me.hwsSetRepositoryNoteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetRepositoryNoteCompleted(Me, New hwsSetRepositoryNoteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsSetRepositoryNoteAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal Note As String)
            ' Forwards with userState Nothing.
            Me.hwsSetRepositoryNoteAsync(SessionID, RepositoryID, Note, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsSetRepositoryNoteAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal Note As String, ByVal userState As Object)
            ' Each delegate is assigned once per client instance and reused afterwards.
            If (Me.onBeginhwsSetRepositoryNoteDelegate Is Nothing) Then
                Me.onBeginhwsSetRepositoryNoteDelegate = AddressOf Me.OnBeginhwsSetRepositoryNote
            End If
            If (Me.onEndhwsSetRepositoryNoteDelegate Is Nothing) Then
                Me.onEndhwsSetRepositoryNoteDelegate = AddressOf Me.OnEndhwsSetRepositoryNote
            End If
            If (Me.onhwsSetRepositoryNoteCompletedDelegate Is Nothing) Then
                Me.onhwsSetRepositoryNoteCompletedDelegate = AddressOf Me.OnhwsSetRepositoryNoteCompleted
            End If
            ' Example: hwsSetRepositoryNoteAsync("s1", "r4", "ok", tag) sends {"s1", "r4", "ok"},
            ' and the handler later sees UserState tag.
            Me.InvokeAsync(Me.onBeginhwsSetRepositoryNoteDelegate, New Object() {SessionID, RepositoryID, Note}, Me.onEndhwsSetRepositoryNoteDelegate, Me.onhwsSetRepositoryNoteCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsDelFuelSupply(ByVal SessionID As String, ByVal FSID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelFuelSupply
            ' Forwards SessionID and FSID to the channel. Whether the deletion succeeded is
            ' reported only inside the returned ReturnInfo or through an exception.
            Return MyBase.Channel.hwsDelFuelSupply(SessionID, FSID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelFuelSupply(ByVal SessionID As String, ByVal FSID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelFuelSupply
            ' Begin half of the hwsDelFuelSupply pair.
            Return MyBase.Channel.BeginhwsDelFuelSupply(SessionID, FSID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelFuelSupply(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelFuelSupply
            ' Completes a BeginhwsDelFuelSupply call.
            Return MyBase.Channel.EndhwsDelFuelSupply(result)
        End Function
        
        ''' <summary>
        ''' Slot 0 is SessionID and slot 1 is FSID, matching the two-element array built in
        ''' hwsDelFuelSupplyAsync.
        ''' </summary>
        Private Function OnBeginhwsDelFuelSupply(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim FSID As String = CType(inValues(1),String)
            return Me.BeginhwsDelFuelSupply(SessionID, FSID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo for the completed args.
        ''' </summary>
        Private Function OnEndhwsDelFuelSupply(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsDelFuelSupply(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsDelFuelSupplyCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnhwsDelFuelSupplyCompleted(ByVal state As Object)
            If (Not (Me.hwsDelFuelSupplyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelFuelSupplyCompleted(Me, New hwsDelFuelSupplyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsDelFuelSupplyAsync(ByVal SessionID As String, ByVal FSID As String)
            ' Forwards with userState Nothing.
            Me.hwsDelFuelSupplyAsync(SessionID, FSID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsDelFuelSupplyAsync(ByVal SessionID As String, ByVal FSID As String, ByVal userState As Object)
            ' Creates the begin, end and completed delegates for this operation on first use.
            If (Me.onBeginhwsDelFuelSupplyDelegate Is Nothing) Then
                Me.onBeginhwsDelFuelSupplyDelegate = AddressOf Me.OnBeginhwsDelFuelSupply
            End If
            If (Me.onEndhwsDelFuelSupplyDelegate Is Nothing) Then
                Me.onEndhwsDelFuelSupplyDelegate = AddressOf Me.OnEndhwsDelFuelSupply
            End If
            If (Me.onhwsDelFuelSupplyCompletedDelegate Is Nothing) Then
                Me.onhwsDelFuelSupplyCompletedDelegate = AddressOf Me.OnhwsDelFuelSupplyCompleted
            End If
            ' Sends {SessionID, FSID}, so index 1 carries FSID to OnBeginhwsDelFuelSupply.
            Me.InvokeAsync(Me.onBeginhwsDelFuelSupplyDelegate, New Object() {SessionID, FSID}, Me.onEndhwsDelFuelSupplyDelegate, Me.onhwsDelFuelSupplyCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetFuelConsumption(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetFuelConsumption
            ' StartDateTime and EndDateTime are plain strings, passed on without parsing or any
            ' check that start precedes end. Their format is whatever the service accepts.
            Return MyBase.Channel.hwsGetFuelConsumption(SessionID, StartDateTime, EndDateTime)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetFuelConsumption(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetFuelConsumption
            ' Begin half of the hwsGetFuelConsumption pair. The date strings pass through
            ' unchanged.
            Return MyBase.Channel.BeginhwsGetFuelConsumption(SessionID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetFuelConsumption(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetFuelConsumption
            ' Completes a BeginhwsGetFuelConsumption call and returns its ReturnInfo.
            Return MyBase.Channel.EndhwsGetFuelConsumption(result)
        End Function
        
        ''' <summary>
        ''' Slots 0, 1 and 2 hold SessionID, StartDateTime and EndDateTime. Since the two dates are
        ''' both strings, swapping them in the array would compile and silently reverse the range.
        ''' </summary>
        Private Function OnBeginhwsGetFuelConsumption(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            Dim EndDateTime As String = CType(inValues(2),String)
            return Me.BeginhwsGetFuelConsumption(SessionID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo as Results(0).
        ''' </summary>
        Private Function OnEndhwsGetFuelConsumption(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetFuelConsumption(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Dispatches completion to hwsGetFuelConsumptionCompleted handlers, carrying the error or
        ''' cancellation flag along with the result.
        ''' </summary>
        Private Sub OnhwsGetFuelConsumptionCompleted(ByVal state As Object)
            If (Not (Me.hwsGetFuelConsumptionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetFuelConsumptionCompleted(Me, New hwsGetFuelConsumptionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetFuelConsumptionAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String)
            ' Forwards with userState Nothing.
            Me.hwsGetFuelConsumptionAsync(SessionID, StartDateTime, EndDateTime, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hwsGetFuelConsumptionAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal userState As Object)
            ' Delegate caching for this operation, independent of the other operations' fields.
            If (Me.onBeginhwsGetFuelConsumptionDelegate Is Nothing) Then
                Me.onBeginhwsGetFuelConsumptionDelegate = AddressOf Me.OnBeginhwsGetFuelConsumption
            End If
            If (Me.onEndhwsGetFuelConsumptionDelegate Is Nothing) Then
                Me.onEndhwsGetFuelConsumptionDelegate = AddressOf Me.OnEndhwsGetFuelConsumption
            End If
            If (Me.onhwsGetFuelConsumptionCompletedDelegate Is Nothing) Then
                Me.onhwsGetFuelConsumptionCompletedDelegate = AddressOf Me.OnhwsGetFuelConsumptionCompleted
            End If
            ' Sends {SessionID, StartDateTime, EndDateTime} in the order
            ' OnBeginhwsGetFuelConsumption reads them.
            Me.InvokeAsync(Me.onBeginhwsGetFuelConsumptionDelegate, New Object() {SessionID, StartDateTime, EndDateTime}, Me.onEndhwsGetFuelConsumptionDelegate, Me.onhwsGetFuelConsumptionCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function hwsGetFuelSupply(ByVal SessionID As String, ByVal FSID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetFuelSupply
            ' Reads one fuel supply entry by FSID. It takes the same arguments as hwsDelFuelSupply
            ' but calls a different channel operation.
            Return MyBase.Channel.hwsGetFuelSupply(SessionID, FSID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetFuelSupply(ByVal SessionID As String, ByVal FSID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetFuelSupply
            ' Begin half of the hwsGetFuelSupply pair. The returned IAsyncResult must go to
            ' EndhwsGetFuelSupply.
            Return MyBase.Channel.BeginhwsGetFuelSupply(SessionID, FSID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetFuelSupply(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetFuelSupply
            ' Blocks until the BeginhwsGetFuelSupply call completes and returns the service's
            ' ReturnInfo.
            Return MyBase.Channel.EndhwsGetFuelSupply(result)
        End Function
        
    End Class
    
End Namespace
