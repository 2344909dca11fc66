' Wraps calls to the HWS web service for setting telemetry limits and weights and for fetching
' alerts, each tied to the current sClass.SessionID. Every method follows the same sequence: it
' calls HandleConnection(False), makes the service call, stamps LastMsg, then branches on the
' ReturnInfo ID. ID 0 is success. ID 10 shows the system panel, calls ReAuthenticate and, if that
' succeeds, calls the same method again with the same arguments. Any other ID shows a warning box.
' Fault, communication and timeout exceptions go to HandleConnection(True), while any other
' exception opens ShowErrorWindow. The alert readers copy the service's untyped tables into a
' typed DSAlerts.
Imports System.Net.Configuration
Imports System.ServiceModel
Imports System.ServiceModel.Security
Imports Google.KML
Imports HeliosProxy
Imports System.Device.Location
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Columns

Partial Public Class DataClass

#Region "WCF Client"
#End Region

#Region "Telecoms"
    ''' <summary>
    ''' Sends three limit values to the service and returns True only when the service answers with
    ''' ID 0. Every failure path returns False, so the caller cannot tell a rejected request from a
    ''' lost connection.
    ''' </summary>
    Function SetTelemetryLimits(Limit1 As Integer, Limit2 As Integer, Limit3 As Integer) As Boolean

        Try
            ' Called with False before the request, while the failure handlers below call it with
            ' True, so the connection handling runs in that order on every attempt.
            HandleConnection(False)

            Dim rUL As HeliosWCF.ReturnInfo = HWS.hwsSetTelemetryLimits(sClass.SessionID, Limit1, Limit2, Limit3)
            ' LastMsg is updated only after the service has answered, including when the answer is
            ' an error ID; it is not updated when the call throws.
            LastMsg = Date.Now

            Select Case rUL.ID

                Case 0
                    Return True

                ' ID 10 triggers a re-login followed by a recursive retry. If ReAuthenticate
                ' returns False, execution leaves the Select and reaches Return False.
                Case 10
                    RaiseEvent ShowSystemPanel(rUL.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return SetTelemetryLimits(Limit1, Limit2, Limit3)

                ' For example, ID 5 with description "X" shows "Erro#: 5" and "Descrição: X" on
                ' two lines, then the method returns False.
                Case Else
                    MessageBox.Show("Erro#: " & rUL.ID.ToString() & vbNewLine & "Descrição: " & rUL.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Select
            ' Reached after an error ID other than 0, or after a failed re-authentication on ID
            ' 10.
            Return False
        Catch ex As ServiceModel.FaultException
            ' Transport-level failures are passed to HandleConnection(True) without a message box,
            ' unlike the generic handler below.
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Any other exception opens the error window with both the short message and the full
            ' exception text.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same flow as SetTelemetryLimits, but sends a brand ID, a model ID and twenty integer
    ''' parameters in order Par1 to Par20. The service receives them positionally after the session
    ''' ID.
    ''' </summary>
    Function SetTelemetryWeight(BrandID As Integer, ModelID As Integer, Par1 As Integer, Par2 As Integer, Par3 As Integer, Par4 As Integer, Par5 As Integer, Par6 As Integer, Par7 As Integer, Par8 As Integer, Par9 As Integer, Par10 As Integer, Par11 As Integer, Par12 As Integer, Par13 As Integer, Par14 As Integer, Par15 As Integer, Par16 As Integer, Par17 As Integer, Par18 As Integer, Par19 As Integer, Par20 As Integer) As Boolean

        Try
            HandleConnection(False)

            Dim rUL As HeliosWCF.ReturnInfo = HWS.hwsSetTelemetryWeight(sClass.SessionID, BrandID, ModelID, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10, Par11, Par12, Par13, Par14, Par15, Par16, Par17, Par18, Par19, Par20)
            LastMsg = Date.Now

            Select Case rUL.ID

                Case 0
                    Return True

                Case 10
                    RaiseEvent ShowSystemPanel(rUL.Description & " Reautenticando...")
                    ' The retry passes every argument again unchanged, so a successful re-login
                    ' resends exactly the same weights.
                    If ReAuthenticate() Then Return SetTelemetryWeight(BrandID, ModelID, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10, Par11, Par12, Par13, Par14, Par15, Par16, Par17, Par18, Par19, Par20)

                Case Else
                    MessageBox.Show("Erro#: " & rUL.ID.ToString() & vbNewLine & "Descrição: " & rUL.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Select
            Return False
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

#End Region

#Region "Eventos"
    ''' <summary>
    ''' Fetches one alert by MsrID and returns a DSAlerts holding at most one Events row plus every
    ''' note row the service returned. It returns Nothing on any failure, so Nothing and an empty
    ''' DSAlerts mean different things to the caller.
    ''' </summary>
    Function GetAlert(MsrID As Integer) As DSAlerts

        Try

            HandleConnection(False)

            ' The asynchronous Begin/End pair is used synchronously: WaitOne blocks this thread
            ' until the reply arrives, and only then is End called to get the result.
            Dim ReturnValue As IAsyncResult = HWS.BeginhwsGetAlert(sClass.SessionID, MsrID, Nothing, Nothing)
            ReturnValue.AsyncWaitHandle.WaitOne()
            Dim rUL As HeliosWCF.ReturnInfo = HWS.EndhwsGetAlert(ReturnValue)
            LastMsg = Date.Now

            Select Case rUL.ID

                Case 0

                    Dim AlertDS As New DSAlerts

                    ' Expects the returned DataSet to hold events in table 0 and notes in table 1.
                    ' The two tables are read by position, not by name.
                    Dim EventsTBL As DataTable = rUL.DataSet.Tables(0)
                    Dim EventsNoteTBL As DataTable = rUL.DataSet.Tables(1)

                    ' The row count check guards ElementAtOrDefault(0). If table 0 has three rows,
                    ' only the first is copied; if it has none, no events or notes are copied.
                    If EventsTBL.Rows.Count > 0 Then
                        Dim I As DataRow = EventsTBL.AsEnumerable.ElementAtOrDefault(0)

                        Dim E As DSAlerts.EventsRow = AlertDS.Events.NewEventsRow
                        E.UnitID = I("UnitID")
                        E.RepositoryID = I("RepositoryID")
                        E.Repository = I("Repository")
                        E.MsgSource = I("MsgSource")
                        E.MsgType = I("MsgType")
                        E.MsgID = I("MsgID")
                        E.ReceivedDate = I("ReceivedDate")
                        E.EventID = I("EventID")
                        E.Event_ = I("Event")
                        E.SeverityID = I("SeverityID")
                        E.Severity = I("Severity")
                        E.GPSDate = I("GPSDate")
                        ' Position, speed, ignition, odometer and address fields are copied only
                        ' for messages whose source is "UNIT". For any other source, those columns
                        ' of the new row are left unset.
                        If E.MsgSource = "UNIT" Then
                            E.GPSStatus = I("GPSStatus")
                            E.Latitude = I("Latitude")
                            E.Longitude = I("Longitude")
                            E.Heading = I("Heading")
                            E.Speed = I("Speed")
                            E.Ignition = I("Ignition")
                            E.Odometer = I("Odometer")
                            E.Odometer2 = I("Odometer2")
                            E.Address = I("Address")
                        End If
                        E.Parameters = I("Parameters")

                        E.NwkStatusID = I("NwkStatusID")
                        E.NwkStatus = I("NwkStatus")
                        E.MsgStatusID = I("MsgStatusID")
                        E.MsgStatus = I("MsgStatus")
                        ' Start and end details are optional. When StartDateTime or EndDateTime is
                        ' DBNull, the matching user ID and user name are skipped as well.
                        If Not IsDBNull(I("StartDateTime")) Then
                            E.StartDateTime = I("StartDateTime")
                            E.StartUserID = I("StartUserID")
                            E.StartUser = I("StartUser")

                        End If
                        If Not IsDBNull(I("EndDateTime")) Then
                            E.EndDateTime = I("EndDateTime")
                            E.EndUserID = I("EndUserID")
                            E.EndUser = I("EndUser")
                        End If

                        AlertDS.Events.AddEventsRow(E)

                        ' Every row of the notes table is copied, with no check that its MsgID
                        ' matches the copied event.
                        For Each J As DataRow In EventsNoteTBL.Rows
                            Dim A As DSAlerts.EventNoteRow = AlertDS.EventNote.NewEventNoteRow
                            A.NoteID = J("NoteID")
                            A.Note = J("Note")
                            A.Date = J("Date")
                            A.MsgID = J("MsgID")
                            ' UserID and User are copied together only when UserID is not DBNull.
                            If Not IsDBNull(J("UserID")) Then
                                A.UserID = J("UserID")
                                A.User = J("User")
                            End If
                            AlertDS.EventNote.AddEventNoteRow(A)
                        Next
                    End If
                    ' NewAlertReceived is raised on every ID 0 reply, even when the returned
                    ' DSAlerts is empty.
                    RaiseEvent NewAlertReceived(AlertDS)
                    Return AlertDS

                Case 10
                    RaiseEvent ShowSystemPanel(rUL.Description & " Reautenticando...")
                    ' On ID 10, a successful re-login repeats the whole fetch. The
                    ' NewAlertReceived event is then raised by that inner call, not by this one.
                    If ReAuthenticate() Then Return GetAlert(MsrID)
                Case Else
                    MessageBox.Show("Erro#: " & rUL.ID.ToString() & vbNewLine & "Descrição: " & rUL.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Select
            ' Reached after a non-zero, non-10 ID or after a failed re-authentication.
            Return Nothing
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
    ''' Fetches every ongoing alert. Unlike GetAlert, it copies all event rows, also fills ReadDate
    ''' and ReadUser, and does not raise NewAlertReceived.
    ''' </summary>
    Function GetAlertsOngoing() As DSAlerts
        Try
            HandleConnection(False)

            Dim ReturnValue As IAsyncResult = HWS.BeginhwsGetAlertsOngoing(sClass.SessionID, Nothing, Nothing)
            ReturnValue.AsyncWaitHandle.WaitOne()
            Dim rUL As HeliosWCF.ReturnInfo = HWS.EndhwsGetAlertsOngoing(ReturnValue)
            LastMsg = Date.Now

            Select Case rUL.ID

                Case 0

                    Dim AlertDS As New DSAlerts

                    Dim EventsTBL As DataTable = rUL.DataSet.Tables(0)
                    Dim EventsNoteTBL As DataTable = rUL.DataSet.Tables(1)


                    ' When table 0 is empty, the notes in table 1 are not copied either, and an
                    ' empty DSAlerts is returned rather than Nothing.
                    If EventsTBL.Rows.Count > 0 Then

                        ' Each event row is copied field by field in the order the service columns
                        ' are read. A column missing from the reply throws, and that error is
                        ' handled by the generic exception handler.
                        For Each I As DataRow In EventsTBL.Rows
                            Dim E As DSAlerts.EventsRow = AlertDS.Events.NewEventsRow
                            E.UnitID = I("UnitID")
                            E.RepositoryID = I("RepositoryID")
                            E.Repository = I("Repository")

                            E.MsgSource = I("MsgSource")
                            E.MsgType = I("MsgType")
                            E.MsgID = I("MsgID")
                            E.ReceivedDate = I("ReceivedDate")
                            E.EventID = I("EventID")
                            E.Event_ = I("Event")
                            E.SeverityID = I("SeverityID")
                            E.Severity = I("Severity")
                            E.GPSDate = I("GPSDate")

                            ' As in GetAlert, location and vehicle fields are filled only for
                            ' "UNIT" messages. A row with any other source keeps them unset.
                            If E.MsgSource = "UNIT" Then
                                E.GPSStatus = I("GPSStatus")
                                E.Latitude = I("Latitude")
                                E.Longitude = I("Longitude")
                                E.Heading = I("Heading")
                                E.Speed = I("Speed")
                                E.Ignition = I("Ignition")
                                E.Odometer = I("Odometer")
                                E.Odometer2 = I("Odometer2")
                                E.Address = I("Address")
                            End If

                            E.Parameters = I("Parameters")
                            E.NwkStatusID = I("NwkStatusID")
                            E.NwkStatus = I("NwkStatus")
                            E.MsgStatusID = I("MsgStatusID")
                            E.MsgStatus = I("MsgStatus")
                            ' An unread event keeps ReadDate unset, but ReadUser is given an empty
                            ' string so that it always holds a value.
                            If Not IsDBNull(I("ReadDate")) Then
                                E.ReadDate = I("ReadDate")
                                E.ReadUser = I("ReadUser")
                            Else
                                E.ReadUser = ""
                            End If
                            If Not IsDBNull(I("StartDateTime")) Then
                                E.StartDateTime = I("StartDateTime")
                                E.StartUserID = I("StartUserID")
                                E.StartUser = I("StartUser")
                            End If
                            If Not IsDBNull(I("EndDateTime")) Then
                                E.EndDateTime = I("EndDateTime")
                                E.EndUserID = I("EndUserID")
                                E.EndUser = I("EndUser")
                            End If

                            AlertDS.Events.AddEventsRow(E)
                        Next


                        ' All notes are copied after all events are added, without being grouped
                        ' by event; each note keeps its own MsgID.
                        For Each J As DataRow In EventsNoteTBL.Rows
                            Dim A As DSAlerts.EventNoteRow = AlertDS.EventNote.NewEventNoteRow
                            A.NoteID = J("NoteID")
                            A.Note = J("Note")
                            A.Date = J("Date")
                            A.MsgID = J("MsgID")
                            If Not IsDBNull(J("UserID")) Then
                                A.UserID = J("UserID")
                                A.User = J("User")
                            End If
                            AlertDS.EventNote.AddEventNoteRow(A)
                        Next

                    End If
                    ' On ID 0 this returns the filled DataSet directly, without raising an event.
                    Return AlertDS

                Case 10
                    RaiseEvent ShowSystemPanel(rUL.Description & " Reautenticando...")
                    ' The retry calls GetAlertsOngoing again from the start, so the DSAlerts it
                    ' returns is built fresh.
                    If ReAuthenticate() Then Return GetAlertsOngoing()
                Case Else
                    MessageBox.Show("Erro#: " & rUL.ID.ToString() & vbNewLine & "Descrição: " & rUL.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Select
            Return Nothing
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
            ' Unexpected exceptions show the error window and yield Nothing, the same result as an
            ' error ID.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try
    End Function

#End Region

#Region "Eventos "

#End Region

End Class
