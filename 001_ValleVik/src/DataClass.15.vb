' Fetches event reports and pending commands from the Helios web service and copies the returned
' rows into typed DSHelios tables. Each method calls HandleConnection(False), calls the service
' with SClass.SessionID, stamps LastMsg and then branches on ReturnInfo.ID. On 0 it converts the
' first table of the returned DataSet. On 10 it raises ShowSystemPanel, calls ReAuthenticate and
' repeats itself. Any other code shows a message box and returns Nothing. The three report
' functions differ only in the filter lists they forward, while GetCommandsByMsgID reads and
' advances the LMseID field and raises NewCommandReceived for every row it copies.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Paint
Imports DevExpress.XtraPrinting
Imports ValleVik.HeliosWCF
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils
Imports System.ComponentModel
Imports System.Xml.XPath
Imports System.Net.Mail
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraReports.UI
Imports System.Runtime.InteropServices
Imports System.ServiceModel


Partial Public Class DataClass


#Region "CONSULTA LISTA DE COMANDOS - GERENCIAMENTO DE COMANDOS"

    ''' <summary>
    ''' Events between the two dates for the given repositories. Returns a new table on code 0;
    ''' otherwise returns Nothing after reporting, or the repeated call's result after reauthenticating.
    ''' </summary>
    Public Function GetEventsReport1(DateTimeStart As String, DateTimeEnd As String, RepositoriesList As String) As DSHelios.EventsDataTable

        Try

            ' Called with False before every service call; each communication catch block calls it
            ' again with True.
            HandleConnection(False)

            ' The two trailing Nothing arguments are the async callback and the state object, so
            ' no callback runs. WaitOne blocks the calling thread until the reply arrives, which
            ' makes this Begin/End pair behave synchronously.
            Dim bgwIARE = HWS.BeginhwsGetEventsReport1(SClass.SessionID, DateTimeStart, DateTimeEnd, RepositoriesList, Nothing, Nothing)
            bgwIARE.AsyncWaitHandle.WaitOne()
            ' A fault or timeout from the service is raised here and lands in the catch blocks
            ' below.
            Dim ri As ValleVik.HeliosWCF.ReturnInfo = HWS.EndhwsGetEventsReport1(bgwIARE)

            ' Set for every reply that comes back, including error and reauthentication codes, but
            ' not when an exception is thrown.
            LastMsg = Date.Now

            Select Case ri.ID

                Case 0

                    ' Only the first table of the returned DataSet is read. Apart from ReadDate,
                    ' every field is assigned directly with no DBNull check, so a conversion
                    ' failure goes to the general Exception handler and the function returns
                    ' Nothing.
                    Dim dt As DataTable = ri.DataSet.Tables(0)

                    Dim dtEvents As New DSHelios.EventsDataTable
                    Dim drEvents As DSHelios.EventsRow
                    For Each dr As DataRow In dt.Rows

                        drEvents = dtEvents.NewEventsRow

                        drEvents.UnitID = dr("UnitID")
                        drEvents.RepositoryID = dr("RepositoryID")
                        drEvents.Repository = dr("Repository")
                        drEvents.MsgSource = dr("MsgSource")
                        drEvents.MsgType = dr("MsgType")
                        drEvents.MsgID = dr("MsgID")
                        drEvents.ReceivedDate = dr("ReceivedDate")
                        drEvents.GPSDate = dr("GPSDate")
                        drEvents.EventID = dr("EventID")
                        drEvents.Event_ = dr("Event")
                        drEvents.SeverityID = dr("SeverityID")
                        drEvents.Severity = dr("Severity")

                        ' Position, ignition, odometer and address are copied only for rows whose
                        ' MsgSource is exactly "UNIT"; for any other source those columns stay at
                        ' the new row's defaults. For example, a row with MsgSource "UNIT" gets
                        ' Latitude from the source, and any other row leaves it unset.
                        If drEvents.MsgSource = "UNIT" Then
                            drEvents.GPSStatus = dr("GPSStatus")
                            drEvents.Latitude = dr("Latitude")
                            drEvents.Longitude = dr("Longitude")
                            drEvents.Heading = dr("Heading")
                            drEvents.Speed = dr("Speed")

                            drEvents.Ignition = dr("Ignition")

                            drEvents.Odometer = dr("Odometer")
                            drEvents.Odometer2 = dr("Odometer2")

                            drEvents.Address = dr("Address")
                        End If

                        drEvents.Parameters = dr("Parameters")

                        drEvents.NwkStatusID = dr("NwkStatusID")
                        drEvents.NwkStatus = dr("NwkStatus")

                        drEvents.MsgStatusID = dr("MsgStatusID")
                        drEvents.MsgStatus = dr("MsgStatus")

                        ' When ReadDate is DBNull, ReadDate is left unset and ReadUser becomes an
                        ' empty string. ReadUser is therefore never left unset in the result, and
                        ' its source value is read only when a ReadDate exists.
                        If Not IsDBNull(dr("ReadDate")) Then
                            drEvents.ReadDate = dr("ReadDate")
                            drEvents.ReadUser = dr("ReadUser")
                        Else
                            drEvents.ReadUser = ""
                        End If

                        ' Rows are appended in the order the service returned them.
                        dtEvents.Rows.Add(drEvents)
                    Next

                    Return dtEvents

                ' The banner text is the service's description plus a fixed suffix.
                Case 10

                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")

                    ' When ReAuthenticate returns True the whole call repeats with the same
                    ' arguments and a fresh HandleConnection and LastMsg; if it answers 10 again,
                    ' the recursion continues. When ReAuthenticate returns False, control falls
                    ' through to the Return Nothing after the Select.
                    If ReAuthenticate() Then
                        Return GetEventsReport1(DateTimeStart, DateTimeEnd, RepositoriesList)
                    End If

                Case Else

                    ' This is a modal dialog, so the caller is blocked until the user dismisses
                    ' it.
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing

            End Select

            ' Reached only from the code 10 branch after ReAuthenticate fails.
            Return Nothing

        Catch ex As FaultException

            ' FaultException must come before CommunicationException because it derives from it.
            ' All three network-related handlers do the same thing and, having no Return, give the
            ' function's default value of Nothing.
            HandleConnection(True)

        Catch ex As TimeoutException

            HandleConnection(True)

        Catch ex As ServiceModel.CommunicationException

            HandleConnection(True)

        Catch ex As Exception

            ' Catches everything else, including cast failures while copying row fields, and
            ' reports it through ShowErrorWindow; the function then returns Nothing.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

        End Try


    End Function


    ''' <summary>
    ''' Same flow and row mapping as GetEventsReport1, with EventsList forwarded to the service as
    ''' an extra filter.
    ''' </summary>
    Public Function GetEventsReport2(DateTimeStart As String, DateTimeEnd As String, RepositoriesList As String, EventsList As String) As DSHelios.EventsDataTable

        Try

            HandleConnection(False)

            ' Blocks on WaitOne exactly as in GetEventsReport1; EventsList is passed between the
            ' repositories filter and the callback argument.
            Dim bgwIARE = HWS.BeginhwsGetEventsReport2(SClass.SessionID, DateTimeStart, DateTimeEnd, RepositoriesList, EventsList, Nothing, Nothing)
            bgwIARE.AsyncWaitHandle.WaitOne()
            Dim ri As ValleVik.HeliosWCF.ReturnInfo = HWS.EndhwsGetEventsReport2(bgwIARE)

            LastMsg = Date.Now

            Select Case ri.ID

                Case 0

                    Dim dt As DataTable = ri.DataSet.Tables(0)

                    Dim dtEvents As New DSHelios.EventsDataTable
                    Dim drEvents As DSHelios.EventsRow
                    For Each dr As DataRow In dt.Rows

                        drEvents = dtEvents.NewEventsRow

                        drEvents.UnitID = dr("UnitID")
                        drEvents.RepositoryID = dr("RepositoryID")
                        drEvents.Repository = dr("Repository")
                        drEvents.MsgSource = dr("MsgSource")
                        drEvents.MsgType = dr("MsgType")
                        drEvents.MsgID = dr("MsgID")
                        drEvents.ReceivedDate = dr("ReceivedDate")
                        drEvents.GPSDate = dr("GPSDate")
                        drEvents.EventID = dr("EventID")
                        drEvents.Event_ = dr("Event")
                        drEvents.SeverityID = dr("SeverityID")
                        drEvents.Severity = dr("Severity")

                        ' The MsgSource test again limits position and odometer fields to "UNIT"
                        ' rows.
                        If drEvents.MsgSource = "UNIT" Then
                            drEvents.GPSStatus = dr("GPSStatus")
                            drEvents.Latitude = dr("Latitude")
                            drEvents.Longitude = dr("Longitude")
                            drEvents.Heading = dr("Heading")
                            drEvents.Speed = dr("Speed")

                            drEvents.Ignition = dr("Ignition")

                            drEvents.Odometer = dr("Odometer")
                            drEvents.Odometer2 = dr("Odometer2")

                            drEvents.Address = dr("Address")
                        End If

                        drEvents.Parameters = dr("Parameters")

                        drEvents.NwkStatusID = dr("NwkStatusID")
                        drEvents.NwkStatus = dr("NwkStatus")

                        drEvents.MsgStatusID = dr("MsgStatusID")
                        drEvents.MsgStatus = dr("MsgStatus")

                        ' Without a ReadDate, ReadUser is set to an empty string and ReadDate
                        ' stays unset.
                        If Not IsDBNull(dr("ReadDate")) Then
                            drEvents.ReadDate = dr("ReadDate")
                            drEvents.ReadUser = dr("ReadUser")
                        Else
                            drEvents.ReadUser = ""
                        End If

                        dtEvents.Rows.Add(drEvents)
                    Next

                    Return dtEvents

                Case 10

                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")

                    If ReAuthenticate() Then
                        ' The retry forwards all four filters unchanged.
                        Return GetEventsReport2(DateTimeStart, DateTimeEnd, RepositoriesList, EventsList)
                    End If

                Case Else

                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing

            End Select

            Return Nothing

        Catch ex As FaultException

            HandleConnection(True)

        Catch ex As TimeoutException

            HandleConnection(True)

        Catch ex As ServiceModel.CommunicationException

            HandleConnection(True)

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

        End Try


    End Function

    ''' <summary>
    ''' Same flow as GetEventsReport2, with SeveritiesList added as a third filter list.
    ''' </summary>
    Public Function GetEventsReport3(DateTimeStart As String, DateTimeEnd As String, RepositoriesList As String, EventsList As String, SeveritiesList As String) As DSHelios.EventsDataTable

        Try

            HandleConnection(False)

            ' SeveritiesList follows EventsList, just before the callback and state arguments.
            Dim bgwIARE = HWS.BeginhwsGetEventsReport3(SClass.SessionID, DateTimeStart, DateTimeEnd, RepositoriesList, EventsList, SeveritiesList, Nothing, Nothing)
            bgwIARE.AsyncWaitHandle.WaitOne()
            Dim ri As ValleVik.HeliosWCF.ReturnInfo = HWS.EndhwsGetEventsReport3(bgwIARE)

            LastMsg = Date.Now

            Select Case ri.ID

                Case 0

                    Dim dt As DataTable = ri.DataSet.Tables(0)

                    Dim dtEvents As New DSHelios.EventsDataTable
                    Dim drEvents As DSHelios.EventsRow
                    For Each dr As DataRow In dt.Rows

                        drEvents = dtEvents.NewEventsRow

                        drEvents.UnitID = dr("UnitID")
                        drEvents.RepositoryID = dr("RepositoryID")
                        drEvents.Repository = dr("Repository")
                        drEvents.MsgSource = dr("MsgSource")
                        drEvents.MsgType = dr("MsgType")
                        drEvents.MsgID = dr("MsgID")
                        drEvents.ReceivedDate = dr("ReceivedDate")
                        drEvents.GPSDate = dr("GPSDate")
                        drEvents.EventID = dr("EventID")
                        drEvents.Event_ = dr("Event")
                        drEvents.SeverityID = dr("SeverityID")
                        drEvents.Severity = dr("Severity")

                        If drEvents.MsgSource = "UNIT" Then
                            drEvents.GPSStatus = dr("GPSStatus")
                            drEvents.Latitude = dr("Latitude")
                            drEvents.Longitude = dr("Longitude")
                            drEvents.Heading = dr("Heading")
                            drEvents.Speed = dr("Speed")

                            drEvents.Ignition = dr("Ignition")

                            drEvents.Odometer = dr("Odometer")
                            drEvents.Odometer2 = dr("Odometer2")

                            drEvents.Address = dr("Address")
                        End If

                        drEvents.Parameters = dr("Parameters")

                        drEvents.NwkStatusID = dr("NwkStatusID")
                        drEvents.NwkStatus = dr("NwkStatus")

                        drEvents.MsgStatusID = dr("MsgStatusID")
                        drEvents.MsgStatus = dr("MsgStatus")

                        If Not IsDBNull(dr("ReadDate")) Then
                            drEvents.ReadDate = dr("ReadDate")
                            drEvents.ReadUser = dr("ReadUser")
                        Else
                            drEvents.ReadUser = ""
                        End If

                        dtEvents.Rows.Add(drEvents)
                    Next

                    Return dtEvents

                Case 10

                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")

                    If ReAuthenticate() Then
                        ' The retry passes all five arguments back unchanged, so reauthentication
                        ' does not alter the requested filters.
                        Return GetEventsReport3(DateTimeStart, DateTimeEnd, RepositoriesList, EventsList, SeveritiesList)
                    End If

                Case Else

                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing

            End Select

            Return Nothing

        Catch ex As FaultException

            HandleConnection(True)

        Catch ex As TimeoutException

            HandleConnection(True)

        Catch ex As ServiceModel.CommunicationException

            HandleConnection(True)

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

        End Try


    End Function


    ''' <summary>
    ''' Takes no arguments: the query key is the LMseID field, which this function both reads and
    ''' updates, so successive calls depend on the value left by the previous one.
    ''' </summary>
    Public Function GetCommandsByMsgID() As DSHelios.CommandsDataTable

        Try

            HandleConnection(False)

            Dim ri As ValleVik.HeliosWCF.ReturnInfo

            ' Unlike the report functions, this uses the plain synchronous operation rather than a
            ' Begin/End pair. LMseID is sent as a string.
            ri = HWS.hwsGetCommandsByMsgID(SClass.SessionID, CStr(LMseID))

            LastMsg = Date.Now

            Select Case ri.ID

                Case 0

                    Dim dt As DataTable = ri.DataSet.Tables(0)

                    Dim dtCmds As New DSHelios.CommandsDataTable
                    Dim drCmds As DSHelios.CommandsRow
                    For Each dr As DataRow In dt.Rows

                        drCmds = dtCmds.NewCommandsRow

                        ' Date columns that may be DBNull are copied only when present and
                        ' otherwise stay unset. Command, MsgID, SendTries, SentUser and the other
                        ' fields are copied without that check.
                        If Not IsDBNull(dr("CancelledDate")) Then drCmds.CancelledDate = dr("CancelledDate")
                        drCmds.Command = dr("Command")
                        drCmds.CommandID = dr("CommandID")
                        If Not IsDBNull(dr("CreatedDate")) Then drCmds.CreatedDate = dr("CreatedDate")

                        If Not IsDBNull(dr("Expires")) Then drCmds.Expires = dr("Expires")
                        drCmds.MsgID = dr("MsgID")
                        drCmds.MsgSource = dr("MsgSource")
                        drCmds.MsgStatus = dr("MsgStatus")
                        drCmds.MsgStatusID = dr("MsgStatusID")
                        drCmds.MsgType = dr("MsgType")
                        drCmds.Parameters = dr("Parameters")

                        If Not IsDBNull(dr("ReadDate")) Then drCmds.ReadDate = dr("ReadDate")
                        If Not IsDBNull(dr("ReceivedDate")) Then drCmds.ReceivedDate = dr("ReceivedDate")
                        If Not IsDBNull(dr("ScheduledDate")) Then drCmds.ScheduledDate = dr("ScheduledDate")

                        drCmds.SendTries = dr("SendTries")
                        If Not IsDBNull(dr("SentDate")) Then drCmds.SentDate = dr("SentDate")
                        drCmds.SentUser = dr("SentUser")
                        drCmds.RepositoryID = dr("RepositoryID")
                        drCmds.Repository = dr("Repository")
                        drCmds.UnitID = dr("UnitID")

                        dtCmds.Rows.Add(drCmds)
                        ' LMseID is overwritten for every row, so after the loop it holds the
                        ' MsgID of the last row returned. For example, rows with MsgID 101, 102
                        ' and 105 leave LMseID at 105 for the next call. With no rows, LMseID is
                        ' unchanged.
                        LMseID = drCmds.MsgID

                        ' The event fires after the row has been added to dtCmds and after LMseID
                        ' has been advanced, so a handler already sees the updated value. If a
                        ' later row fails to convert, the handlers have already received the
                        ' earlier rows.
                        RaiseEvent NewCommandReceived(drCmds)

                    Next

                    Return dtCmds

                Case 10

                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")

                    If ReAuthenticate() Then
                        ' No rows were processed on this path, so the retry sends the same LMseID
                        ' as before.
                        Return GetCommandsByMsgID()
                    End If

                Case Else

                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing

            End Select

            ' Reached only when reauthentication fails; LMseID then keeps its previous value.
            Return Nothing

        Catch ex As FaultException

            ' Returns Nothing after HandleConnection(True). Rows already processed before the
            ' exception keep their LMseID update, so the next call starts from there.
            HandleConnection(True)

        Catch ex As TimeoutException

            HandleConnection(True)

        Catch ex As ServiceModel.CommunicationException

            HandleConnection(True)

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

        End Try


    End Function


#End Region

End Class
