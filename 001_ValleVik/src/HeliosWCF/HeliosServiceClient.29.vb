' Forwards each call to a remote service over the channel that the ClientBase base class owns, and
' offers three ways to call each operation. The plain method blocks on Channel until the
' ReturnInfo comes back. The Begin/End pair hands out an IAsyncResult that the caller completes
' later. The XxxAsync method packs its arguments into an object array and passes it to InvokeAsync
' with three delegates, each created once and cached in a per-instance field: OnBeginXxx unpacks
' the array and calls BeginXxx, OnEndXxx calls EndXxx and wraps the ReturnInfo in a one-element
' array, and OnXxxCompleted raises the XxxCompleted event. Every operation here returns a
' ReturnInfo.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel

Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Event-based form of hwsGetUnitParameters. It packs SessionID and UnitID, in that order,
        ''' into the array that InvokeAsync later hands to the begin delegate. userState comes back
        ''' unchanged as the completion event's UserState, so a caller running several requests at
        ''' once can tell them apart.
        ''' </summary>
        Public Overloads Sub hwsGetUnitParametersAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal userState As Object)
            ' The begin delegate is built on the first call only and kept in a field, so later
            ' calls on the same client reuse the same delegate instance.
            If (Me.onBeginhwsGetUnitParametersDelegate Is Nothing) Then
                Me.onBeginhwsGetUnitParametersDelegate = AddressOf Me.OnBeginhwsGetUnitParameters
            End If
            ' The end delegate turns the finished IAsyncResult into the object array that
            ' InvokeAsync stores as the call's results.
            If (Me.onEndhwsGetUnitParametersDelegate Is Nothing) Then
                Me.onEndhwsGetUnitParametersDelegate = AddressOf Me.OnEndhwsGetUnitParameters
            End If
            ' InvokeAsync does not call the completion delegate directly. It posts it through the
            ' synchronization context captured when the call starts, so a call made on a UI thread
            ' raises its event on that thread.
            If (Me.onhwsGetUnitParametersCompletedDelegate Is Nothing) Then
                Me.onhwsGetUnitParametersCompletedDelegate = AddressOf Me.OnhwsGetUnitParametersCompleted
            End If
            ' Returns at once, before the service replies. The outcome reaches the caller only
            ' through the completion event, including any error, which InvokeAsync places in the
            ' event args rather than throwing.
            MyBase.InvokeAsync(Me.onBeginhwsGetUnitParametersDelegate, New Object() {SessionID, UnitID}, Me.onEndhwsGetUnitParametersDelegate, Me.onhwsGetUnitParametersCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: waits for the service's reply and returns its ReturnInfo. Reading Channel
        ''' creates the channel on first use. Transport failures and service faults arrive as
        ''' exceptions from this call, not inside the ReturnInfo.
        ''' </summary>
        Public Overloads Function hwsDelTrackingAttribution(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelTrackingAttribution
            Return MyBase.Channel.hwsDelTrackingAttribution(SessionID, UserID, RepositoryID)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns an IAsyncResult at once. callback runs when the reply
        ''' arrives, and asyncState is exposed as the result's AsyncState. The EditorBrowsable
        ''' Advanced setting only hides this member from default IntelliSense lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelTrackingAttribution(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelTrackingAttribution
            Return MyBase.Channel.BeginhwsDelTrackingAttribution(SessionID, UserID, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by the matching BeginhwsDelTrackingAttribution.
        ''' It blocks if the reply is not in yet, and rethrows any failure of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelTrackingAttribution(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelTrackingAttribution
            Return MyBase.Channel.EndhwsDelTrackingAttribution(result)
        End Function
        
        ''' <summary>
        ''' Reads the arguments by position: 0 is SessionID, 1 is UserID and 2 is RepositoryID, the
        ''' same order hwsDelTrackingAttributionAsync packs them in. All three are strings, so
        ''' mismatched positions would not fail a cast and would send swapped IDs.
        ''' </summary>
        Private Overloads Function OnBeginhwsDelTrackingAttribution(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UserID As String = CType(inValues(1),String)
            Dim RepositoryID As String = CType(inValues(2),String)
            Return Me.BeginhwsDelTrackingAttribution(SessionID, UserID, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calls EndhwsDelTrackingAttribution and wraps its ReturnInfo as element 0 of a
        ''' one-element array, which becomes e.Results in the completion handler. If the End call
        ''' throws, InvokeAsync catches the exception and reports it as the event's Error.
        ''' </summary>
        Private Overloads Function OnEndhwsDelTrackingAttribution(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsDelTrackingAttribution(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the synchronization context captured by InvokeAsync. If nobody has subscribed to
        ''' hwsDelTrackingAttributionCompleted, it does nothing, and both the result and any error
        ''' are dropped.
        ''' </summary>
        Private Sub OnhwsDelTrackingAttributionCompleted(ByVal state As Object)
            ' hwsDelTrackingAttributionCompletedEvent is the backing delegate field Visual Basic
            ' creates for the event. Nothing means the event has no handlers.
            If (Not (Me.hwsDelTrackingAttributionCompletedEvent) Is Nothing) Then
                ' state is always the InvokeAsyncCompletedEventArgs that InvokeAsync built for
                ' this call, so this narrowing cast matches the type InvokeAsync passed in.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState unchanged into the operation's
                ' own event args type, which handlers receive with this client as the sender.
                RaiseEvent hwsDelTrackingAttributionCompleted(Me, New hwsDelTrackingAttributionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorter overload that passes Nothing as userState. Use the four-argument form when calls
        ''' overlap and handlers must match each completion to its request.
        ''' </summary>
        Public Overloads Sub hwsDelTrackingAttributionAsync(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String)
            Me.hwsDelTrackingAttributionAsync(SessionID, UserID, RepositoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same steps as the other Async methods: create any missing cached delegate,
        ''' then start the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub hwsDelTrackingAttributionAsync(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelTrackingAttributionDelegate Is Nothing) Then
                Me.onBeginhwsDelTrackingAttributionDelegate = AddressOf Me.OnBeginhwsDelTrackingAttribution
            End If
            If (Me.onEndhwsDelTrackingAttributionDelegate Is Nothing) Then
                Me.onEndhwsDelTrackingAttributionDelegate = AddressOf Me.OnEndhwsDelTrackingAttribution
            End If
            If (Me.onhwsDelTrackingAttributionCompletedDelegate Is Nothing) Then
                Me.onhwsDelTrackingAttributionCompletedDelegate = AddressOf Me.OnhwsDelTrackingAttributionCompleted
            End If
            ' The array order SessionID, UserID, RepositoryID must stay in step with the indexes
            ' read in OnBeginhwsDelTrackingAttribution.
            MyBase.InvokeAsync(Me.onBeginhwsDelTrackingAttributionDelegate, New Object() {SessionID, UserID, RepositoryID}, Me.onEndhwsDelTrackingAttributionDelegate, Me.onhwsDelTrackingAttributionCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only a session ID. It throws on communication failure instead
        ''' of returning a ReturnInfo.
        ''' </summary>
        Public Function hwsGetTrackingAttributions(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTrackingAttributions
            Return MyBase.Channel.hwsGetTrackingAttributions(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern for hwsGetTrackingAttributions. Each result must
        ''' later be passed to EndhwsGetTrackingAttributions exactly once.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTrackingAttributions(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTrackingAttributions
            Return MyBase.Channel.BeginhwsGetTrackingAttributions(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call behind result finishes, then returns its ReturnInfo or rethrows
        ''' its failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetTrackingAttributions(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTrackingAttributions
            Return MyBase.Channel.EndhwsGetTrackingAttributions(result)
        End Function
        
        ''' <summary>
        ''' The array has a single element, so only index 0 is read. It matches the one-element
        ''' array built in hwsGetTrackingAttributionsAsync.
        ''' </summary>
        Private Overloads Function OnBeginhwsGetTrackingAttributions(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetTrackingAttributions(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array whose slot 0 is the ReturnInfo, which becomes e.Results(0)
        ''' when the completion handler runs.
        ''' </summary>
        Private Overloads Function OnEndhwsGetTrackingAttributions(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetTrackingAttributions(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetTrackingAttributionsCompleted only when a handler is attached. Otherwise
        ''' the finished call leaves no trace.
        ''' </summary>
        Private Sub OnhwsGetTrackingAttributionsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetTrackingAttributionsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTrackingAttributionsCompleted(Me, New hwsGetTrackingAttributionsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers see a UserState of Nothing for calls made this
        ''' way.
        ''' </summary>
        Public Overloads Sub hwsGetTrackingAttributionsAsync(ByVal SessionID As String)
            Me.hwsGetTrackingAttributionsAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three cached delegates are shared by every hwsGetTrackingAttributionsAsync call on
        ''' this client instance. Each call still gets its own InvokeAsync operation and userState.
        ''' </summary>
        Public Overloads Sub hwsGetTrackingAttributionsAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetTrackingAttributionsDelegate Is Nothing) Then
                Me.onBeginhwsGetTrackingAttributionsDelegate = AddressOf Me.OnBeginhwsGetTrackingAttributions
            End If
            If (Me.onEndhwsGetTrackingAttributionsDelegate Is Nothing) Then
                Me.onEndhwsGetTrackingAttributionsDelegate = AddressOf Me.OnEndhwsGetTrackingAttributions
            End If
            If (Me.onhwsGetTrackingAttributionsCompletedDelegate Is Nothing) Then
                Me.onhwsGetTrackingAttributionsCompletedDelegate = AddressOf Me.OnhwsGetTrackingAttributionsCompleted
            End If
            ' Returns at once. The ReturnInfo arrives through hwsGetTrackingAttributionsCompleted.
            MyBase.InvokeAsync(Me.onBeginhwsGetTrackingAttributionsDelegate, New Object() {SessionID}, Me.onEndhwsGetTrackingAttributionsDelegate, Me.onhwsGetTrackingAttributionsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends a session ID and a repository ID in that order, and returns the
        ''' service's ReturnInfo.
        ''' </summary>
        Public Overloads Function hwsGetTrackingAttributionsByRepository(ByVal SessionID As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTrackingAttributionsByRepository
            Return MyBase.Channel.hwsGetTrackingAttributionsByRepository(SessionID, RepositoryID)
        End Function
        
        ''' <summary>
        ''' Begin half for hwsGetTrackingAttributionsByRepository. The caller owns the returned
        ''' IAsyncResult and must end it through EndhwsGetTrackingAttributionsByRepository.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTrackingAttributionsByRepository(ByVal SessionID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTrackingAttributionsByRepository
            Return MyBase.Channel.BeginhwsGetTrackingAttributionsByRepository(SessionID, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo, or rethrows whatever failure the call produced, once the
        ''' operation behind result has finished.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetTrackingAttributionsByRepository(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTrackingAttributionsByRepository
            Return MyBase.Channel.EndhwsGetTrackingAttributionsByRepository(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is SessionID and index 1 is RepositoryID, mirroring the array built in
        ''' hwsGetTrackingAttributionsByRepositoryAsync.
        ''' </summary>
        Private Overloads Function OnBeginhwsGetTrackingAttributionsByRepository(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetTrackingAttributionsByRepository(SessionID, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single ReturnInfo so that InvokeAsync can treat every operation's outputs as
        ''' an object array.
        ''' </summary>
        Private Overloads Function OnEndhwsGetTrackingAttributionsByRepository(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetTrackingAttributionsByRepository(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' If no handler is subscribed, the result and any error of the asynchronous call are
        ''' silently dropped.
        ''' </summary>
        Private Sub OnhwsGetTrackingAttributionsByRepositoryCompleted(ByVal state As Object)
            If (Not (Me.hwsGetTrackingAttributionsByRepositoryCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTrackingAttributionsByRepositoryCompleted(Me, New hwsGetTrackingAttributionsByRepositoryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload: the same call with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetTrackingAttributionsByRepositoryAsync(ByVal SessionID As String, ByVal RepositoryID As String)
            Me.hwsGetTrackingAttributionsByRepositoryAsync(SessionID, RepositoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each delegate is assigned only while its field is still Nothing, so the first call fixes
        ''' the handlers used by every later call on this client.
        ''' </summary>
        Public Overloads Sub hwsGetTrackingAttributionsByRepositoryAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetTrackingAttributionsByRepositoryDelegate Is Nothing) Then
                Me.onBeginhwsGetTrackingAttributionsByRepositoryDelegate = AddressOf Me.OnBeginhwsGetTrackingAttributionsByRepository
            End If
            If (Me.onEndhwsGetTrackingAttributionsByRepositoryDelegate Is Nothing) Then
                Me.onEndhwsGetTrackingAttributionsByRepositoryDelegate = AddressOf Me.OnEndhwsGetTrackingAttributionsByRepository
            End If
            If (Me.onhwsGetTrackingAttributionsByRepositoryCompletedDelegate Is Nothing) Then
                Me.onhwsGetTrackingAttributionsByRepositoryCompletedDelegate = AddressOf Me.OnhwsGetTrackingAttributionsByRepositoryCompleted
            End If
            ' Packs SessionID then RepositoryID. A new parameter would need to be added here and
            ' read at the matching index in OnBeginhwsGetTrackingAttributionsByRepository.
            MyBase.InvokeAsync(Me.onBeginhwsGetTrackingAttributionsByRepositoryDelegate, New Object() {SessionID, RepositoryID}, Me.onEndhwsGetTrackingAttributionsByRepositoryDelegate, Me.onhwsGetTrackingAttributionsByRepositoryCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call keyed by session and user ID. Like the other plain methods, it ties up the
        ''' calling thread until the reply or a timeout.
        ''' </summary>
        Public Overloads Function hwsGetTrackingAttributionsByUser(ByVal SessionID As String, ByVal UserID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTrackingAttributionsByUser
            Return MyBase.Channel.hwsGetTrackingAttributionsByUser(SessionID, UserID)
        End Function
        
        ''' <summary>
        ''' Begin half for hwsGetTrackingAttributionsByUser. callback fires on completion, and
        ''' asyncState travels with the IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTrackingAttributionsByUser(ByVal SessionID As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTrackingAttributionsByUser
            Return MyBase.Channel.BeginhwsGetTrackingAttributionsByUser(SessionID, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call started by BeginhwsGetTrackingAttributionsByUser and yields its ReturnInfo
        ''' or rethrows its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetTrackingAttributionsByUser(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTrackingAttributionsByUser
            Return MyBase.Channel.EndhwsGetTrackingAttributionsByUser(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID from index 0 and UserID from index 1, the order used by
        ''' hwsGetTrackingAttributionsByUserAsync.
        ''' </summary>
        Private Overloads Function OnBeginhwsGetTrackingAttributionsByUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UserID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetTrackingAttributionsByUser(SessionID, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 of the returned array carries the ReturnInfo into e.Results for the completion
        ''' handler.
        ''' </summary>
        Private Overloads Function OnEndhwsGetTrackingAttributionsByUser(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetTrackingAttributionsByUser(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs through the posted completion path. Without subscribers to
        ''' hwsGetTrackingAttributionsByUserCompleted, the outcome is discarded.
        ''' </summary>
        Private Sub OnhwsGetTrackingAttributionsByUserCompleted(ByVal state As Object)
            If (Not (Me.hwsGetTrackingAttributionsByUserCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTrackingAttributionsByUserCompleted(Me, New hwsGetTrackingAttributionsByUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetTrackingAttributionsByUserAsync(ByVal SessionID As String, ByVal UserID As String)
            Me.hwsGetTrackingAttributionsByUserAsync(SessionID, UserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates any missing cached delegate, then hands SessionID and UserID to InvokeAsync for
        ''' a call that does not block.
        ''' </summary>
        Public Overloads Sub hwsGetTrackingAttributionsByUserAsync(ByVal SessionID As String, ByVal UserID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetTrackingAttributionsByUserDelegate Is Nothing) Then
                Me.onBeginhwsGetTrackingAttributionsByUserDelegate = AddressOf Me.OnBeginhwsGetTrackingAttributionsByUser
            End If
            If (Me.onEndhwsGetTrackingAttributionsByUserDelegate Is Nothing) Then
                Me.onEndhwsGetTrackingAttributionsByUserDelegate = AddressOf Me.OnEndhwsGetTrackingAttributionsByUser
            End If
            If (Me.onhwsGetTrackingAttributionsByUserCompletedDelegate Is Nothing) Then
                Me.onhwsGetTrackingAttributionsByUserCompletedDelegate = AddressOf Me.OnhwsGetTrackingAttributionsByUserCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetTrackingAttributionsByUserDelegate, New Object() {SessionID, UserID}, Me.onEndhwsGetTrackingAttributionsByUserDelegate, Me.onhwsGetTrackingAttributionsByUserCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call sending SessionID, UserID and RepositoryID in that order, the same three
        ''' values, in the same order, as hwsDelTrackingAttribution.
        ''' </summary>
        Public Overloads Function hwsNewTrackingAttribution(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewTrackingAttribution
            Return MyBase.Channel.hwsNewTrackingAttribution(SessionID, UserID, RepositoryID)
        End Function
        
        ''' <summary>
        ''' Begin half for hwsNewTrackingAttribution. It returns as soon as the request is started.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewTrackingAttribution(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewTrackingAttribution
            Return MyBase.Channel.BeginhwsNewTrackingAttribution(SessionID, UserID, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginhwsNewTrackingAttribution. Calling this before
        ''' completion blocks the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewTrackingAttribution(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewTrackingAttribution
            Return MyBase.Channel.EndhwsNewTrackingAttribution(result)
        End Function
        
        ''' <summary>
        ''' Positions 0, 1 and 2 must line up with the array in hwsNewTrackingAttributionAsync.
        ''' Since every argument is a String, a mismatch only shows up as wrong data at the service.
        ''' </summary>
        Private Overloads Function OnBeginhwsNewTrackingAttribution(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UserID As String = CType(inValues(1),String)
            Dim RepositoryID As String = CType(inValues(2),String)
            Return Me.BeginhwsNewTrackingAttribution(SessionID, UserID, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Turns the single ReturnInfo into the one-element array that InvokeAsync passes on as
        ''' Results.
        ''' </summary>
        Private Overloads Function OnEndhwsNewTrackingAttribution(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsNewTrackingAttribution(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewTrackingAttributionCompleted with Results, Error, Cancelled and UserState
        ''' when at least one handler is attached.
        ''' </summary>
        Private Sub OnhwsNewTrackingAttributionCompleted(ByVal state As Object)
            If (Not (Me.hwsNewTrackingAttributionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewTrackingAttributionCompleted(Me, New hwsNewTrackingAttributionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState, which is sent as Nothing.
        ''' </summary>
        Public Overloads Sub hwsNewTrackingAttributionAsync(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String)
            Me.hwsNewTrackingAttributionAsync(SessionID, UserID, RepositoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods, then one InvokeAsync call with
        ''' three packed strings.
        ''' </summary>
        Public Overloads Sub hwsNewTrackingAttributionAsync(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewTrackingAttributionDelegate Is Nothing) Then
                Me.onBeginhwsNewTrackingAttributionDelegate = AddressOf Me.OnBeginhwsNewTrackingAttribution
            End If
            If (Me.onEndhwsNewTrackingAttributionDelegate Is Nothing) Then
                Me.onEndhwsNewTrackingAttributionDelegate = AddressOf Me.OnEndhwsNewTrackingAttribution
            End If
            If (Me.onhwsNewTrackingAttributionCompletedDelegate Is Nothing) Then
                Me.onhwsNewTrackingAttributionCompletedDelegate = AddressOf Me.OnhwsNewTrackingAttributionCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsNewTrackingAttributionDelegate, New Object() {SessionID, UserID, RepositoryID}, Me.onEndhwsNewTrackingAttributionDelegate, Me.onhwsNewTrackingAttributionCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with a session ID and a MsgID, returning the service's ReturnInfo.
        ''' </summary>
        Public Function hwsGetAlert(ByVal SessionID As String, ByVal MsgID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAlert
            Return MyBase.Channel.hwsGetAlert(SessionID, MsgID)
        End Function
        
        ''' <summary>
        ''' Begin half for hwsGetAlert. The IAsyncResult it returns is the only handle for
        ''' collecting the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAlert(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAlert
            Return MyBase.Channel.BeginhwsGetAlert(SessionID, MsgID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a hwsGetAlert call started with BeginhwsGetAlert, returning its ReturnInfo or
        ''' rethrowing its failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAlert(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAlert
            Return MyBase.Channel.EndhwsGetAlert(result)
        End Function
        
        ''' <summary>
        ''' SessionID is at index 0 and MsgID at index 1, matching hwsGetAlertAsync.
        ''' </summary>
        Private Overloads Function OnBeginhwsGetAlert(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim MsgID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetAlert(SessionID, MsgID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo as the lone element of the results array.
        ''' </summary>
        Private Overloads Function OnEndhwsGetAlert(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetAlert(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' If hwsGetAlertCompleted has no handlers, this returns without raising anything and the
        ''' reply is lost.
        ''' </summary>
        Private Sub OnhwsGetAlertCompleted(ByVal state As Object)
            If (Not (Me.hwsGetAlertCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAlertCompleted(Me, New hwsGetAlertCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Calls the three-argument overload with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetAlertAsync(ByVal SessionID As String, ByVal MsgID As String)
            Me.hwsGetAlertAsync(SessionID, MsgID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each cached delegate is created on the first call and reused afterwards, then the call
        ''' is started without blocking.
        ''' </summary>
        Public Overloads Sub hwsGetAlertAsync(ByVal SessionID As String, ByVal MsgID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAlertDelegate Is Nothing) Then
                Me.onBeginhwsGetAlertDelegate = AddressOf Me.OnBeginhwsGetAlert
            End If
            If (Me.onEndhwsGetAlertDelegate Is Nothing) Then
                Me.onEndhwsGetAlertDelegate = AddressOf Me.OnEndhwsGetAlert
            End If
            If (Me.onhwsGetAlertCompletedDelegate Is Nothing) Then
                Me.onhwsGetAlertCompletedDelegate = AddressOf Me.OnhwsGetAlertCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetAlertDelegate, New Object() {SessionID, MsgID}, Me.onEndhwsGetAlertDelegate, Me.onhwsGetAlertCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only the session ID.
        ''' </summary>
        Public Function hwsGetAlertsOngoing(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAlertsOngoing
            Return MyBase.Channel.hwsGetAlertsOngoing(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half for hwsGetAlertsOngoing. Pair every call with EndhwsGetAlertsOngoing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAlertsOngoing(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAlertsOngoing
            Return MyBase.Channel.BeginhwsGetAlertsOngoing(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Yields the ReturnInfo, or rethrows the failure, of the call identified by result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAlertsOngoing(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAlertsOngoing
            Return MyBase.Channel.EndhwsGetAlertsOngoing(result)
        End Function
        
        ''' <summary>
        ''' Reads the single SessionID packed by hwsGetAlertsOngoingAsync.
        ''' </summary>
        Private Overloads Function OnBeginhwsGetAlertsOngoing(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetAlertsOngoing(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the ReturnInfo in slot 0 so that the completion event's Results carries it.
        ''' </summary>
        Private Overloads Function OnEndhwsGetAlertsOngoing(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetAlertsOngoing(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetAlertsOngoingCompleted only when a subscriber exists.
        ''' </summary>
        Private Sub OnhwsGetAlertsOngoingCompleted(ByVal state As Object)
            If (Not (Me.hwsGetAlertsOngoingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAlertsOngoingCompleted(Me, New hwsGetAlertsOngoingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetAlertsOngoingAsync(ByVal SessionID As String)
            Me.hwsGetAlertsOngoingAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the cached delegates for this operation, created on the first call, and passes a
        ''' one-element argument array to InvokeAsync.
        ''' </summary>
        Public Overloads Sub hwsGetAlertsOngoingAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAlertsOngoingDelegate Is Nothing) Then
                Me.onBeginhwsGetAlertsOngoingDelegate = AddressOf Me.OnBeginhwsGetAlertsOngoing
            End If
            If (Me.onEndhwsGetAlertsOngoingDelegate Is Nothing) Then
                Me.onEndhwsGetAlertsOngoingDelegate = AddressOf Me.OnEndhwsGetAlertsOngoing
            End If
            If (Me.onhwsGetAlertsOngoingCompletedDelegate Is Nothing) Then
                Me.onhwsGetAlertsOngoingCompletedDelegate = AddressOf Me.OnhwsGetAlertsOngoingCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetAlertsOngoingDelegate, New Object() {SessionID}, Me.onEndhwsGetAlertsOngoingDelegate, Me.onhwsGetAlertsOngoingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with a single session ID, like hwsGetAlertsOngoing, but against the
        ''' hwsGetAlertsPending operation.
        ''' </summary>
        Public Function hwsGetAlertsPending(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAlertsPending
            Return MyBase.Channel.hwsGetAlertsPending(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half for hwsGetAlertsPending. It returns immediately with an IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAlertsPending(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAlertsPending
            Return MyBase.Channel.BeginhwsGetAlertsPending(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a hwsGetAlertsPending call. Blocks until done, then returns the ReturnInfo or
        ''' rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAlertsPending(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAlertsPending
            Return MyBase.Channel.EndhwsGetAlertsPending(result)
        End Function
        
        ''' <summary>
        ''' Index 0 holds SessionID, the only value hwsGetAlertsPendingAsync packs.
        ''' </summary>
        Private Overloads Function OnBeginhwsGetAlertsPending(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetAlertsPending(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo so that InvokeAsync can report it as Results.
        ''' </summary>
        Private Overloads Function OnEndhwsGetAlertsPending(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo
            retVal = Me.EndhwsGetAlertsPending(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' With no subscribers, the completed call's outcome, including any error, is dropped here.
        ''' </summary>
        Private Sub OnhwsGetAlertsPendingCompleted(ByVal state As Object)
            If (Not (Me.hwsGetAlertsPendingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAlertsPendingCompleted(Me, New hwsGetAlertsPendingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same call with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetAlertsPendingAsync(ByVal SessionID As String)
            Me.hwsGetAlertsPendingAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds any missing cached delegate, then starts the call through InvokeAsync with a
        ''' one-element argument array.
        ''' </summary>
        Public Overloads Sub hwsGetAlertsPendingAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAlertsPendingDelegate Is Nothing) Then
                Me.onBeginhwsGetAlertsPendingDelegate = AddressOf Me.OnBeginhwsGetAlertsPending
            End If
            If (Me.onEndhwsGetAlertsPendingDelegate Is Nothing) Then
                Me.onEndhwsGetAlertsPendingDelegate = AddressOf Me.OnEndhwsGetAlertsPending
            End If
            If (Me.onhwsGetAlertsPendingCompletedDelegate Is Nothing) Then
                Me.onhwsGetAlertsPendingCompletedDelegate = AddressOf Me.OnhwsGetAlertsPendingCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetAlertsPendingDelegate, New Object() {SessionID}, Me.onEndhwsGetAlertsPendingDelegate, Me.onhwsGetAlertsPendingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with six string arguments: the start and end values, then the
        ''' repositories, events and severities lists. They are forwarded unchanged and in this
        ''' order, so any format they need is up to the service, not this client.
        ''' </summary>
        Public Function hwsGetAlertsReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAlertsReport
            Return MyBase.Channel.hwsGetAlertsReport(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, SeveritiesList)
        End Function
        
        ''' <summary>
        ''' Begin half for hwsGetAlertsReport. It takes the same six strings in the same order as
        ''' the blocking form, followed by callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAlertsReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAlertsReport
            Return MyBase.Channel.BeginhwsGetAlertsReport(SessionID, StartDateTime, EndDateTime, RepositoriesList, EventsList, SeveritiesList, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAlertsReport(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAlertsReport
            Return MyBase.Channel.EndhwsGetAlertsReport(result)
        End Function
        
    End Class
    
End Namespace
