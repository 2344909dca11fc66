' Wraps the alert and course-analysis calls of the HWS service for the client, turning each reply
' into typed DataSet tables or a Boolean. Every method follows one pattern: it calls
' HandleConnection(False), invokes the service with ModMain.SClass.SessionID, then branches on
' ReturnInfo.ID. Code 0 is success; code 10 raises ShowSystemPanel and, if ReAuthenticate returns
' True, repeats the same call recursively; any other code shows a message box. Fault,
' communication and timeout exceptions call HandleConnection(True) and yield Nothing or False,
' while any other exception goes to ShowErrorWindow. Five of the six methods stamp LastMsg with
' the current time once a reply has arrived.
Partial Public Class DataClass

#Region "Eventos do Mapa"

    ''' <summary>
    ''' Fetches pending alerts and copies them into a new DSHelios.AlertsDataTable, one typed row
    ''' per row of the first returned table, in reply order. Returns Nothing on every failure path,
    ''' including a failed reauthentication.
    ''' </summary>
    Public Function GetAlertsPending() As DSHelios.AlertsDataTable
        Try
            HandleConnection(False)

            ' Begin, WaitOne, End: the calling thread blocks until the reply arrives, so the
            ' method behaves synchronously. End rethrows any service or transport exception from
            ' the call, which then lands in the Catch blocks below.
            Dim asyncResult As IAsyncResult = HWS.BeginhwsGetAlertsPending(ModMain.SClass.SessionID, Nothing, Nothing)
            asyncResult.AsyncWaitHandle.WaitOne()
            Dim transResult As HeliosWCF.ReturnInfo = HWS.EndhwsGetAlertsPending(asyncResult)
            ' Set only after End has returned, so a call that throws leaves the previous timestamp
            ' in place.
            LastMsg = DateTime.Now

            Select Case transResult.ID
                Case 0
                    ' Only the first table of the reply is read. Each field below is read by
                    ' column name, so the listed order is informative and a reordered reply still
                    ' maps correctly.
                    Dim dt As DataTable = transResult.DataSet.Tables(0)
                    Dim dts As DSHelios.AlertsDataTable = New DSHelios.AlertsDataTable
                    '0 UnitID
                    '1 RepositoryID
                    '2 Repository
                    '3 MsgSource
                    '4 MsgType
                    '5 MsgID
                    '6 ReceivedDate
                    '7 GPSDate
                    '8 EventID
                    '9 Event
                    '10 SeverityID
                    '11 Severity
                    '12 GPSStatus
                    '13 Latitude
                    '14 Longitude
                    '15 Heading
                    '16 Speed
                    '17 Ignition
                    '18 Odometer
                    '19 Odometer2
                    '20 Address
                    '21 Parameters
                    '22 NwkStatusID
                    '23 NwkStatus
                    '24 MsgStatusID
                    '25 MsgStatus

                    Dim dtsRow As DSHelios.AlertsRow
                    For Each dtRow As DataRow In dt.Rows
                        dtsRow = dts.NewAlertsRow
                        ' Selected is not a column of the reply; every new row starts unselected.
                        dtsRow.Selected = False
                        dtsRow.UnitID = dtRow("UnitID")
                        dtsRow.RepositoryID = dtRow("RepositoryID")
                        dtsRow.Repository = dtRow("Repository")
                        dtsRow.MsgSource = dtRow("MsgSource")
                        dtsRow.MsgType = dtRow("MsgType")
                        dtsRow.MsgID = dtRow("MsgID")
                        dtsRow.ReceivedDate = dtRow("ReceivedDate")
                        dtsRow.GPSDate = dtRow("GPSDate")
                        dtsRow.EventID = dtRow("EventID")
                        dtsRow.Event_ = dtRow("Event")
                        dtsRow.SeverityID = dtRow("SeverityID")
                        dtsRow.Severity = dtRow("Severity")
                        ' Position fields are copied only when MsgSource is exactly "UNIT". For
                        ' any other source they stay unset in the typed row, so code reading
                        ' GPSStatus, Latitude, Address and the rest must check them for null
                        ' first.
                        If dtsRow.MsgSource = "UNIT" Then
                            dtsRow.GPSStatus = dtRow("GPSStatus")
                            dtsRow.Latitude = dtRow("Latitude")
                            dtsRow.Longitude = dtRow("Longitude")
                            dtsRow.Heading = dtRow("Heading")
                            dtsRow.Speed = dtRow("Speed")
                            dtsRow.Ignition = dtRow("Ignition")
                            dtsRow.Odometer = dtRow("Odometer")
                            dtsRow.Odometer2 = dtRow("Odometer2")
                            dtsRow.Address = dtRow("Address")
                        End If
                        ' Parameters, network status and message status are copied for every
                        ' source, unlike the position block above.
                        dtsRow.Parameters = dtRow("Parameters")
                        dtsRow.NwkStatusID = dtRow("NwkStatusID")
                        dtsRow.NwkStatus = dtRow("NwkStatus")
                        dtsRow.MsgStatusID = dtRow("MsgStatusID")
                        dtsRow.MsgStatus = dtRow("MsgStatus")
                        dts.Rows.Add(dtsRow)
                    Next
                    Return dts
                Case 10
                    ' The panel shows the service description followed by the retry notice. A new
                    ' 10 on the retried call repeats this cycle. If ReAuthenticate returns False,
                    ' execution leaves the Select and the function returns its default value,
                    ' Nothing.
                    RaiseEvent ShowSystemPanel(transResult.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetAlertsPending()
                    End If
                Case Else
                    ' Any non-zero code other than 10 is shown to the user with its number and
                    ' description, and no data is returned.
                    MessageBox.Show("Erro#: " & transResult.ID.ToString & ControlChars.NewLine & _
                        "Descrição: " & transResult.Description, "Mensagem de erro", _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch ex As ServiceModel.FaultException
            ' FaultException derives from CommunicationException, so this handler has to come
            ' before that one to be reached. All three transport-related handlers call
            ' HandleConnection(True) and return Nothing without showing a message.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Any other exception is shown in the error window, not rethrown. This includes a cast
            ' failure while mapping a column.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Builds a DSAlerts with an Events table and an EventNote table for the given range and
    ''' filters. All five filters are passed to the service unchanged as strings, so their format is
    ''' whatever the service accepts.
    ''' </summary>
    Public Function GetAlertsReport(DateTimeStart As String, DateTimeEnd As String, RepositoriesList As String, EventsList As String, _
                                    SeveritiesList As String) As DSAlerts
        Try
            HandleConnection(False)

            ' Same blocking Begin/WaitOne/End sequence as in GetAlertsPending, with the session ID
            ' first and the five filters in order.
            Dim asyncResult As IAsyncResult = HWS.BeginhwsGetAlertsReport(ModMain.SClass.SessionID, DateTimeStart, DateTimeEnd, _
                                                                          RepositoriesList, EventsList, SeveritiesList, Nothing, Nothing)
            asyncResult.AsyncWaitHandle.WaitOne()
            Dim transResult As HeliosWCF.ReturnInfo = HWS.EndhwsGetAlertsReport(asyncResult)
            LastMsg = DateTime.Now

            Select Case transResult.ID
                Case 0
                    Dim dts As New DSAlerts

                    Dim dt As DataTable = transResult.DataSet.Tables(0)
                    ' The second table is mapped below into EventNote rows (NoteID, Note, Date,
                    ' MsgID). It is indexed before the row count is checked, so the reply must
                    ' contain it even when no events come back.
                    Dim dtEvents As DataTable = transResult.DataSet.Tables(1)

                    '0 UnitID
                    '1 RepositoryID
                    '2 Repository
                    '3 MsgSource
                    '4 MsgType
                    '5 MsgID
                    '6 ReceivedDate
                    '7 EventID
                    '8 Event
                    '9 SeverityID
                    '10 Severity
                    '11 GPSDate
                    '12 GPSStatus
                    '13 Latitude
                    '14 Longitude
                    '15 Heading
                    '16 Speed
                    '17 Ignition
                    '18 Odometer
                    '19 Odometer2
                    '20 Address
                    '21 Parameters
                    '22 NwkStatusID
                    '23 NwkStatus
                    '24 MsgStatusID
                    '25 MsgStatus

                    Dim dtsrow As DSAlerts.EventsRow
                    Dim dtrow As DataRow
                    Dim dtsnoterow As DSAlerts.EventNoteRow
                    ' Notes are copied only when at least one event row exists. With zero events
                    ' an empty DSAlerts is returned, not Nothing, and any rows in the second table
                    ' are ignored.
                    If dt.Rows.Count > 0 Then
                        For Each dtrow In dt.Rows
                            dtsrow = dts.Events.NewEventsRow
                            dtsrow.UnitID = dtrow("UnitID")
                            dtsrow.RepositoryID = dtrow("RepositoryID")
                            dtsrow.Repository = dtrow("Repository")
                            dtsrow.MsgSource = dtrow("MsgSource")
                            dtsrow.MsgType = dtrow("MsgType")
                            dtsrow.MsgID = dtrow("MsgID")
                            dtsrow.ReceivedDate = dtrow("ReceivedDate")
                            dtsrow.EventID = dtrow("EventID")
                            dtsrow.Event_ = dtrow("Event")
                            dtsrow.SeverityID = dtrow("SeverityID")
                            dtsrow.Severity = dtrow("Severity")
                            dtsrow.GPSDate = dtrow("GPSDate")
                            ' As in GetAlertsPending, position fields are filled only for "UNIT"
                            ' messages. Here GPSDate is copied for every source.
                            If dtsrow.MsgSource = "UNIT" Then
                                dtsrow.GPSStatus = dtrow("GPSStatus")
                                dtsrow.Latitude = dtrow("Latitude")
                                dtsrow.Longitude = dtrow("Longitude")
                                dtsrow.Heading = dtrow("Heading")
                                dtsrow.Speed = dtrow("Speed")
                                dtsrow.Ignition = dtrow("Ignition")
                                dtsrow.Odometer = dtrow("Odometer")
                                dtsrow.Odometer2 = dtrow("Odometer2")
                                dtsrow.Address = dtrow("Address")
                            End If
                            dtsrow.Parameters = dtrow("Parameters")
                            dtsrow.NwkStatusID = dtrow("NwkStatusID")
                            dtsrow.NwkStatus = dtrow("NwkStatus")
                            dtsrow.MsgStatusID = dtrow("MsgStatusID")
                            dtsrow.MsgStatus = dtrow("MsgStatus")
                            ' A null ReadDate marks the event as unread. ReadDate stays unset
                            ' while ReadUser is set to an empty string, so ReadUser is never null
                            ' in the result. ReadUser is copied from the reply only together with
                            ' ReadDate.
                            If Not IsDBNull(dtrow("ReadDate")) Then
                                dtsrow.ReadDate = dtrow("ReadDate")
                                dtsrow.ReadUser = dtrow("ReadUser")
                            Else
                                dtsrow.ReadUser = ""
                            End If
                            ' Start and end of handling are each copied as a triple of timestamp,
                            ' user ID and user name. A triple is copied only when its timestamp is
                            ' present; otherwise all three fields stay unset.
                            If Not IsDBNull(dtrow("StartDateTime")) Then
                                dtsrow.StartDateTime = dtrow("StartDateTime")
                                dtsrow.StartUserID = dtrow("StartUserID")
                                dtsrow.StartUser = dtrow("StartUser")
                            End If
                            If Not IsDBNull(dtrow("EndDateTime")) Then
                                dtsrow.EndDateTime = dtrow("EndDateTime")
                                dtsrow.EndUserID = dtrow("EndUserID")
                                dtsrow.EndUser = dtrow("EndUser")
                            End If
                            dts.Events.AddEventsRow(dtsrow)
                        Next

                        'Notes
                        For Each dtrow In dtEvents.Rows
                            ' Each note carries the MsgID of the event it belongs to; that value
                            ' is the only link kept between the two tables.
                            dtsnoterow = dts.EventNote.NewEventNoteRow
                            dtsnoterow.NoteID = dtrow("NoteID")
                            dtsnoterow.Note = dtrow("Note")
                            dtsnoterow.Date = dtrow("Date")
                            dtsnoterow.MsgID = dtrow("MsgID")
                            ' Notes without a UserID leave both UserID and User unset.
                            If Not IsDBNull(dtrow("UserID")) Then
                                dtsnoterow.UserID = dtrow("UserID")
                                dtsnoterow.User = dtrow("User")
                            End If
                            dts.EventNote.AddEventNoteRow(dtsnoterow)
                        Next

                    End If

                    Return dts
                Case 10
                    RaiseEvent ShowSystemPanel(transResult.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' Retries with exactly the same filters after reauthentication succeeds.
                        Return GetAlertsReport(DateTimeStart, DateTimeEnd, RepositoriesList, EventsList, SeveritiesList)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & transResult.ID.ToString & ControlChars.NewLine & _
                        "Descrição: " & transResult.Description, "Mensagem de erro", _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch ex As ServiceModel.FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Adds a note to the message identified by MsgID and returns True only on code 0. It calls the
    ''' synchronous service method directly rather than a Begin/End pair, but the result codes are
    ''' handled the same way.
    ''' </summary>
    Public Function NewAlertNote(MsgID As Integer, Note As String) As Boolean
        Try
            HandleConnection(False)

            Dim transResult = HWS.hwsNewAlertNote(ModMain.SClass.SessionID, MsgID, Note)
            LastMsg = DateTime.Now

            Select Case transResult.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(transResult.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' If ReAuthenticate returns False, control leaves the Select and the
                        ' function returns its default value, False.
                        Return NewAlertNote(MsgID, Note)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " & transResult.ID.ToString & ControlChars.NewLine & _
                        "Descrição: " & transResult.Description, "Mensagem de erro", _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select

        Catch ex As ServiceModel.FaultException
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Marks the alert with identifier MsrID as finalized and returns True only on code 0.
    ''' </summary>
    Public Function SetAlertFinalized(MsrID As Integer) As Boolean
        Try
            HandleConnection(False)

            Dim transResult = HWS.hwsSetAlertFinalized(ModMain.SClass.SessionID, MsrID)
            LastMsg = DateTime.Now

            Select Case transResult.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(transResult.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return SetAlertFinalized(MsrID)
                    End If
                    ' Unlike NewAlertNote, an explicit False is returned when reauthentication
                    ' fails.
                    Return False
                Case Else
                    MessageBox.Show("Erro#: " & transResult.ID.ToString & ControlChars.NewLine & _
                        "Descrição: " & transResult.Description, "Mensagem de erro", _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select

        Catch ex As ServiceModel.FaultException
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same flow as SetAlertFinalized, calling hwsSetAlertOngoing instead. A True result means only
    ''' that the service answered with code 0.
    ''' </summary>
    Public Function SetAlertOngoing(MsrID As Integer) As Boolean
        Try
            HandleConnection(False)

            Dim transResult = HWS.hwsSetAlertOngoing(ModMain.SClass.SessionID, MsrID)
            LastMsg = DateTime.Now

            Select Case transResult.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(transResult.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return SetAlertOngoing(MsrID)
                    End If
                    Return False
                Case Else
                    MessageBox.Show("Erro#: " & transResult.ID.ToString & ControlChars.NewLine & _
                        "Descrição: " & transResult.Description, "Mensagem de erro", _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select

        Catch ex As ServiceModel.FaultException
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns a DataSet whose table 0 is the typed body, one row per leg, and whose table 1 is the
    ''' typed header with totals. When the reply has no single header row, it returns an empty
    ''' DataSet rather than Nothing.
    ''' </summary>
    Public Function GetCourseAnalysisReport(ScheduleID As Integer) As DataSet
        Try
            HandleConnection(False)

            Dim transResult = HWS.hwsGetCourseAnalysisReport(ModMain.SClass.SessionID, ScheduleID)
            ' Running totals are kept in raw units: seconds for the two times and the reply's
            ' distance unit. They are summed from the unformatted column values and formatted only
            ' once, for the header.
            Dim TDrivingTime As Integer = 0
            Dim TStoppedTime As Integer = 0
            Dim TDistance As Double = 0

            Select Case transResult.ID
                Case 0
                    Dim ds As New DataSet
                    Dim dtHeader As DataTable = transResult.DataSet.Tables(0)
                    Dim dtBody As DataTable = transResult.DataSet.Tables(1)
                    Dim dtrow As DataRow
                    Dim dtsHeader As New DSHelios.LogisticsCourseAnalysisReportHeaderDataTable
                    Dim dtsHeaderRow As DSHelios.LogisticsCourseAnalysisReportHeaderRow
                    Dim dtsBody As New DSHelios.LogisticsCourseAnalysisReportBodyDataTable
                    Dim dtsBodyRow As DSHelios.LogisticsCourseAnalysisReportBodyRow

                    ' Only a reply with exactly one header row is converted. Zero or several
                    ' header rows skip both tables, and the body is not read.
                    If dtHeader.Rows.Count = 1 Then
                        For Each dtrow In dtBody.Rows
                            dtsBodyRow = dtsBody.NewLogisticsCourseAnalysisReportBodyRow
                            dtsBodyRow.OriginID = dtrow("OriginID")
                            dtsBodyRow.Origin = dtrow("Origin")
                            ' Departure time and odometer are copied together, and only when a
                            ' departure time exists. Arrival fields below follow the same rule, so
                            ' an unfinished leg leaves them unset.
                            If Not IsDBNull(dtrow("DepartureTime")) Then
                                dtsBodyRow.DepartureTime = dtrow("DepartureTime")
                                dtsBodyRow.DepartureOdometer = dtrow("DepartureOdometer")
                            End If
                            dtsBodyRow.DestinyID = dtrow("DestinyID")
                            dtsBodyRow.Destiny = dtrow("Destiny")
                            If Not IsDBNull(dtrow("ArrivalTime")) Then
                                dtsBodyRow.ArrivalTime = dtrow("ArrivalTime")
                                dtsBodyRow.ArrivalOdometer = dtrow("ArrivalOdometer")
                            End If
                            ' Each leg's seconds are converted with CInt and formatted for
                            ' display. The raw value is read again below for the running total.
                            dtsBodyRow.DrivingTime = ModFunctions.ConvertSecToHourMinSec(CInt(dtrow("DrivingTime")))
                            dtsBodyRow.Distance = dtrow("Distance")
                            dtsBodyRow.StoppedTime = ModFunctions.ConvertSecToHourMinSec(CInt(dtrow("StoppedTime")))
                            dtsBody.Rows.Add(dtsBodyRow)
                            ' Example: two legs with DrivingTime 3600 and 1800 give TDrivingTime
                            ' 5400, which is formatted once for the header. Distances 12.5 and 7.5
                            ' give TDistance 20. StoppedTime accumulates the same way.
                            TDrivingTime += dtrow("DrivingTime")
                            TDistance += dtrow("Distance")
                            TStoppedTime += dtrow("StoppedTime")
                        Next
                        ' The body is added before the header, which fixes the table order at body
                        ' 0, header 1. The header can only be built once the loop has finished the
                        ' totals.
                        ds.Tables.Add(dtsBody)

                        ' dtrow is reused for the single header row, whose existence was checked
                        ' above.
                        dtrow = dtHeader.Rows(0)
                        dtsHeaderRow = dtsHeader.NewLogisticsCourseAnalysisReportHeaderRow
                        dtsHeaderRow.RepositoryID = dtrow("RepositoryID")
                        dtsHeaderRow.Repository = dtrow("Repository")
                        dtsHeaderRow.RouteID = dtrow("RouteID")
                        dtsHeaderRow.Route = dtrow("Route")
                        ' The report date goes through ModFunctions.ConvertToUTC after CDate. A
                        ' value that CDate cannot convert ends in the general exception handler.
                        dtsHeaderRow.Date = ModFunctions.ConvertToUTC(CDate(dtrow("Date")))
                        ' The header stores formatted totals for both times, while TDistance is
                        ' stored as the raw summed number.
                        dtsHeaderRow.TDrivingTime = ModFunctions.ConvertSecToHourMinSec(TDrivingTime)
                        dtsHeaderRow.TDistance = TDistance
                        dtsHeaderRow.TStoppedTime = ModFunctions.ConvertSecToHourMinSec(TStoppedTime)
                        dtsHeader.Rows.Add(dtsHeaderRow)
                        ds.Tables.Add(dtsHeader)
                    End If

                    Return ds
                Case 10
                    RaiseEvent ShowSystemPanel(transResult.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' Retries for the same schedule. If ReAuthenticate returns False, the
                        ' function falls through and returns Nothing.
                        Return GetCourseAnalysisReport(ScheduleID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & transResult.ID.ToString & ControlChars.NewLine & _
                        "Descrição: " & transResult.Description, "Mensagem de erro", _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch ex As ServiceModel.FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Unexpected errors, including failed casts of the time columns, are shown in the
            ' error window and the report is returned as Nothing.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try

    End Function
#End Region

End Class
