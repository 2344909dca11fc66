' Forwards operations of a remote service contract through a WCF client channel, offering each one
' as a blocking call, as a Begin/End pair, and as an event-based Async method. The Async path is a
' chain: the public Async method caches three delegates, packs its arguments into an object array
' and hands it to InvokeAsync. The OnBegin helper unpacks that array by index and starts the Begin
' call, and the OnEnd helper calls End and wraps the ReturnInfo in a one-element array. The
' Completed helper then raises the matching event with the outcome. The only state kept is the
' lazily created delegate fields, shared by all Async calls made on one client instance, and each
' packed array's order must match the indexes its OnBegin helper reads.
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
        ''' Runs inside InvokeAsync to start the driver update; inValues is the 22-element array
        ''' built by hwsSetDriverAsync, and callback and asyncState come from the base class and
        ''' must reach the channel unchanged so it can run OnEndhwsSetDriver when the reply arrives.
        ''' </summary>
        Private Function OnBeginhwsSetDriver(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Each index below must match the position used when the array was packed; SessionID
            ' is at index 0 in every array this class builds.
            Dim SessionID As String = CType(inValues(0),String)
            Dim DriverID As String = CType(inValues(1),String)
            Dim Driver As String = CType(inValues(2),String)
            Dim Address As String = CType(inValues(3),String)
            Dim Region As String = CType(inValues(4),String)
            Dim ZIPCode As String = CType(inValues(5),String)
            Dim Phone As String = CType(inValues(6),String)
            Dim EMail As String = CType(inValues(7),String)
            ' CType from Object gives Nothing for a Nothing element, so an omitted value reaches
            ' the service as a null string rather than failing here.
            Dim Identification1 As String = CType(inValues(8),String)
            Dim Identification2 As String = CType(inValues(9),String)
            Dim Identification3 As String = CType(inValues(10),String)
            Dim DriverLicense1 As String = CType(inValues(11),String)
            Dim DriverLicense2 As String = CType(inValues(12),String)
            Dim Category As String = CType(inValues(13),String)
            Dim Expires As String = CType(inValues(14),String)
            Dim BirthDate As String = CType(inValues(15),String)
            Dim Note As String = CType(inValues(16),String)
            ' Index 17 holds IButton because it is the 18th value in the packed array; shifting
            ' any earlier parameter moves every later index.
            Dim IButton As String = CType(inValues(17),String)
            Dim StatusID As String = CType(inValues(18),String)
            Dim CountryID As String = CType(inValues(19),String)
            Dim StateID As String = CType(inValues(20),String)
            ' CityID at index 21 is the last of the 22 values, so the array must hold exactly that
            ' many or this read throws IndexOutOfRangeException.
            Dim CityID As String = CType(inValues(21),String)
            ' Handing callback and asyncState back unchanged lets ClientBase tie this IAsyncResult
            ' to the pending operation it is tracking.
            Return Me.BeginhwsSetDriver(SessionID, DriverID, Driver, Address, Region, ZIPCode, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called by ClientBase once the driver update finishes; End returns the reply or throws,
        ''' and InvokeAsync catches such an exception and reports it as the Error of the completion
        ''' args instead of letting it escape.
        ''' </summary>
        Private Function OnEndhwsSetDriver(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetDriver(result)
            ' A one-element array puts the ReturnInfo at index 0 of Results, which is what the
            ' completed event args receive.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs through the callback InvokeAsync posts to the synchronization context captured when
        ''' the Async method was called, so in a UI application handlers run on the thread that
        ''' started the call.
        ''' </summary>
        Private Sub OnhwsSetDriverCompleted(ByVal state As Object)
            ' hwsSetDriverCompletedEvent is the backing delegate Visual Basic keeps for the
            ' hwsSetDriverCompleted event; when no handler is attached the outcome, including any
            ' error, is dropped.
            If (Not (Me.hwsSetDriverCompletedEvent) Is Nothing) Then
                ' ClientBase passes its own InvokeAsyncCompletedEventArgs as the state, so this
                ' cast holds for calls started through InvokeAsync.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Error and Cancelled travel with Results, so a handler must test Error before
                ' reading the result.
                RaiseEvent hwsSetDriverCompleted(Me, New hwsSetDriverCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the driver update without a userState; with Nothing, a handler cannot tell this
        ''' call apart from other hwsSetDriverAsync calls on the same client.
        ''' </summary>
        Public Overloads Sub hwsSetDriverAsync(ByVal SessionID As String, ByVal DriverID As String, ByVal Driver As String, ByVal Address As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Identification1 As String, ByVal Identification2 As String, ByVal Identification3 As String, ByVal DriverLicense1 As String, ByVal DriverLicense2 As String, ByVal Category As String, ByVal Expires As String, ByVal BirthDate As String, ByVal Note As String, ByVal IButton As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String)
            ' Delegates to the full overload so the delegate setup and packing exist in one place.
            Me.hwsSetDriverAsync(SessionID, DriverID, Driver, Address, Region, ZIPCode, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome arrives only through the hwsSetDriverCompleted event.
        ''' </summary>
        Public Overloads Sub hwsSetDriverAsync(ByVal SessionID As String, ByVal DriverID As String, ByVal Driver As String, ByVal Address As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Identification1 As String, ByVal Identification2 As String, ByVal Identification3 As String, ByVal DriverLicense1 As String, ByVal DriverLicense2 As String, ByVal Category As String, ByVal Expires As String, ByVal BirthDate As String, ByVal Note As String, ByVal IButton As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal userState As Object)
            ' The begin delegate is made on the first call and kept in a field, so later calls on
            ' this client reuse the same instance.
            If (Me.onBeginhwsSetDriverDelegate Is Nothing) Then
                Me.onBeginhwsSetDriverDelegate = AddressOf Me.OnBeginhwsSetDriver
            End If
            ' Each of the three fields is tested separately, so one being set never implies the
            ' others are.
            If (Me.onEndhwsSetDriverDelegate Is Nothing) Then
                Me.onEndhwsSetDriverDelegate = AddressOf Me.OnEndhwsSetDriver
            End If
            ' This callback is what turns the base class's completion into the public event.
            If (Me.onhwsSetDriverCompletedDelegate Is Nothing) Then
                Me.onhwsSetDriverCompletedDelegate = AddressOf Me.OnhwsSetDriverCompleted
            End If
            ' The 22 values are packed in parameter order and read back by index in
            ' OnBeginhwsSetDriver; adding, removing or reordering a parameter needs both lists
            ' changed in step.
            Me.InvokeAsync(Me.onBeginhwsSetDriverDelegate, New Object() {SessionID, DriverID, Driver, Address, Region, ZIPCode, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID}, Me.onEndhwsSetDriverDelegate, Me.onhwsSetDriverCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call through the channel that ClientBase creates on first access; the thread
        ''' waits for the reply, and a failure arrives as an exception.
        ''' </summary>
        Public Function hwsDelMacroTx(ByVal SessionID As String, ByVal MacroTxID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelMacroTx
            ' The ReturnInfo from the channel is returned as is, with no checking here.
            Return MyBase.Channel.hwsDelMacroTx(SessionID, MacroTxID)
        End Function
        
        ''' <summary>
        ''' Hidden from the default IntelliSense list because most callers use the blocking or
        ''' event-based forms; this pair fulfils the contract's Begin/End pattern.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelMacroTx(ByVal SessionID As String, ByVal MacroTxID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelMacroTx
            ' Returns before the reply arrives; the IAsyncResult must later be passed to
            ' EndhwsDelMacroTx.
            Return MyBase.Channel.BeginhwsDelMacroTx(SessionID, MacroTxID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the delete finishes if it has not yet, and rethrows any failure of the
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelMacroTx(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelMacroTx
            ' The result must come from BeginhwsDelMacroTx on this client; one from another
            ' operation's Begin does not match this channel call.
            Return MyBase.Channel.EndhwsDelMacroTx(result)
        End Function
        
        ''' <summary>
        ''' Two-value counterpart of the driver unpacking: index 0 is SessionID and index 1 is
        ''' MacroTxID, as packed by hwsDelMacroTxAsync.
        ''' </summary>
        Private Function OnBeginhwsDelMacroTx(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim MacroTxID As String = CType(inValues(1),String)
            ' Goes through this class's public Begin method rather than the channel directly, so
            ' both the Async and Begin paths share one entry.
            Return Me.BeginhwsDelMacroTx(SessionID, MacroTxID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' An exception from EndhwsDelMacroTx is reported through the completion args, not thrown
        ''' to the caller of the Async method.
        ''' </summary>
        Private Function OnEndhwsDelMacroTx(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelMacroTx(result)
            ' Index 0 of the array carries the ReturnInfo to hwsDelMacroTxCompletedEventArgs.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsDelMacroTxCompleted on the captured context once the delete has finished or
        ''' failed.
        ''' </summary>
        Private Sub OnhwsDelMacroTxCompleted(ByVal state As Object)
            ' With no subscriber, nothing is raised and a failure goes unseen.
            If (Not (Me.hwsDelMacroTxCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' UserState is whatever was passed to hwsDelMacroTxAsync, letting a handler match
                ' the event to its request.
                RaiseEvent hwsDelMacroTxCompleted(Me, New hwsDelMacroTxCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsDelMacroTxAsync(ByVal SessionID As String, ByVal MacroTxID As String)
            Me.hwsDelMacroTxAsync(SessionID, MacroTxID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as the driver update, with a two-value array.
        ''' </summary>
        Public Overloads Sub hwsDelMacroTxAsync(ByVal SessionID As String, ByVal MacroTxID As String, ByVal userState As Object)
            ' Delegates are created lazily, once per client instance.
            If (Me.onBeginhwsDelMacroTxDelegate Is Nothing) Then
                Me.onBeginhwsDelMacroTxDelegate = AddressOf Me.OnBeginhwsDelMacroTx
            End If
            If (Me.onEndhwsDelMacroTxDelegate Is Nothing) Then
                Me.onEndhwsDelMacroTxDelegate = AddressOf Me.OnEndhwsDelMacroTx
            End If
            If (Me.onhwsDelMacroTxCompletedDelegate Is Nothing) Then
                Me.onhwsDelMacroTxCompletedDelegate = AddressOf Me.OnhwsDelMacroTxCompleted
            End If
            ' The array order SessionID, MacroTxID must stay aligned with the indexes read in
            ' OnBeginhwsDelMacroTx.
            Me.InvokeAsync(Me.onBeginhwsDelMacroTxDelegate, New Object() {SessionID, MacroTxID}, Me.onEndhwsDelMacroTxDelegate, Me.onhwsDelMacroTxCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking read of one macro by its ID; the reply is returned unchanged.
        ''' </summary>
        Public Function hwsGetMacroTx(ByVal SessionID As String, ByVal MacroTxID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetMacroTx
            Return MyBase.Channel.hwsGetMacroTx(SessionID, MacroTxID)
        End Function
        
        ''' <summary>
        ''' Begin half of the read; pair each call with exactly one EndhwsGetMacroTx on its result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetMacroTx(ByVal SessionID As String, ByVal MacroTxID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetMacroTx
            Return MyBase.Channel.BeginhwsGetMacroTx(SessionID, MacroTxID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the read if it is still running and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetMacroTx(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetMacroTx
            Return MyBase.Channel.EndhwsGetMacroTx(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID from index 0 and MacroTxID from index 1, the order hwsGetMacroTxAsync
        ''' packs them in.
        ''' </summary>
        Private Function OnBeginhwsGetMacroTx(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim MacroTxID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetMacroTx(SessionID, MacroTxID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when the read completes and hands its result to the base class as a one-element
        ''' array.
        ''' </summary>
        Private Function OnEndhwsGetMacroTx(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetMacroTx(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetMacroTxCompleted if a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetMacroTxCompleted(ByVal state As Object)
            ' The Event suffix names the implicit backing field of the event; it is Nothing until
            ' a handler is added.
            If (Not (Me.hwsGetMacroTxCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' The results array from OnEndhwsGetMacroTx is passed on as is, so its single
                ' element is the ReturnInfo.
                RaiseEvent hwsGetMacroTxCompleted(Me, New hwsGetMacroTxCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub hwsGetMacroTxAsync(ByVal SessionID As String, ByVal MacroTxID As String)
            Me.hwsGetMacroTxAsync(SessionID, MacroTxID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of hwsGetMacroTx.
        ''' </summary>
        Public Overloads Sub hwsGetMacroTxAsync(ByVal SessionID As String, ByVal MacroTxID As String, ByVal userState As Object)
            ' Reuses delegates made by earlier calls on this client.
            If (Me.onBeginhwsGetMacroTxDelegate Is Nothing) Then
                Me.onBeginhwsGetMacroTxDelegate = AddressOf Me.OnBeginhwsGetMacroTx
            End If
            If (Me.onEndhwsGetMacroTxDelegate Is Nothing) Then
                Me.onEndhwsGetMacroTxDelegate = AddressOf Me.OnEndhwsGetMacroTx
            End If
            If (Me.onhwsGetMacroTxCompletedDelegate Is Nothing) Then
                Me.onhwsGetMacroTxCompletedDelegate = AddressOf Me.OnhwsGetMacroTxCompleted
            End If
            ' Two values are packed here and read back by index in OnBeginhwsGetMacroTx.
            Me.InvokeAsync(Me.onBeginhwsGetMacroTxDelegate, New Object() {SessionID, MacroTxID}, Me.onEndhwsGetMacroTxDelegate, Me.onhwsGetMacroTxCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only the session and returns the macro list reply.
        ''' </summary>
        Public Function hwsGetMacrosTx(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetMacrosTx
            Return MyBase.Channel.hwsGetMacrosTx(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the macro list call; the only argument besides the async plumbing is
        ''' SessionID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetMacrosTx(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetMacrosTx
            Return MyBase.Channel.BeginhwsGetMacrosTx(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the macro list call started by BeginhwsGetMacrosTx.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetMacrosTx(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetMacrosTx
            Return MyBase.Channel.EndhwsGetMacrosTx(result)
        End Function
        
        ''' <summary>
        ''' The array has a single element, so only index 0 is read.
        ''' </summary>
        Private Function OnBeginhwsGetMacrosTx(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            ' callback and asyncState come from InvokeAsync and go back to the channel untouched.
            Return Me.BeginhwsGetMacrosTx(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the macro list ReturnInfo so the event args find it at index 0.
        ''' </summary>
        Private Function OnEndhwsGetMacrosTx(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetMacrosTx(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetMacrosTxCompleted with the result, error and cancel flag.
        ''' </summary>
        Private Sub OnhwsGetMacrosTxCompleted(ByVal state As Object)
            If (Not (Me.hwsGetMacrosTxCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' A handler should check Error first, since Results holds nothing usable when the
                ' call failed.
                RaiseEvent hwsGetMacrosTxCompleted(Me, New hwsGetMacrosTxCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetMacrosTxAsync(ByVal SessionID As String)
            Me.hwsGetMacrosTxAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The packed array here holds just SessionID.
        ''' </summary>
        Public Overloads Sub hwsGetMacrosTxAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetMacrosTxDelegate Is Nothing) Then
                Me.onBeginhwsGetMacrosTxDelegate = AddressOf Me.OnBeginhwsGetMacrosTx
            End If
            If (Me.onEndhwsGetMacrosTxDelegate Is Nothing) Then
                Me.onEndhwsGetMacrosTxDelegate = AddressOf Me.OnEndhwsGetMacrosTx
            End If
            If (Me.onhwsGetMacrosTxCompletedDelegate Is Nothing) Then
                Me.onhwsGetMacrosTxCompletedDelegate = AddressOf Me.OnhwsGetMacrosTxCompleted
            End If
            ' A one-element array is enough; OnBeginhwsGetMacrosTx reads index 0 only.
            Me.InvokeAsync(Me.onBeginhwsGetMacrosTxDelegate, New Object() {SessionID}, Me.onEndhwsGetMacrosTxDelegate, Me.onhwsGetMacrosTxCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking query with a start time, end time and repository; all are strings, so this
        ''' client does no date parsing or range checking.
        ''' </summary>
        Public Function hwsGetMessagesTx(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetMessagesTx
            Return MyBase.Channel.hwsGetMessagesTx(SessionID, StartDateTime, EndDateTime, RepositoryID)
        End Function
        
        ''' <summary>
        ''' Begin half of the message query; the four values go to the channel in the same order as
        ''' the blocking call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetMessagesTx(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetMessagesTx
            Return MyBase.Channel.BeginhwsGetMessagesTx(SessionID, StartDateTime, EndDateTime, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the message query result or rethrows its failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetMessagesTx(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetMessagesTx
            Return MyBase.Channel.EndhwsGetMessagesTx(result)
        End Function
        
        ''' <summary>
        ''' Unpacks four values: index 0 SessionID, 1 StartDateTime, 2 EndDateTime, 3 RepositoryID.
        ''' </summary>
        Private Function OnBeginhwsGetMessagesTx(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            ' Swapping the two time values in either list would send them reversed to the service
            ' without any error here.
            Dim EndDateTime As String = CType(inValues(2),String)
            Dim RepositoryID As String = CType(inValues(3),String)
            Return Me.BeginhwsGetMessagesTx(SessionID, StartDateTime, EndDateTime, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called once the message query finishes; its result becomes Results(0).
        ''' </summary>
        Private Function OnEndhwsGetMessagesTx(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetMessagesTx(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetMessagesTxCompleted on the context captured when the call was made.
        ''' </summary>
        Private Sub OnhwsGetMessagesTxCompleted(ByVal state As Object)
            If (Not (Me.hwsGetMessagesTxCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' The caller's userState is returned unchanged in the event args.
                RaiseEvent hwsGetMessagesTxCompleted(Me, New hwsGetMessagesTxCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Omits userState; the full overload receives Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetMessagesTxAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String)
            Me.hwsGetMessagesTxAsync(SessionID, StartDateTime, EndDateTime, RepositoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of hwsGetMessagesTx.
        ''' </summary>
        Public Overloads Sub hwsGetMessagesTxAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String, ByVal userState As Object)
            ' Creates the begin delegate only on the first call through this client.
            If (Me.onBeginhwsGetMessagesTxDelegate Is Nothing) Then
                Me.onBeginhwsGetMessagesTxDelegate = AddressOf Me.OnBeginhwsGetMessagesTx
            End If
            If (Me.onEndhwsGetMessagesTxDelegate Is Nothing) Then
                Me.onEndhwsGetMessagesTxDelegate = AddressOf Me.OnEndhwsGetMessagesTx
            End If
            If (Me.onhwsGetMessagesTxCompletedDelegate Is Nothing) Then
                Me.onhwsGetMessagesTxCompletedDelegate = AddressOf Me.OnhwsGetMessagesTxCompleted
            End If
            ' The order SessionID, StartDateTime, EndDateTime, RepositoryID must match indexes 0
            ' to 3 in OnBeginhwsGetMessagesTx.
            Me.InvokeAsync(Me.onBeginhwsGetMessagesTxDelegate, New Object() {SessionID, StartDateTime, EndDateTime, RepositoryID}, Me.onEndhwsGetMessagesTxDelegate, Me.onhwsGetMessagesTxCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends only the session and returns the repository reply.
        ''' </summary>
        Public Function hwsGetRepositoriesWithMdt(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositoriesWithMdt
            Return MyBase.Channel.hwsGetRepositoriesWithMdt(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the repository query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRepositoriesWithMdt(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositoriesWithMdt
            Return MyBase.Channel.BeginhwsGetRepositoriesWithMdt(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the repository query and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRepositoriesWithMdt(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositoriesWithMdt
            Return MyBase.Channel.EndhwsGetRepositoriesWithMdt(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID from the single-element array.
        ''' </summary>
        Private Function OnBeginhwsGetRepositoriesWithMdt(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetRepositoriesWithMdt(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result is wrapped at index 0 for the completed event args.
        ''' </summary>
        Private Function OnEndhwsGetRepositoriesWithMdt(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositoriesWithMdt(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetRepositoriesWithMdtCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetRepositoriesWithMdtCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRepositoriesWithMdtCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own
                ' event args type.
                RaiseEvent hwsGetRepositoriesWithMdtCompleted(Me, New hwsGetRepositoriesWithMdtCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetRepositoriesWithMdtAsync(ByVal SessionID As String)
            Me.hwsGetRepositoriesWithMdtAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other operations, with its own three fields.
        ''' </summary>
        Public Overloads Sub hwsGetRepositoriesWithMdtAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRepositoriesWithMdtDelegate Is Nothing) Then
                Me.onBeginhwsGetRepositoriesWithMdtDelegate = AddressOf Me.OnBeginhwsGetRepositoriesWithMdt
            End If
            If (Me.onEndhwsGetRepositoriesWithMdtDelegate Is Nothing) Then
                Me.onEndhwsGetRepositoriesWithMdtDelegate = AddressOf Me.OnEndhwsGetRepositoriesWithMdt
            End If
            If (Me.onhwsGetRepositoriesWithMdtCompletedDelegate Is Nothing) Then
                Me.onhwsGetRepositoriesWithMdtCompletedDelegate = AddressOf Me.OnhwsGetRepositoriesWithMdtCompleted
            End If
            ' Packs only SessionID, matching the single index read in
            ' OnBeginhwsGetRepositoriesWithMdt.
            Me.InvokeAsync(Me.onBeginhwsGetRepositoriesWithMdtDelegate, New Object() {SessionID}, Me.onEndhwsGetRepositoriesWithMdtDelegate, Me.onhwsGetRepositoriesWithMdtCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking create call that sends the macro as one string, with no validation on this
        ''' side.
        ''' </summary>
        Public Function hwsNewMacroTx(ByVal SessionID As String, ByVal MacroTx As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewMacroTx
            Return MyBase.Channel.hwsNewMacroTx(SessionID, MacroTx)
        End Function
        
        ''' <summary>
        ''' Begin half of the create call; takes the same two values as the blocking form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewMacroTx(ByVal SessionID As String, ByVal MacroTx As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewMacroTx
            Return MyBase.Channel.BeginhwsNewMacroTx(SessionID, MacroTx, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the create call and rethrows a failure if it had one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewMacroTx(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewMacroTx
            Return MyBase.Channel.EndhwsNewMacroTx(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is SessionID and index 1 is the macro text, as packed in hwsNewMacroTxAsync.
        ''' </summary>
        Private Function OnBeginhwsNewMacroTx(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim MacroTx As String = CType(inValues(1),String)
            Return Me.BeginhwsNewMacroTx(SessionID, MacroTx, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the create result so hwsNewMacroTxCompletedEventArgs finds it at index 0.
        ''' </summary>
        Private Function OnEndhwsNewMacroTx(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewMacroTx(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewMacroTxCompleted on the captured context.
        ''' </summary>
        Private Sub OnhwsNewMacroTxCompleted(ByVal state As Object)
            If (Not (Me.hwsNewMacroTxCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' With an error set, the handler should not rely on Results.
                RaiseEvent hwsNewMacroTxCompleted(Me, New hwsNewMacroTxCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand passing Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsNewMacroTxAsync(ByVal SessionID As String, ByVal MacroTx As String)
            Me.hwsNewMacroTxAsync(SessionID, MacroTx, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of hwsNewMacroTx.
        ''' </summary>
        Public Overloads Sub hwsNewMacroTxAsync(ByVal SessionID As String, ByVal MacroTx As String, ByVal userState As Object)
            If (Me.onBeginhwsNewMacroTxDelegate Is Nothing) Then
                Me.onBeginhwsNewMacroTxDelegate = AddressOf Me.OnBeginhwsNewMacroTx
            End If
            If (Me.onEndhwsNewMacroTxDelegate Is Nothing) Then
                Me.onEndhwsNewMacroTxDelegate = AddressOf Me.OnEndhwsNewMacroTx
            End If
            If (Me.onhwsNewMacroTxCompletedDelegate Is Nothing) Then
                Me.onhwsNewMacroTxCompletedDelegate = AddressOf Me.OnhwsNewMacroTxCompleted
            End If
            ' The array {SessionID, MacroTx} must keep this order for OnBeginhwsNewMacroTx.
            Me.InvokeAsync(Me.onBeginhwsNewMacroTxDelegate, New Object() {SessionID, MacroTx}, Me.onEndhwsNewMacroTxDelegate, Me.onhwsNewMacroTxCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking update: MacroTxID picks the macro and MacroTx carries its new content, both
        ''' passed unchanged.
        ''' </summary>
        Public Function hwsSetMacroTx(ByVal SessionID As String, ByVal MacroTxID As String, ByVal MacroTx As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetMacroTx
            Return MyBase.Channel.hwsSetMacroTx(SessionID, MacroTxID, MacroTx)
        End Function
        
        ''' <summary>
        ''' Begin half of the update; arguments reach the channel in the same order as the blocking
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetMacroTx(ByVal SessionID As String, ByVal MacroTxID As String, ByVal MacroTx As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetMacroTx
            Return MyBase.Channel.BeginhwsSetMacroTx(SessionID, MacroTxID, MacroTx, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the update started by BeginhwsSetMacroTx.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetMacroTx(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetMacroTx
            Return MyBase.Channel.EndhwsSetMacroTx(result)
        End Function
        
        ''' <summary>
        ''' Three values: index 0 SessionID, 1 MacroTxID, 2 MacroTx; swapping the last two in either
        ''' place would send the content as the ID.
        ''' </summary>
        Private Function OnBeginhwsSetMacroTx(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim MacroTxID As String = CType(inValues(1),String)
            Dim MacroTx As String = CType(inValues(2),String)
            Return Me.BeginhwsSetMacroTx(SessionID, MacroTxID, MacroTx, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called when the update finishes; places the ReturnInfo at Results(0).
        ''' </summary>
        Private Function OnEndhwsSetMacroTx(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetMacroTx(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetMacroTxCompleted with the outcome of the update.
        ''' </summary>
        Private Sub OnhwsSetMacroTxCompleted(ByVal state As Object)
            If (Not (Me.hwsSetMacroTxCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' The userState passed to hwsSetMacroTxAsync comes back here so the handler can
                ' match the reply.
                RaiseEvent hwsSetMacroTxCompleted(Me, New hwsSetMacroTxCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub hwsSetMacroTxAsync(ByVal SessionID As String, ByVal MacroTxID As String, ByVal MacroTx As String)
            Me.hwsSetMacroTxAsync(SessionID, MacroTxID, MacroTx, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of hwsSetMacroTx.
        ''' </summary>
        Public Overloads Sub hwsSetMacroTxAsync(ByVal SessionID As String, ByVal MacroTxID As String, ByVal MacroTx As String, ByVal userState As Object)
            If (Me.onBeginhwsSetMacroTxDelegate Is Nothing) Then
                Me.onBeginhwsSetMacroTxDelegate = AddressOf Me.OnBeginhwsSetMacroTx
            End If
            If (Me.onEndhwsSetMacroTxDelegate Is Nothing) Then
                Me.onEndhwsSetMacroTxDelegate = AddressOf Me.OnEndhwsSetMacroTx
            End If
            If (Me.onhwsSetMacroTxCompletedDelegate Is Nothing) Then
                Me.onhwsSetMacroTxCompletedDelegate = AddressOf Me.OnhwsSetMacroTxCompleted
            End If
            ' Packs three values in the order OnBeginhwsSetMacroTx reads them by index.
            Me.InvokeAsync(Me.onBeginhwsSetMacroTxDelegate, New Object() {SessionID, MacroTxID, MacroTx}, Me.onEndhwsSetMacroTxDelegate, Me.onhwsSetMacroTxCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only the session and returns the report reply.
        ''' </summary>
        Public Function hwsGetKmReport(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetKmReport
            Return MyBase.Channel.hwsGetKmReport(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the report call; returns before the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetKmReport(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetKmReport
            Return MyBase.Channel.BeginhwsGetKmReport(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the report call finishes and returns its ReturnInfo, rethrowing any
        ''' failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetKmReport(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetKmReport
            Return MyBase.Channel.EndhwsGetKmReport(result)
        End Function
        
    End Class
    
End Namespace
