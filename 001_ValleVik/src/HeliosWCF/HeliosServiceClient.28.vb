' Client-side proxy operations that read, create and update fuel supply records and fetch unit
' parameter and event reports, each returning a ReturnInfo and taking only string arguments. Each
' operation comes in three forms: a blocking call forwarded straight to the base class channel, a
' Begin/End pair over the channel's asynchronous contract, and an event-based Async method. The
' event-based form runs through ClientBase.InvokeAsync: the Async method packs its arguments into
' an Object array, an OnBegin adapter unpacks them by position and calls Begin, an OnEnd adapter
' calls End and wraps the ReturnInfo in a one-element array, and an On...Completed callback raises
' the typed event. The adapter delegates are created on first use and cached in instance fields,
' so one client object reuses them across calls.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Begin adapter handed to InvokeAsync. It must read inValues in exactly the order
        ''' hwsGetFuelSupplyAsync packs them: 0 is SessionID, 1 is FSID. CType from Object to String
        ''' accepts any string or Nothing, so a swapped order would not throw and would quietly send
        ''' each value to the wrong parameter.
        ''' </summary>
        Private Function OnBeginhwsGetFuelSupply(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim FSID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetFuelSupply(SessionID, FSID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter. It completes the call with the IAsyncResult that came from the matching
        ''' Begin and returns the ReturnInfo as element 0 of an Object array, which InvokeAsync
        ''' passes on as the Results of the completion args. An exception thrown by End is caught by
        ''' InvokeAsync and delivered as the Error of those args, not to the caller of the Async
        ''' method.
        ''' </summary>
        Private Function OnEndhwsGetFuelSupply(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetFuelSupply(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync invokes after the End adapter finishes. The state
        ''' it receives is the InvokeAsyncCompletedEventArgs that InvokeAsync built, carrying the
        ''' result array, any error and the caller's userState.
        ''' </summary>
        Private Sub OnhwsGetFuelSupplyCompleted(ByVal state As Object)
            ' The event's implicit backing field is Nothing while no handler is attached. In that
            ' case nothing is raised and the result, including any error, goes nowhere.
            If (Not (Me.hwsGetFuelSupplyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args. A handler can therefore match a reply to its request through the userState
                ' given to the Async overload.
                RaiseEvent hwsGetFuelSupplyCompleted(Me, New hwsGetFuelSupplyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. With several requests outstanding, handlers then cannot
        ''' tell the replies apart by UserState.
        ''' </summary>
        Public Overloads Sub hwsGetFuelSupplyAsync(ByVal SessionID As String, ByVal FSID As String)
            Me.hwsGetFuelSupplyAsync(SessionID, FSID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns once InvokeAsync has started the Begin call, and the
        ''' outcome arrives only through hwsGetFuelSupplyCompleted.
        ''' </summary>
        Public Overloads Sub hwsGetFuelSupplyAsync(ByVal SessionID As String, ByVal FSID As String, ByVal userState As Object)
            ' The three adapter delegates are built on first use and kept in fields, so later
            ' calls on the same client reuse them instead of creating new ones.
            If (Me.onBeginhwsGetFuelSupplyDelegate Is Nothing) Then
                Me.onBeginhwsGetFuelSupplyDelegate = AddressOf Me.OnBeginhwsGetFuelSupply
            End If
            If (Me.onEndhwsGetFuelSupplyDelegate Is Nothing) Then
                Me.onEndhwsGetFuelSupplyDelegate = AddressOf Me.OnEndhwsGetFuelSupply
            End If
            If (Me.onhwsGetFuelSupplyCompletedDelegate Is Nothing) Then
                Me.onhwsGetFuelSupplyCompletedDelegate = AddressOf Me.OnhwsGetFuelSupplyCompleted
            End If
            ' The array order (SessionID, FSID) is the contract that OnBeginhwsGetFuelSupply reads
            ' back by index. Changing one side without the other misroutes the arguments.
            MyBase.InvokeAsync(Me.onBeginhwsGetFuelSupplyDelegate, New Object() {SessionID, FSID}, Me.onEndhwsGetFuelSupplyDelegate, Me.onhwsGetFuelSupplyCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits for the service's ReturnInfo. StartDateTime and EndDateTime
        ''' travel as plain text, and no parsing, format check or start-before-end check happens on
        ''' this side.
        ''' </summary>
        Public Function hwsGetFuelSupplyByInterval(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetFuelSupplyByInterval
            Return MyBase.Channel.hwsGetFuelSupplyByInterval(SessionID, StartDateTime, EndDateTime)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern. The EditorBrowsable Advanced attribute only
        ''' hides it from default IntelliSense listings. The IAsyncResult it returns is the token
        ''' that EndhwsGetFuelSupplyByInterval needs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetFuelSupplyByInterval(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetFuelSupplyByInterval
            Return MyBase.Channel.BeginhwsGetFuelSupplyByInterval(SessionID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by BeginhwsGetFuelSupplyByInterval and yields its ReturnInfo. A
        ''' fault or communication failure from the channel is thrown here rather than at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetFuelSupplyByInterval(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetFuelSupplyByInterval
            Return MyBase.Channel.EndhwsGetFuelSupplyByInterval(result)
        End Function
        
        ''' <summary>
        ''' Reads three positions that mirror hwsGetFuelSupplyByIntervalAsync. For example,
        ''' hwsGetFuelSupplyByIntervalAsync(s, a, b) packs {s, a, b}, so inValues(1) becomes
        ''' StartDateTime = a and inValues(2) becomes EndDateTime = b.
        ''' </summary>
        Private Function OnBeginhwsGetFuelSupplyByInterval(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDateTime As String = CType(inValues(1),String)
            Dim EndDateTime As String = CType(inValues(2),String)
            Return Me.BeginhwsGetFuelSupplyByInterval(SessionID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single-element array is the shape InvokeAsync expects back from an End adapter. The
        ''' ReturnInfo is the only item in it.
        ''' </summary>
        Private Function OnEndhwsGetFuelSupplyByInterval(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetFuelSupplyByInterval(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this callback through the synchronization context captured when the
        ''' call started. In a Windows Forms or WPF application, handlers of
        ''' hwsGetFuelSupplyByIntervalCompleted therefore run on the thread that called the Async
        ''' method.
        ''' </summary>
        Private Sub OnhwsGetFuelSupplyByIntervalCompleted(ByVal state As Object)
            If (Not (Me.hwsGetFuelSupplyByIntervalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetFuelSupplyByIntervalCompleted(Me, New hwsGetFuelSupplyByIntervalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsGetFuelSupplyByIntervalAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String)
            Me.hwsGetFuelSupplyByIntervalAsync(SessionID, StartDateTime, EndDateTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods, followed by a non-blocking start.
        ''' </summary>
        Public Overloads Sub hwsGetFuelSupplyByIntervalAsync(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal userState As Object)
            If (Me.onBeginhwsGetFuelSupplyByIntervalDelegate Is Nothing) Then
                Me.onBeginhwsGetFuelSupplyByIntervalDelegate = AddressOf Me.OnBeginhwsGetFuelSupplyByInterval
            End If
            If (Me.onEndhwsGetFuelSupplyByIntervalDelegate Is Nothing) Then
                Me.onEndhwsGetFuelSupplyByIntervalDelegate = AddressOf Me.OnEndhwsGetFuelSupplyByInterval
            End If
            If (Me.onhwsGetFuelSupplyByIntervalCompletedDelegate Is Nothing) Then
                Me.onhwsGetFuelSupplyByIntervalCompletedDelegate = AddressOf Me.OnhwsGetFuelSupplyByIntervalCompleted
            End If
            ' The three strings are packed in the order OnBeginhwsGetFuelSupplyByInterval expects:
            ' session first, then start and end.
            MyBase.InvokeAsync(Me.onBeginhwsGetFuelSupplyByIntervalDelegate, New Object() {SessionID, StartDateTime, EndDateTime}, Me.onEndhwsGetFuelSupplyByIntervalDelegate, Me.onhwsGetFuelSupplyByIntervalCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that narrows the lookup by RepositoryID as well as by a time window. All
        ''' four strings reach the channel unchanged.
        ''' </summary>
        Public Function hwsGetFuelSupplyByRepository(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetFuelSupplyByRepository
            Return MyBase.Channel.hwsGetFuelSupplyByRepository(SessionID, RepositoryID, StartDateTime, EndDateTime)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for the repository-filtered lookup. Pair the returned IAsyncResult
        ''' with EndhwsGetFuelSupplyByRepository.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetFuelSupplyByRepository(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetFuelSupplyByRepository
            Return MyBase.Channel.BeginhwsGetFuelSupplyByRepository(SessionID, RepositoryID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks, if the reply has not yet arrived, until the call started by the matching Begin
        ''' completes, and then returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetFuelSupplyByRepository(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetFuelSupplyByRepository
            Return MyBase.Channel.EndhwsGetFuelSupplyByRepository(result)
        End Function
        
        ''' <summary>
        ''' Reads four positions: 0 SessionID, 1 RepositoryID, 2 StartDateTime, 3 EndDateTime.
        ''' RepositoryID sits before the dates here, whereas in the interval variant the dates begin
        ''' at index 1. The two adapters therefore do not share index positions.
        ''' </summary>
        Private Function OnBeginhwsGetFuelSupplyByRepository(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryID As String = CType(inValues(1),String)
            Dim StartDateTime As String = CType(inValues(2),String)
            Dim EndDateTime As String = CType(inValues(3),String)
            Return Me.BeginhwsGetFuelSupplyByRepository(SessionID, RepositoryID, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the repository lookup result for InvokeAsync as element 0.
        ''' </summary>
        Private Function OnEndhwsGetFuelSupplyByRepository(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetFuelSupplyByRepository(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetFuelSupplyByRepositoryCompleted only when a handler is attached, passing
        ''' the original userState through.
        ''' </summary>
        Private Sub OnhwsGetFuelSupplyByRepositoryCompleted(ByVal state As Object)
            If (Not (Me.hwsGetFuelSupplyByRepositoryCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetFuelSupplyByRepositoryCompleted(Me, New hwsGetFuelSupplyByRepositoryCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsGetFuelSupplyByRepositoryAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String)
            Me.hwsGetFuelSupplyByRepositoryAsync(SessionID, RepositoryID, StartDateTime, EndDateTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of hwsGetFuelSupplyByRepository, with the result delivered by event.
        ''' </summary>
        Public Overloads Sub hwsGetFuelSupplyByRepositoryAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal userState As Object)
            If (Me.onBeginhwsGetFuelSupplyByRepositoryDelegate Is Nothing) Then
                Me.onBeginhwsGetFuelSupplyByRepositoryDelegate = AddressOf Me.OnBeginhwsGetFuelSupplyByRepository
            End If
            If (Me.onEndhwsGetFuelSupplyByRepositoryDelegate Is Nothing) Then
                Me.onEndhwsGetFuelSupplyByRepositoryDelegate = AddressOf Me.OnEndhwsGetFuelSupplyByRepository
            End If
            If (Me.onhwsGetFuelSupplyByRepositoryCompletedDelegate Is Nothing) Then
                Me.onhwsGetFuelSupplyByRepositoryCompletedDelegate = AddressOf Me.OnhwsGetFuelSupplyByRepositoryCompleted
            End If
            ' Packing order here must stay in step with the four indexes read in
            ' OnBeginhwsGetFuelSupplyByRepository.
            MyBase.InvokeAsync(Me.onBeginhwsGetFuelSupplyByRepositoryDelegate, New Object() {SessionID, RepositoryID, StartDateTime, EndDateTime}, Me.onEndhwsGetFuelSupplyByRepositoryDelegate, Me.onhwsGetFuelSupplyByRepositoryCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Creates a fuel supply record and takes no FSID. FSOdometer, FSLiters and FSValue are
        ''' text at this layer, so the caller must apply whatever number and date formatting the
        ''' service expects, because nothing here converts or checks them.
        ''' </summary>
        Public Function hwsNewFuelSupply(ByVal SessionID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewFuelSupply
            Return MyBase.Channel.hwsNewFuelSupply(SessionID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for creating a record. Every field is a string, followed by the
        ''' standard callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewFuelSupply(ByVal SessionID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewFuelSupply
            Return MyBase.Channel.BeginhwsNewFuelSupply(SessionID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's ReturnInfo for the creation started by BeginhwsNewFuelSupply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewFuelSupply(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewFuelSupply
            Return MyBase.Channel.EndhwsNewFuelSupply(result)
        End Function
        
        ''' <summary>
        ''' Reads seven positions, 0 to 6, in the same order as the array in hwsNewFuelSupplyAsync.
        ''' For example, FSLiters is read from inValues(3) because it is the fourth value packed
        ''' there, after SessionID, FSDate and FSOdometer.
        ''' </summary>
        Private Function OnBeginhwsNewFuelSupply(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim FSDate As String = CType(inValues(1),String)
            Dim FSOdometer As String = CType(inValues(2),String)
            Dim FSLiters As String = CType(inValues(3),String)
            Dim FSValue As String = CType(inValues(4),String)
            Dim FSOrigin As String = CType(inValues(5),String)
            Dim RepositoryID As String = CType(inValues(6),String)
            Return Me.BeginhwsNewFuelSupply(SessionID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for record creation. Any exception raised by End is captured by InvokeAsync
        ''' and reported through Error.
        ''' </summary>
        Private Function OnEndhwsNewFuelSupply(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewFuelSupply(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The CType to InvokeAsyncCompletedEventArgs relies on InvokeAsync being the only source
        ''' of this callback's state.
        ''' </summary>
        Private Sub OnhwsNewFuelSupplyCompleted(ByVal state As Object)
            If (Not (Me.hwsNewFuelSupplyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewFuelSupplyCompleted(Me, New hwsNewFuelSupplyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsNewFuelSupplyAsync(ByVal SessionID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String)
            Me.hwsNewFuelSupplyAsync(SessionID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based creation. Each call starts its own request, so calling it twice with the
        ''' same values sends two independent creation requests.
        ''' </summary>
        Public Overloads Sub hwsNewFuelSupplyAsync(ByVal SessionID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewFuelSupplyDelegate Is Nothing) Then
                Me.onBeginhwsNewFuelSupplyDelegate = AddressOf Me.OnBeginhwsNewFuelSupply
            End If
            If (Me.onEndhwsNewFuelSupplyDelegate Is Nothing) Then
                Me.onEndhwsNewFuelSupplyDelegate = AddressOf Me.OnEndhwsNewFuelSupply
            End If
            If (Me.onhwsNewFuelSupplyCompletedDelegate Is Nothing) Then
                Me.onhwsNewFuelSupplyCompletedDelegate = AddressOf Me.OnhwsNewFuelSupplyCompleted
            End If
            ' The seven-element array is read back by index in OnBeginhwsNewFuelSupply.
            MyBase.InvokeAsync(Me.onBeginhwsNewFuelSupplyDelegate, New Object() {SessionID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID}, Me.onEndhwsNewFuelSupplyDelegate, Me.onhwsNewFuelSupplyCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Updates an existing record. It carries the same fields as hwsNewFuelSupply, with FSID
        ''' inserted second to name the record being changed.
        ''' </summary>
        Public Function hwsSetFuelSupply(ByVal SessionID As String, ByVal FSID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetFuelSupply
            Return MyBase.Channel.hwsSetFuelSupply(SessionID, FSID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of an update. The FSID and the remaining fields are passed to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetFuelSupply(ByVal SessionID As String, ByVal FSID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetFuelSupply
            Return MyBase.Channel.BeginhwsSetFuelSupply(SessionID, FSID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the update started by the matching Begin and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetFuelSupply(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetFuelSupply
            Return MyBase.Channel.EndhwsSetFuelSupply(result)
        End Function
        
        ''' <summary>
        ''' Reads eight positions. Inserting FSID at index 1 shifts every later field by one
        ''' compared with OnBeginhwsNewFuelSupply: FSDate is inValues(2) here but inValues(1) there,
        ''' and RepositoryID is inValues(7) here but inValues(6) there.
        ''' </summary>
        Private Function OnBeginhwsSetFuelSupply(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim FSID As String = CType(inValues(1),String)
            Dim FSDate As String = CType(inValues(2),String)
            Dim FSOdometer As String = CType(inValues(3),String)
            Dim FSLiters As String = CType(inValues(4),String)
            Dim FSValue As String = CType(inValues(5),String)
            Dim FSOrigin As String = CType(inValues(6),String)
            Dim RepositoryID As String = CType(inValues(7),String)
            Return Me.BeginhwsSetFuelSupply(SessionID, FSID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the update result as element 0 for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsSetFuelSupply(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetFuelSupply(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetFuelSupplyCompleted only when a subscriber exists. Otherwise the update's
        ''' result and any error are not surfaced.
        ''' </summary>
        Private Sub OnhwsSetFuelSupplyCompleted(ByVal state As Object)
            If (Not (Me.hwsSetFuelSupplyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetFuelSupplyCompleted(Me, New hwsSetFuelSupplyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsSetFuelSupplyAsync(ByVal SessionID As String, ByVal FSID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String)
            Me.hwsSetFuelSupplyAsync(SessionID, FSID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based update. Like the other Async methods, it caches its three adapter delegates
        ''' on first use.
        ''' </summary>
        Public Overloads Sub hwsSetFuelSupplyAsync(ByVal SessionID As String, ByVal FSID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetFuelSupplyDelegate Is Nothing) Then
                Me.onBeginhwsSetFuelSupplyDelegate = AddressOf Me.OnBeginhwsSetFuelSupply
            End If
            If (Me.onEndhwsSetFuelSupplyDelegate Is Nothing) Then
                Me.onEndhwsSetFuelSupplyDelegate = AddressOf Me.OnEndhwsSetFuelSupply
            End If
            If (Me.onhwsSetFuelSupplyCompletedDelegate Is Nothing) Then
                Me.onhwsSetFuelSupplyCompletedDelegate = AddressOf Me.OnhwsSetFuelSupplyCompleted
            End If
            ' The eight-element array, with FSID second, is the layout that
            ' OnBeginhwsSetFuelSupply unpacks.
            MyBase.InvokeAsync(Me.onBeginhwsSetFuelSupplyDelegate, New Object() {SessionID, FSID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID}, Me.onEndhwsSetFuelSupplyDelegate, Me.onhwsSetFuelSupplyCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Requests a report for one UnitID over a time window. EventsList and ParamsList are
        ''' single strings, so any delimiting of the items inside them is decided by the caller and
        ''' the service rather than here.
        ''' </summary>
        Public Function hwsGetParametersReport(ByVal SessionID As String, ByVal UnitID As String, ByVal EventsList As String, ByVal ParamsList As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetParametersReport
            Return MyBase.Channel.hwsGetParametersReport(SessionID, UnitID, EventsList, ParamsList, StartDateTime, EndDateTime)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the report request, with six strings followed by the callback and
        ''' state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetParametersReport(ByVal SessionID As String, ByVal UnitID As String, ByVal EventsList As String, ByVal ParamsList As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetParametersReport
            Return MyBase.Channel.BeginhwsGetParametersReport(SessionID, UnitID, EventsList, ParamsList, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the report's ReturnInfo for the call started by BeginhwsGetParametersReport.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetParametersReport(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetParametersReport
            Return MyBase.Channel.EndhwsGetParametersReport(result)
        End Function
        
        ''' <summary>
        ''' Reads six positions: 0 SessionID, 1 UnitID, 2 EventsList, 3 ParamsList, 4 StartDateTime,
        ''' 5 EndDateTime. These mirror the array in hwsGetParametersReportAsync.
        ''' </summary>
        Private Function OnBeginhwsGetParametersReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Dim EventsList As String = CType(inValues(2),String)
            Dim ParamsList As String = CType(inValues(3),String)
            Dim StartDateTime As String = CType(inValues(4),String)
            Dim EndDateTime As String = CType(inValues(5),String)
            Return Me.BeginhwsGetParametersReport(SessionID, UnitID, EventsList, ParamsList, StartDateTime, EndDateTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the report result as element 0 for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetParametersReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetParametersReport(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetParametersReportCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetParametersReportCompleted(ByVal state As Object)
            If (Not (Me.hwsGetParametersReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetParametersReportCompleted(Me, New hwsGetParametersReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsGetParametersReportAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal EventsList As String, ByVal ParamsList As String, ByVal StartDateTime As String, ByVal EndDateTime As String)
            Me.hwsGetParametersReportAsync(SessionID, UnitID, EventsList, ParamsList, StartDateTime, EndDateTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based report request that returns immediately after the Begin call is started.
        ''' </summary>
        Public Overloads Sub hwsGetParametersReportAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal EventsList As String, ByVal ParamsList As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal userState As Object)
            If (Me.onBeginhwsGetParametersReportDelegate Is Nothing) Then
                Me.onBeginhwsGetParametersReportDelegate = AddressOf Me.OnBeginhwsGetParametersReport
            End If
            If (Me.onEndhwsGetParametersReportDelegate Is Nothing) Then
                Me.onEndhwsGetParametersReportDelegate = AddressOf Me.OnEndhwsGetParametersReport
            End If
            If (Me.onhwsGetParametersReportCompletedDelegate Is Nothing) Then
                Me.onhwsGetParametersReportCompletedDelegate = AddressOf Me.OnhwsGetParametersReportCompleted
            End If
            ' The six values are packed in the order that OnBeginhwsGetParametersReport reads them
            ' back.
            MyBase.InvokeAsync(Me.onBeginhwsGetParametersReportDelegate, New Object() {SessionID, UnitID, EventsList, ParamsList, StartDateTime, EndDateTime}, Me.onEndhwsGetParametersReportDelegate, Me.onhwsGetParametersReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking lookup keyed only by session and unit.
        ''' </summary>
        Public Function hwsGetUnitEvents(ByVal SessionID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUnitEvents
            Return MyBase.Channel.hwsGetUnitEvents(SessionID, UnitID)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the unit event lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUnitEvents(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUnitEvents
            Return MyBase.Channel.BeginhwsGetUnitEvents(SessionID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the unit event lookup started by the matching Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUnitEvents(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUnitEvents
            Return MyBase.Channel.EndhwsGetUnitEvents(result)
        End Function
        
        ''' <summary>
        ''' Reads two positions, 0 SessionID and 1 UnitID, as packed by hwsGetUnitEventsAsync.
        ''' </summary>
        Private Function OnBeginhwsGetUnitEvents(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUnitEvents(SessionID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the unit event result as element 0 for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetUnitEvents(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUnitEvents(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetUnitEventsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetUnitEventsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUnitEventsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUnitEventsCompleted(Me, New hwsGetUnitEventsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsGetUnitEventsAsync(ByVal SessionID As String, ByVal UnitID As String)
            Me.hwsGetUnitEventsAsync(SessionID, UnitID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based unit event lookup with the usual lazily cached adapter delegates.
        ''' </summary>
        Public Overloads Sub hwsGetUnitEventsAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetUnitEventsDelegate Is Nothing) Then
                Me.onBeginhwsGetUnitEventsDelegate = AddressOf Me.OnBeginhwsGetUnitEvents
            End If
            If (Me.onEndhwsGetUnitEventsDelegate Is Nothing) Then
                Me.onEndhwsGetUnitEventsDelegate = AddressOf Me.OnEndhwsGetUnitEvents
            End If
            If (Me.onhwsGetUnitEventsCompletedDelegate Is Nothing) Then
                Me.onhwsGetUnitEventsCompletedDelegate = AddressOf Me.OnhwsGetUnitEventsCompleted
            End If
            ' Two-element array whose order OnBeginhwsGetUnitEvents depends on.
            MyBase.InvokeAsync(Me.onBeginhwsGetUnitEventsDelegate, New Object() {SessionID, UnitID}, Me.onEndhwsGetUnitEventsDelegate, Me.onhwsGetUnitEventsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking lookup of a unit's parameters. It has the same two-string shape as
        ''' hwsGetUnitEvents but goes to a different channel operation.
        ''' </summary>
        Public Function hwsGetUnitParameters(ByVal SessionID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUnitParameters
            Return MyBase.Channel.hwsGetUnitParameters(SessionID, UnitID)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the unit parameter lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetUnitParameters(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUnitParameters
            Return MyBase.Channel.BeginhwsGetUnitParameters(SessionID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the unit parameter lookup and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetUnitParameters(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUnitParameters
            Return MyBase.Channel.EndhwsGetUnitParameters(result)
        End Function
        
        ''' <summary>
        ''' Reads positions 0 and 1 as SessionID and UnitID. The Async method must pack them in that
        ''' order.
        ''' </summary>
        Private Function OnBeginhwsGetUnitParameters(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim UnitID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetUnitParameters(SessionID, UnitID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the unit parameter result as element 0 for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetUnitParameters(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Global.ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUnitParameters(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetUnitParametersCompleted only when a handler is attached, copying the
        ''' result, error and userState.
        ''' </summary>
        Private Sub OnhwsGetUnitParametersCompleted(ByVal state As Object)
            If (Not (Me.hwsGetUnitParametersCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetUnitParametersCompleted(Me, New hwsGetUnitParametersCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the event-based unit parameter lookup with a Nothing userState, so its reply
        ''' cannot be told apart from others by UserState.
        ''' </summary>
        Public Overloads Sub hwsGetUnitParametersAsync(ByVal SessionID As String, ByVal UnitID As String)
            Me.hwsGetUnitParametersAsync(SessionID, UnitID, Nothing)
        End Sub
        
    End Class
    
End Namespace
