' Applies incoming event rows to the form's tracking grid and events table on the UI thread, and
' supplies coordinate math for map work. UpdateDataSet re-posts itself through BeginInvoke when
' called off the UI thread. It then updates the tracking row for the event's repository. For the
' currently selected repository it also inserts or refreshes the event row, reverse-geocodes its
' position and moves the map icon. It relies on the form's dtv, dte, RepositoryID and bShowError.
' ModGIS converts between degrees and pixels by linear interpolation, and between degree spans and
' meters using per-degree lengths that depend on latitude; it also gives haversine distance.
Imports MapAPI

Partial Class FrmVideo
    Inherits DevExpress.XtraEditors.XtraForm

    Public Delegate Sub UpdateDataSetCallBack(ByVal drEv As DSHelios.EventsRow)

    ''' <summary>
    ''' Async Sub, so callers cannot await it; the work after the geocoder Await runs later on the
    ''' captured UI context, after this call has already returned.
    ''' </summary>
    Private Async Sub UpdateDataSet(ByVal drEv As DSHelios.EventsRow)

        Try

            ' Off the UI thread, the method queues itself with the same row and returns, so
            ' everything in the Else branch only touches controls and tables on the UI thread.
            If GridControlEvt.InvokeRequired Then

                Dim d As New UpdateDataSetCallBack(AddressOf UpdateDataSet)
                Me.BeginInvoke(d, New Object() {drEv})

            Else

                Dim drv As DSHelios.TrackingGridRow = dtv.FindByRepositoryID(drEv.RepositoryID)

                ' Holds the tracking row's previous GPS time. It stays 0 when there is no tracking
                ' row or its GPSDate is null, so any event then counts as newer, including in the
                ' MoveIcon check further down.
                Dim lGPSDate As Long

                If drv IsNot Nothing Then

                    If drv.IsGPSDateNull Then

                        lGPSDate = 0

                    Else

                        lGPSDate = drv.GPSDate.Ticks

                    End If


                    ' Event 906 sets the status of the channel named by MsgType to 1, and any
                    ' other event sets it to 2. A MsgType other than GSM or SAT leaves both
                    ' statuses unchanged.
                    If drEv.EventID = 906 Then

                        If drEv.MsgType = "GSM" Then
                            drv.GSMStatus = 1
                        ElseIf drEv.MsgType = "SAT" Then
                            drv.SATStatus = 1
                        End If

                    Else

                        If drEv.MsgType = "GSM" Then
                            drv.GSMStatus = 2
                        ElseIf drEv.MsgType = "SAT" Then
                            drv.SATStatus = 2
                        End If

                    End If

                    If drEv.EventID = 905 Then

                        Reconnected()

                    End If


                    ' Only an event newer than the stored GPS time overwrites the row, so late or
                    ' out-of-order events cannot roll the vehicle back.
                    If drEv.GPSDate.Ticks > lGPSDate Then

                        drv.RepositoryID = drEv.RepositoryID
                        drv.Repository = drEv.Repository
                        drv.MsgID = drEv.MsgID
                        drv.Ignition = drEv.Ignition
                        drv.Odometer = drEv.Odometer
                        drv.Odometer2 = drEv.Odometer2

                        ' Position, speed and source change only when GPSStatus is 1. Ignition and
                        ' odometers above are refreshed by any newer event.
                        If drEv.GPSStatus = 1 Then
                            drv.Source = drEv.MsgType
                            drv.GPSDate = drEv.GPSDate
                            drv.Latitude = drEv.Latitude
                            drv.Longitude = drEv.Longitude
                            drv.Heading = drEv.Heading
                            drv.Speed = drEv.Speed
                            drv.Address = drEv.Address
                        End If

                    End If

                    ' Clears the row's pending state so the tracking table holds no unsaved
                    ' changes.
                    drv.AcceptChanges()

                End If

                ' The event list keeps events for the selected repository only; events from other
                ' repositories update just the tracking grid.
                If drEv.RepositoryID = RepositoryID Then

                    ' Looked up by MsgID, so a repeated message refreshes its existing row instead
                    ' of adding a duplicate.
                    Dim dre As DSHelios.EventsRow = dte.FindByMsgID(drEv.MsgID)

                    If dre Is Nothing Then
                        dre = dte.NewEventsRow
                    End If

                    dre.UnitID = drEv.UnitID
                    dre.RepositoryID = drEv.RepositoryID
                    dre.Repository = drEv.Repository
                    dre.MsgSource = drEv.MsgSource
                    dre.MsgType = drEv.MsgType
                    dre.MsgID = drEv.MsgID
                    dre.MsgStatusID = drEv.MsgStatusID
                    dre.MsgStatus = drEv.MsgStatus
                    dre.Parameters = drEv.Parameters
                    dre.GPSDate = drEv.GPSDate
                    dre.ReceivedDate = drEv.ReceivedDate
                    dre.EventID = drEv.EventID
                    dre.Event_ = drEv.Event_
                    dre.SeverityID = drEv.SeverityID
                    dre.Severity = drEv.Severity
                    dre.NwkStatusID = drEv.NwkStatusID
                    dre.NwkStatus = drEv.NwkStatus

                    ' Only messages whose source is UNIT carry position and telemetry; other
                    ' sources keep whatever those fields already held.
                    If dre.MsgSource = "UNIT" Then

                        dre.GPSStatus = drEv.GPSStatus
                        If drEv.IsLatitudeNull Then
                            dre.SetLatitudeNull()
                        Else
                            dre.Latitude = drEv.Latitude
                        End If
                        If drEv.IsLongitudeNull Then
                            dre.SetLongitudeNull()
                        Else
                            dre.Longitude = drEv.Longitude
                        End If
                        dre.Heading = drEv.Heading
                        dre.Speed = drEv.Speed
                        dre.Ignition = drEv.Ignition
                        dre.Odometer = drEv.Odometer
                        dre.Odometer2 = drEv.Odometer2
                        dre.Address = drEv.Address

                        If Not drEv.IsLatitudeNull AndAlso Not drEv.IsLongitudeNull Then

                            ' The row is attached to the table before the Await, so it is in dte
                            ' while the geocoder request is pending.
                            If dre.RowState = DataRowState.Detached Then
                                dte.Rows.Add(dre)
                            End If

                            Dim address As String = ""
                            Dim response = Await Geocoder.ReverseGeocode(drEv.Latitude, drEv.Longitude)

                            ' A null response, a status other than OK or an empty address leaves
                            ' the address from the event in place, and nothing is saved or shown.
                            If response IsNot Nothing AndAlso response.Status = "OK" Then

                                address = response.Address.FullAddress

                                If address <> "" Then

                                    dre.Address = address
                                    txtEndereco.Text = dre.GPSDate.ToString(My.Resources.Resource.DateTimeFormatExt)
                                    txtEndereco.Text += vbCrLf + address

                                    ' Persists the resolved address against this MsgID.
                                    SaveAddress(drEv.MsgID, address)

                                End If

                            End If

                        End If

                        ' The icon moves only for a position newer than the grid's. With no
                        ' tracking row, lGPSDate is 0 and this always passes.
                        If drEv.GPSDate.Ticks > lGPSDate Then

                            MoveIcon(drEv.RepositoryID)
                            GetParamsState(drEv.RepositoryID)

                        End If

                    End If

                    ' A new row that is still Detached is added to the table here. Added and
                    ' Modified rows are accepted, which clears their pending state.
                    Select Case dre.RowState

                        Case DataRowState.Added
                            dre.AcceptChanges()
                        Case DataRowState.Detached
                            dte.Rows.Add(dre)
                        Case DataRowState.Modified
                            dre.AcceptChanges()
                        Case DataRowState.Unchanged
                        Case DataRowState.Detached Or DataRowState.Unchanged
                        Case DataRowState.Deleted
                    End Select

                End If

                ' Pumps pending window messages so the grid repaints between bursts of events.
                Application.DoEvents()

            End If

        Catch ex As Exception

            ' Exceptions are always swallowed here, and the dialog appears only when bShowError is
            ' set.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "UpdateDataSet", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End Try

    End Sub

    Private Delegate Sub GetRepositoriesDelegate()
    Private Delegate Sub HideProgressWindowDelegate()
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Public Delegate Sub ShowWindowPanelEventHandler(ByVal value As String)

