' Wraps a remote service behind a WCF client proxy. The operations here set a state record and run
' geographic lookups: geocoding, reverse geocoding, map requests by centre or by corners,
' multi-stop routing and ranking. Synchronous methods and Begin/End pairs forward straight to the
' channel that ClientBase opens for IHeliosService, and return the service's ReturnInfo. The
' event-based Async methods give ClientBase.InvokeAsync three cached delegates: an OnBegin adapter
' that unpacks a positional Object array into typed arguments and calls Begin, an OnEnd adapter
' that wraps End's ReturnInfo in a one-element array, and an OnCompleted handler that raises an
' event for that operation. The order in which each Async method packs its array must match the
' indexes its OnBegin adapter reads.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Event-based entry point for setting a country. Each of the three delegate fields is
        ''' filled on first use and reused by later calls on the same client instance, so no new
        ''' delegates are allocated per call. InvokeAsync then runs the begin delegate, the end
        ''' delegate when the reply arrives, and finally the completed delegate. userState comes
        ''' back unchanged as UserState in the completion arguments, which lets a caller tell apart
        ''' several overlapping calls.
        ''' </summary>
        Public Overloads Sub hwsSetCountryAsync(ByVal SessionID As String, ByVal CountryID As String, ByVal Country As String, ByVal CountryCode As String, ByVal userState As Object)
            If (Me.onBeginhwsSetCountryDelegate Is Nothing) Then
                Me.onBeginhwsSetCountryDelegate = AddressOf Me.OnBeginhwsSetCountry
            End If
            If (Me.onEndhwsSetCountryDelegate Is Nothing) Then
                Me.onEndhwsSetCountryDelegate = AddressOf Me.OnEndhwsSetCountry
            End If
            If (Me.onhwsSetCountryCompletedDelegate Is Nothing) Then
                Me.onhwsSetCountryCompletedDelegate = AddressOf Me.OnhwsSetCountryCompleted
            End If
            ' The four values are packed as SessionID, CountryID, Country, CountryCode. The begin
            ' adapter for this operation reads them back by position, so changing the order here
            ' without changing the adapter would silently shift values into the wrong parameters.
            MyBase.InvokeAsync(Me.onBeginhwsSetCountryDelegate, New Object() {SessionID, CountryID, Country, CountryCode}, Me.onEndhwsSetCountryDelegate, Me.onhwsSetCountryCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's ReturnInfo directly from the channel. Service
        ''' faults and communication failures reach the caller as exceptions thrown from this call,
        ''' not through the completed event.
        ''' </summary>
        Public Function hwsSetState(ByVal SessionID As String, ByVal CountryID As String, ByVal StateID As String, ByVal State As String, ByVal StateCode As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetState
            Return MyBase.Channel.hwsSetState(SessionID, CountryID, StateID, State, StateCode)
        End Function
        
        ''' <summary>
        ''' Starts the call in the Begin/End asynchronous pattern and returns at once with an
        ''' IAsyncResult; callback is invoked when the reply is ready. EditorBrowsableState.Advanced
        ''' lets editors hide this member from the default member list, leaving the synchronous and
        ''' event-based forms more visible.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetState(ByVal SessionID As String, ByVal CountryID As String, ByVal StateID As String, ByVal State As String, ByVal StateCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetState
            Return MyBase.Channel.BeginhwsSetState(SessionID, CountryID, StateID, State, StateCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult that BeginhwsSetState returned on this client. It blocks
        ''' until the reply is available, and any error from the call is thrown here rather than
        ''' from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetState(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetState
            Return MyBase.Channel.EndhwsSetState(result)
        End Function
        
        ''' <summary>
        ''' Signature matches the begin delegate that InvokeAsync expects. Positions 0 to 4 of
        ''' inValues are the five strings packed by hwsSetStateAsync, for example inValues(2) is
        ''' StateID and inValues(4) is StateCode. CType on a Nothing element yields Nothing, so an
        ''' argument passed as Nothing reaches the service as a null string instead of failing here.
        ''' </summary>
        Private Function OnBeginhwsSetState(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim CountryID As String = CType(inValues(1),String)
            Dim StateID As String = CType(inValues(2),String)
            Dim State As String = CType(inValues(3),String)
            Dim StateCode As String = CType(inValues(4),String)
            Return Me.BeginhwsSetState(SessionID, CountryID, StateID, State, StateCode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync's end delegate has to return an Object array, so the single ReturnInfo goes
        ''' into element 0. The completed handler later passes that array on as e.Results.
        ''' </summary>
        Private Function OnEndhwsSetState(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetState(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs once InvokeAsync has finished; state carries the base class's
        ''' InvokeAsyncCompletedEventArgs. Errors and cancellation are not thrown here but passed on
        ''' through e.Error and e.Cancelled, so subscribers must check them before using the result.
        ''' </summary>
        Private Sub OnhwsSetStateCompleted(ByVal state As Object)
            ' hwsSetStateCompletedEvent is the backing field Visual Basic generates for the
            ' hwsSetStateCompleted event. Testing it for Nothing skips the cast and the allocation
            ' of event arguments when no handler is attached.
            If (Not (Me.hwsSetStateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetStateCompleted(Me, New hwsSetStateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. The completion still raises
        ''' hwsSetStateCompleted, with a null UserState.
        ''' </summary>
        Public Sub hwsSetStateAsync(ByVal SessionID As String, ByVal CountryID As String, ByVal StateID As String, ByVal State As String, ByVal StateCode As String)
            Me.hwsSetStateAsync(SessionID, CountryID, StateID, State, StateCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other Async methods. ClientBase.InvokeAsync creates
        ''' its async operation on the calling thread, so when that thread has a synchronization
        ''' context, such as a UI thread, the completed handler is posted back to it.
        ''' </summary>
        Public Sub hwsSetStateAsync(ByVal SessionID As String, ByVal CountryID As String, ByVal StateID As String, ByVal State As String, ByVal StateCode As String, ByVal userState As Object)
            If (Me.onBeginhwsSetStateDelegate Is Nothing) Then
                Me.onBeginhwsSetStateDelegate = AddressOf Me.OnBeginhwsSetState
            End If
            If (Me.onEndhwsSetStateDelegate Is Nothing) Then
                Me.onEndhwsSetStateDelegate = AddressOf Me.OnEndhwsSetState
            End If
            If (Me.onhwsSetStateCompletedDelegate Is Nothing) Then
                Me.onhwsSetStateCompletedDelegate = AddressOf Me.OnhwsSetStateCompleted
            End If
            ' The array order SessionID, CountryID, StateID, State, StateCode is the contract with
            ' OnBeginhwsSetState's indexes 0 to 4.
            MyBase.InvokeAsync(Me.onBeginhwsSetStateDelegate, New Object() {SessionID, CountryID, StateID, State, StateCode}, Me.onEndhwsSetStateDelegate, Me.onhwsSetStateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking geocoding request with twelve string parameters forwarded in declaration order.
        ''' MaxListSize is also text: nothing here parses or validates any value, so the service
        ''' alone decides which formats are accepted.
        ''' </summary>
        Public Function hwsGISGeocoding(ByVal SessionID As String, ByVal Geolang As String, ByVal Country As String, ByVal State As String, ByVal County As String, ByVal City As String, ByVal ZIPCode As String, ByVal Street As String, ByVal StreetNum As String, ByVal Type As String, ByVal Name As String, ByVal MaxListSize As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGISGeocoding
            Return MyBase.Channel.hwsGISGeocoding(SessionID, Geolang, Country, State, County, City, ZIPCode, Street, StreetNum, Type, Name, MaxListSize)
        End Function
        
        ''' <summary>
        ''' Begin half of the geocoding call. It forwards all twelve inputs plus callback and
        ''' asyncState to the channel without change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGISGeocoding(ByVal SessionID As String, ByVal Geolang As String, ByVal Country As String, ByVal State As String, ByVal County As String, ByVal City As String, ByVal ZIPCode As String, ByVal Street As String, ByVal StreetNum As String, ByVal Type As String, ByVal Name As String, ByVal MaxListSize As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGISGeocoding
            Return MyBase.Channel.BeginhwsGISGeocoding(SessionID, Geolang, Country, State, County, City, ZIPCode, Street, StreetNum, Type, Name, MaxListSize, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a geocoding call begun by BeginhwsGISGeocoding on this client and returns its
        ''' ReturnInfo, throwing any error from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGISGeocoding(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGISGeocoding
            Return MyBase.Channel.EndhwsGISGeocoding(result)
        End Function
        
        ''' <summary>
        ''' Rebuilds the twelve arguments from the array packed by hwsGISGeocodingAsync. For example
        ''' inValues(6) is ZIPCode, inValues(9) is Type and inValues(11) is MaxListSize. A shorter
        ''' array would raise an index error in this adapter before any request is sent.
        ''' </summary>
        Private Function OnBeginhwsGISGeocoding(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Geolang As String = CType(inValues(1),String)
            Dim Country As String = CType(inValues(2),String)
            Dim State As String = CType(inValues(3),String)
            Dim County As String = CType(inValues(4),String)
            Dim City As String = CType(inValues(5),String)
            Dim ZIPCode As String = CType(inValues(6),String)
            Dim Street As String = CType(inValues(7),String)
            Dim StreetNum As String = CType(inValues(8),String)
            Dim Type As String = CType(inValues(9),String)
            Dim Name As String = CType(inValues(10),String)
            Dim MaxListSize As String = CType(inValues(11),String)
            Return Me.BeginhwsGISGeocoding(SessionID, Geolang, Country, State, County, City, ZIPCode, Street, StreetNum, Type, Name, MaxListSize, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the geocoding ReturnInfo as element 0 of the result array that InvokeAsync hands
        ''' to the completed handler.
        ''' </summary>
        Private Function OnEndhwsGISGeocoding(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGISGeocoding(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Turns the base completion arguments into hwsGISGeocodingCompletedEventArgs, passing
        ''' results, error, cancellation flag and user state through unchanged. It returns without
        ''' work when no handler is attached to the event.
        ''' </summary>
        Private Sub OnhwsGISGeocodingCompleted(ByVal state As Object)
            If (Not (Me.hwsGISGeocodingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGISGeocodingCompleted(Me, New hwsGISGeocodingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState. It forwards Nothing, so handlers receive a null UserState.
        ''' </summary>
        Public Sub hwsGISGeocodingAsync(ByVal SessionID As String, ByVal Geolang As String, ByVal Country As String, ByVal State As String, ByVal County As String, ByVal City As String, ByVal ZIPCode As String, ByVal Street As String, ByVal StreetNum As String, ByVal Type As String, ByVal Name As String, ByVal MaxListSize As String)
            Me.hwsGISGeocodingAsync(SessionID, Geolang, Country, State, County, City, ZIPCode, Street, StreetNum, Type, Name, MaxListSize, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the three geocoding delegate fields on first use, then queues the call. Because
        ''' the fields live on the instance, every later geocoding call on this client shares the
        ''' same delegates.
        ''' </summary>
        Public Sub hwsGISGeocodingAsync(ByVal SessionID As String, ByVal Geolang As String, ByVal Country As String, ByVal State As String, ByVal County As String, ByVal City As String, ByVal ZIPCode As String, ByVal Street As String, ByVal StreetNum As String, ByVal Type As String, ByVal Name As String, ByVal MaxListSize As String, ByVal userState As Object)
            If (Me.onBeginhwsGISGeocodingDelegate Is Nothing) Then
                Me.onBeginhwsGISGeocodingDelegate = AddressOf Me.OnBeginhwsGISGeocoding
            End If
            If (Me.onEndhwsGISGeocodingDelegate Is Nothing) Then
                Me.onEndhwsGISGeocodingDelegate = AddressOf Me.OnEndhwsGISGeocoding
            End If
            If (Me.onhwsGISGeocodingCompletedDelegate Is Nothing) Then
                Me.onhwsGISGeocodingCompletedDelegate = AddressOf Me.OnhwsGISGeocodingCompleted
            End If
            ' Packing order here must stay aligned with the indexes 0 to 11 read in
            ' OnBeginhwsGISGeocoding; Type and Name sit at positions 9 and 10.
            MyBase.InvokeAsync(Me.onBeginhwsGISGeocodingDelegate, New Object() {SessionID, Geolang, Country, State, County, City, ZIPCode, Street, StreetNum, Type, Name, MaxListSize}, Me.onEndhwsGISGeocodingDelegate, Me.onhwsGISGeocodingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking map request described by a centre point. Latitude, Longitude, Radius, Width,
        ''' Height and Format all travel as strings, so callers convert numbers to text before the
        ''' call, and the service interprets them.
        ''' </summary>
        Public Function hwsGISMappingByCentre(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Width As String, ByVal Height As String, ByVal Format As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGISMappingByCentre
            Return MyBase.Channel.hwsGISMappingByCentre(SessionID, Latitude, Longitude, Radius, Width, Height, Format)
        End Function
        
        ''' <summary>
        ''' Begin half of the centre-based map request; arguments go to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGISMappingByCentre(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Width As String, ByVal Height As String, ByVal Format As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGISMappingByCentre
            Return MyBase.Channel.BeginhwsGISMappingByCentre(SessionID, Latitude, Longitude, Radius, Width, Height, Format, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a centre-based map request started on this client and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGISMappingByCentre(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGISMappingByCentre
            Return MyBase.Channel.EndhwsGISMappingByCentre(result)
        End Function
        
        ''' <summary>
        ''' Index map for the seven packed values: 0 SessionID, 1 Latitude, 2 Longitude, 3 Radius, 4
        ''' Width, 5 Height, 6 Format. It mirrors the array built in hwsGISMappingByCentreAsync.
        ''' </summary>
        Private Function OnBeginhwsGISMappingByCentre(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Latitude As String = CType(inValues(1),String)
            Dim Longitude As String = CType(inValues(2),String)
            Dim Radius As String = CType(inValues(3),String)
            Dim Width As String = CType(inValues(4),String)
            Dim Height As String = CType(inValues(5),String)
            Dim Format As String = CType(inValues(6),String)
            Return Me.BeginhwsGISMappingByCentre(SessionID, Latitude, Longitude, Radius, Width, Height, Format, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the ReturnInfo from EndhwsGISMappingByCentre in a one-element array, as
        ''' InvokeAsync requires.
        ''' </summary>
        Private Function OnEndhwsGISMappingByCentre(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGISMappingByCentre(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGISMappingByCentreCompleted only when a handler is attached. A failed call
        ''' still arrives here, with the exception in e.Error instead of a thrown error.
        ''' </summary>
        Private Sub OnhwsGISMappingByCentreCompleted(ByVal state As Object)
            If (Not (Me.hwsGISMappingByCentreCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGISMappingByCentreCompleted(Me, New hwsGISMappingByCentreCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGISMappingByCentreAsync(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Width As String, ByVal Height As String, ByVal Format As String)
            Me.hwsGISMappingByCentreAsync(SessionID, Latitude, Longitude, Radius, Width, Height, Format, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completed delegates for the centre-based map request, then
        ''' hands the packed arguments and userState to InvokeAsync.
        ''' </summary>
        Public Sub hwsGISMappingByCentreAsync(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Width As String, ByVal Height As String, ByVal Format As String, ByVal userState As Object)
            If (Me.onBeginhwsGISMappingByCentreDelegate Is Nothing) Then
                Me.onBeginhwsGISMappingByCentreDelegate = AddressOf Me.OnBeginhwsGISMappingByCentre
            End If
            If (Me.onEndhwsGISMappingByCentreDelegate Is Nothing) Then
                Me.onEndhwsGISMappingByCentreDelegate = AddressOf Me.OnEndhwsGISMappingByCentre
            End If
            If (Me.onhwsGISMappingByCentreCompletedDelegate Is Nothing) Then
                Me.onhwsGISMappingByCentreCompletedDelegate = AddressOf Me.OnhwsGISMappingByCentreCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGISMappingByCentreDelegate, New Object() {SessionID, Latitude, Longitude, Radius, Width, Height, Format}, Me.onEndhwsGISMappingByCentreDelegate, Me.onhwsGISMappingByCentreCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking map request given by two coordinate pairs: LatitudeIE with LongitudeIE, and
        ''' LatitudeSD with LongitudeSD. The proxy forwards them in that order and does not check or
        ''' swap the pairs.
        ''' </summary>
        Public Function hwsGISMappingByCorners(ByVal SessionID As String, ByVal LatitudeIE As String, ByVal LongitudeIE As String, ByVal LatitudeSD As String, ByVal LongitudeSD As String, ByVal Width As String, ByVal Height As String, ByVal Format As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGISMappingByCorners
            Return MyBase.Channel.hwsGISMappingByCorners(SessionID, LatitudeIE, LongitudeIE, LatitudeSD, LongitudeSD, Width, Height, Format)
        End Function
        
        ''' <summary>
        ''' Begin half of the corner-based map request; the eight inputs plus callback and
        ''' asyncState are passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGISMappingByCorners(ByVal SessionID As String, ByVal LatitudeIE As String, ByVal LongitudeIE As String, ByVal LatitudeSD As String, ByVal LongitudeSD As String, ByVal Width As String, ByVal Height As String, ByVal Format As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGISMappingByCorners
            Return MyBase.Channel.BeginhwsGISMappingByCorners(SessionID, LatitudeIE, LongitudeIE, LatitudeSD, LongitudeSD, Width, Height, Format, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a corner-based map request started on this client and returns the service's
        ''' ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGISMappingByCorners(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGISMappingByCorners
            Return MyBase.Channel.EndhwsGISMappingByCorners(result)
        End Function
        
        ''' <summary>
        ''' Indexes 1 to 4 hold the two coordinate pairs in the order LatitudeIE, LongitudeIE,
        ''' LatitudeSD, LongitudeSD. Indexes 5 to 7 hold Width, Height and Format, matching
        ''' hwsGISMappingByCornersAsync.
        ''' </summary>
        Private Function OnBeginhwsGISMappingByCorners(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim LatitudeIE As String = CType(inValues(1),String)
            Dim LongitudeIE As String = CType(inValues(2),String)
            Dim LatitudeSD As String = CType(inValues(3),String)
            Dim LongitudeSD As String = CType(inValues(4),String)
            Dim Width As String = CType(inValues(5),String)
            Dim Height As String = CType(inValues(6),String)
            Dim Format As String = CType(inValues(7),String)
            Return Me.BeginhwsGISMappingByCorners(SessionID, LatitudeIE, LongitudeIE, LatitudeSD, LongitudeSD, Width, Height, Format, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Adapts EndhwsGISMappingByCorners to the Object-array result shape that InvokeAsync uses.
        ''' </summary>
        Private Function OnEndhwsGISMappingByCorners(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGISMappingByCorners(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds hwsGISMappingByCornersCompletedEventArgs from the base arguments and raises the
        ''' event when there are subscribers.
        ''' </summary>
        Private Sub OnhwsGISMappingByCornersCompleted(ByVal state As Object)
            If (Not (Me.hwsGISMappingByCornersCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGISMappingByCornersCompleted(Me, New hwsGISMappingByCornersCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGISMappingByCornersAsync(ByVal SessionID As String, ByVal LatitudeIE As String, ByVal LongitudeIE As String, ByVal LatitudeSD As String, ByVal LongitudeSD As String, ByVal Width As String, ByVal Height As String, ByVal Format As String)
            Me.hwsGISMappingByCornersAsync(SessionID, LatitudeIE, LongitudeIE, LatitudeSD, LongitudeSD, Width, Height, Format, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the three corner-request delegates, then starts the call
        ''' through InvokeAsync with the eight packed strings.
        ''' </summary>
        Public Sub hwsGISMappingByCornersAsync(ByVal SessionID As String, ByVal LatitudeIE As String, ByVal LongitudeIE As String, ByVal LatitudeSD As String, ByVal LongitudeSD As String, ByVal Width As String, ByVal Height As String, ByVal Format As String, ByVal userState As Object)
            If (Me.onBeginhwsGISMappingByCornersDelegate Is Nothing) Then
                Me.onBeginhwsGISMappingByCornersDelegate = AddressOf Me.OnBeginhwsGISMappingByCorners
            End If
            If (Me.onEndhwsGISMappingByCornersDelegate Is Nothing) Then
                Me.onEndhwsGISMappingByCornersDelegate = AddressOf Me.OnEndhwsGISMappingByCorners
            End If
            If (Me.onhwsGISMappingByCornersCompletedDelegate Is Nothing) Then
                Me.onhwsGISMappingByCornersCompletedDelegate = AddressOf Me.OnhwsGISMappingByCornersCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGISMappingByCornersDelegate, New Object() {SessionID, LatitudeIE, LongitudeIE, LatitudeSD, LongitudeSD, Width, Height, Format}, Me.onEndhwsGISMappingByCornersDelegate, Me.onhwsGISMappingByCornersCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking routing request. StartPoint, EndPoint and PointsList are each single strings,
        ''' so how several stops are encoded in PointsList is agreed between caller and service;
        ''' nothing here splits or checks it.
        ''' </summary>
        Public Function hwsGISMultiStopRouting(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal PointsList As String, ByVal TransportMode As String, ByVal Toll As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGISMultiStopRouting
            Return MyBase.Channel.hwsGISMultiStopRouting(SessionID, StartPoint, EndPoint, PointsList, TransportMode, Toll)
        End Function
        
        ''' <summary>
        ''' Begin half of the routing call; the six inputs are forwarded with callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGISMultiStopRouting(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal PointsList As String, ByVal TransportMode As String, ByVal Toll As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGISMultiStopRouting
            Return MyBase.Channel.BeginhwsGISMultiStopRouting(SessionID, StartPoint, EndPoint, PointsList, TransportMode, Toll, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a routing call started on this client and returns the resulting ReturnInfo,
        ''' throwing any error from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGISMultiStopRouting(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGISMultiStopRouting
            Return MyBase.Channel.EndhwsGISMultiStopRouting(result)
        End Function
        
        ''' <summary>
        ''' Reads the six routing values back by position: 0 SessionID, 1 StartPoint, 2 EndPoint, 3
        ''' PointsList, 4 TransportMode, 5 Toll.
        ''' </summary>
        Private Function OnBeginhwsGISMultiStopRouting(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartPoint As String = CType(inValues(1),String)
            Dim EndPoint As String = CType(inValues(2),String)
            Dim PointsList As String = CType(inValues(3),String)
            Dim TransportMode As String = CType(inValues(4),String)
            Dim Toll As String = CType(inValues(5),String)
            Return Me.BeginhwsGISMultiStopRouting(SessionID, StartPoint, EndPoint, PointsList, TransportMode, Toll, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the routing ReturnInfo as the sole element of the result array passed on as
        ''' e.Results.
        ''' </summary>
        Private Function OnEndhwsGISMultiStopRouting(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGISMultiStopRouting(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGISMultiStopRoutingCompleted with results, error, cancellation flag and user
        ''' state copied across from the base completion arguments.
        ''' </summary>
        Private Sub OnhwsGISMultiStopRoutingCompleted(ByVal state As Object)
            If (Not (Me.hwsGISMultiStopRoutingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGISMultiStopRoutingCompleted(Me, New hwsGISMultiStopRoutingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGISMultiStopRoutingAsync(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal PointsList As String, ByVal TransportMode As String, ByVal Toll As String)
            Me.hwsGISMultiStopRoutingAsync(SessionID, StartPoint, EndPoint, PointsList, TransportMode, Toll, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the routing delegates on first use, then queues the call. userState is returned
        ''' untouched in the completed event's UserState.
        ''' </summary>
        Public Sub hwsGISMultiStopRoutingAsync(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal PointsList As String, ByVal TransportMode As String, ByVal Toll As String, ByVal userState As Object)
            If (Me.onBeginhwsGISMultiStopRoutingDelegate Is Nothing) Then
                Me.onBeginhwsGISMultiStopRoutingDelegate = AddressOf Me.OnBeginhwsGISMultiStopRouting
            End If
            If (Me.onEndhwsGISMultiStopRoutingDelegate Is Nothing) Then
                Me.onEndhwsGISMultiStopRoutingDelegate = AddressOf Me.OnEndhwsGISMultiStopRouting
            End If
            If (Me.onhwsGISMultiStopRoutingCompletedDelegate Is Nothing) Then
                Me.onhwsGISMultiStopRoutingCompletedDelegate = AddressOf Me.OnhwsGISMultiStopRoutingCompleted
            End If
            ' Array order must match the indexes read in OnBeginhwsGISMultiStopRouting; Toll is
            ' last at position 5.
            MyBase.InvokeAsync(Me.onBeginhwsGISMultiStopRoutingDelegate, New Object() {SessionID, StartPoint, EndPoint, PointsList, TransportMode, Toll}, Me.onEndhwsGISMultiStopRoutingDelegate, Me.onhwsGISMultiStopRoutingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking ranking request for a latitude, longitude and transport mode, all sent as
        ''' strings and returned as a ReturnInfo.
        ''' </summary>
        Public Function hwsGISRanking(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGISRanking
            Return MyBase.Channel.hwsGISRanking(SessionID, Latitude, Longitude, TransportMode)
        End Function
        
        ''' <summary>
        ''' Begin half of the ranking call; it forwards its four inputs, callback and asyncState to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGISRanking(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGISRanking
            Return MyBase.Channel.BeginhwsGISRanking(SessionID, Latitude, Longitude, TransportMode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a ranking call begun on this client and returns its ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGISRanking(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGISRanking
            Return MyBase.Channel.EndhwsGISRanking(result)
        End Function
        
        ''' <summary>
        ''' Four-element mapping: 0 SessionID, 1 Latitude, 2 Longitude, 3 TransportMode, as packed
        ''' by hwsGISRankingAsync.
        ''' </summary>
        Private Function OnBeginhwsGISRanking(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Latitude As String = CType(inValues(1),String)
            Dim Longitude As String = CType(inValues(2),String)
            Dim TransportMode As String = CType(inValues(3),String)
            Return Me.BeginhwsGISRanking(SessionID, Latitude, Longitude, TransportMode, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Adapts the ranking result to the Object-array shape that InvokeAsync passes to the
        ''' completed handler.
        ''' </summary>
        Private Function OnEndhwsGISRanking(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGISRanking(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGISRankingCompleted only when handlers exist. Subscribers read the ReturnInfo
        ''' through the event arguments after checking Error and Cancelled.
        ''' </summary>
        Private Sub OnhwsGISRankingCompleted(ByVal state As Object)
            If (Not (Me.hwsGISRankingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGISRankingCompleted(Me, New hwsGISRankingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub hwsGISRankingAsync(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String)
            Me.hwsGISRankingAsync(SessionID, Latitude, Longitude, TransportMode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other operations, followed by InvokeAsync with the
        ''' four packed values and userState.
        ''' </summary>
        Public Sub hwsGISRankingAsync(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String, ByVal userState As Object)
            If (Me.onBeginhwsGISRankingDelegate Is Nothing) Then
                Me.onBeginhwsGISRankingDelegate = AddressOf Me.OnBeginhwsGISRanking
            End If
            If (Me.onEndhwsGISRankingDelegate Is Nothing) Then
                Me.onEndhwsGISRankingDelegate = AddressOf Me.OnEndhwsGISRanking
            End If
            If (Me.onhwsGISRankingCompletedDelegate Is Nothing) Then
                Me.onhwsGISRankingCompletedDelegate = AddressOf Me.OnhwsGISRankingCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGISRankingDelegate, New Object() {SessionID, Latitude, Longitude, TransportMode}, Me.onEndhwsGISRankingDelegate, Me.onhwsGISRankingCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking reverse geocoding request. Note the parameter order: Geolang comes before
        ''' Latitude and Longitude, and the three are forwarded in that order.
        ''' </summary>
        Public Function hwsGISReverseGeocoding(ByVal SessionID As String, ByVal Geolang As String, ByVal Latitude As String, ByVal Longitude As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGISReverseGeocoding
            Return MyBase.Channel.hwsGISReverseGeocoding(SessionID, Geolang, Latitude, Longitude)
        End Function
        
        ''' <summary>
        ''' Begin half of reverse geocoding; inputs go to the channel unchanged with callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGISReverseGeocoding(ByVal SessionID As String, ByVal Geolang As String, ByVal Latitude As String, ByVal Longitude As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGISReverseGeocoding
            Return MyBase.Channel.BeginhwsGISReverseGeocoding(SessionID, Geolang, Latitude, Longitude, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a reverse geocoding call begun on this client and returns the service's
        ''' ReturnInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGISReverseGeocoding(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGISReverseGeocoding
            Return MyBase.Channel.EndhwsGISReverseGeocoding(result)
        End Function
        
        ''' <summary>
        ''' Position 1 holds Geolang and positions 2 and 3 hold Latitude and Longitude. Packing them
        ''' in any other order would send a coordinate as the language value.
        ''' </summary>
        Private Function OnBeginhwsGISReverseGeocoding(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Geolang As String = CType(inValues(1),String)
            Dim Latitude As String = CType(inValues(2),String)
            Dim Longitude As String = CType(inValues(3),String)
            Return Me.BeginhwsGISReverseGeocoding(SessionID, Geolang, Latitude, Longitude, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the reverse geocoding ReturnInfo as element 0 of the result array passed on to the
        ''' completed handler.
        ''' </summary>
        Private Function OnEndhwsGISReverseGeocoding(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGISReverseGeocoding(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the base completion arguments into hwsGISReverseGeocodingCompletedEventArgs and
        ''' raises the event when handlers are attached.
        ''' </summary>
        Private Sub OnhwsGISReverseGeocodingCompleted(ByVal state As Object)
            If (Not (Me.hwsGISReverseGeocodingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGISReverseGeocodingCompleted(Me, New hwsGISReverseGeocodingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState. It delegates to the five-argument form with Nothing, so
        ''' handlers of hwsGISReverseGeocodingCompleted see a null UserState.
        ''' </summary>
        Public Overloads Sub hwsGISReverseGeocodingAsync(ByVal SessionID As String, ByVal Geolang As String, ByVal Latitude As String, ByVal Longitude As String)
            Me.hwsGISReverseGeocodingAsync(SessionID, Geolang, Latitude, Longitude, Nothing)
        End Sub
        
    End Class
    
End Namespace
