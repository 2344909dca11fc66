' Client proxy members for user, group and location operations on the remote Helios service, each
' offered three ways: a blocking call, a Begin/End pair, and an event-based Async call. The
' blocking and Begin/End members pass their arguments straight to the channel held by the
' ClientBase base class. Each Async member packs its arguments into an object array and hands
' three delegates to InvokeAsync. The begin helper unpacks the array by position and starts the
' Begin call. The end helper finishes the call and wraps its ReturnInfo in a one-element array,
' and the completion handler raises the matching Completed event, so each array's order must match
' its helper's indices.
Namespace HeliosWCF

    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService

        ''' <summary>
        ''' Completion delegate for the hwsNewUser_ Async call, run by InvokeAsync once the end step
        ''' has finished; it turns the base class's generic completion data into this operation's
        ''' own event args.
        ''' </summary>
        Private Sub OnhwsNewUser_Completed(ByVal state As Object)
            ' Tests the event's hidden backing field so that, with no subscribers, no event args
            ' are built and the outcome, including any error, is dropped.
            If (Not (Me.hwsNewUser_CompletedEvent) Is Nothing) Then
                ' When reached through InvokeAsync, state is the InvokeAsyncCompletedEventArgs
                ' built by ClientBase, so this cast matches what the base class passes in.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results is the array produced by the end delegate; Error, Cancelled and
                ' UserState are copied unchanged, so the token given to the Async overload comes
                ' back to the handler here.
                RaiseEvent hwsNewUser_Completed(Me, New hwsNewUser_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state, so handlers cannot use
        ''' UserState to tell overlapping hwsNewUser_ calls apart.
        ''' </summary>
        Public Overloads Sub hwsNewUser_Async( _
                    ByVal SessionID As String, _
                    ByVal User As String, _
                    ByVal Name As String, _
                    ByVal Phone As String, _
                    ByVal Address As String, _
                    ByVal EMail As String, _
                    ByVal Notes As String, _
                    ByVal StatusID As String, _
                    ByVal CountryID As String, _
                    ByVal StateID As String, _
                    ByVal CityID As String, _
                    ByVal AccountID As String)
            Me.hwsNewUser_Async(SessionID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, AccountID, Nothing)
        End Sub

        ''' <summary>
        ''' Starts a non-blocking hwsNewUser_ call and returns at once; the outcome arrives only
        ''' through the hwsNewUser_Completed event, never as a return value.
        ''' </summary>
        Public Overloads Sub hwsNewUser_Async( _
                    ByVal SessionID As String, _
                    ByVal User As String, _
                    ByVal Name As String, _
                    ByVal Phone As String, _
                    ByVal Address As String, _
                    ByVal EMail As String, _
                    ByVal Notes As String, _
                    ByVal StatusID As String, _
                    ByVal CountryID As String, _
                    ByVal StateID As String, _
                    ByVal CityID As String, _
                    ByVal AccountID As String, _
                    ByVal userState As Object)
            ' Each of the three delegates is created on first use and then kept on the instance,
            ' so later calls reuse it instead of allocating a new one.
            If (Me.onBeginhwsNewUser_Delegate Is Nothing) Then
                Me.onBeginhwsNewUser_Delegate = AddressOf Me.OnBeginhwsNewUser_
            End If
            If (Me.onEndhwsNewUser_Delegate Is Nothing) Then
                Me.onEndhwsNewUser_Delegate = AddressOf Me.OnEndhwsNewUser_
            End If
            If (Me.onhwsNewUser_CompletedDelegate Is Nothing) Then
                Me.onhwsNewUser_CompletedDelegate = AddressOf Me.OnhwsNewUser_Completed
            End If
            ' The twelve arguments go into the array in declaration order, SessionID first and
            ' AccountID last, and the array is passed unchanged to the begin delegate, so this
            ' order is the contract with that helper. InvokeAsync records the current
            ' synchronization context, so the Completed event is posted back to the calling
            ' thread's context when there is one, such as a UI thread.
            Me.InvokeAsync(Me.onBeginhwsNewUser_Delegate, New Object() {SessionID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, AccountID}, Me.onEndhwsNewUser_Delegate, Me.onhwsNewUser_CompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call: it waits for the reply and returns the service's ReturnInfo directly, and
        ''' service faults or communication failures are thrown here rather than reported through an
        ''' event.
        ''' </summary>
        Public Function hwsNewUserGroup(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewUserGroup
            Return MyBase.Channel.hwsNewUserGroup(SessionID, UserID, GroupID)
        End Function

        ''' <summary>
        ''' Asynchronous start for the Begin/End pattern; the EditorBrowsable Advanced attribute
        ''' hides it from default IntelliSense. The callback and asyncState pass through to the
        ''' channel untouched, and the callback receives the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewUserGroup(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewUserGroup
            Return MyBase.Channel.BeginhwsNewUserGroup(SessionID, UserID, GroupID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must be given the IAsyncResult from the matching BeginhwsNewUserGroup call. It blocks
        ''' until the operation ends and rethrows any failure that happened during the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewUserGroup(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewUserGroup
            Return MyBase.Channel.EndhwsNewUserGroup(result)
        End Function

        ''' <summary>
        ''' Begin delegate used by InvokeAsync: inValues is the array built in hwsNewUserGroupAsync,
        ''' read by position, so index 0 is SessionID, 1 is UserID and 2 is GroupID.
        ''' </summary>
        Private Function OnBeginhwsNewUserGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim UserID As String = CType(inValues(1), String)
            Dim GroupID As String = CType(inValues(2), String)
            Return Me.BeginhwsNewUserGroup(SessionID, UserID, GroupID, callback, asyncState)
        End Function

        ''' <summary>
        ''' End delegate: InvokeAsync reports results as Object(), so the single ReturnInfo is
        ''' wrapped in a one-element array that later becomes e.Results in the completion handler.
        ''' </summary>
        Private Function OnEndhwsNewUserGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewUserGroup(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Completion delegate for hwsNewUserGroupAsync. It follows the same pattern as the other
        ''' completion handlers, but the event is named hwsNewUserGroupCompleted, with no
        ''' underscore.
        ''' </summary>
        Private Sub OnhwsNewUserGroupCompleted(ByVal state As Object)
            ' With no handler attached, the ReturnInfo or error from this call goes unread.
            If (Not (Me.hwsNewUserGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewUserGroupCompleted(Me, New hwsNewUserGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub hwsNewUserGroupAsync(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String)
            Me.hwsNewUserGroupAsync(SessionID, UserID, GroupID, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based entry point: it returns immediately, and subscribers to
        ''' hwsNewUserGroupCompleted receive the ReturnInfo, or the error, later.
        ''' </summary>
        Public Overloads Sub hwsNewUserGroupAsync(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewUserGroupDelegate Is Nothing) Then
                Me.onBeginhwsNewUserGroupDelegate = AddressOf Me.OnBeginhwsNewUserGroup
            End If
            If (Me.onEndhwsNewUserGroupDelegate Is Nothing) Then
                Me.onEndhwsNewUserGroupDelegate = AddressOf Me.OnEndhwsNewUserGroup
            End If
            If (Me.onhwsNewUserGroupCompletedDelegate Is Nothing) Then
                Me.onhwsNewUserGroupCompletedDelegate = AddressOf Me.OnhwsNewUserGroupCompleted
            End If
            ' Example: hwsNewUserGroupAsync("s1", "u7", "g2") builds {"s1", "u7", "g2"}, and
            ' OnBeginhwsNewUserGroup reads index 1 back as UserID "u7". Swapping two entries here
            ' would silently send a group ID as the user ID.
            Me.InvokeAsync(Me.onBeginhwsNewUserGroupDelegate, New Object() {SessionID, UserID, GroupID}, Me.onEndhwsNewUserGroupDelegate, Me.onhwsNewUserGroupCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking update of a group, identified by GroupID, with a new name, description and
        ''' type, all sent as strings; it returns the service's ReturnInfo.
        ''' </summary>
        Public Function hwsSetGroup(ByVal SessionID As String, ByVal GroupID As String, ByVal Group As String, ByVal Description As String, ByVal Type As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetGroup
            Return MyBase.Channel.hwsSetGroup(SessionID, GroupID, Group, Description, Type)
        End Function

        ''' <summary>
        ''' Begin half of the hwsSetGroup pair; the parameter order matches the blocking call,
        ''' followed by callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetGroup(ByVal SessionID As String, ByVal GroupID As String, ByVal Group As String, ByVal Description As String, ByVal Type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetGroup
            Return MyBase.Channel.BeginhwsSetGroup(SessionID, GroupID, Group, Description, Type, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a BeginhwsSetGroup call and returns its ReturnInfo, rethrowing any fault from
        ''' the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetGroup(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetGroup
            Return MyBase.Channel.EndhwsSetGroup(result)
        End Function

        ''' <summary>
        ''' Unpacks the five-element array from hwsSetGroupAsync: 0 SessionID, 1 GroupID, 2 Group, 3
        ''' Description, 4 Type. An array slot holding Nothing reaches the service as Nothing.
        ''' </summary>
        Private Function OnBeginhwsSetGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim GroupID As String = CType(inValues(1), String)
            Dim Group As String = CType(inValues(2), String)
            Dim Description As String = CType(inValues(3), String)
            Dim Type As String = CType(inValues(4), String)
            Return Me.BeginhwsSetGroup(SessionID, GroupID, Group, Description, Type, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the hwsSetGroup ReturnInfo as element 0 of the results array passed to the
        ''' completion handler.
        ''' </summary>
        Private Function OnEndhwsSetGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetGroup(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises hwsSetGroupCompleted on the context recorded when hwsSetGroupAsync was called.
        ''' </summary>
        Private Sub OnhwsSetGroupCompleted(ByVal state As Object)
            If (Not (Me.hwsSetGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetGroupCompleted(Me, New hwsSetGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub hwsSetGroupAsync(ByVal SessionID As String, ByVal GroupID As String, ByVal Group As String, ByVal Description As String, ByVal Type As String)
            Me.hwsSetGroupAsync(SessionID, GroupID, Group, Description, Type, Nothing)
        End Sub

        ''' <summary>
        ''' Starts hwsSetGroup without blocking; the result comes only through hwsSetGroupCompleted.
        ''' </summary>
        Public Overloads Sub hwsSetGroupAsync(ByVal SessionID As String, ByVal GroupID As String, ByVal Group As String, ByVal Description As String, ByVal Type As String, ByVal userState As Object)
            If (Me.onBeginhwsSetGroupDelegate Is Nothing) Then
                Me.onBeginhwsSetGroupDelegate = AddressOf Me.OnBeginhwsSetGroup
            End If
            If (Me.onEndhwsSetGroupDelegate Is Nothing) Then
                Me.onEndhwsSetGroupDelegate = AddressOf Me.OnEndhwsSetGroup
            End If
            If (Me.onhwsSetGroupCompletedDelegate Is Nothing) Then
                Me.onhwsSetGroupCompletedDelegate = AddressOf Me.OnhwsSetGroupCompleted
            End If
            ' Array order here must stay in step with the indices in OnBeginhwsSetGroup: GroupID
            ' at 1 and Group at 2 are easy to swap because both are strings.
            Me.InvokeAsync(Me.onBeginhwsSetGroupDelegate, New Object() {SessionID, GroupID, Group, Description, Type}, Me.onEndhwsSetGroupDelegate, Me.onhwsSetGroupCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking update of an existing user's twelve string fields. Unlike hwsSetUser_, it sends
        ''' no AccountID.
        ''' </summary>
        Public Function hwsSetUser(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetUser
            Return MyBase.Channel.hwsSetUser(SessionID, UserID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID)
        End Function

        ''' <summary>
        ''' Begin half of hwsSetUser; it forwards all twelve fields, then callback and asyncState,
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetUser(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetUser
            Return MyBase.Channel.BeginhwsSetUser(SessionID, UserID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends a BeginhwsSetUser call; the IAsyncResult must come from that method, not from
        ''' another operation's Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetUser(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetUser
            Return MyBase.Channel.EndhwsSetUser(result)
        End Function

        ''' <summary>
        ''' Reads the twelve-slot array from hwsSetUserAsync, indices 0 to 11, with CityID last at
        ''' 11. An array shorter than twelve entries would fail inside this begin step.
        ''' </summary>
        Private Function OnBeginhwsSetUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim UserID As String = CType(inValues(1), String)
            Dim User As String = CType(inValues(2), String)
            Dim Name As String = CType(inValues(3), String)
            Dim Phone As String = CType(inValues(4), String)
            Dim Address As String = CType(inValues(5), String)
            Dim EMail As String = CType(inValues(6), String)
            Dim Notes As String = CType(inValues(7), String)
            Dim StatusID As String = CType(inValues(8), String)
            Dim CountryID As String = CType(inValues(9), String)
            Dim StateID As String = CType(inValues(10), String)
            Dim CityID As String = CType(inValues(11), String)
            Return Me.BeginhwsSetUser(SessionID, UserID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the hwsSetUser ReturnInfo for InvokeAsync as a one-element results array.
        ''' </summary>
        Private Function OnEndhwsSetUser(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetUser(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Completion delegate for hwsSetUserAsync; it raises hwsSetUserCompleted, which is
        ''' separate from hwsSetUser_Completed.
        ''' </summary>
        Private Sub OnhwsSetUserCompleted(ByVal state As Object)
            If (Not (Me.hwsSetUserCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetUserCompleted(Me, New hwsSetUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards Nothing as the user state to the full overload.
        ''' </summary>
        Public Overloads Sub hwsSetUserAsync(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String)
            Me.hwsSetUserAsync(SessionID, UserID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based form of hwsSetUser; the call returns before the service replies.
        ''' </summary>
        Public Overloads Sub hwsSetUserAsync(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetUserDelegate Is Nothing) Then
                Me.onBeginhwsSetUserDelegate = AddressOf Me.OnBeginhwsSetUser
            End If
            If (Me.onEndhwsSetUserDelegate Is Nothing) Then
                Me.onEndhwsSetUserDelegate = AddressOf Me.OnEndhwsSetUser
            End If
            If (Me.onhwsSetUserCompletedDelegate Is Nothing) Then
                Me.onhwsSetUserCompletedDelegate = AddressOf Me.OnhwsSetUserCompleted
            End If
            ' The twelve values are placed in the same order OnBeginhwsSetUser reads them: UserID
            ' at 1, StatusID at 8, CountryID at 9, StateID at 10 and CityID at 11.
            Me.InvokeAsync(Me.onBeginhwsSetUserDelegate, New Object() {SessionID, UserID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID}, Me.onEndhwsSetUserDelegate, Me.onhwsSetUserCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking form of the user update that adds AccountID as a thirteenth string after
        ''' CityID; otherwise its arguments match hwsSetUser.
        ''' </summary>
        Public Function hwsSetUser_(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetUser_
            Return MyBase.Channel.hwsSetUser_(SessionID, UserID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, AccountID)
        End Function

        ''' <summary>
        ''' Begin half of hwsSetUser_; AccountID sits just before callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetUser_(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetUser_
            Return MyBase.Channel.BeginhwsSetUser_(SessionID, UserID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, AccountID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a BeginhwsSetUser_ call and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetUser_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetUser_
            Return MyBase.Channel.EndhwsSetUser_(result)
        End Function

        ''' <summary>
        ''' Unpacks thirteen positions, 0 to 12, from the array built in hwsSetUser_Async.
        ''' </summary>
        Private Function OnBeginhwsSetUser_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim UserID As String = CType(inValues(1), String)
            Dim User As String = CType(inValues(2), String)
            Dim Name As String = CType(inValues(3), String)
            Dim Phone As String = CType(inValues(4), String)
            Dim Address As String = CType(inValues(5), String)
            Dim EMail As String = CType(inValues(6), String)
            Dim Notes As String = CType(inValues(7), String)
            Dim StatusID As String = CType(inValues(8), String)
            Dim CountryID As String = CType(inValues(9), String)
            Dim StateID As String = CType(inValues(10), String)
            Dim CityID As String = CType(inValues(11), String)
            ' AccountID is the final element, index 12. This offset is what separates this helper
            ' from OnBeginhwsSetUser, which stops at 11.
            Dim AccountID As String = CType(inValues(12), String)
            Return Me.BeginhwsSetUser_(SessionID, UserID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, AccountID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Turns the hwsSetUser_ ReturnInfo into the Object() shape InvokeAsync expects.
        ''' </summary>
        Private Function OnEndhwsSetUser_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetUser_(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises hwsSetUser_Completed only when at least one handler is attached.
        ''' </summary>
        Private Sub OnhwsSetUser_Completed(ByVal state As Object)
            If (Not (Me.hwsSetUser_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetUser_Completed(Me, New hwsSetUser_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub hwsSetUser_Async(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String)
            Me.hwsSetUser_Async(SessionID, UserID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, AccountID, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking hwsSetUser_; its three delegates are cached separately from those of
        ''' hwsSetUserAsync.
        ''' </summary>
        Public Overloads Sub hwsSetUser_Async(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetUser_Delegate Is Nothing) Then
                Me.onBeginhwsSetUser_Delegate = AddressOf Me.OnBeginhwsSetUser_
            End If
            If (Me.onEndhwsSetUser_Delegate Is Nothing) Then
                Me.onEndhwsSetUser_Delegate = AddressOf Me.OnEndhwsSetUser_
            End If
            If (Me.onhwsSetUser_CompletedDelegate Is Nothing) Then
                Me.onhwsSetUser_CompletedDelegate = AddressOf Me.OnhwsSetUser_Completed
            End If
            ' Thirteen-element array: the same layout as hwsSetUserAsync, with AccountID appended
            ' at index 12.
            Me.InvokeAsync(Me.onBeginhwsSetUser_Delegate, New Object() {SessionID, UserID, User, Name, Phone, Address, EMail, Notes, StatusID, CountryID, StateID, CityID, AccountID}, Me.onEndhwsSetUser_Delegate, Me.onhwsSetUser_CompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call that sends the user's new password as a plain string argument alongside
        ''' the session and user IDs.
        ''' </summary>
        Public Function hwsSetUserPwd(ByVal SessionID As String, ByVal UserID As String, ByVal Password As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetUserPwd
            Return MyBase.Channel.hwsSetUserPwd(SessionID, UserID, Password)
        End Function

        ''' <summary>
        ''' Begin half of hwsSetUserPwd; callback and asyncState pass to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetUserPwd(ByVal SessionID As String, ByVal UserID As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetUserPwd
            Return MyBase.Channel.BeginhwsSetUserPwd(SessionID, UserID, Password, callback, asyncState)
        End Function

        ''' <summary>
        ''' Finishes a BeginhwsSetUserPwd call, blocking until the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetUserPwd(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetUserPwd
            Return MyBase.Channel.EndhwsSetUserPwd(result)
        End Function

        ''' <summary>
        ''' Reads the three-element array from hwsSetUserPwdAsync: 0 SessionID, 1 UserID, 2
        ''' Password.
        ''' </summary>
        Private Function OnBeginhwsSetUserPwd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim UserID As String = CType(inValues(1), String)
            Dim Password As String = CType(inValues(2), String)
            Return Me.BeginhwsSetUserPwd(SessionID, UserID, Password, callback, asyncState)
        End Function

        ''' <summary>
        ''' Packs the hwsSetUserPwd ReturnInfo as the single entry of the results array.
        ''' </summary>
        Private Function OnEndhwsSetUserPwd(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetUserPwd(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises hwsSetUserPwdCompleted; without subscribers, a failed password change goes
        ''' unreported.
        ''' </summary>
        Private Sub OnhwsSetUserPwdCompleted(ByVal state As Object)
            If (Not (Me.hwsSetUserPwdCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetUserPwdCompleted(Me, New hwsSetUserPwdCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub hwsSetUserPwdAsync(ByVal SessionID As String, ByVal UserID As String, ByVal Password As String)
            Me.hwsSetUserPwdAsync(SessionID, UserID, Password, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the password change without blocking.
        ''' </summary>
        Public Overloads Sub hwsSetUserPwdAsync(ByVal SessionID As String, ByVal UserID As String, ByVal Password As String, ByVal userState As Object)
            If (Me.onBeginhwsSetUserPwdDelegate Is Nothing) Then
                Me.onBeginhwsSetUserPwdDelegate = AddressOf Me.OnBeginhwsSetUserPwd
            End If
            If (Me.onEndhwsSetUserPwdDelegate Is Nothing) Then
                Me.onEndhwsSetUserPwdDelegate = AddressOf Me.OnEndhwsSetUserPwd
            End If
            If (Me.onhwsSetUserPwdCompletedDelegate Is Nothing) Then
                Me.onhwsSetUserPwdCompletedDelegate = AddressOf Me.OnhwsSetUserPwdCompleted
            End If
            ' Password goes at index 2, matching OnBeginhwsSetUserPwd.
            Me.InvokeAsync(Me.onBeginhwsSetUserPwdDelegate, New Object() {SessionID, UserID, Password}, Me.onEndhwsSetUserPwdDelegate, Me.onhwsSetUserPwdCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking delete of a city by ID; whether it succeeded is reported in the returned
        ''' ReturnInfo or as an exception.
        ''' </summary>
        Public Function hwsDelCity(ByVal SessionID As String, ByVal CityID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelCity
            Return MyBase.Channel.hwsDelCity(SessionID, CityID)
        End Function

        ''' <summary>
        ''' Begin half of hwsDelCity.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsDelCity(ByVal SessionID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelCity
            Return MyBase.Channel.BeginhwsDelCity(SessionID, CityID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends a BeginhwsDelCity call and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsDelCity(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelCity
            Return MyBase.Channel.EndhwsDelCity(result)
        End Function

        ''' <summary>
        ''' Two-slot array: index 0 SessionID, index 1 CityID.
        ''' </summary>
        Private Function OnBeginhwsDelCity(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim CityID As String = CType(inValues(1), String)
            Return Me.BeginhwsDelCity(SessionID, CityID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the hwsDelCity result for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsDelCity(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelCity(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Completion delegate that raises hwsDelCityCompleted.
        ''' </summary>
        Private Sub OnhwsDelCityCompleted(ByVal state As Object)
            If (Not (Me.hwsDelCityCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelCityCompleted(Me, New hwsDelCityCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub hwsDelCityAsync(ByVal SessionID As String, ByVal CityID As String)
            Me.hwsDelCityAsync(SessionID, CityID, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the city delete without blocking.
        ''' </summary>
        Public Overloads Sub hwsDelCityAsync(ByVal SessionID As String, ByVal CityID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelCityDelegate Is Nothing) Then
                Me.onBeginhwsDelCityDelegate = AddressOf Me.OnBeginhwsDelCity
            End If
            If (Me.onEndhwsDelCityDelegate Is Nothing) Then
                Me.onEndhwsDelCityDelegate = AddressOf Me.OnEndhwsDelCity
            End If
            If (Me.onhwsDelCityCompletedDelegate Is Nothing) Then
                Me.onhwsDelCityCompletedDelegate = AddressOf Me.OnhwsDelCityCompleted
            End If
            ' Example: hwsDelCityAsync("s1", "c9") builds {"s1", "c9"}, so OnBeginhwsDelCity sends
            ' CityID "c9".
            Me.InvokeAsync(Me.onBeginhwsDelCityDelegate, New Object() {SessionID, CityID}, Me.onEndhwsDelCityDelegate, Me.onhwsDelCityCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking delete of a country by ID, returning the service's ReturnInfo.
        ''' </summary>
        Public Function hwsDelCountry(ByVal SessionID As String, ByVal CountryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelCountry
            Return MyBase.Channel.hwsDelCountry(SessionID, CountryID)
        End Function

        ''' <summary>
        ''' Begin half of hwsDelCountry.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsDelCountry(ByVal SessionID As String, ByVal CountryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelCountry
            Return MyBase.Channel.BeginhwsDelCountry(SessionID, CountryID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a BeginhwsDelCountry call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsDelCountry(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelCountry
            Return MyBase.Channel.EndhwsDelCountry(result)
        End Function

        ''' <summary>
        ''' Index 0 is SessionID and index 1 is CountryID, as built in hwsDelCountryAsync.
        ''' </summary>
        Private Function OnBeginhwsDelCountry(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim CountryID As String = CType(inValues(1), String)
            Return Me.BeginhwsDelCountry(SessionID, CountryID, callback, asyncState)
        End Function

        ''' <summary>
        ''' One-element results array for the hwsDelCountry completion.
        ''' </summary>
        Private Function OnEndhwsDelCountry(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelCountry(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises hwsDelCountryCompleted when handlers are attached.
        ''' </summary>
        Private Sub OnhwsDelCountryCompleted(ByVal state As Object)
            If (Not (Me.hwsDelCountryCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelCountryCompleted(Me, New hwsDelCountryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub hwsDelCountryAsync(ByVal SessionID As String, ByVal CountryID As String)
            Me.hwsDelCountryAsync(SessionID, CountryID, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based country delete; the delegates are created on first call.
        ''' </summary>
        Public Overloads Sub hwsDelCountryAsync(ByVal SessionID As String, ByVal CountryID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelCountryDelegate Is Nothing) Then
                Me.onBeginhwsDelCountryDelegate = AddressOf Me.OnBeginhwsDelCountry
            End If
            If (Me.onEndhwsDelCountryDelegate Is Nothing) Then
                Me.onEndhwsDelCountryDelegate = AddressOf Me.OnEndhwsDelCountry
            End If
            If (Me.onhwsDelCountryCompletedDelegate Is Nothing) Then
                Me.onhwsDelCountryCompletedDelegate = AddressOf Me.OnhwsDelCountryCompleted
            End If
            ' Same two-element layout as the city and state deletes.
            Me.InvokeAsync(Me.onBeginhwsDelCountryDelegate, New Object() {SessionID, CountryID}, Me.onEndhwsDelCountryDelegate, Me.onhwsDelCountryCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking delete of a state by ID; like the other deletes, it takes only the session ID
        ''' and the item's ID.
        ''' </summary>
        Public Function hwsDelState(ByVal SessionID As String, ByVal StateID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelState
            Return MyBase.Channel.hwsDelState(SessionID, StateID)
        End Function

        ''' <summary>
        ''' Begin half of hwsDelState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsDelState(ByVal SessionID As String, ByVal StateID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelState
            Return MyBase.Channel.BeginhwsDelState(SessionID, StateID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends a BeginhwsDelState call and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsDelState(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelState
            Return MyBase.Channel.EndhwsDelState(result)
        End Function

        ''' <summary>
        ''' Begin delegate for an InvokeAsync call: index 0 is SessionID and index 1 is StateID.
        ''' </summary>
        Private Function OnBeginhwsDelState(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim StateID As String = CType(inValues(1), String)
            Return Me.BeginhwsDelState(SessionID, StateID, callback, asyncState)
        End Function

        ''' <summary>
        ''' End delegate: wraps the hwsDelState ReturnInfo as the single element of the Object()
        ''' results array that InvokeAsync expects.
        ''' </summary>
        Private Function OnEndhwsDelState(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelState(result)
            Return New Object() {retVal}
        End Function

    End Class

End Namespace
