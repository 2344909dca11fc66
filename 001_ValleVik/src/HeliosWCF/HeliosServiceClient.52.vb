' Client-side proxy operations for a remote service's camera, vehicle and vehicle-brand calls,
' each offered in three forms that all reach the WCF channel held by ClientBase. The plain method
' blocks on Channel, and the Begin/End pair forwards the asynchronous pattern to Channel. The
' ...Async method hands ClientBase.InvokeAsync three cached delegates: OnBegin unpacks the
' arguments from an object array and calls Begin, OnEnd wraps the returned ReturnInfo in a
' one-element array, and the Completed handler raises the matching ...Completed event. The array
' order chosen in ...Async must match the indices OnBegin reads back.
Namespace HeliosWCF
Partial Public Class HeliosServiceClient
    Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
    Implements ValleVik.HeliosWCF.IHeliosService
    
    ''' <summary>
    ''' Runs as the InvokeAsync completion callback for hwsDelUnitCamera; ClientBase posts it
    ''' through the synchronization context captured when the call started, so with a UI context the
    ''' handlers run on that UI thread.
    ''' </summary>
    Private Sub OnhwsDelUnitCameraCompleted(ByVal state As Object)
        ' With no handler attached, the outcome, including any error, is dropped silently.
        If (Not (Me.hwsDelUnitCameraCompletedEvent) Is Nothing) Then
            ' Results holds the array produced by the OnEnd delegate, or Nothing when Error is
            ' set.
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged; the caller's
            ' userState is what lets a handler tell overlapping calls apart.
            RaiseEvent hwsDelUnitCameraCompleted(Me, New hwsDelUnitCameraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload with no user state, so handlers see UserState as Nothing.
    ''' </summary>
    Public Overloads Sub hwsDelUnitCameraAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String)
        Me.hwsDelUnitCameraAsync(SessionID, UnitID, CameraID, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking and returns at once; the outcome arrives only through
    ''' hwsDelUnitCameraCompleted.
    ''' </summary>
    Public Overloads Sub hwsDelUnitCameraAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal userState As Object)
        ' The three delegates are created on the first call and reused by later calls on the same
        ' client instance.
        If (Me.onBeginhwsDelUnitCameraDelegate Is Nothing) Then
            Me.onBeginhwsDelUnitCameraDelegate = AddressOf Me.OnBeginhwsDelUnitCamera
        End If
        If (Me.onEndhwsDelUnitCameraDelegate Is Nothing) Then
            Me.onEndhwsDelUnitCameraDelegate = AddressOf Me.OnEndhwsDelUnitCamera
        End If
        If (Me.onhwsDelUnitCameraCompletedDelegate Is Nothing) Then
            Me.onhwsDelUnitCameraCompletedDelegate = AddressOf Me.OnhwsDelUnitCameraCompleted
        End If
        ' The argument order here is SessionID at 0, UnitID at 1 and CameraID at 2, and it must
        ' match what the OnBegin delegate reads back by index.
        MyBase.InvokeAsync(Me.onBeginhwsDelUnitCameraDelegate, New Object() {SessionID, UnitID, CameraID}, Me.onEndhwsDelUnitCameraDelegate, Me.onhwsDelUnitCameraCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous call that blocks until the service replies and returns its ReturnInfo; a
    ''' transport or service fault surfaces here as an exception, not inside a ReturnInfo.
    ''' </summary>
    Public Function hwsGetRepositoryCameras(ByVal SessionID As String, ByVal RepositoryID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositoryCameras
        Return MyBase.Channel.hwsGetRepositoryCameras(SessionID, RepositoryID)
    End Function
    
    ''' <summary>
    ''' The Advanced attribute hides this from default IntelliSense listings; callers normally use
    ''' the blocking method or hwsGetRepositoryCamerasAsync instead.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginhwsGetRepositoryCameras(ByVal SessionID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositoryCameras
        Return MyBase.Channel.BeginhwsGetRepositoryCameras(SessionID, RepositoryID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult returned by the matching Begin call; it yields the ReturnInfo
    ''' or throws the call's failure.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndhwsGetRepositoryCameras(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositoryCameras
        Return MyBase.Channel.EndhwsGetRepositoryCameras(result)
    End Function
    
    ''' <summary>
    ''' Adapter with the signature InvokeAsync expects. It unpacks the object array built by
    ''' hwsGetRepositoryCamerasAsync and forwards to the Begin method, passing callback and
    ''' asyncState through so that ClientBase can complete the call.
    ''' </summary>
    Private Function OnBeginhwsGetRepositoryCameras(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Index 0 is the session ID and index 1 the repository ID. Both are strings, so a swap
        ' here or in the packing array would send the values to the wrong parameters without any
        ' error.
        Dim SessionID As String = CType(inValues(0),String)
        Dim RepositoryID As String = CType(inValues(1),String)
        Return Me.BeginhwsGetRepositoryCameras(SessionID, RepositoryID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' ClientBase calls this once the call finishes; an exception from End is caught by ClientBase
    ''' and reported through Error instead of propagating.
    ''' </summary>
    Private Function OnEndhwsGetRepositoryCameras(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositoryCameras(result)
        ' Wrapping the value in a one-element array makes the ReturnInfo Results(0) in the
        ' completion arguments.
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback for hwsGetRepositoryCameras; it does nothing unless
    ''' hwsGetRepositoryCamerasCompleted has a subscriber.
    ''' </summary>
    Private Sub OnhwsGetRepositoryCamerasCompleted(ByVal state As Object)
        If (Not (Me.hwsGetRepositoryCamerasCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsGetRepositoryCamerasCompleted(Me, New hwsGetRepositoryCamerasCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards to the full overload with a null user state.
    ''' </summary>
    Public Overloads Sub hwsGetRepositoryCamerasAsync(ByVal SessionID As String, ByVal RepositoryID As String)
        Me.hwsGetRepositoryCamerasAsync(SessionID, RepositoryID, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Non-blocking call. Each call starts a separate request, and overlapping calls can be told
    ''' apart only by distinct userState values.
    ''' </summary>
    Public Overloads Sub hwsGetRepositoryCamerasAsync(ByVal SessionID As String, ByVal RepositoryID As String, ByVal userState As Object)
        If (Me.onBeginhwsGetRepositoryCamerasDelegate Is Nothing) Then
            Me.onBeginhwsGetRepositoryCamerasDelegate = AddressOf Me.OnBeginhwsGetRepositoryCameras
        End If
        If (Me.onEndhwsGetRepositoryCamerasDelegate Is Nothing) Then
            Me.onEndhwsGetRepositoryCamerasDelegate = AddressOf Me.OnEndhwsGetRepositoryCameras
        End If
        If (Me.onhwsGetRepositoryCamerasCompletedDelegate Is Nothing) Then
            Me.onhwsGetRepositoryCamerasCompletedDelegate = AddressOf Me.OnhwsGetRepositoryCamerasCompleted
        End If
        ' Packs SessionID and then RepositoryID; OnBeginhwsGetRepositoryCameras reads them back
        ' from indices 0 and 1.
        MyBase.InvokeAsync(Me.onBeginhwsGetRepositoryCamerasDelegate, New Object() {SessionID, RepositoryID}, Me.onEndhwsGetRepositoryCamerasDelegate, Me.onhwsGetRepositoryCamerasCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call with the same shape as hwsGetRepositoryCameras, but keyed by UnitID.
    ''' </summary>
    Public Function hwsGetUnitCameras(ByVal SessionID As String, ByVal UnitID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetUnitCameras
        Return MyBase.Channel.hwsGetUnitCameras(SessionID, UnitID)
    End Function
    
    ''' <summary>
    ''' Advanced-only Begin half of the asynchronous pattern, forwarded unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginhwsGetUnitCameras(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetUnitCameras
        Return MyBase.Channel.BeginhwsGetUnitCameras(SessionID, UnitID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends a call started by BeginhwsGetUnitCameras and returns its ReturnInfo.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndhwsGetUnitCameras(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetUnitCameras
        Return MyBase.Channel.EndhwsGetUnitCameras(result)
    End Function
    
    ''' <summary>
    ''' Reads SessionID from index 0 and UnitID from index 1, the order in which
    ''' hwsGetUnitCamerasAsync packs them.
    ''' </summary>
    Private Function OnBeginhwsGetUnitCameras(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0),String)
        Dim UnitID As String = CType(inValues(1),String)
        Return Me.BeginhwsGetUnitCameras(SessionID, UnitID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The single-element array becomes e.Results, which is handed unchanged to the event arguments
    ''' built in OnhwsGetUnitCamerasCompleted.
    ''' </summary>
    Private Function OnEndhwsGetUnitCameras(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetUnitCameras(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises hwsGetUnitCamerasCompleted with the results ClientBase collected; it is skipped
    ''' entirely when no handler is attached.
    ''' </summary>
    Private Sub OnhwsGetUnitCamerasCompleted(ByVal state As Object)
        If (Not (Me.hwsGetUnitCamerasCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsGetUnitCamerasCompleted(Me, New hwsGetUnitCamerasCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand that passes Nothing as user state.
    ''' </summary>
    Public Overloads Sub hwsGetUnitCamerasAsync(ByVal SessionID As String, ByVal UnitID As String)
        Me.hwsGetUnitCamerasAsync(SessionID, UnitID, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the three callbacks on first use and starts the call through InvokeAsync; this method
    ''' returns before the reply arrives.
    ''' </summary>
    Public Overloads Sub hwsGetUnitCamerasAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal userState As Object)
        If (Me.onBeginhwsGetUnitCamerasDelegate Is Nothing) Then
            Me.onBeginhwsGetUnitCamerasDelegate = AddressOf Me.OnBeginhwsGetUnitCameras
        End If
        If (Me.onEndhwsGetUnitCamerasDelegate Is Nothing) Then
            Me.onEndhwsGetUnitCamerasDelegate = AddressOf Me.OnEndhwsGetUnitCameras
        End If
        If (Me.onhwsGetUnitCamerasCompletedDelegate Is Nothing) Then
            Me.onhwsGetUnitCamerasCompletedDelegate = AddressOf Me.OnhwsGetUnitCamerasCompleted
        End If
        ' For example, hwsGetUnitCamerasAsync(s, u) sends {s, u}, so OnBegin sees inValues(0) = s
        ' and inValues(1) = u.
        MyBase.InvokeAsync(Me.onBeginhwsGetUnitCamerasDelegate, New Object() {SessionID, UnitID}, Me.onEndhwsGetUnitCamerasDelegate, Me.onhwsGetUnitCamerasCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Takes only the session ID, so the request carries one argument.
    ''' </summary>
    Public Function hwsGetRepositoriesWithCameras(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositoriesWithCameras
        Return MyBase.Channel.hwsGetRepositoriesWithCameras(SessionID)
    End Function
    
    ''' <summary>
    ''' Begin half of hwsGetRepositoriesWithCameras; callback and asyncState go straight to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginhwsGetRepositoriesWithCameras(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositoriesWithCameras
        Return MyBase.Channel.BeginhwsGetRepositoriesWithCameras(SessionID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the ReturnInfo of a call begun with BeginhwsGetRepositoriesWithCameras.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndhwsGetRepositoriesWithCameras(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositoriesWithCameras
        Return MyBase.Channel.EndhwsGetRepositoriesWithCameras(result)
    End Function
    
    ''' <summary>
    ''' inValues has a single element here, and index 0 is the session ID packed by
    ''' hwsGetRepositoriesWithCamerasAsync.
    ''' </summary>
    Private Function OnBeginhwsGetRepositoriesWithCameras(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0),String)
        Return Me.BeginhwsGetRepositoriesWithCameras(SessionID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Gives ClientBase the result as a one-element array for the completion arguments.
    ''' </summary>
    Private Function OnEndhwsGetRepositoriesWithCameras(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositoriesWithCameras(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Hands the finished call to subscribers of hwsGetRepositoriesWithCamerasCompleted; with no
    ''' subscriber, the result is discarded.
    ''' </summary>
    Private Sub OnhwsGetRepositoriesWithCamerasCompleted(ByVal state As Object)
        If (Not (Me.hwsGetRepositoriesWithCamerasCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsGetRepositoriesWithCamerasCompleted(Me, New hwsGetRepositoriesWithCamerasCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub hwsGetRepositoriesWithCamerasAsync(ByVal SessionID As String)
        Me.hwsGetRepositoriesWithCamerasAsync(SessionID, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Builds the delegates on first use, then queues the call via InvokeAsync and returns
    ''' immediately.
    ''' </summary>
    Public Overloads Sub hwsGetRepositoriesWithCamerasAsync(ByVal SessionID As String, ByVal userState As Object)
        If (Me.onBeginhwsGetRepositoriesWithCamerasDelegate Is Nothing) Then
            Me.onBeginhwsGetRepositoriesWithCamerasDelegate = AddressOf Me.OnBeginhwsGetRepositoriesWithCameras
        End If
        If (Me.onEndhwsGetRepositoriesWithCamerasDelegate Is Nothing) Then
            Me.onEndhwsGetRepositoriesWithCamerasDelegate = AddressOf Me.OnEndhwsGetRepositoriesWithCameras
        End If
        If (Me.onhwsGetRepositoriesWithCamerasCompletedDelegate Is Nothing) Then
            Me.onhwsGetRepositoriesWithCamerasCompletedDelegate = AddressOf Me.OnhwsGetRepositoriesWithCamerasCompleted
        End If
        ' The argument array is {SessionID}, matching the single read in
        ' OnBeginhwsGetRepositoriesWithCameras.
        MyBase.InvokeAsync(Me.onBeginhwsGetRepositoriesWithCamerasDelegate, New Object() {SessionID}, Me.onEndhwsGetRepositoriesWithCamerasDelegate, Me.onhwsGetRepositoriesWithCamerasCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call with five string arguments; it returns whatever ReturnInfo the service sends.
    ''' </summary>
    Public Function hwsNewUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewUnitCamera
        Return MyBase.Channel.hwsNewUnitCamera(SessionID, UnitID, CameraID, Name, Url)
    End Function
    
    ''' <summary>
    ''' Begin half of hwsNewUnitCamera; its parameter order matches the synchronous method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginhwsNewUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewUnitCamera
        Return MyBase.Channel.BeginhwsNewUnitCamera(SessionID, UnitID, CameraID, Name, Url, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call begun by BeginhwsNewUnitCamera.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndhwsNewUnitCamera(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewUnitCamera
        Return MyBase.Channel.EndhwsNewUnitCamera(result)
    End Function
    
    ''' <summary>
    ''' Unpacks five strings by position: 0 SessionID, 1 UnitID, 2 CameraID, 3 Name, 4 Url. Because
    ''' all are strings, a mismatch with the packing order in hwsNewUnitCameraAsync compiles and
    ''' runs but passes swapped values.
    ''' </summary>
    Private Function OnBeginhwsNewUnitCamera(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0),String)
        Dim UnitID As String = CType(inValues(1),String)
        Dim CameraID As String = CType(inValues(2),String)
        Dim Name As String = CType(inValues(3),String)
        Dim Url As String = CType(inValues(4),String)
        Return Me.BeginhwsNewUnitCamera(SessionID, UnitID, CameraID, Name, Url, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the hwsNewUnitCamera result for ClientBase.
    ''' </summary>
    Private Function OnEndhwsNewUnitCamera(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewUnitCamera(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Delivers the outcome, including Error and Cancelled, to hwsNewUnitCameraCompleted
    ''' subscribers.
    ''' </summary>
    Private Sub OnhwsNewUnitCameraCompleted(ByVal state As Object)
        If (Not (Me.hwsNewUnitCameraCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsNewUnitCameraCompleted(Me, New hwsNewUnitCameraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as user state to the six-argument overload.
    ''' </summary>
    Public Overloads Sub hwsNewUnitCameraAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String)
        Me.hwsNewUnitCameraAsync(SessionID, UnitID, CameraID, Name, Url, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Asynchronous form that returns before the service has acted, so callers must wait for
    ''' hwsNewUnitCameraCompleted before relying on its effect.
    ''' </summary>
    Public Overloads Sub hwsNewUnitCameraAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String, ByVal userState As Object)
        If (Me.onBeginhwsNewUnitCameraDelegate Is Nothing) Then
            Me.onBeginhwsNewUnitCameraDelegate = AddressOf Me.OnBeginhwsNewUnitCamera
        End If
        If (Me.onEndhwsNewUnitCameraDelegate Is Nothing) Then
            Me.onEndhwsNewUnitCameraDelegate = AddressOf Me.OnEndhwsNewUnitCamera
        End If
        If (Me.onhwsNewUnitCameraCompletedDelegate Is Nothing) Then
            Me.onhwsNewUnitCameraCompletedDelegate = AddressOf Me.OnhwsNewUnitCameraCompleted
        End If
        ' Packs the five values in the order OnBeginhwsNewUnitCamera unpacks them.
        MyBase.InvokeAsync(Me.onBeginhwsNewUnitCameraDelegate, New Object() {SessionID, UnitID, CameraID, Name, Url}, Me.onEndhwsNewUnitCameraDelegate, Me.onhwsNewUnitCameraCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call whose parameters mirror hwsNewUnitCamera; only the service operation invoked
    ''' differs.
    ''' </summary>
    Public Function hwsSetUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetUnitCamera
        Return MyBase.Channel.hwsSetUnitCamera(SessionID, UnitID, CameraID, Name, Url)
    End Function
    
    ''' <summary>
    ''' Begin half of hwsSetUnitCamera, forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginhwsSetUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetUnitCamera
        Return MyBase.Channel.BeginhwsSetUnitCamera(SessionID, UnitID, CameraID, Name, Url, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call begun by BeginhwsSetUnitCamera.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndhwsSetUnitCamera(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetUnitCamera
        Return MyBase.Channel.EndhwsSetUnitCamera(result)
    End Function
    
    ''' <summary>
    ''' Uses the same five-position layout as hwsNewUnitCamera: SessionID, UnitID, CameraID, Name
    ''' and Url at indices 0 to 4.
    ''' </summary>
    Private Function OnBeginhwsSetUnitCamera(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0),String)
        Dim UnitID As String = CType(inValues(1),String)
        Dim CameraID As String = CType(inValues(2),String)
        Dim Name As String = CType(inValues(3),String)
        Dim Url As String = CType(inValues(4),String)
        Return Me.BeginhwsSetUnitCamera(SessionID, UnitID, CameraID, Name, Url, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the result as element 0 of a one-element array.
    ''' </summary>
    Private Function OnEndhwsSetUnitCamera(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetUnitCamera(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises hwsSetUnitCameraCompleted for the finished call when a handler is attached.
    ''' </summary>
    Private Sub OnhwsSetUnitCameraCompleted(ByVal state As Object)
        If (Not (Me.hwsSetUnitCameraCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsSetUnitCameraCompleted(Me, New hwsSetUnitCameraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with no user state.
    ''' </summary>
    Public Overloads Sub hwsSetUnitCameraAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String)
        Me.hwsSetUnitCameraAsync(SessionID, UnitID, CameraID, Name, Url, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Asynchronous form; the delegates are cached per client instance on the first call.
    ''' </summary>
    Public Overloads Sub hwsSetUnitCameraAsync(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String, ByVal userState As Object)
        If (Me.onBeginhwsSetUnitCameraDelegate Is Nothing) Then
            Me.onBeginhwsSetUnitCameraDelegate = AddressOf Me.OnBeginhwsSetUnitCamera
        End If
        If (Me.onEndhwsSetUnitCameraDelegate Is Nothing) Then
            Me.onEndhwsSetUnitCameraDelegate = AddressOf Me.OnEndhwsSetUnitCamera
        End If
        If (Me.onhwsSetUnitCameraCompletedDelegate Is Nothing) Then
            Me.onhwsSetUnitCameraCompletedDelegate = AddressOf Me.OnhwsSetUnitCameraCompleted
        End If
        ' The order of this argument array must stay in step with OnBeginhwsSetUnitCamera.
        MyBase.InvokeAsync(Me.onBeginhwsSetUnitCameraDelegate, New Object() {SessionID, UnitID, CameraID, Name, Url}, Me.onEndhwsSetUnitCameraDelegate, Me.onhwsSetUnitCameraCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call taking the session ID and RID.
    ''' </summary>
    Public Function hwsDelVehicle(ByVal SessionID As String, ByVal RID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelVehicle
        Return MyBase.Channel.hwsDelVehicle(SessionID, RID)
    End Function
    
    ''' <summary>
    ''' Begin half of hwsDelVehicle.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginhwsDelVehicle(ByVal SessionID As String, ByVal RID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelVehicle
        Return MyBase.Channel.BeginhwsDelVehicle(SessionID, RID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the ReturnInfo of a call begun with BeginhwsDelVehicle.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndhwsDelVehicle(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelVehicle
        Return MyBase.Channel.EndhwsDelVehicle(result)
    End Function
    
    ''' <summary>
    ''' Index 0 is the session ID and index 1 the RID.
    ''' </summary>
    Private Function OnBeginhwsDelVehicle(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0),String)
        Dim RID As String = CType(inValues(1),String)
        Return Me.BeginhwsDelVehicle(SessionID, RID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result so that it becomes Results(0).
    ''' </summary>
    Private Function OnEndhwsDelVehicle(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelVehicle(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises hwsDelVehicleCompleted for the finished call; without a handler, the outcome is lost.
    ''' </summary>
    Private Sub OnhwsDelVehicleCompleted(ByVal state As Object)
        If (Not (Me.hwsDelVehicleCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsDelVehicleCompleted(Me, New hwsDelVehicleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shorthand with a null user state.
    ''' </summary>
    Public Overloads Sub hwsDelVehicleAsync(ByVal SessionID As String, ByVal RID As String)
        Me.hwsDelVehicleAsync(SessionID, RID, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Non-blocking form, started through InvokeAsync once the delegates exist.
    ''' </summary>
    Public Overloads Sub hwsDelVehicleAsync(ByVal SessionID As String, ByVal RID As String, ByVal userState As Object)
        If (Me.onBeginhwsDelVehicleDelegate Is Nothing) Then
            Me.onBeginhwsDelVehicleDelegate = AddressOf Me.OnBeginhwsDelVehicle
        End If
        If (Me.onEndhwsDelVehicleDelegate Is Nothing) Then
            Me.onEndhwsDelVehicleDelegate = AddressOf Me.OnEndhwsDelVehicle
        End If
        If (Me.onhwsDelVehicleCompletedDelegate Is Nothing) Then
            Me.onhwsDelVehicleCompletedDelegate = AddressOf Me.OnhwsDelVehicleCompleted
        End If
        ' Packs SessionID and then RID.
        MyBase.InvokeAsync(Me.onBeginhwsDelVehicleDelegate, New Object() {SessionID, RID}, Me.onEndhwsDelVehicleDelegate, Me.onhwsDelVehicleCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call taking the session ID and BrandID.
    ''' </summary>
    Public Function hwsDelVehicleBrand(ByVal SessionID As String, ByVal BrandID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelVehicleBrand
        Return MyBase.Channel.hwsDelVehicleBrand(SessionID, BrandID)
    End Function
    
    ''' <summary>
    ''' Begin half of hwsDelVehicleBrand.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginhwsDelVehicleBrand(ByVal SessionID As String, ByVal BrandID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelVehicleBrand
        Return MyBase.Channel.BeginhwsDelVehicleBrand(SessionID, BrandID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call begun by BeginhwsDelVehicleBrand.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndhwsDelVehicleBrand(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelVehicleBrand
        Return MyBase.Channel.EndhwsDelVehicleBrand(result)
    End Function
    
    ''' <summary>
    ''' Reads the session ID from index 0 and BrandID from index 1.
    ''' </summary>
    Private Function OnBeginhwsDelVehicleBrand(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim SessionID As String = CType(inValues(0),String)
        Dim BrandID As String = CType(inValues(1),String)
        Return Me.BeginhwsDelVehicleBrand(SessionID, BrandID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the result for ClientBase.
    ''' </summary>
    Private Function OnEndhwsDelVehicleBrand(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelVehicleBrand(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises hwsDelVehicleBrandCompleted when a handler is attached.
    ''' </summary>
    Private Sub OnhwsDelVehicleBrandCompleted(ByVal state As Object)
        If (Not (Me.hwsDelVehicleBrandCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
            RaiseEvent hwsDelVehicleBrandCompleted(Me, New hwsDelVehicleBrandCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub hwsDelVehicleBrandAsync(ByVal SessionID As String, ByVal BrandID As String)
        Me.hwsDelVehicleBrandAsync(SessionID, BrandID, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Asynchronous form that returns immediately and reports through hwsDelVehicleBrandCompleted.
    ''' </summary>
    Public Overloads Sub hwsDelVehicleBrandAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal userState As Object)
        If (Me.onBeginhwsDelVehicleBrandDelegate Is Nothing) Then
            Me.onBeginhwsDelVehicleBrandDelegate = AddressOf Me.OnBeginhwsDelVehicleBrand
        End If
        If (Me.onEndhwsDelVehicleBrandDelegate Is Nothing) Then
            Me.onEndhwsDelVehicleBrandDelegate = AddressOf Me.OnEndhwsDelVehicleBrand
        End If
        If (Me.onhwsDelVehicleBrandCompletedDelegate Is Nothing) Then
            Me.onhwsDelVehicleBrandCompletedDelegate = AddressOf Me.OnhwsDelVehicleBrandCompleted
        End If
        ' Packs SessionID and then BrandID, matching OnBeginhwsDelVehicleBrand.
        MyBase.InvokeAsync(Me.onBeginhwsDelVehicleBrandDelegate, New Object() {SessionID, BrandID}, Me.onEndhwsDelVehicleBrandDelegate, Me.onhwsDelVehicleBrandCompletedDelegate, userState)
    End Sub
    
End Class
End Namespace