End Class

Module ModGIS

    ''' <summary>
    ''' Linear interpolation in which wgs1 maps to pixel1 and wgs2 to pixel2. For example, wgs1=10,
    ''' wgs2=0, pixel1=100, pixel2=0 and wgs=2.5 give (2.5*100+0)/10 = 25.
    ''' </summary>
    Public Function WGS2Pixel( _
        ByVal wgs1 As Single, _
        ByVal wgs2 As Single, _
        ByVal wgs As Single, _
        ByVal pixel1 As Integer, _
        ByVal pixel2 As Integer) As Integer

        Try

            ' When wgs1 equals wgs2 the Single division is not finite, the conversion to Integer
            ' throws, and the empty Catch makes the function return 0.
            Return (((wgs - wgs2) * (pixel1 - pixel2)) + (pixel2 * (wgs1 - wgs2))) / (wgs1 - wgs2)

        Catch ex As Exception

        End Try

    End Function


    ''' <summary>
    ''' Inverse of WGS2Pixel with the same reference pair. Using the same numbers, pixel 25 gives
    ''' (25*10+0)/100 = 2.5.
    ''' </summary>
    Public Function Pixel2WGS( _
        ByVal wgs1 As Single, _
        ByVal wgs2 As Single, _
        ByVal pixel As Integer, _
        ByVal pixel1 As Integer, _
        ByVal pixel2 As Integer) As Single

        Try

            Return (((pixel - pixel2) * (wgs1 - wgs2)) + (wgs2 * (pixel1 - pixel2))) / (pixel1 - pixel2)

        Catch ex As Exception

        End Try

    End Function


    Public Function WGS2MetersLat(ByVal wgs1 As Single, _
                                    ByVal wgs2 As Single) As Integer

        '    Distance = ABS(LonA - LonB) * ((111.41288 * COS(Lat * RPD)) - (0.0935 *_
        '                            COS(3 * Lat * RPD)) + (0.00012 * COS(5 * Lat * RPD)))

        '    111.13295 - 0.55982 * COS(2X) + 0.00117 * COS(4X)

        '    Where X is in radians. (X Rad= X Deg * 0.017453293)

        Try

            ' Mean latitude of the two points in radians, which is where the per-degree length is
            ' evaluated.
            Dim m1 As Single = (((((wgs1 + wgs2) / 2) * 0.017453292519943295)))

            ' Kilometres per degree of latitude times the span, then times 1000. From 0 to 1
            ' degree the mean is 0.5, which gives about 110.574 km, returned as 110574 m.
            Return Math.Abs(wgs1 - wgs2) * (111.13295 - 0.55982 * Math.Cos(2 * m1) + 0.00117 * Math.Cos(4 * m1)) * 1000


        Catch ex As Exception

        End Try

    End Function

    Public Function WGS2MetersLon(ByVal wgs1 As Single, _
                                    ByVal wgs2 As Single, _
                                    ByVal lat As Single) As Integer

        '(111.41288 * COS(Lat * RPD)) - (0.0935 *_
        'COS(3 * Lat * RPD)) + (0.00012 * COS(5 * Lat * RPD))

        Try

            ' Per-degree longitude length shrinks with cos(lat). At lat 0 it is
            ' 111.41288-0.0935+0.00012 = 111.3195 km; at lat 60 it is about 55.80 km.
            Dim m1 As Single = lat * 0.017453292519943295

            Return Math.Abs(wgs1 - wgs2) * (111.41288 * Math.Cos(m1) - 0.0935 * Math.Cos(3 * m1) + 0.00012 * Math.Cos(5 * m1)) * 1000


        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Inverse of WGS2MetersLat, but evaluated at the given latitude rather than a midpoint. At lat
    ''' 0, 110574 m gives about 1.0 degree.
    ''' </summary>
    Public Function Meters2WGSLat(ByVal m As Integer, ByVal lat As Single) As Single

        Try

            Dim m1 As Single = lat * 0.017453292519943295

            Return m / ((111.13295 - 0.55982 * Math.Cos(2 * m1) + 0.00117 * Math.Cos(4 * m1)) * 1000)

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Inverse of WGS2MetersLon at latitude lat; near the poles the divisor approaches 0 and the
    ''' result grows without bound.
    ''' </summary>
    Public Function Meters2WGSLon(ByVal m As Integer, ByVal lat As Single) As Single

        Try

            Dim m1 As Single = lat * 0.017453292519943295

            Return m / (((111.41288 * Math.Cos(m1)) - (0.0935 * Math.Cos(3 * m1)) + (0.00012 * Math.Cos(5 * m1))) * 1000)

        Catch ex As Exception

        End Try

    End Function

    Public Function DistanceInMeters(Lat1 As Double, Lon1 As Double, Lat2 As Double, Lon2 As Double) As Double

        Const R As Double = 6376.5 ' Earth radius in km

        Dim lat11 As Double = Lat1 * 0.017453292519943295
        Dim lon11 As Double = Lon1 * 0.017453292519943295
        Dim lat22 As Double = Lat2 * 0.017453292519943295
        ' Unlike the other three values, this holds the longitude difference in radians, not a
        ' coordinate.
        Dim lon22 As Double = (Lon2 * 0.017453292519943295) - lon11

        ' Haversine term: sin² of half the latitude difference plus cos·cos·sin² of half the
        ' longitude difference. From (0,0) to (0,1) it is about 7.615e-5.
        Dim calc1 As Double = Math.Pow(Math.Sin((lat22 - lat11) / 2), 2) + Math.Cos(lat11) * Math.Cos(lat22) * Math.Pow(Math.Sin(lon22 / 2), 2)

        ' Central angle in radians; atan2 keeps it well defined for nearly antipodal points. For
        ' the example it is about 0.017453, which times 6376.5 km gives about 111291 m.
        Dim calc2 As Double = 2 * Math.Atan2(Math.Sqrt(calc1), Math.Sqrt(1 - calc1))

        'Distance In Meters

        DistanceInMeters = R * calc2 * 1000 'Meters

    End Function

End Module
