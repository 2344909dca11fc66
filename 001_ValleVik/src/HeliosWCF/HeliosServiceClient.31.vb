' Client proxy for a remote service in which every operation takes a session ID first and returns
' a ReturnInfo. Each operation is offered three ways. The first is a blocking call straight to the
' WCF channel. The second is a Begin/End pair using the IAsyncResult pattern. The third is an
' event-based Async method that goes through ClientBase.InvokeAsync: the Async method packs the
' arguments into an object array, a private OnBegin method unpacks them by position and starts the
' Begin call, OnEnd finishes the call and wraps the ReturnInfo in a one-element array, and
' OnCompleted raises the operation's Completed event with that array plus error, cancellation and
' user state. The three adapter delegates per operation are created on first use and kept on the
' client instance.
Namespace HeliosWCF

    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService

        ''' <summary>
        ''' Synchronous form: the calling thread waits until the service replies, and the ReturnInfo
        ''' from the channel is returned as is. Faults and communication errors raised by the
        ''' channel call propagate to the caller as exceptions.
        ''' </summary>
        Public Function hwsNewAlertNote(ByVal SessionID As String, ByVal MsgID As String, ByVal Note As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewAlertNote
            Return MyBase.Channel.hwsNewAlertNote(SessionID, MsgID, Note)
        End Function

        ''' <summary>
        ''' Starts the call without waiting. The callback runs when the reply arrives, and
        ''' asyncState is carried on the returned IAsyncResult. That IAsyncResult must later be
        ''' handed to EndhwsNewAlertNote to obtain the ReturnInfo. The Advanced browsable state only
        ''' hides the method from ordinary IntelliSense lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewAlertNote(ByVal SessionID As String, ByVal MsgID As String, ByVal Note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewAlertNote
            Return MyBase.Channel.BeginhwsNewAlertNote(SessionID, MsgID, Note, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a call started by BeginhwsNewAlertNote. If the reply has not arrived yet this
        ''' waits, and an error from the call is thrown here rather than from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewAlertNote(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewAlertNote
            Return MyBase.Channel.EndhwsNewAlertNote(result)
        End Function

        ''' <summary>
        ''' Begin adapter handed to InvokeAsync. It receives the array built in hwsNewAlertNoteAsync
        ''' and reads it strictly by position. Because all three values are strings, a change in the
        ''' array order there would not fail a cast; it would silently send values in the wrong
        ''' parameters.
        ''' </summary>
        Private Function OnBeginhwsNewAlertNote(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim MsgID As String = CType(inValues(1), String)
            ' Index 2 exists only because the Async method builds a three-element array; a shorter
            ' array would throw IndexOutOfRangeException here.
            Dim Note As String = CType(inValues(2), String)
            Return Me.BeginhwsNewAlertNote(SessionID, MsgID, Note, callback, asyncState)
        End Function

        ''' <summary>
        ''' End adapter: InvokeAsync expects the results of a call as an object array. The single
        ''' ReturnInfo therefore becomes element 0, and that array is what arrives as e.Results in
        ''' the completion step.
        ''' </summary>
        Private Function OnEndhwsNewAlertNote(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewAlertNote(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Completion step that InvokeAsync posts with an InvokeAsyncCompletedEventArgs as state.
        ''' In VB the Event-suffixed field is the backing delegate of the hwsNewAlertNoteCompleted
        ''' event. When no handler is attached the check is false, and the result is discarded
        ''' without building event args.
        ''' </summary>
        Private Sub OnhwsNewAlertNoteCompleted(ByVal state As Object)
            If (Not (Me.hwsNewAlertNoteCompletedEvent) Is Nothing) Then
                ' The state object is always the InvokeAsyncCompletedEventArgs created by
                ' ClientBase, so this cast matches what InvokeAsync passes.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Copies all four parts into the operation-specific args. Handlers should look at
                ' Error and Cancelled before reading the result, because a failed call carries its
                ' exception in Error rather than a ReturnInfo.
                RaiseEvent hwsNewAlertNoteCompleted(Me, New hwsNewAlertNoteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsNewAlertNoteAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal Note As String)
            ' Convenience overload without user state. Nothing is forwarded, so e.UserState in the
            ' Completed event is Nothing and cannot tell overlapping calls apart.
            Me.hwsNewAlertNoteAsync(SessionID, MsgID, Note, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsNewAlertNoteAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal Note As String, ByVal userState As Object)
            ' Each adapter delegate is built on the first Async call and stored on this client.
            ' Later calls reuse the stored delegates instead of creating new ones.
            If (Me.onBeginhwsNewAlertNoteDelegate Is Nothing) Then
                Me.onBeginhwsNewAlertNoteDelegate = AddressOf Me.OnBeginhwsNewAlertNote
            End If
            If (Me.onEndhwsNewAlertNoteDelegate Is Nothing) Then
                Me.onEndhwsNewAlertNoteDelegate = AddressOf Me.OnEndhwsNewAlertNote
            End If
            If (Me.onhwsNewAlertNoteCompletedDelegate Is Nothing) Then
                Me.onhwsNewAlertNoteCompletedDelegate = AddressOf Me.OnhwsNewAlertNoteCompleted
            End If
            ' InvokeAsync calls the begin delegate with this array and runs the end delegate when
            ' the reply arrives. It then posts the completed delegate through the synchronization
            ' context captured at this call, so a call started on a UI thread raises
            ' hwsNewAlertNoteCompleted on that thread. userState travels through unchanged to
            ' e.UserState.
            MyBase.InvokeAsync(Me.onBeginhwsNewAlertNoteDelegate, New Object() {SessionID, MsgID, Note}, Me.onEndhwsNewAlertNoteDelegate, Me.onhwsNewAlertNoteCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsSetAlertFinalized(ByVal SessionID As String, ByVal MsgID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetAlertFinalized
            ' Two-argument blocking call with the same waiting and exception behavior as
            ' hwsNewAlertNote.
            Return MyBase.Channel.hwsSetAlertFinalized(SessionID, MsgID)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetAlertFinalized(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetAlertFinalized
            ' The returned IAsyncResult belongs to this operation only and must be ended with
            ' EndhwsSetAlertFinalized, not with another operation's End method.
            Return MyBase.Channel.BeginhwsSetAlertFinalized(SessionID, MsgID, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetAlertFinalized(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetAlertFinalized
            ' Waits for the reply if it is still outstanding, then returns the ReturnInfo or
            ' throws the error the call produced.
            Return MyBase.Channel.EndhwsSetAlertFinalized(result)
        End Function

        ''' <summary>
        ''' Reads index 0 as SessionID and index 1 as MsgID. This matches the two-element array
        ''' built in hwsSetAlertFinalizedAsync, and both indexes must move together if that array
        ''' changes.
        ''' </summary>
        Private Function OnBeginhwsSetAlertFinalized(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim MsgID As String = CType(inValues(1), String)
            Return Me.BeginhwsSetAlertFinalized(SessionID, MsgID, callback, asyncState)
        End Function

        Private Function OnEndhwsSetAlertFinalized(ByVal result As System.IAsyncResult) As Object()
            ' Wrapped as the single element of the results array, the same shape
            ' OnEndhwsNewAlertNote produces.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetAlertFinalized(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnhwsSetAlertFinalizedCompleted(ByVal state As Object)
            ' Skips the event when hwsSetAlertFinalizedCompleted has no subscribers.
            If (Not (Me.hwsSetAlertFinalizedCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' A cancelled or failed call still raises the event, with Cancelled or Error set.
                RaiseEvent hwsSetAlertFinalizedCompleted(Me, New hwsSetAlertFinalizedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsSetAlertFinalizedAsync(ByVal SessionID As String, ByVal MsgID As String)
            ' Forwards Nothing as user state, so e.UserState will be Nothing.
            Me.hwsSetAlertFinalizedAsync(SessionID, MsgID, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsSetAlertFinalizedAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal userState As Object)
            ' Adapter delegates for this operation are cached separately from those of other
            ' operations, so each operation's completion goes to its own event.
            If (Me.onBeginhwsSetAlertFinalizedDelegate Is Nothing) Then
                Me.onBeginhwsSetAlertFinalizedDelegate = AddressOf Me.OnBeginhwsSetAlertFinalized
            End If
            If (Me.onEndhwsSetAlertFinalizedDelegate Is Nothing) Then
                Me.onEndhwsSetAlertFinalizedDelegate = AddressOf Me.OnEndhwsSetAlertFinalized
            End If
            If (Me.onhwsSetAlertFinalizedCompletedDelegate Is Nothing) Then
                Me.onhwsSetAlertFinalizedCompletedDelegate = AddressOf Me.OnhwsSetAlertFinalizedCompleted
            End If
            ' Two values are packed, in the order OnBeginhwsSetAlertFinalized reads them back:
            ' SessionID at 0, MsgID at 1.
            MyBase.InvokeAsync(Me.onBeginhwsSetAlertFinalizedDelegate, New Object() {SessionID, MsgID}, Me.onEndhwsSetAlertFinalizedDelegate, Me.onhwsSetAlertFinalizedCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsSetAlertOngoing(ByVal SessionID As String, ByVal MsgID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetAlertOngoing
            ' Blocking call; the thread waits for the service's ReturnInfo, and channel errors
            ' surface as exceptions.
            Return MyBase.Channel.hwsSetAlertOngoing(SessionID, MsgID)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetAlertOngoing(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetAlertOngoing
            ' Starts hwsSetAlertOngoing without waiting; callback and asyncState behave as in the
            ' other Begin methods.
            Return MyBase.Channel.BeginhwsSetAlertOngoing(SessionID, MsgID, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetAlertOngoing(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetAlertOngoing
            ' Ends only calls started by BeginhwsSetAlertOngoing; any error from the call is
            ' thrown here.
            Return MyBase.Channel.EndhwsSetAlertOngoing(result)
        End Function

        ''' <summary>
        ''' Positional unpacking: index 0 is SessionID and index 1 is MsgID, as packed in
        ''' hwsSetAlertOngoingAsync.
        ''' </summary>
        Private Function OnBeginhwsSetAlertOngoing(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim MsgID As String = CType(inValues(1), String)
            Return Me.BeginhwsSetAlertOngoing(SessionID, MsgID, callback, asyncState)
        End Function

        Private Function OnEndhwsSetAlertOngoing(ByVal result As System.IAsyncResult) As Object()
            ' The one ReturnInfo becomes element 0 of the results handed back to InvokeAsync.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetAlertOngoing(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnhwsSetAlertOngoingCompleted(ByVal state As Object)
            ' Nothing is raised unless a handler is attached to hwsSetAlertOngoingCompleted.
            If (Not (Me.hwsSetAlertOngoingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged to the event
                ' handler.
                RaiseEvent hwsSetAlertOngoingCompleted(Me, New hwsSetAlertOngoingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsSetAlertOngoingAsync(ByVal SessionID As String, ByVal MsgID As String)
            ' Starts the event-based call with no user state attached.
            Me.hwsSetAlertOngoingAsync(SessionID, MsgID, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsSetAlertOngoingAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal userState As Object)
            ' Created once per client and reused for later hwsSetAlertOngoingAsync calls.
            If (Me.onBeginhwsSetAlertOngoingDelegate Is Nothing) Then
                Me.onBeginhwsSetAlertOngoingDelegate = AddressOf Me.OnBeginhwsSetAlertOngoing
            End If
            If (Me.onEndhwsSetAlertOngoingDelegate Is Nothing) Then
                Me.onEndhwsSetAlertOngoingDelegate = AddressOf Me.OnEndhwsSetAlertOngoing
            End If
            If (Me.onhwsSetAlertOngoingCompletedDelegate Is Nothing) Then
                Me.onhwsSetAlertOngoingCompletedDelegate = AddressOf Me.OnhwsSetAlertOngoingCompleted
            End If
            ' The completed delegate is invoked through the context captured here, so the
            ' Completed handler runs where this call was made when that context is a UI one.
            MyBase.InvokeAsync(Me.onBeginhwsSetAlertOngoingDelegate, New Object() {SessionID, MsgID}, Me.onEndhwsSetAlertOngoingDelegate, Me.onhwsSetAlertOngoingCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsGetCommandByMsgID(ByVal SessionID As String, ByVal MsgID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetCommandByMsgID
            ' Blocking lookup with the same session-then-message argument order as the other MsgID
            ' operations.
            Return MyBase.Channel.hwsGetCommandByMsgID(SessionID, MsgID)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetCommandByMsgID(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetCommandByMsgID
            ' Non-blocking start; pair the returned IAsyncResult with EndhwsGetCommandByMsgID.
            Return MyBase.Channel.BeginhwsGetCommandByMsgID(SessionID, MsgID, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetCommandByMsgID(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetCommandByMsgID
            ' Returns the ReturnInfo once the reply is in, or throws the call's error.
            Return MyBase.Channel.EndhwsGetCommandByMsgID(result)
        End Function

        ''' <summary>
        ''' Index 0 is SessionID and index 1 is MsgID. Swapping them in hwsGetCommandByMsgIDAsync
        ''' would compile and run but send the IDs in the wrong parameters.
        ''' </summary>
        Private Function OnBeginhwsGetCommandByMsgID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim MsgID As String = CType(inValues(1), String)
            Return Me.BeginhwsGetCommandByMsgID(SessionID, MsgID, callback, asyncState)
        End Function

        Private Function OnEndhwsGetCommandByMsgID(ByVal result As System.IAsyncResult) As Object()
            ' Single result wrapped for InvokeAsync's object-array contract.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetCommandByMsgID(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnhwsGetCommandByMsgIDCompleted(ByVal state As Object)
            ' Guards the raise so that building args is skipped when no handler is attached.
            If (Not (Me.hwsGetCommandByMsgIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Handlers receive the raw completion data; the ReturnInfo is present only when
                ' Error is Nothing and Cancelled is False.
                RaiseEvent hwsGetCommandByMsgIDCompleted(Me, New hwsGetCommandByMsgIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandByMsgIDAsync(ByVal SessionID As String, ByVal MsgID As String)
            ' Forwards with Nothing as user state.
            Me.hwsGetCommandByMsgIDAsync(SessionID, MsgID, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandByMsgIDAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal userState As Object)
            ' Lazily created and cached, like the delegates of every other operation here.
            If (Me.onBeginhwsGetCommandByMsgIDDelegate Is Nothing) Then
                Me.onBeginhwsGetCommandByMsgIDDelegate = AddressOf Me.OnBeginhwsGetCommandByMsgID
            End If
            If (Me.onEndhwsGetCommandByMsgIDDelegate Is Nothing) Then
                Me.onEndhwsGetCommandByMsgIDDelegate = AddressOf Me.OnEndhwsGetCommandByMsgID
            End If
            If (Me.onhwsGetCommandByMsgIDCompletedDelegate Is Nothing) Then
                Me.onhwsGetCommandByMsgIDCompletedDelegate = AddressOf Me.OnhwsGetCommandByMsgIDCompleted
            End If
            ' The two-element argument array must stay in the order OnBeginhwsGetCommandByMsgID
            ' reads it.
            MyBase.InvokeAsync(Me.onBeginhwsGetCommandByMsgIDDelegate, New Object() {SessionID, MsgID}, Me.onEndhwsGetCommandByMsgIDDelegate, Me.onhwsGetCommandByMsgIDCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsGetCommands(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetCommands
            ' Takes only the session ID; blocks until the ReturnInfo arrives.
            Return MyBase.Channel.hwsGetCommands(SessionID)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetCommands(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetCommands
            ' Only SessionID precedes callback and asyncState for this operation.
            Return MyBase.Channel.BeginhwsGetCommands(SessionID, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetCommands(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetCommands
            ' Completes a BeginhwsGetCommands call and returns its ReturnInfo.
            Return MyBase.Channel.EndhwsGetCommands(result)
        End Function

        ''' <summary>
        ''' Only index 0 is read, matching the one-element array {SessionID} built in
        ''' hwsGetCommandsAsync.
        ''' </summary>
        Private Function OnBeginhwsGetCommands(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Return Me.BeginhwsGetCommands(SessionID, callback, asyncState)
        End Function

        Private Function OnEndhwsGetCommands(ByVal result As System.IAsyncResult) As Object()
            ' Wrapped as element 0, so e.Results for this operation is a one-element array.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetCommands(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnhwsGetCommandsCompleted(ByVal state As Object)
            ' Raised only when hwsGetCommandsCompleted has subscribers.
            If (Not (Me.hwsGetCommandsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Copies the completion data into the operation's own args type for the handler.
                RaiseEvent hwsGetCommandsCompleted(Me, New hwsGetCommandsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandsAsync(ByVal SessionID As String)
            ' Forwards Nothing as user state.
            Me.hwsGetCommandsAsync(SessionID, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandsAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Adapter delegates are built on first use and kept on the instance.
            If (Me.onBeginhwsGetCommandsDelegate Is Nothing) Then
                Me.onBeginhwsGetCommandsDelegate = AddressOf Me.OnBeginhwsGetCommands
            End If
            If (Me.onEndhwsGetCommandsDelegate Is Nothing) Then
                Me.onEndhwsGetCommandsDelegate = AddressOf Me.OnEndhwsGetCommands
            End If
            If (Me.onhwsGetCommandsCompletedDelegate Is Nothing) Then
                Me.onhwsGetCommandsCompletedDelegate = AddressOf Me.OnhwsGetCommandsCompleted
            End If
            ' For a call with SessionID "S1" the array is {"S1"}; OnBeginhwsGetCommands reads "S1"
            ' back from index 0.
            MyBase.InvokeAsync(Me.onBeginhwsGetCommandsDelegate, New Object() {SessionID}, Me.onEndhwsGetCommandsDelegate, Me.onhwsGetCommandsCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsGetCommandsByMsgID(ByVal SessionID As String, ByVal MsgID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetCommandsByMsgID
            ' Blocking call keyed by session and message ID, returning the service's ReturnInfo.
            Return MyBase.Channel.hwsGetCommandsByMsgID(SessionID, MsgID)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetCommandsByMsgID(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetCommandsByMsgID
            ' Starts the call; the IAsyncResult must go to EndhwsGetCommandsByMsgID.
            Return MyBase.Channel.BeginhwsGetCommandsByMsgID(SessionID, MsgID, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetCommandsByMsgID(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetCommandsByMsgID
            ' Waits if needed, then returns the ReturnInfo or throws.
            Return MyBase.Channel.EndhwsGetCommandsByMsgID(result)
        End Function

        ''' <summary>
        ''' Index 0 is SessionID and index 1 is MsgID, in the order hwsGetCommandsByMsgIDAsync packs
        ''' them.
        ''' </summary>
        Private Function OnBeginhwsGetCommandsByMsgID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim MsgID As String = CType(inValues(1), String)
            Return Me.BeginhwsGetCommandsByMsgID(SessionID, MsgID, callback, asyncState)
        End Function

        Private Function OnEndhwsGetCommandsByMsgID(ByVal result As System.IAsyncResult) As Object()
            ' Wrapped as a one-element results array.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetCommandsByMsgID(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnhwsGetCommandsByMsgIDCompleted(ByVal state As Object)
            ' Skipped entirely when hwsGetCommandsByMsgIDCompleted has no handlers.
            If (Not (Me.hwsGetCommandsByMsgIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState reach the handler alongside the results array.
                RaiseEvent hwsGetCommandsByMsgIDCompleted(Me, New hwsGetCommandsByMsgIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandsByMsgIDAsync(ByVal SessionID As String, ByVal MsgID As String)
            ' No user state; e.UserState will be Nothing.
            Me.hwsGetCommandsByMsgIDAsync(SessionID, MsgID, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandsByMsgIDAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal userState As Object)
            ' Cached on first use for later calls on this client.
            If (Me.onBeginhwsGetCommandsByMsgIDDelegate Is Nothing) Then
                Me.onBeginhwsGetCommandsByMsgIDDelegate = AddressOf Me.OnBeginhwsGetCommandsByMsgID
            End If
            If (Me.onEndhwsGetCommandsByMsgIDDelegate Is Nothing) Then
                Me.onEndhwsGetCommandsByMsgIDDelegate = AddressOf Me.OnEndhwsGetCommandsByMsgID
            End If
            If (Me.onhwsGetCommandsByMsgIDCompletedDelegate Is Nothing) Then
                Me.onhwsGetCommandsByMsgIDCompletedDelegate = AddressOf Me.OnhwsGetCommandsByMsgIDCompleted
            End If
            ' The packing order here is the contract with OnBeginhwsGetCommandsByMsgID.
            MyBase.InvokeAsync(Me.onBeginhwsGetCommandsByMsgIDDelegate, New Object() {SessionID, MsgID}, Me.onEndhwsGetCommandsByMsgIDDelegate, Me.onhwsGetCommandsByMsgIDCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsGetCommandsQueue(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetCommandsQueue
            ' Session-only blocking call returning ReturnInfo.
            Return MyBase.Channel.hwsGetCommandsQueue(SessionID)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetCommandsQueue(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetCommandsQueue
            ' Non-blocking start with only SessionID as data.
            Return MyBase.Channel.BeginhwsGetCommandsQueue(SessionID, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetCommandsQueue(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetCommandsQueue
            ' Completes a BeginhwsGetCommandsQueue call; errors surface here.
            Return MyBase.Channel.EndhwsGetCommandsQueue(result)
        End Function

        ''' <summary>
        ''' Reads the single value at index 0, matching the one-element array built in
        ''' hwsGetCommandsQueueAsync.
        ''' </summary>
        Private Function OnBeginhwsGetCommandsQueue(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Return Me.BeginhwsGetCommandsQueue(SessionID, callback, asyncState)
        End Function

        Private Function OnEndhwsGetCommandsQueue(ByVal result As System.IAsyncResult) As Object()
            ' The ReturnInfo is wrapped so InvokeAsync receives an object array.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetCommandsQueue(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnhwsGetCommandsQueueCompleted(ByVal state As Object)
            ' The event is raised only if hwsGetCommandsQueueCompleted has handlers.
            If (Not (Me.hwsGetCommandsQueueCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Passes the completion data through into the operation's args.
                RaiseEvent hwsGetCommandsQueueCompleted(Me, New hwsGetCommandsQueueCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandsQueueAsync(ByVal SessionID As String)
            ' Forwards Nothing as user state.
            Me.hwsGetCommandsQueueAsync(SessionID, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandsQueueAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Delegates are created once and reused by later queue requests on this client.
            If (Me.onBeginhwsGetCommandsQueueDelegate Is Nothing) Then
                Me.onBeginhwsGetCommandsQueueDelegate = AddressOf Me.OnBeginhwsGetCommandsQueue
            End If
            If (Me.onEndhwsGetCommandsQueueDelegate Is Nothing) Then
                Me.onEndhwsGetCommandsQueueDelegate = AddressOf Me.OnEndhwsGetCommandsQueue
            End If
            If (Me.onhwsGetCommandsQueueCompletedDelegate Is Nothing) Then
                Me.onhwsGetCommandsQueueCompletedDelegate = AddressOf Me.OnhwsGetCommandsQueueCompleted
            End If
            ' The array holds just SessionID, read back at index 0.
            MyBase.InvokeAsync(Me.onBeginhwsGetCommandsQueueDelegate, New Object() {SessionID}, Me.onEndhwsGetCommandsQueueDelegate, Me.onhwsGetCommandsQueueCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsGetCommandsReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String, ByVal CommandsList As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetCommandsReport
            ' All five arguments are strings and are forwarded as given. The start and end times
            ' are not parsed or checked here, so whatever text is passed reaches the service
            ' unchanged.
            Return MyBase.Channel.hwsGetCommandsReport(SessionID, StartDateTime, EndDateTime, RepositoryID, CommandsList)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetCommandsReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String, ByVal CommandsList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetCommandsReport
            ' Five data arguments come before callback and asyncState, in the same order as the
            ' blocking form.
            Return MyBase.Channel.BeginhwsGetCommandsReport(SessionID, StartDateTime, EndDateTime, RepositoryID, CommandsList, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetCommandsReport(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetCommandsReport
            ' Returns the ReturnInfo of the report call or throws its error.
            Return MyBase.Channel.EndhwsGetCommandsReport(result)
        End Function

        ''' <summary>
        ''' Unpacks five positional strings: 0 SessionID, 1 StartDateTime, 2 EndDateTime, 3
        ''' RepositoryID, 4 CommandsList. With an array {s, a, b, r, c}, the start time is a and the
        ''' end time is b; swapping indexes 1 and 2 in either place would silently reverse the
        ''' range.
        ''' </summary>
        Private Function OnBeginhwsGetCommandsReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim StartDateTime As String = CType(inValues(1), String)
            Dim EndDateTime As String = CType(inValues(2), String)
            Dim RepositoryID As String = CType(inValues(3), String)
            Dim CommandsList As String = CType(inValues(4), String)
            Return Me.BeginhwsGetCommandsReport(SessionID, StartDateTime, EndDateTime, RepositoryID, CommandsList, callback, asyncState)
        End Function

        Private Function OnEndhwsGetCommandsReport(ByVal result As System.IAsyncResult) As Object()
            ' Even a five-argument call yields one ReturnInfo, wrapped as element 0.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetCommandsReport(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnhwsGetCommandsReportCompleted(ByVal state As Object)
            ' No args are built when hwsGetCommandsReportCompleted has no handlers.
            If (Not (Me.hwsGetCommandsReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Handlers should check Error before using the result.
                RaiseEvent hwsGetCommandsReportCompleted(Me, New hwsGetCommandsReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandsReportAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String, ByVal CommandsList As String)
            ' Forwards all five values plus Nothing as user state.
            Me.hwsGetCommandsReportAsync(SessionID, StartDateTime, EndDateTime, RepositoryID, CommandsList, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandsReportAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String, ByVal CommandsList As String, ByVal userState As Object)
            ' Cached so that repeated report requests reuse the same delegates.
            If (Me.onBeginhwsGetCommandsReportDelegate Is Nothing) Then
                Me.onBeginhwsGetCommandsReportDelegate = AddressOf Me.OnBeginhwsGetCommandsReport
            End If
            If (Me.onEndhwsGetCommandsReportDelegate Is Nothing) Then
                Me.onEndhwsGetCommandsReportDelegate = AddressOf Me.OnEndhwsGetCommandsReport
            End If
            If (Me.onhwsGetCommandsReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetCommandsReportCompletedDelegate = AddressOf Me.OnhwsGetCommandsReportCompleted
            End If
            ' The array order must match OnBeginhwsGetCommandsReport's index reads, 0 through 4.
            MyBase.InvokeAsync(Me.onBeginhwsGetCommandsReportDelegate, New Object() {SessionID, StartDateTime, EndDateTime, RepositoryID, CommandsList}, Me.onEndhwsGetCommandsReportDelegate, Me.onhwsGetCommandsReportCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        Public Function hwsGetCommandStatus(ByVal SessionID As String, ByVal MsgID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetCommandStatus
            ' Blocking status query by session and message ID.
            Return MyBase.Channel.hwsGetCommandStatus(SessionID, MsgID)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetCommandStatus(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetCommandStatus
            ' Starts the status query; end it with EndhwsGetCommandStatus.
            Return MyBase.Channel.BeginhwsGetCommandStatus(SessionID, MsgID, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetCommandStatus(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetCommandStatus
            ' Waits if needed, then returns the ReturnInfo or throws.
            Return MyBase.Channel.EndhwsGetCommandStatus(result)
        End Function

        ''' <summary>
        ''' Index 0 is SessionID and index 1 is MsgID, the order the event-based call packs them in.
        ''' </summary>
        Private Function OnBeginhwsGetCommandStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim MsgID As String = CType(inValues(1), String)
            Return Me.BeginhwsGetCommandStatus(SessionID, MsgID, callback, asyncState)
        End Function

        Private Function OnEndhwsGetCommandStatus(ByVal result As System.IAsyncResult) As Object()
            ' Single result wrapped as element 0.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetCommandStatus(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnhwsGetCommandStatusCompleted(ByVal state As Object)
            ' Raised only when hwsGetCommandStatusCompleted has subscribers.
            If (Not (Me.hwsGetCommandStatusCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Forwards results, error, cancellation and user state to the handler.
                RaiseEvent hwsGetCommandStatusCompleted(Me, New hwsGetCommandStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub hwsGetCommandStatusAsync(ByVal SessionID As String, ByVal MsgID As String)
            ' Forwards to the overload that takes a user state, with Nothing, so e.UserState will
            ' be Nothing.
            Me.hwsGetCommandStatusAsync(SessionID, MsgID, Nothing)
        End Sub

    End Class

End Namespace
