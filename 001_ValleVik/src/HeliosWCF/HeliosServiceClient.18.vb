' Exposes the operations of the IHeliosService contract to callers in three forms, each forwarded
' to the WCF channel held by ClientBase: a blocking call, a Begin/End pair, and an event-based
' Async call. The event-based form runs through ClientBase.InvokeAsync. The public Async overload
' packs its string arguments into an object array. The private OnBegin method reads that array
' back by position and starts the Begin call, OnEnd wraps the End result in a one-element array,
' and the OnCompleted method turns the completion state into a typed Completed event. The
' delegates pointing at these private methods are created on first use and then kept in instance
' fields for all later calls.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Begin callback that InvokeAsync runs with the array packed by
        ''' hwsGetReferencesByTypeAndCoordinatesAsync. Each index read here must equal the position
        ''' used when packing, or values land in the wrong parameter without any error, because
        ''' every element is a String.
        ''' </summary>
        Private Function OnBeginhwsGetReferencesByTypeAndCoordinates(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array is built only from String parameters, so each element is a string or
            ' Nothing, and Nothing passes through the conversion as Nothing.
            Dim SessionID As String = CType(inValues(0),String)
            Dim TypeID As String = CType(inValues(1),String)
            Dim Latitude As String = CType(inValues(2),String)
            Dim Longitude As String = CType(inValues(3),String)
            Dim Radius As String = CType(inValues(4),String)
            ' The callback and asyncState come from InvokeAsync and are handed on unchanged, so
            ' ClientBase itself is notified when the reply arrives and can run the End step.
            Return Me.BeginhwsGetReferencesByTypeAndCoordinates(SessionID, TypeID, Latitude, Longitude, Radius, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End callback run by InvokeAsync after the Begin call completes. Calling End rethrows any
        ''' service or communication failure, and InvokeAsync records that exception as the Error of
        ''' the completion instead of letting it escape.
        ''' </summary>
        Private Function OnEndhwsGetReferencesByTypeAndCoordinates(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferencesByTypeAndCoordinates(result)
            ' The single result is wrapped so it sits at index 0 of the Results array that
            ' InvokeAsync carries into the completion state.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts through its async operation, normally onto
        ''' the synchronization context that was current when the Async overload was called, such as
        ''' a UI thread. The state argument is the InvokeAsyncCompletedEventArgs that InvokeAsync
        ''' built.
        ''' </summary>
        Private Sub OnhwsGetReferencesByTypeAndCoordinatesCompleted(ByVal state As Object)
            ' The event's backing field is Nothing while no handler is attached, and in that case
            ' the result, including any error, is dropped without notice.
            If (Not (Me.hwsGetReferencesByTypeAndCoordinatesCompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the
                ' operation-specific event args, so handlers should check Error before reading the
                ' result.
                RaiseEvent hwsGetReferencesByTypeAndCoordinatesCompleted(Me, New hwsGetReferencesByTypeAndCoordinatesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state, so handlers cannot use UserState
        ''' to tell apart several calls of this operation that are running at the same time.
        ''' </summary>
        Public Overloads Sub hwsGetReferencesByTypeAndCoordinatesAsync(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String)
            Me.hwsGetReferencesByTypeAndCoordinatesAsync(SessionID, TypeID, Latitude, Longitude, Radius, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once, without waiting for the reply; the outcome reaches the caller only
        ''' through the hwsGetReferencesByTypeAndCoordinatesCompleted event.
        ''' </summary>
        Public Overloads Sub hwsGetReferencesByTypeAndCoordinatesAsync(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal userState As Object)
            ' The three delegates are created on the first call and stored in fields, so every
            ' later call on this client reuses the same instances instead of allocating new ones.
            If (Me.onBeginhwsGetReferencesByTypeAndCoordinatesDelegate Is Nothing) Then
                Me.onBeginhwsGetReferencesByTypeAndCoordinatesDelegate = AddressOf Me.OnBeginhwsGetReferencesByTypeAndCoordinates
            End If
            If (Me.onEndhwsGetReferencesByTypeAndCoordinatesDelegate Is Nothing) Then
                Me.onEndhwsGetReferencesByTypeAndCoordinatesDelegate = AddressOf Me.OnEndhwsGetReferencesByTypeAndCoordinates
            End If
            If (Me.onhwsGetReferencesByTypeAndCoordinatesCompletedDelegate Is Nothing) Then
                Me.onhwsGetReferencesByTypeAndCoordinatesCompletedDelegate = AddressOf Me.OnhwsGetReferencesByTypeAndCoordinatesCompleted
            End If
            ' Pack order is SessionID at 0, TypeID at 1, Latitude at 2, Longitude at 3 and Radius
            ' at 4, matching the reads in OnBeginhwsGetReferencesByTypeAndCoordinates. Coordinates
            ' and radius travel as strings with no parsing here, so their format is left to the
            ' service.
            Me.InvokeAsync(Me.onBeginhwsGetReferencesByTypeAndCoordinatesDelegate, New Object() {SessionID, TypeID, Latitude, Longitude, Radius}, Me.onEndhwsGetReferencesByTypeAndCoordinatesDelegate, Me.onhwsGetReferencesByTypeAndCoordinatesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form of the underscore-suffixed operation: the calling thread waits on
        ''' MyBase.Channel until the reply or a communication exception arrives. It takes the same
        ''' five strings as the operation without the underscore but is a separate contract member.
        ''' </summary>
        Public Function hwsGetReferencesByTypeAndCoordinates_(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferencesByTypeAndCoordinates_
            Return MyBase.Channel.hwsGetReferencesByTypeAndCoordinates_(SessionID, TypeID, Latitude, Longitude, Radius)
        End Function
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this member from IntelliSense by default; it can still be
        ''' called. A caller that uses it must pass the returned IAsyncResult to
        ''' EndhwsGetReferencesByTypeAndCoordinates_ to get the result or the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferencesByTypeAndCoordinates_(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferencesByTypeAndCoordinates_
            Return MyBase.Channel.BeginhwsGetReferencesByTypeAndCoordinates_(SessionID, TypeID, Latitude, Longitude, Radius, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the call has not finished yet, and rethrows any failure from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferencesByTypeAndCoordinates_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferencesByTypeAndCoordinates_
            Return MyBase.Channel.EndhwsGetReferencesByTypeAndCoordinates_(result)
        End Function
        
        ''' <summary>
        ''' Mirror of the Begin callback for the operation without the underscore, but bound to its
        ''' own Begin method and delegate field, so the two operations never share callbacks or
        ''' events.
        ''' </summary>
        Private Function OnBeginhwsGetReferencesByTypeAndCoordinates_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Positions 0 to 4 match the array packed in
            ' hwsGetReferencesByTypeAndCoordinates_Async.
            Dim SessionID As String = CType(inValues(0),String)
            Dim TypeID As String = CType(inValues(1),String)
            Dim Latitude As String = CType(inValues(2),String)
            Dim Longitude As String = CType(inValues(3),String)
            Dim Radius As String = CType(inValues(4),String)
            Return Me.BeginhwsGetReferencesByTypeAndCoordinates_(SessionID, TypeID, Latitude, Longitude, Radius, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo at index 0, the same shape the other End callbacks in this class
        ''' produce.
        ''' </summary>
        Private Function OnEndhwsGetReferencesByTypeAndCoordinates_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferencesByTypeAndCoordinates_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetReferencesByTypeAndCoordinates_Completed only when a handler is attached;
        ''' otherwise the outcome is discarded.
        ''' </summary>
        Private Sub OnhwsGetReferencesByTypeAndCoordinates_Completed(ByVal state As Object)
            If (Not (Me.hwsGetReferencesByTypeAndCoordinates_CompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReferencesByTypeAndCoordinates_Completed(Me, New hwsGetReferencesByTypeAndCoordinates_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetReferencesByTypeAndCoordinates_Async(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String)
            Me.hwsGetReferencesByTypeAndCoordinates_Async(SessionID, TypeID, Latitude, Longitude, Radius, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching and InvokeAsync hand-off as the operation without the
        ''' underscore, using the underscore-suffixed fields and callbacks throughout.
        ''' </summary>
        Public Overloads Sub hwsGetReferencesByTypeAndCoordinates_Async(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReferencesByTypeAndCoordinates_Delegate Is Nothing) Then
                Me.onBeginhwsGetReferencesByTypeAndCoordinates_Delegate = AddressOf Me.OnBeginhwsGetReferencesByTypeAndCoordinates_
            End If
            If (Me.onEndhwsGetReferencesByTypeAndCoordinates_Delegate Is Nothing) Then
                Me.onEndhwsGetReferencesByTypeAndCoordinates_Delegate = AddressOf Me.OnEndhwsGetReferencesByTypeAndCoordinates_
            End If
            If (Me.onhwsGetReferencesByTypeAndCoordinates_CompletedDelegate Is Nothing) Then
                Me.onhwsGetReferencesByTypeAndCoordinates_CompletedDelegate = AddressOf Me.OnhwsGetReferencesByTypeAndCoordinates_Completed
            End If
            ' The five values are packed in parameter order, 0 through 4, to match
            ' OnBeginhwsGetReferencesByTypeAndCoordinates_.
            Me.InvokeAsync(Me.onBeginhwsGetReferencesByTypeAndCoordinates_Delegate, New Object() {SessionID, TypeID, Latitude, Longitude, Radius}, Me.onEndhwsGetReferencesByTypeAndCoordinates_Delegate, Me.onhwsGetReferencesByTypeAndCoordinates_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends only the session identifier and returns the channel's
        ''' ReturnInfo directly.
        ''' </summary>
        Public Function hwsGetReferencesTypes(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetReferencesTypes
            Return MyBase.Channel.hwsGetReferencesTypes(SessionID)
        End Function
        
        ''' <summary>
        ''' Advanced Begin member; pair each call with exactly one EndhwsGetReferencesTypes call on
        ''' the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetReferencesTypes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetReferencesTypes
            Return MyBase.Channel.BeginhwsGetReferencesTypes(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetReferencesTypes(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetReferencesTypes
            Return MyBase.Channel.EndhwsGetReferencesTypes(result)
        End Function
        
        ''' <summary>
        ''' The packed array has a single element, so only index 0 is read.
        ''' </summary>
        Private Function OnBeginhwsGetReferencesTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetReferencesTypes(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End callback; any exception raised by EndhwsGetReferencesTypes becomes the Error of the
        ''' completion state.
        ''' </summary>
        Private Function OnEndhwsGetReferencesTypes(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetReferencesTypes(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetReferencesTypesCompleted with the wrapped result when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnhwsGetReferencesTypesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetReferencesTypesCompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetReferencesTypesCompleted(Me, New hwsGetReferencesTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsGetReferencesTypesAsync(ByVal SessionID As String)
            Me.hwsGetReferencesTypesAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three cached delegates on first use, then starts the call through
        ''' InvokeAsync with a one-element argument array.
        ''' </summary>
        Public Overloads Sub hwsGetReferencesTypesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetReferencesTypesDelegate Is Nothing) Then
                Me.onBeginhwsGetReferencesTypesDelegate = AddressOf Me.OnBeginhwsGetReferencesTypes
            End If
            If (Me.onEndhwsGetReferencesTypesDelegate Is Nothing) Then
                Me.onEndhwsGetReferencesTypesDelegate = AddressOf Me.OnEndhwsGetReferencesTypes
            End If
            If (Me.onhwsGetReferencesTypesCompletedDelegate Is Nothing) Then
                Me.onhwsGetReferencesTypesCompletedDelegate = AddressOf Me.OnhwsGetReferencesTypesCompleted
            End If
            Me.InvokeAsync(Me.onBeginhwsGetReferencesTypesDelegate, New Object() {SessionID}, Me.onEndhwsGetReferencesTypesDelegate, Me.onhwsGetReferencesTypesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking nineteen strings, all forwarded unchanged in the same order to the
        ''' channel.
        ''' </summary>
        Public Function hwsNewReference(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewReference
            Return MyBase.Channel.hwsNewReference(SessionID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID)
        End Function
        
        ''' <summary>
        ''' Advanced Begin member for hwsNewReference; the nineteen operation arguments are followed
        ''' by the callback and the asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewReference(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewReference
            Return MyBase.Channel.BeginhwsNewReference(SessionID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewReference(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewReference
            Return MyBase.Channel.EndhwsNewReference(result)
        End Function
        
        ''' <summary>
        ''' Reads the nineteen positions packed by hwsNewReferenceAsync. For example, AreaType is at
        ''' 9, Latitude at 10, Longitude at 11, Radius at 12, Polygon at 13 and RiskID at 18. Adding
        ''' or removing a parameter means shifting every later index here and in the packing array
        ''' together.
        ''' </summary>
        Private Function OnBeginhwsNewReference(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Reference As String = CType(inValues(1),String)
            Dim Address As String = CType(inValues(2),String)
            Dim Number As String = CType(inValues(3),String)
            Dim Region As String = CType(inValues(4),String)
            Dim ZIPCode As String = CType(inValues(5),String)
            Dim Phone As String = CType(inValues(6),String)
            Dim EMail As String = CType(inValues(7),String)
            Dim Note As String = CType(inValues(8),String)
            Dim AreaType As String = CType(inValues(9),String)
            Dim Latitude As String = CType(inValues(10),String)
            Dim Longitude As String = CType(inValues(11),String)
            Dim Radius As String = CType(inValues(12),String)
            Dim Polygon As String = CType(inValues(13),String)
            ' The three location identifiers sit at consecutive positions 14, 15 and 16, directly
            ' followed by TypeID at 17.
            Dim CountryID As String = CType(inValues(14),String)
            Dim StateID As String = CType(inValues(15),String)
            Dim CityID As String = CType(inValues(16),String)
            Dim TypeID As String = CType(inValues(17),String)
            Dim RiskID As String = CType(inValues(18),String)
            Return Me.BeginhwsNewReference(SessionID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the result at index 0 for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsNewReference(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewReference(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewReferenceCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsNewReferenceCompleted(ByVal state As Object)
            If (Not (Me.hwsNewReferenceCompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewReferenceCompleted(Me, New hwsNewReferenceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that forwards Nothing as userState after the nineteen values.
        ''' </summary>
        Public Overloads Sub hwsNewReferenceAsync(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String)
            Me.hwsNewReferenceAsync(SessionID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and then hands the packed values to InvokeAsync; the
        ''' method returns before the service replies.
        ''' </summary>
        Public Overloads Sub hwsNewReferenceAsync(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewReferenceDelegate Is Nothing) Then
                Me.onBeginhwsNewReferenceDelegate = AddressOf Me.OnBeginhwsNewReference
            End If
            If (Me.onEndhwsNewReferenceDelegate Is Nothing) Then
                Me.onEndhwsNewReferenceDelegate = AddressOf Me.OnEndhwsNewReference
            End If
            If (Me.onhwsNewReferenceCompletedDelegate Is Nothing) Then
                Me.onhwsNewReferenceCompletedDelegate = AddressOf Me.OnhwsNewReferenceCompleted
            End If
            ' The array literal lists the parameters in signature order, giving nineteen elements
            ' at indices 0 to 18, which is the layout OnBeginhwsNewReference expects.
            Me.InvokeAsync(Me.onBeginhwsNewReferenceDelegate, New Object() {SessionID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID}, Me.onEndhwsNewReferenceDelegate, Me.onhwsNewReferenceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same nineteen values as hwsNewReference, in the same order, with AccountID added as the
        ''' twentieth and last argument.
        ''' </summary>
        Public Function hwsNewReference_(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewReference_
            Return MyBase.Channel.hwsNewReference_(SessionID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID)
        End Function
        
        ''' <summary>
        ''' Advanced Begin member; AccountID comes last among the operation arguments, just before
        ''' the callback and the asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewReference_(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewReference_
            Return MyBase.Channel.BeginhwsNewReference_(SessionID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewReference_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewReference_
            Return MyBase.Channel.EndhwsNewReference_(result)
        End Function
        
        ''' <summary>
        ''' Indices 0 to 18 follow the same layout as OnBeginhwsNewReference, so the two methods
        ''' must change together if the shared fields are reordered.
        ''' </summary>
        Private Function OnBeginhwsNewReference_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Reference As String = CType(inValues(1),String)
            Dim Address As String = CType(inValues(2),String)
            Dim Number As String = CType(inValues(3),String)
            Dim Region As String = CType(inValues(4),String)
            Dim ZIPCode As String = CType(inValues(5),String)
            Dim Phone As String = CType(inValues(6),String)
            Dim EMail As String = CType(inValues(7),String)
            Dim Note As String = CType(inValues(8),String)
            Dim AreaType As String = CType(inValues(9),String)
            Dim Latitude As String = CType(inValues(10),String)
            Dim Longitude As String = CType(inValues(11),String)
            Dim Radius As String = CType(inValues(12),String)
            Dim Polygon As String = CType(inValues(13),String)
            Dim CountryID As String = CType(inValues(14),String)
            Dim StateID As String = CType(inValues(15),String)
            Dim CityID As String = CType(inValues(16),String)
            Dim TypeID As String = CType(inValues(17),String)
            Dim RiskID As String = CType(inValues(18),String)
            ' AccountID is read from index 19, the last slot of the twenty-element array packed by
            ' hwsNewReference_Async.
            Dim AccountID As String = CType(inValues(19),String)
            Return Me.BeginhwsNewReference_(SessionID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End callback for the underscore variant; it wraps the ReturnInfo at index 0.
        ''' </summary>
        Private Function OnEndhwsNewReference_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewReference_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Uses the backing field of hwsNewReference_Completed, so handlers attached to
        ''' hwsNewReferenceCompleted are not told about this variant.
        ''' </summary>
        Private Sub OnhwsNewReference_Completed(ByVal state As Object)
            If (Not (Me.hwsNewReference_CompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewReference_Completed(Me, New hwsNewReference_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; passes Nothing after AccountID.
        ''' </summary>
        Public Overloads Sub hwsNewReference_Async(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String)
            Me.hwsNewReference_Async(SessionID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own set of cached delegates, separate from those of hwsNewReferenceAsync, so
        ''' the two variants never route to each other's callbacks.
        ''' </summary>
        Public Overloads Sub hwsNewReference_Async(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewReference_Delegate Is Nothing) Then
                Me.onBeginhwsNewReference_Delegate = AddressOf Me.OnBeginhwsNewReference_
            End If
            If (Me.onEndhwsNewReference_Delegate Is Nothing) Then
                Me.onEndhwsNewReference_Delegate = AddressOf Me.OnEndhwsNewReference_
            End If
            If (Me.onhwsNewReference_CompletedDelegate Is Nothing) Then
                Me.onhwsNewReference_CompletedDelegate = AddressOf Me.OnhwsNewReference_Completed
            End If
            ' Twenty elements at indices 0 to 19, with AccountID last, matching
            ' OnBeginhwsNewReference_.
            Me.InvokeAsync(Me.onBeginhwsNewReference_Delegate, New Object() {SessionID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID}, Me.onEndhwsNewReference_Delegate, Me.onhwsNewReference_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the session identifier, the Type text and the Icon text, in
        ''' that order.
        ''' </summary>
        Public Function hwsNewReferenceType(ByVal SessionID As String, ByVal Type As String, ByVal Icon As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewReferenceType
            Return MyBase.Channel.hwsNewReferenceType(SessionID, Type, Icon)
        End Function
        
        ''' <summary>
        ''' Advanced Begin member; the three values come before the callback and the asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewReferenceType(ByVal SessionID As String, ByVal Type As String, ByVal Icon As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewReferenceType
            Return MyBase.Channel.BeginhwsNewReferenceType(SessionID, Type, Icon, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewReferenceType(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewReferenceType
            Return MyBase.Channel.EndhwsNewReferenceType(result)
        End Function
        
        ''' <summary>
        ''' Positions: SessionID at 0, Type at 1, Icon at 2, matching hwsNewReferenceTypeAsync.
        ''' </summary>
        Private Function OnBeginhwsNewReferenceType(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Type As String = CType(inValues(1),String)
            Dim Icon As String = CType(inValues(2),String)
            Return Me.BeginhwsNewReferenceType(SessionID, Type, Icon, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the ReturnInfo from EndhwsNewReferenceType as the only element of the results
        ''' array.
        ''' </summary>
        Private Function OnEndhwsNewReferenceType(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewReferenceType(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewReferenceTypeCompleted only when a handler is attached; otherwise the
        ''' result is dropped.
        ''' </summary>
        Private Sub OnhwsNewReferenceTypeCompleted(ByVal state As Object)
            If (Not (Me.hwsNewReferenceTypeCompletedEvent) Is Nothing) Then
                Dim e As InvokeAsyncCompletedEventArgs = CType(state,InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewReferenceTypeCompleted(Me, New hwsNewReferenceTypeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub hwsNewReferenceTypeAsync(ByVal SessionID As String, ByVal Type As String, ByVal Icon As String)
            Me.hwsNewReferenceTypeAsync(SessionID, Type, Icon, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegates lazily and starts the call; the result arrives later through
        ''' hwsNewReferenceTypeCompleted.
        ''' </summary>
        Public Overloads Sub hwsNewReferenceTypeAsync(ByVal SessionID As String, ByVal Type As String, ByVal Icon As String, ByVal userState As Object)
            If (Me.onBeginhwsNewReferenceTypeDelegate Is Nothing) Then
                Me.onBeginhwsNewReferenceTypeDelegate = AddressOf Me.OnBeginhwsNewReferenceType
            End If
            If (Me.onEndhwsNewReferenceTypeDelegate Is Nothing) Then
                Me.onEndhwsNewReferenceTypeDelegate = AddressOf Me.OnEndhwsNewReferenceType
            End If
            If (Me.onhwsNewReferenceTypeCompletedDelegate Is Nothing) Then
                Me.onhwsNewReferenceTypeCompletedDelegate = AddressOf Me.OnhwsNewReferenceTypeCompleted
            End If
            ' Three-element array in signature order, read back by index in
            ' OnBeginhwsNewReferenceType.
            Me.InvokeAsync(Me.onBeginhwsNewReferenceTypeDelegate, New Object() {SessionID, Type, Icon}, Me.onEndhwsNewReferenceTypeDelegate, Me.onhwsNewReferenceTypeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking twenty strings. ReferenceID comes second, so every field after it
        ''' sits one position later than in hwsNewReference. For example, Reference is at position 2
        ''' here and at position 1 there, and RiskID is at 19 instead of 18.
        ''' </summary>
        Public Function hwsSetReference(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetReference
            Return MyBase.Channel.hwsSetReference(SessionID, ReferenceID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID)
        End Function
        
        ''' <summary>
        ''' Advanced Begin member with the same twenty values in the same order, followed by the
        ''' callback and the asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetReference(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetReference
            Return MyBase.Channel.BeginhwsSetReference(SessionID, ReferenceID, Reference, Address, Number, Region, ZIPCode, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginhwsSetReference: it blocks until the reply arrives and
        ''' rethrows any service or communication failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetReference(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetReference
            Return MyBase.Channel.EndhwsSetReference(result)
        End Function
        
    End Class
    
End Namespace
