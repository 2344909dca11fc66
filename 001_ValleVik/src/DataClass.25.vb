' Fetches logistics schedule statistics and a per-reference schedule report from the HWS service
' and copies each result into a typed data table for the client. Every method follows the same
' path: HandleConnection(False), a service call that passes SClass.SessionID, and then a branch on
' the returned ID. A 0 maps the rows of the first returned table, and a 10 raises ShowSystemPanel,
' calls ReAuthenticate and, if that succeeds, calls the same method again with the same arguments.
' Any other ID shows a message box. Transport exceptions go to HandleConnection(True), other
' exceptions open an error window, and every failure path returns Nothing, so callers must check
' for it.
Imports System.ServiceModel
Imports ValleVik.HeliosWCF
Imports ValleVik.DSHelios

Partial Public Class DataClass

#Region "Logistics"
    ''' <summary>
    ''' Returns per-reason delay counts for the period. StartDate and EndDate reach the service
    ''' unchanged, so callers must already format them as the service expects. The first table must
    ''' have Source, ReasonID, Reason and Quantity columns. A missing column, or a DBNull in a
    ''' converted field, throws during the copy, reaches the general handler and yields Nothing.
    ''' </summary>
    Public Function GetSchedulesDelaysStatistics(ByVal StartDate As String, ByVal EndDate As String) As LogisticsScheduleDelaysStatisticsDataTable
        Try
            HandleConnection(False)

            ' The session ID is read at call time, so the recursive retry after ReAuthenticate
            ' sends whatever session value SClass holds after that call.
            Dim res As ReturnInfo = HWS.hwsGetSchedulesDelaysStatistics(SClass.SessionID, StartDate, EndDate)

            Select Case res.ID
                Case 0
                    ' Only the first table of the returned DataSet is read. If the service sends
                    ' no table, the index throws and the general handler reports it.
                    Dim DT As DataTable = res.DataSet.Tables(0)
                    Dim ResDT As New LogisticsScheduleDelaysStatisticsDataTable
                    Dim Row As LogisticsScheduleDelaysStatisticsRow
                    For Each DRow As DataRow In DT.Rows
                        Row = ResDT.NewLogisticsScheduleDelaysStatisticsRow
                        ' The English source tags become the Portuguese labels shown to the user.
                        ' Any other value leaves Source unassigned on the new row.
                        If DRow("Source") = "Arrival" Then
                            Row.Source = "Chegada"
                        ElseIf DRow("Source") = "Departure" Then
                            Row.Source = "Partida"
                        End If
                        Row.ReasonID = DRow("ReasonID")
                        Row.Reason = DRow("Reason")
                        Row.Quantity = DRow("Quantity")
                        ResDT.Rows.Add(Row)
                    Next
                    Return ResDT
                Case 10 ' Error: Session Not Found
                    ' The panel text is the service's description followed by a Portuguese note
                    ' that re-authentication is under way.
                    RaiseEvent ShowSystemPanel(res.Description + " Reautenticando...")
                    ' A successful ReAuthenticate reruns the whole method with the same arguments,
                    ' including HandleConnection(False) and a fresh service call, so another code
                    ' 10 reply after another successful ReAuthenticate recurses again. If
                    ' ReAuthenticate returns False, control leaves the Select and reaches the
                    ' final Return Nothing.
                    If ReAuthenticate() Then Return GetSchedulesDelaysStatistics(StartDate, EndDate)
                Case Else
                    ' Every status other than 0 and 10 is shown to the user with the service's
                    ' number and description. The caller gets Nothing, just as for a transport
                    ' failure.
                    MessageBox.Show("Erro#: " + res.ID.ToString + ControlChars.NewLine + "Descrição: " + res.Description, "Mensagem de erro", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex As FaultException
            ' FaultException derives from CommunicationException, so its clause must come before
            ' that one to be reached. Here all three transport clauses end the same way: they pass
            ' True to HandleConnection and return Nothing.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Everything else lands here, including conversion failures while copying rows, and is
            ' shown in an error window with both the message and the full exception text.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
        ' Reached only from the code 10 branch when ReAuthenticate returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns per-reference counts for the single arrival delay reason given by
    ''' ArrivalDelayReasonID, one typed row per service row. Status, retry and error handling match
    ''' GetSchedulesDelaysStatistics.
    ''' </summary>
    Public Function GetSchedulesArrivalDelays(ByVal ArrivalDelayReasonID As Integer, ByVal StartDate As String, ByVal EndDate As String) As LogisticsScheduleArrivalDelaysDataTable
        Try
            HandleConnection(False)

            Dim res As ReturnInfo = HWS.hwsGetSchedulesArrivalDelays(SClass.SessionID, ArrivalDelayReasonID, StartDate, EndDate)

            Select Case res.ID
                Case 0
                    Dim DT As DataTable = res.DataSet.Tables(0)
                    Dim ResDT As New LogisticsScheduleArrivalDelaysDataTable
                    Dim Row As LogisticsScheduleArrivalDelaysRow
                    For Each DRow As DataRow In DT.Rows
                        Row = ResDT.NewLogisticsScheduleArrivalDelaysRow
                        Row.ReferenceID = DRow("ReferenceID")
                        Row.Reference = DRow("Reference")
                        Row.Quantity = DRow("Quantity")
                        ResDT.Rows.Add(Row)
                    Next
                    Return ResDT
                Case 10 ' Error: Session Not Found
                    RaiseEvent ShowSystemPanel(res.Description + " Reautenticando...")
                    ' The retry keeps ArrivalDelayReasonID, so the repeated query is filtered by
                    ' the same reason.
                    If ReAuthenticate() Then Return GetSchedulesArrivalDelays(ArrivalDelayReasonID, StartDate, EndDate)
                Case Else
                    MessageBox.Show("Erro#: " + res.ID.ToString + ControlChars.NewLine + "Descrição: " + res.Description, "Mensagem de erro", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Departure counterpart of GetSchedulesArrivalDelays: it copies the same ReferenceID,
    ''' Reference and Quantity columns into its own typed table, filtered by DepartureDelayReasonID.
    ''' </summary>
    Public Function GetSchedulesDepartureDelays(ByVal DepartureDelayReasonID As Integer, ByVal StartDate As String, ByVal EndDate As String) As LogisticsScheduleDepartureDelaysDataTable
        Try
            HandleConnection(False)

            Dim res As ReturnInfo = HWS.hwsGetSchedulesDepartureDelays(SClass.SessionID, DepartureDelayReasonID, StartDate, EndDate)

            Select Case res.ID
                Case 0
                    Dim DT As DataTable = res.DataSet.Tables(0)
                    Dim ResDT As New LogisticsScheduleDepartureDelaysDataTable
                    Dim Row As LogisticsScheduleDepartureDelaysRow
                    For Each DRow As DataRow In DT.Rows
                        Row = ResDT.NewLogisticsScheduleDepartureDelaysRow
                        Row.ReferenceID = DRow("ReferenceID")
                        Row.Reference = DRow("Reference")
                        Row.Quantity = DRow("Quantity")
                        ResDT.Rows.Add(Row)
                    Next
                    Return ResDT
                Case 10 ' Error: Session Not Found
                    RaiseEvent ShowSystemPanel(res.Description + " Reautenticando...")
                    ' The retry repeats the query with the same reason ID and date strings.
                    If ReAuthenticate() Then Return GetSchedulesDepartureDelays(DepartureDelayReasonID, StartDate, EndDate)
                Case Else
                    MessageBox.Show("Erro#: " + res.ID.ToString + ControlChars.NewLine + "Descrição: " + res.Description, "Mensagem de erro", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns one row per reference with on-time, late, pending and cancelled counts for arrivals
    ''' and departures. All eight columns are copied as they arrive, with no label translation and
    ''' no DBNull check.
    ''' </summary>
    Public Function GetSchedulesReferencesStatistics(ByVal StartDate As String, ByVal EndDate As String) As LogisticsScheduleReferencesStatisticsDataTable
        Try
            HandleConnection(False)

            Dim res As ReturnInfo = HWS.hwsGetSchedulesReferencesStatistics(SClass.SessionID, StartDate, EndDate)

            Select Case res.ID
                Case 0
                    Dim DT As DataTable = res.DataSet.Tables(0)
                    Dim ResDT As New LogisticsScheduleReferencesStatisticsDataTable
                    Dim Row As LogisticsScheduleReferencesStatisticsRow
                    For Each DRow As DataRow In DT.Rows
                        Row = ResDT.NewLogisticsScheduleReferencesStatisticsRow
                        Row.ReferenceID = DRow("ReferenceID")
                        Row.Reference = DRow("Reference")
                        Row.ArrivalOnTime = DRow("ArrivalOnTime")
                        Row.ArrivalLate = DRow("ArrivalLate")
                        Row.DepartureOnTime = DRow("DepartureOnTime")
                        Row.DepartureLate = DRow("DepartureLate")
                        Row.Pending = DRow("Pending")
                        Row.Cancelled = DRow("Cancelled")
                        ResDT.Rows.Add(Row)
                    Next
                    Return ResDT
                Case 10 ' Error: Session Not Found
                    RaiseEvent ShowSystemPanel(res.Description + " Reautenticando...")
                    If ReAuthenticate() Then Return GetSchedulesReferencesStatistics(StartDate, EndDate)
                Case Else
                    MessageBox.Show("Erro#: " + res.ID.ToString + ControlChars.NewLine + "Descrição: " + res.Description, "Mensagem de erro", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same as GetSchedulesReferencesStatistics, except that RoutesList also goes to the service
    ''' unchanged. It fills the same table type, so one consumer can display either result.
    ''' </summary>
    Public Function GetSchedulesReferencesStatistics2(ByVal StartDate As String, ByVal EndDate As String, ByVal RoutesList As String) As LogisticsScheduleReferencesStatisticsDataTable
        Try
            HandleConnection(False)

            Dim res As ReturnInfo = HWS.hwsGetSchedulesReferencesStatistics2(SClass.SessionID, StartDate, EndDate, RoutesList)

            Select Case res.ID
                Case 0
                    Dim DT As DataTable = res.DataSet.Tables(0)
                    Dim ResDT As New LogisticsScheduleReferencesStatisticsDataTable
                    Dim Row As LogisticsScheduleReferencesStatisticsRow
                    For Each DRow As DataRow In DT.Rows
                        Row = ResDT.NewLogisticsScheduleReferencesStatisticsRow
                        Row.ReferenceID = DRow("ReferenceID")
                        Row.Reference = DRow("Reference")
                        Row.ArrivalOnTime = DRow("ArrivalOnTime")
                        Row.ArrivalLate = DRow("ArrivalLate")
                        Row.DepartureOnTime = DRow("DepartureOnTime")
                        Row.DepartureLate = DRow("DepartureLate")
                        Row.Pending = DRow("Pending")
                        Row.Cancelled = DRow("Cancelled")
                        ResDT.Rows.Add(Row)
                    Next
                    Return ResDT
                Case 10 ' Error: Session Not Found
                    RaiseEvent ShowSystemPanel(res.Description + " Reautenticando...")
                    ' RoutesList is carried into the retry along with the dates.
                    If ReAuthenticate() Then Return GetSchedulesReferencesStatistics2(StartDate, EndDate, RoutesList)
                Case Else
                    MessageBox.Show("Erro#: " + res.ID.ToString + ControlChars.NewLine + "Descrição: " + res.Description, "Mensagem de erro", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns per-reason delay counts for one reference. The row mapping, including the Arrival
    ''' and Departure label translation, matches GetSchedulesDelaysStatistics.
    ''' </summary>
    Public Function GetSchedulesReferenceDelaysStatistics(ByVal ReferenceID As Integer, ByVal StartDate As String, ByVal EndDate As String) As LogisticsScheduleReferenceDelaysStatisticsDataTable
        Try
            HandleConnection(False)

            Dim res As ReturnInfo = HWS.hwsGetSchedulesReferenceDelaysStatistics(SClass.SessionID, ReferenceID, StartDate, EndDate)

            Select Case res.ID
                Case 0
                    Dim DT As DataTable = res.DataSet.Tables(0)
                    Dim ResDT As New LogisticsScheduleReferenceDelaysStatisticsDataTable
                    Dim Row As LogisticsScheduleReferenceDelaysStatisticsRow
                    For Each DRow As DataRow In DT.Rows
                        Row = ResDT.NewLogisticsScheduleReferenceDelaysStatisticsRow
                        ' As there, any Source value other than Arrival or Departure leaves the
                        ' column unassigned.
                        If DRow("Source") = "Arrival" Then
                            Row.Source = "Chegada"
                        ElseIf DRow("Source") = "Departure" Then
                            Row.Source = "Partida"
                        End If
                        Row.ReasonID = DRow("ReasonID")
                        Row.Reason = DRow("Reason")
                        Row.Quantity = DRow("Quantity")
                        ResDT.Rows.Add(Row)
                    Next
                    Return ResDT
                Case 10 ' Error: Session Not Found
                    RaiseEvent ShowSystemPanel(res.Description + " Reautenticando...")
                    If ReAuthenticate() Then Return GetSchedulesReferenceDelaysStatistics(ReferenceID, StartDate, EndDate)
                Case Else
                    MessageBox.Show("Erro#: " + res.ID.ToString + ControlChars.NewLine + "Descrição: " + res.Description, "Mensagem de erro", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unlike the other methods, this one takes Date values and formats them itself, so the retry
    ''' after re-authentication formats the original dates again.
    ''' </summary>
    Public Function GetSchedulesReferenceReport(ByVal ReferenceID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As SchedulesReferenceReportDataTable
        Try
            HandleConnection(False)

            ' The "yyyyMMdd" pattern gives an eight-digit string with zero-padded month and day,
            ' so day 7 of month 3 ends in "0307".
            Dim sStartDate As String = StartDate.ToString("yyyyMMdd")
            Dim sEndDate As String = EndDate.ToString("yyyyMMdd")

            Dim res As ReturnInfo = HWS.hwsGetSchedulesReferenceReport(SClass.SessionID, ReferenceID, sStartDate, sEndDate)

            Select Case res.ID
                Case 0
                    Dim DT As DataTable = res.DataSet.Tables(0)
                    Dim ResDT As New SchedulesReferenceReportDataTable
                    Dim Row As SchedulesReferenceReportRow
                    For Each DRow As DataRow In DT.Rows
                        Row = ResDT.NewSchedulesReferenceReportRow

                        ' Delay reasons and their IDs are copied directly, so a DBNull in any of
                        ' these fields throws during conversion and sends the whole call to the
                        ' general handler.
                        Row.ArrivalDelayReason = DRow("ArrivalDelayReason")
                        Row.ArrivalDelayReasonID = DRow("ArrivalDelayReasonID")
                        Row.DepartureDelayReason = DRow("DepartureDelayReason")
                        Row.DepartureDelayReasonID = DRow("DepartureDelayReasonID")
                        ' The fixed times go to the converters without a DBNull check, so each
                        ' service row must carry them.
                        Row.FixedArrivalTime = ConvertScheduleDateTime(DRow("FixedArrivalTime"))
                        Row.FixedDepartureTime = ConvertScheduleDateTime(DRow("FixedDepartureTime"))
                        Row.FixedStoppedTime = ConvertMinToHourMin(DRow("FixedStoppedTime"))
                        ' Real arrival, departure and stopped times are converted only when
                        ' present. Otherwise those columns are left unset, and rows without real
                        ' times are still added.
                        If Not IsDBNull(DRow("RealArrivalTime")) Then Row.RealArrivalTime = ConvertScheduleDateTime(DRow("RealArrivalTime"))
                        If Not IsDBNull(DRow("RealDepartureTime")) Then Row.RealDepartureTime = ConvertScheduleDateTime(DRow("RealDepartureTime"))
                        If Not IsDBNull(DRow("RealStoppedTime")) Then Row.RealStoppedTime = ConvertMinToHourMin(DRow("RealStoppedTime"))
                        Row.Route = DRow("Route")
                        Row.RouteID = DRow("RouteID")
                        Row.Sequence = DRow("Sequence")
                        ' The Date column goes through ConvertToUTC rather than
                        ' ConvertScheduleDateTime, which handles the arrival and departure times.
                        Row.Date = ConvertToUTC(DRow("Date"))

                        ResDT.Rows.Add(Row)
                    Next
                    Return ResDT
                Case 10 ' Error: Session Not Found
                    RaiseEvent ShowSystemPanel(res.Description + " Reautenticando...")
                    If ReAuthenticate() Then Return GetSchedulesReferenceReport(ReferenceID, StartDate, EndDate)
                Case Else
                    MessageBox.Show("Erro#: " + res.ID.ToString + ControlChars.NewLine + "Descrição: " + res.Description, "Mensagem de erro", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
        Return Nothing
    End Function
#End Region


End Class
