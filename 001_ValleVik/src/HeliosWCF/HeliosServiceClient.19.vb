' Wraps remote service operations for storing references and reference types and for reading or
' deleting routes, mostly in three calling styles: a blocking call, a Begin/End pair, and an
' event-based Async call. Blocking and Begin/End members pass their arguments straight to the
' channel held by ClientBase(Of IHeliosService). Each full Async overload hands
' ClientBase.InvokeAsync an argument array, a begin adapter that unpacks that array by position
' into the Begin call, an end adapter that wraps the End result in a one-element array, and a
' completion handler that raises the operation's own event. The adapter delegates are cached in
' fields, and the packing and unpacking positions of each array must stay in step.
Option Strict On
Option Explicit On

Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Begin adapter for the 20-argument reference call, invoked by ClientBase.InvokeAsync with
        ''' the array built in hwsSetReferenceAsync. Each index is tied to the position that method
        ''' used when building the array.
        ''' </summary>
        Private Function OnBeginhwsSetReference(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Under Option Strict the Object elements need an explicit CType. A Nothing element
            ' comes out as a Nothing string, and an element that is not a String fails at run
            ' time.
            Dim SessionID As String = CType(inValues(0),String)
            Dim ReferenceID As String = CType(inValues(1),String)
            Dim Reference As String = CType(inValues(2),String)
            Dim Address As String = CType(inValues(3),String)
            Dim Number As String = CType(inValues(4),String)
            Dim Region As String = CType(inValues(5),String)
            Dim ZIPCode As String = CType(inValues(6),String)
            Dim Phone As String = CType(inValues(7),String)
            Dim EMail As String = CType(inValues(8),String)
            Dim Note As String = CType(inValues(9),String)
            Dim AreaType As String = CType(inValues(10),String)
            Dim Latitude As String = CType(inValues(11),String)
            Dim Longitude As String = CType(inValues(12),String)
            Dim Radius As String = CType(inValues(13),String)
            Dim Polygon As String = CType(inValues(14),String)
            Dim CountryID As String = CType(inValues(15),String)
            Dim StateID As String = CType(inValues(16),String)
            Dim CityID As String = CType(inValues(17),String)
            Dim TypeID As String = CType(inValues(18),String)
            Dim RiskID As String = CType(inValues(19),String)
            ' The callback and asyncState come from InvokeAsync and must be passed on unchanged,
            ' because InvokeAsync relies on that callback to run the end adapter and the
            ' completion handler. If the callback were dropped, the completion event would never
            ' fire.
            Return Me.BeginhwsSetReference(SessionID, ReferenceID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter. InvokeAsync expects the operation's outputs as an Object array, which later
        ''' becomes e.Results in the completion handler. A server fault or communication error
        ''' thrown by the End call is caught by InvokeAsync and reported through e.Error, not thrown
        ''' to the caller.
        ''' </summary>
        Private Function OnEndhwsSetReference(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetReference(result)
            ' The ReturnInfo always sits at index 0. The event-args class built in the completion
            ' handler depends on that position.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion handler. ClientBase posts this through the synchronization context captured
        ''' when the Async call started, so in a UI application handlers run on that UI thread. The
        ''' state argument is the InvokeAsyncCompletedEventArgs built by ClientBase.
        ''' </summary>
        Private Sub OnhwsSetReferenceCompleted(ByVal state As Object)
            ' hwsSetReferenceCompletedEvent is the backing field that Visual Basic declares for
            ' the hwsSetReferenceCompleted event. When nobody has subscribed it is Nothing, and
            ' the result is discarded without building event args.
            If (Not (Me.hwsSetReferenceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                ' The Results array from the end adapter, any captured error, the cancelled flag
                ' and the caller's userState are repackaged into the operation-specific args type
                ' that handlers receive.
                RaiseEvent hwsSetReferenceCompleted(Me, New hwsSetReferenceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no userState. Concurrent calls made through it cannot be told
        ''' apart in the completion event, because each one reports a Nothing UserState.
        ''' </summary>
        Public Overloads Sub hwsSetReferenceAsync(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String)
            Me.hwsSetReferenceAsync(SessionID, ReferenceID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the 20-argument reference call without blocking and returns at once. The outcome
        ''' arrives later through the hwsSetReferenceCompleted event, carrying the userState given
        ''' here.
        ''' </summary>
        Public Overloads Sub hwsSetReferenceAsync(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal userState As Object)
            ' The three delegates are created on the first call and kept in fields, so repeated
            ' Async calls reuse the same instances and do not allocate new ones.
            If (Me.onBeginhwsSetReferenceDelegate Is Nothing) Then
                Me.onBeginhwsSetReferenceDelegate = AddressOf Me.OnBeginhwsSetReference
            End If
            If (Me.onEndhwsSetReferenceDelegate Is Nothing) Then
                Me.onEndhwsSetReferenceDelegate = AddressOf Me.OnEndhwsSetReference
            End If
            If (Me.onhwsSetReferenceCompletedDelegate Is Nothing) Then
                Me.onhwsSetReferenceCompletedDelegate = AddressOf Me.OnhwsSetReferenceCompleted
            End If
            ' The array order here defines the indexes read back in OnBeginhwsSetReference. For
            ' example, RiskID is the twentieth element, so it is read from inValues(19). Inserting
            ' a parameter in the middle would shift every later index in both places.
            MyBase.InvokeAsync(Me.onBeginhwsSetReferenceDelegate, New Object() {SessionID, ReferenceID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID}, Me.onEndhwsSetReferenceDelegate, Me.onhwsSetReferenceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call for the 21-argument variant that adds AccountID. It waits on the channel
        ''' until the reply arrives or the binding times out, and service faults or communication
        ''' errors propagate to the caller as exceptions.
        ''' </summary>
        Public Overloads Function hwsSetReference_(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetReference_
            Return MyBase.Channel.hwsSetReference_(SessionID, ReferenceID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern. It is marked Advanced so that default editor
        ''' settings hide it from completion lists. Each IAsyncResult it returns must later be
        ''' passed to EndhwsSetReference_ to collect the ReturnInfo or the error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetReference_(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetReference_
            Return MyBase.Channel.BeginhwsSetReference_(SessionID, ReferenceID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginhwsSetReference_. It blocks if the reply has not yet
        ''' arrived, and it throws any fault the call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetReference_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetReference_
            Return MyBase.Channel.EndhwsSetReference_(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for the 21-argument variant. It mirrors OnBeginhwsSetReference with one
        ''' extra slot.
        ''' </summary>
        Private Function OnBeginhwsSetReference_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim ReferenceID As String = CType(inValues(1),String)
            Dim Reference As String = CType(inValues(2),String)
            Dim Address As String = CType(inValues(3),String)
            Dim Number As String = CType(inValues(4),String)
            Dim Region As String = CType(inValues(5),String)
            Dim ZIPCode As String = CType(inValues(6),String)
            Dim Phone As String = CType(inValues(7),String)
            Dim EMail As String = CType(inValues(8),String)
            Dim Note As String = CType(inValues(9),String)
            Dim AreaType As String = CType(inValues(10),String)
            Dim Latitude As String = CType(inValues(11),String)
            Dim Longitude As String = CType(inValues(12),String)
            Dim Radius As String = CType(inValues(13),String)
            Dim Polygon As String = CType(inValues(14),String)
            Dim CountryID As String = CType(inValues(15),String)
            Dim StateID As String = CType(inValues(16),String)
            Dim CityID As String = CType(inValues(17),String)
            Dim TypeID As String = CType(inValues(18),String)
            Dim RiskID As String = CType(inValues(19),String)
            ' AccountID is the last of 21 elements, index 20, matching its position at the end of
            ' the array built in hwsSetReference_Async.
            Dim AccountID As String = CType(inValues(20),String)
            Return Me.BeginhwsSetReference_(SessionID, ReferenceID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo as element 0 so that hwsSetReference_CompletedEventArgs can read it
        ''' from Results.
        ''' </summary>
        Private Function OnEndhwsSetReference_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetReference_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetReference_Completed on the captured synchronization context, but only when
        ''' a handler is attached. Errors and cancellation arrive through the args rather than as
        ''' exceptions.
        ''' </summary>
        Private Sub OnhwsSetReference_Completed(ByVal state As Object)
            If (Not (Me.hwsSetReference_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetReference_Completed(Me, New hwsSetReference_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the full overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsSetReference_Async(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String)
            Me.hwsSetReference_Async(SessionID, ReferenceID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of hwsSetReference_. It returns immediately, and InvokeAsync drives the
        ''' begin adapter, then the end adapter, then the completion handler.
        ''' </summary>
        Public Overloads Sub hwsSetReference_Async(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetReference_Delegate Is Nothing) Then
                Me.onBeginhwsSetReference_Delegate = AddressOf Me.OnBeginhwsSetReference_
            End If
            If (Me.onEndhwsSetReference_Delegate Is Nothing) Then
                Me.onEndhwsSetReference_Delegate = AddressOf Me.OnEndhwsSetReference_
            End If
            If (Me.onhwsSetReference_CompletedDelegate Is Nothing) Then
                Me.onhwsSetReference_CompletedDelegate = AddressOf Me.OnhwsSetReference_Completed
            End If
            ' There are 21 values here, in the order OnBeginhwsSetReference_ reads them. The
            ' delegates passed are the three cached fields initialised just above.
            MyBase.InvokeAsync(Me.onBeginhwsSetReference_Delegate, New Object() {SessionID, ReferenceID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID}, Me.onEndhwsSetReference_Delegate, Me.onhwsSetReference_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends a reference type's identifier, name and icon along with the
        ''' session identifier, and returns the service's ReturnInfo.
        ''' </summary>
        Public Function hwsSetReferenceType(ByVal SessionID As String, ByVal TypeID As String, ByVal Type As String, ByVal Icon As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetReferenceType
            Return MyBase.Channel.hwsSetReferenceType(SessionID, TypeID, Type, Icon)
        End Function
        
        ''' <summary>
        ''' Starts the reference-type call on the channel. The caller must pair it with
        ''' EndhwsSetReferenceType on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetReferenceType(ByVal SessionID As String, ByVal TypeID As String, ByVal Type As String, ByVal Icon As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetReferenceType
            Return MyBase.Channel.BeginhwsSetReferenceType(SessionID, TypeID, Type, Icon, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the ReturnInfo for a reference-type call, or throws the fault the call
        ''' produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetReferenceType(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetReferenceType
            Return MyBase.Channel.EndhwsSetReferenceType(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the four values that hwsSetReferenceTypeAsync packs: SessionID at index 0,
        ''' TypeID at 1, Type at 2 and Icon at 3.
        ''' </summary>
        Private Function OnBeginhwsSetReferenceType(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim TypeID As String = CType(inValues(1),String)
            Dim Type As String = CType(inValues(2),String)
            Dim Icon As String = CType(inValues(3),String)
            Return Me.BeginhwsSetReferenceType(SessionID, TypeID, Type, Icon, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array so that ClientBase can carry the result to the completion
        ''' handler as e.Results.
        ''' </summary>
        Private Function OnEndhwsSetReferenceType(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetReferenceType(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts ClientBase's completion args into hwsSetReferenceTypeCompletedEventArgs and
        ''' raises the event when it has subscribers.
        ''' </summary>
        Private Sub OnhwsSetReferenceTypeCompleted(ByVal state As Object)
            If (Not (Me.hwsSetReferenceTypeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetReferenceTypeCompleted(Me, New hwsSetReferenceTypeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No-userState overload. It delegates to the full overload with Nothing.
        ''' </summary>
        Public Overloads Sub hwsSetReferenceTypeAsync(ByVal SessionID As String, ByVal TypeID As String, ByVal Type As String, ByVal Icon As String)
            Me.hwsSetReferenceTypeAsync(SessionID, TypeID, Type, Icon, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the reference-type call without blocking. Completion is reported through
        ''' hwsSetReferenceTypeCompleted, with userState echoed back in the args.
        ''' </summary>
        Public Overloads Sub hwsSetReferenceTypeAsync(ByVal SessionID As String, ByVal TypeID As String, ByVal Type As String, ByVal Icon As String, ByVal userState As Object)
            If (Me.onBeginhwsSetReferenceTypeDelegate Is Nothing) Then
                Me.onBeginhwsSetReferenceTypeDelegate = AddressOf Me.OnBeginhwsSetReferenceType
            End If
            If (Me.onEndhwsSetReferenceTypeDelegate Is Nothing) Then
                Me.onEndhwsSetReferenceTypeDelegate = AddressOf Me.OnEndhwsSetReferenceType
            End If
            If (Me.onhwsSetReferenceTypeCompletedDelegate Is Nothing) Then
                Me.onhwsSetReferenceTypeCompletedDelegate = AddressOf Me.OnhwsSetReferenceTypeCompleted
            End If
            ' The four-element array must keep this order for OnBeginhwsSetReferenceType to read
            ' the right values.
            MyBase.InvokeAsync(Me.onBeginhwsSetReferenceTypeDelegate, New Object() {SessionID, TypeID, Type, Icon}, Me.onEndhwsSetReferenceTypeDelegate, Me.onhwsSetReferenceTypeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete of one route by its identifier within the given session. The outcome is
        ''' reported in the returned ReturnInfo rather than by a Boolean.
        ''' </summary>
        Public Function hwsDelRoute(ByVal SessionID As String, ByVal RouteID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelRoute
            Return MyBase.Channel.hwsDelRoute(SessionID, RouteID)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the route delete, to be completed with EndhwsDelRoute.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelRoute
            Return MyBase.Channel.BeginhwsDelRoute(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the route delete and yields its ReturnInfo. It throws if the call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelRoute(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelRoute
            Return MyBase.Channel.EndhwsDelRoute(result)
        End Function
        
        ''' <summary>
        ''' Two-slot unpacking: SessionID at index 0 and RouteID at index 1, matching
        ''' hwsDelRouteAsync.
        ''' </summary>
        Private Function OnBeginhwsDelRoute(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RouteID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelRoute(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for the route delete. The result is placed at index 0 of the array
        ''' ClientBase hands to the completion handler.
        ''' </summary>
        Private Function OnEndhwsDelRoute(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelRoute(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsDelRouteCompleted when a handler is attached. With no subscribers, the
        ''' completed call's result is simply discarded.
        ''' </summary>
        Private Sub OnhwsDelRouteCompleted(ByVal state As Object)
            If (Not (Me.hwsDelRouteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelRouteCompleted(Me, New hwsDelRouteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts a route delete with no userState, so completion handlers see UserState as
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub hwsDelRouteAsync(ByVal SessionID As String, ByVal RouteID As String)
            Me.hwsDelRouteAsync(SessionID, RouteID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based route delete. It returns before the service replies.
        ''' </summary>
        Public Overloads Sub hwsDelRouteAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelRouteDelegate Is Nothing) Then
                Me.onBeginhwsDelRouteDelegate = AddressOf Me.OnBeginhwsDelRoute
            End If
            If (Me.onEndhwsDelRouteDelegate Is Nothing) Then
                Me.onEndhwsDelRouteDelegate = AddressOf Me.OnEndhwsDelRoute
            End If
            If (Me.onhwsDelRouteCompletedDelegate Is Nothing) Then
                Me.onhwsDelRouteCompletedDelegate = AddressOf Me.OnhwsDelRouteCompleted
            End If
            ' The argument array holds SessionID then RouteID, and OnBeginhwsDelRoute depends on
            ' that order.
            MyBase.InvokeAsync(Me.onBeginhwsDelRouteDelegate, New Object() {SessionID, RouteID}, Me.onEndhwsDelRouteDelegate, Me.onhwsDelRouteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking request for every route in the session. All data comes back inside the single
        ''' ReturnInfo.
        ''' </summary>
        Public Function hwsGetAllRoutes(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetAllRoutes
            Return MyBase.Channel.hwsGetAllRoutes(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the all-routes request. Call EndhwsGetAllRoutes with the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetAllRoutes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetAllRoutes
            Return MyBase.Channel.BeginhwsGetAllRoutes(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the all-routes request, returning its ReturnInfo or throwing its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetAllRoutes(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetAllRoutes
            Return MyBase.Channel.EndhwsGetAllRoutes(result)
        End Function
        
        ''' <summary>
        ''' The argument array has one element, so only index 0, the session identifier, is read.
        ''' </summary>
        Private Function OnBeginhwsGetAllRoutes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetAllRoutes(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the ReturnInfo into a single-element array for the completion args.
        ''' </summary>
        Private Function OnEndhwsGetAllRoutes(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetAllRoutes(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetAllRoutesCompleted on the captured context if it has subscribers.
        ''' </summary>
        Private Sub OnhwsGetAllRoutesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetAllRoutesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetAllRoutesCompleted(Me, New hwsGetAllRoutesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument form that supplies a Nothing userState.
        ''' </summary>
        Public Overloads Sub hwsGetAllRoutesAsync(ByVal SessionID As String)
            Me.hwsGetAllRoutesAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based all-routes request. It creates the three adapter delegates on first use,
        ''' then hands off to InvokeAsync.
        ''' </summary>
        Public Overloads Sub hwsGetAllRoutesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetAllRoutesDelegate Is Nothing) Then
                Me.onBeginhwsGetAllRoutesDelegate = AddressOf Me.OnBeginhwsGetAllRoutes
            End If
            If (Me.onEndhwsGetAllRoutesDelegate Is Nothing) Then
                Me.onEndhwsGetAllRoutesDelegate = AddressOf Me.OnEndhwsGetAllRoutes
            End If
            If (Me.onhwsGetAllRoutesCompletedDelegate Is Nothing) Then
                Me.onhwsGetAllRoutesCompletedDelegate = AddressOf Me.OnhwsGetAllRoutesCompleted
            End If
            ' A one-element array, because this operation's only input besides userState is the
            ' session identifier.
            MyBase.InvokeAsync(Me.onBeginhwsGetAllRoutesDelegate, New Object() {SessionID}, Me.onEndhwsGetAllRoutesDelegate, Me.onhwsGetAllRoutesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of a single route by identifier within the session.
        ''' </summary>
        Public Function hwsGetRoute(ByVal SessionID As String, ByVal RouteID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRoute
            Return MyBase.Channel.hwsGetRoute(SessionID, RouteID)
        End Function
        
        ''' <summary>
        ''' Begin half of the single-route fetch, paired with EndhwsGetRoute.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRoute
            Return MyBase.Channel.BeginhwsGetRoute(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a single-route fetch started by BeginhwsGetRoute. It blocks until the reply
        ''' arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRoute(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRoute
            Return MyBase.Channel.EndhwsGetRoute(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID from index 0 and RouteID from index 1, in the order hwsGetRouteAsync
        ''' packs them.
        ''' </summary>
        Private Function OnBeginhwsGetRoute(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RouteID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRoute(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the fetched ReturnInfo at index 0 of the results array.
        ''' </summary>
        Private Function OnEndhwsGetRoute(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRoute(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the completion data in hwsGetRouteCompletedEventArgs and raises the event when
        ''' handlers exist.
        ''' </summary>
        Private Sub OnhwsGetRouteCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRouteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRouteCompleted(Me, New hwsGetRouteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the full overload with no userState.
        ''' </summary>
        Public Overloads Sub hwsGetRouteAsync(ByVal SessionID As String, ByVal RouteID As String)
            Me.hwsGetRouteAsync(SessionID, RouteID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based single-route fetch. Completion is delivered through hwsGetRouteCompleted.
        ''' </summary>
        Public Overloads Sub hwsGetRouteAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRouteDelegate Is Nothing) Then
                Me.onBeginhwsGetRouteDelegate = AddressOf Me.OnBeginhwsGetRoute
            End If
            If (Me.onEndhwsGetRouteDelegate Is Nothing) Then
                Me.onEndhwsGetRouteDelegate = AddressOf Me.OnEndhwsGetRoute
            End If
            If (Me.onhwsGetRouteCompletedDelegate Is Nothing) Then
                Me.onhwsGetRouteCompletedDelegate = AddressOf Me.OnhwsGetRouteCompleted
            End If
            ' The argument order SessionID then RouteID must match OnBeginhwsGetRoute.
            MyBase.InvokeAsync(Me.onBeginhwsGetRouteDelegate, New Object() {SessionID, RouteID}, Me.onEndhwsGetRouteDelegate, Me.onhwsGetRouteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking route-list request that takes only the session identifier. It returns through
        ''' the same ReturnInfo type as the other operations.
        ''' </summary>
        Public Function hwsGetRoutes(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRoutes
            Return MyBase.Channel.hwsGetRoutes(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half of the route-list request. Complete it with EndhwsGetRoutes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRoutes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRoutes
            Return MyBase.Channel.BeginhwsGetRoutes(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the route-list request, returning its ReturnInfo or rethrowing its failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRoutes(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRoutes
            Return MyBase.Channel.EndhwsGetRoutes(result)
        End Function
        
        ''' <summary>
        ''' Reads the lone session identifier from index 0.
        ''' </summary>
        Private Function OnBeginhwsGetRoutes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetRoutes(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the route-list result in a one-element array for ClientBase's completion args.
        ''' </summary>
        Private Function OnEndhwsGetRoutes(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRoutes(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetRoutesCompleted on the captured context if anything has subscribed.
        ''' </summary>
        Private Sub OnhwsGetRoutesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRoutesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRoutesCompleted(Me, New hwsGetRoutesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience form that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetRoutesAsync(ByVal SessionID As String)
            Me.hwsGetRoutesAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based route-list request. The delegates are cached in fields after the first call.
        ''' </summary>
        Public Overloads Sub hwsGetRoutesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRoutesDelegate Is Nothing) Then
                Me.onBeginhwsGetRoutesDelegate = AddressOf Me.OnBeginhwsGetRoutes
            End If
            If (Me.onEndhwsGetRoutesDelegate Is Nothing) Then
                Me.onEndhwsGetRoutesDelegate = AddressOf Me.OnEndhwsGetRoutes
            End If
            If (Me.onhwsGetRoutesCompletedDelegate Is Nothing) Then
                Me.onhwsGetRoutesCompletedDelegate = AddressOf Me.OnhwsGetRoutesCompleted
            End If
            ' A single-element array, read back by OnBeginhwsGetRoutes.
            MyBase.InvokeAsync(Me.onBeginhwsGetRoutesDelegate, New Object() {SessionID}, Me.onEndhwsGetRoutesDelegate, Me.onhwsGetRoutesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking search for routes, passing the Route string and session identifier to the
        ''' service and returning its ReturnInfo.
        ''' </summary>
        Public Function hwsGetRoutesByName(ByVal SessionID As String, ByVal Route As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRoutesByName
            Return MyBase.Channel.hwsGetRoutesByName(SessionID, Route)
        End Function
        
        ''' <summary>
        ''' Begin half of the route search, to be completed with EndhwsGetRoutesByName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRoutesByName(ByVal SessionID As String, ByVal Route As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRoutesByName
            Return MyBase.Channel.BeginhwsGetRoutesByName(SessionID, Route, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a route search and yields its ReturnInfo, or throws the fault it produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRoutesByName(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRoutesByName
            Return MyBase.Channel.EndhwsGetRoutesByName(result)
        End Function
        
        ''' <summary>
        ''' Unpacks SessionID from index 0 and Route from index 1. Any Async caller must pack them
        ''' in that order.
        ''' </summary>
        Private Function OnBeginhwsGetRoutesByName(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Route As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRoutesByName(SessionID, Route, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the search result as element 0, where the completion args expect it.
        ''' </summary>
        Private Function OnEndhwsGetRoutesByName(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRoutesByName(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetRoutesByNameCompleted with the result, error, cancelled flag and userState,
        ''' but only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetRoutesByNameCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRoutesByNameCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRoutesByNameCompleted(Me, New hwsGetRoutesByNameCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the route search with no userState, forwarding to the overload that also takes
        ''' userState.
        ''' </summary>
        Public Overloads Sub hwsGetRoutesByNameAsync(ByVal SessionID As String, ByVal Route As String)
            Me.hwsGetRoutesByNameAsync(SessionID, Route, Nothing)
        End Sub
    End Class
    
End Namespace
