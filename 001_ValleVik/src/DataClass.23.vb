' Fetches report and schedule data from the HWS service for the current session and copies each
' returned DataTable, column by column, into typed DSHelios or DSTimeLine tables. Every method
' follows the same sequence: it calls HandleConnection(False), sends the request with
' SClass.SessionID, and branches on ReturnInfo.ID. ID 0 copies the rows. ID 10 raises
' ShowSystemPanel, tries ReAuthenticate and calls the same method again with the same arguments.
' Any other ID shows a message box and returns Nothing. Fault, timeout and communication
' exceptions call HandleConnection(True), and all other exceptions open the error window; in each
' of these cases the caller receives Nothing.
Imports System.ServiceModel
Imports DevExpress.Utils.Menu
Imports ValleVik.HeliosWCF
Imports System.Runtime.CompilerServices
Imports System.Net.Mail
Imports System.Data.Common
Imports ValleVik.ModMain
Imports DevExpress.Utils.Extensions
Imports System.Device.Location

Partial Public Class DataClass

    ''' <summary>
    ''' Funcao que retorna a distancia percorrida do mapa
    ''' 
    '''   hws_LogisticsTraveledDistanceReport.srf
    '''   hws_SetProperty.srf
    '''   hws_GeoEntryPoints_Report.srf
    '''   hws_Output.srf
    '''   
    '''   Validation : 3.8.1.XX
    '''   Commit     : 
    '''   Data	     : 2017/02/06
    ''' </summary>
    ''' <returns>DSHelios.LogisticsTraveledDistanceReportDataTable</returns>
    Public Function GetTraveledDistanceReport(ByVal StartDateTime As String, ByVal EndDateTime As String) As DSHelios.LogisticsTraveledDistanceReportDataTable
        ' The connection call, the request and the row copy all sit in one Try, so a cast failure
        ' on any column ends in the general handler instead of reaching the caller.
        Try
            ' Called with False before each request; the fault, timeout and communication handlers
            ' below call it again with True.
            HandleConnection(False)

            Dim hReturn As ReturnInfo

            ' The date strings are forwarded unchanged, so their format is whatever the service
            ' accepts; no parsing happens on this side.
            hReturn = HWS.hwsGetTraveledDistanceReport(SClass.SessionID, StartDateTime, EndDateTime)

            Select Case hReturn.ID
                ' Se a conexao retorna 0 entao continua
                ' o processamento
                Case 0
                    ' Pega a tabela do retorno da funcao
                    Dim tempTable As DataTable = hReturn.DataSet.Tables(0)
                    ' Define a estrutura de dados
                    Dim resultado As New DSHelios.LogisticsTraveledDistanceReportDataTable
                    ' Loop para popular a estrutura
                    For Each tmpRow As DataRow In tempTable.Rows
                        ' Only the first table of the returned DataSet is read; if it has no rows,
                        ' an empty typed table is returned, not Nothing.
                        Dim row As DSHelios.LogisticsTraveledDistanceReportRow = resultado.NewLogisticsTraveledDistanceReportRow
                        ' Carrega os dados na estrutura
                        '   Tabela retornada tempTable
                        '   Estrutura Destino resultado
                        row.RepositoryID = CInt(tmpRow("RepositoryID"))
                        row.Repository = CStr(tmpRow("Repository"))
                        row.Plate = CStr(tmpRow("Plate"))
                        row.KMTotal = CDbl(tmpRow("KMTotal"))
                        ' CShort accepts -32768 to 32767 and rounds half to even, so a MaxSpeed of
                        ' 80.5 becomes 80; a value outside the range raises OverflowException,
                        ' which the general handler turns into an error window.
                        row.MaxSpeed = CShort(tmpRow("MaxSpeed"))
                        ' CInt also rounds half to even: 57.5 becomes 58 and 56.5 becomes 56. A
                        ' DBNull in any of these columns raises InvalidCastException, since none
                        ' of them is checked for null.
                        row.AvgSpeed = CInt(tmpRow("AvgSpeed"))

                        ' Adicionamos a linha a estrutura
                        resultado.Rows.Add(row)
                    Next
                    Return resultado

                Case 10
                    ' The service's description is shown with a retry notice before
                    ' reauthentication starts.
                    RaiseEvent ShowSystemPanel(hReturn.Description + " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' Reruns the whole method with the same arguments, so a second ID 10
                        ' answer passes through this branch again; if ReAuthenticate returns
                        ' False, the Select ends and the final Return Nothing is reached.
                        Return GetTraveledDistanceReport(StartDateTime, EndDateTime)
                    End If

                Case Else
                    ' Any other ID is shown in a modal message box with its number and
                    ' description, and the caller receives Nothing.
                    MessageBox.Show("Erro#: " + hReturn.ID.ToString + vbNewLine + "Descrição: " + hReturn.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select


        Catch ex As FaultException
            ' FaultException derives from CommunicationException, so this handler and the
            ' communication handler below act the same: HandleConnection(True), then Nothing.
            HandleConnection(True)
            Return Nothing
        Catch ex As System.TimeoutException
            ' TimeoutException is not a CommunicationException, so it needs its own handler to get
            ' the same treatment.
            HandleConnection(True)
            Return Nothing
        Catch ex As System.ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Every other exception, including conversion errors from the row copy, goes to the
            ' error window with its message and full text; HandleConnection is not called on this
            ' path.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

        ' Reached only when Case 10 reauthentication fails, because every other branch and handler
        ' returns earlier.
        Return Nothing
    End Function

    ''' <summary>
    ''' Funcao que retorna o tempo parado de veiculos
    ''' 
    '''   hws_GeoEntryPoints_Report.srf
    '''   hws_LogisticsStoppedTimeReport.srf
    '''   hws_SetProperty.srf
    '''   hws_Output.srf
    '''   
    '''   Validation : 3.8.1.XX
    '''   Commit     : 
    '''   Data	     : 2017/04/11
    ''' </summary>
    ''' <returns>DSHelios.LogisticsStoppedTimeReportDataTable</returns>
    Public Function GetStoppedTimeReport(ByVal RepositoryID As Integer, ByVal StartDateTime As String, ByVal EndDateTime As String) As DSHelios.LogisticsStoppedTimeReportDataTable
        Try
            HandleConnection(False)

            Dim hReturn As ReturnInfo

            ' RepositoryID is passed as its decimal text, so 15 is sent as "15".
            hReturn = HWS.hwsGetStoppedTimeReport(SClass.SessionID, CStr(RepositoryID), StartDateTime, EndDateTime)

            Select Case hReturn.ID
                ' Se a conexao retorna 0 entao continua
                ' o processamento
                Case 0
                    ' Pega a tabela do retorno da funcao
                    Dim tempTable As DataTable = hReturn.DataSet.Tables(0)
                    ' Define a estrutura de dados
                    Dim resultado As New DSHelios.LogisticsStoppedTimeReportDataTable
                    ' Loop para popular a estrutura
                    For Each tmpRow As DataRow In tempTable.Rows
                        Dim row As DSHelios.LogisticsStoppedTimeReportRow = resultado.NewLogisticsStoppedTimeReportRow
                        ' Carrega os dados na estrutura
                        '   Tabela retornada tempTable
                        '   Estrutura Destino resultado
                        row.ReferenceID = CInt(tmpRow("ReferenceID"))
                        row.Reference = CStr(tmpRow("Reference"))
                        row.ArrivalTime = CDate(tmpRow("ArrivalTime"))
                        row.DepartureTime = CDate(tmpRow("DepartureTime"))
                        ' The service value goes through CInt and is then replaced by the result
                        ' of ConvertSecToHourMinSec, so the row holds the converted value, not the
                        ' raw count.
                        row.StoppedTime = ConvertSecToHourMinSec(CInt(tmpRow("StoppedTime")))

                        ' Adicionamos a linha a estrutura
                        resultado.Rows.Add(row)
                    Next
                    Return resultado

                Case 10
                    RaiseEvent ShowSystemPanel(hReturn.Description + " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' Same retry as the other methods: the same repository and period are
                        ' requested again after a successful reauthentication.
                        Return GetStoppedTimeReport(RepositoryID, StartDateTime, EndDateTime)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " + hReturn.ID.ToString + vbNewLine + "Descrição: " + hReturn.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select


        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

        ' Reached only when reauthentication fails.
        Return Nothing
    End Function

    ''' <summary>
    ''' Funcao que retorna perfil de velocidade de um veiculo por periodo
    ''' 
    ''' Referências
    '''   hws_GeoEntryPoints_Report.srf
    '''   hws_SetProperty.srf
    '''   hws_Output.srf
    '''   
    '''   Validation : 3.8.1.55
    '''   Commit     : 
    '''   Data	     : 2017/04/20
    ''' </summary>
    ''' <returns>DSHelios.SpeedProfileDataTable</returns>
    Public Function GetSpeedProfileReport(ByVal RepositoryID As Integer, ByVal DateTimeStart As String, ByVal DateTimeEnd As String) As DSHelios.SpeedProfileDataTable
        Try
            HandleConnection(False)

            Dim hReturn As ReturnInfo

            ' Like the stopped-time report, the repository is sent as text with the period strings
            ' unchanged.
            hReturn = HWS.hwsGetSpeedProfileReport(SClass.SessionID, CStr(RepositoryID), DateTimeStart, DateTimeEnd)

            Select Case hReturn.ID
                ' Se a conexao retorna 0 entao continua
                ' o processamento
                Case 0
                    ' Pega a tabela do retorno da funcao
                    Dim tempTable As DataTable = hReturn.DataSet.Tables(0)
                    ' Define a estrutura de dados
                    Dim resultado As New DSHelios.SpeedProfileDataTable
                    ' Loop para popular a estrutura
                    For Each tmpRow As DataRow In tempTable.Rows
                        Dim row As DSHelios.SpeedProfileRow = resultado.NewSpeedProfileRow
                        ' Carrega os dados na estrutura
                        '   Tabela retornada tempTable
                        '   Estrutura Destino resultado
                        row.Speed = CShort(tmpRow("Speed"))
                        row.EventDate = CDate(tmpRow("EventDate"))
                        ' FloatEventDate is copied as a separate Double next to EventDate; nothing
                        ' here derives one from the other, and both come straight from the service
                        ' row.
                        row.FloatEventDate = CDbl(tmpRow("FloatEventDate"))

                        ' Adicionamos a linha a estrutura
                        resultado.Rows.Add(row)
                    Next
                    Return resultado

                Case 10
                    RaiseEvent ShowSystemPanel(hReturn.Description + " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' Retries with the same vehicle and period after reauthentication.
                        Return GetSpeedProfileReport(RepositoryID, DateTimeStart, DateTimeEnd)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " + hReturn.ID.ToString + vbNewLine + "Descrição: " + hReturn.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select


        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Funcao que retorna a lista de escalas a partir de uma determinada data
    ''' 
    ''' Referências
    '''   hws_GetSchedulesListByDate.srf
    '''   hws_Output.srf
    '''   
    '''   Validation : 3.8.1.55
    '''   Commit     : 
    '''   Data	     : 2017/04/20
    ''' </summary>
    ''' <returns>DSHelios.ScheduleDataTable</returns>
    Public Function GetSchedulesListByDate(ByVal Data As String) As DSHelios.ScheduleDataTable
        Try
            HandleConnection(False)

            Dim hReturn As ReturnInfo

            ' The single date string is the only filter sent besides the session.
            hReturn = HWS.hwsGetSchedulesListByDate(SClass.SessionID, Data)

            Select Case hReturn.ID
                ' Se a conexao retorna 0 entao continua
                ' o processamento
                Case 0
                    ' Pega a tabela do retorno da funcao
                    Dim tempTable As DataTable = hReturn.DataSet.Tables(0)
                    ' Define a estrutura de dados
                    Dim resultado As New DSHelios.ScheduleDataTable
                    ' Loop para popular a estrutura
                    For Each tmpRow As DataRow In tempTable.Rows
                        Dim row As DSHelios.ScheduleRow = resultado.NewScheduleRow
                        ' Carrega os dados na estrutura
                        '   Tabela retornada tempTable
                        '   Estrutura Destino resultado
                        row.ScheduleID = CInt(tmpRow("ScheduleID"))
                        ' Date is the only field here that passes through a converter; the service
                        ' value goes through ConvertToUTC before storage, so readers of this table
                        ' see the converted value.
                        row.Date = ConvertToUTC(CDate(tmpRow("Date")))
                        row.RepositoryID = CInt(tmpRow("RepositoryID"))
                        row.Repository = CStr(tmpRow("Repository"))
                        row.RouteID = CInt(tmpRow("RouteID"))
                        row.Route = CStr(tmpRow("Route"))

                        ' Adicionamos a linha a estrutura
                        resultado.Rows.Add(row)
                    Next
                    Return resultado

                Case 10
                    RaiseEvent ShowSystemPanel(hReturn.Description + " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' Retries with the same date after reauthentication; if ReAuthenticate
                        ' fails, Nothing is returned at the end.
                        Return GetSchedulesListByDate(Data)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " + hReturn.ID.ToString + vbNewLine + "Descrição: " + hReturn.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select


        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Builds a DSTimeLine from one service call: schedule headers from the first returned table
    ''' and their stop points from the second, each stored in its own table of the result.
    ''' </summary>
    Public Function GetSchedulesByDate(ByVal ScheduleDate As String) As DSTimeLine
        Try
            HandleConnection(False)

            Dim hReturn As ReturnInfo

            hReturn = HWS.hwsGetSchedulesByDate(SClass.SessionID, ScheduleDate)

            Select Case hReturn.ID
                ' Se a conexao retorna 0 entao continua
                ' o processamento
                Case 0
                    ' Pega a tabela do retorno da funcao
                    Dim ScheduleTable As DataTable = hReturn.DataSet.Tables(0)
                    ' Tables(1) is read before the row-count check, so a response with only one
                    ' table throws IndexOutOfRangeException and ends in the general handler.
                    Dim SchedulePointTable As DataTable = hReturn.DataSet.Tables(1)

                    ' Define a estrutura de dados
                    Dim resultado As New DSTimeLine

                    ' Stop points are copied only when at least one schedule came back; with no
                    ' schedules, an empty DSTimeLine is returned, not Nothing.
                    If ScheduleTable.Rows.Count > 0 Then
                        ' Loop para popular a estrutura
                        For Each tmpRow As DataRow In ScheduleTable.Rows
                            Dim Row As DSTimeLine.ScheduleRow = resultado.Schedule.NewScheduleRow
                            ' Carrega os dados na estrutura
                            '   Tabela retornada tempTable
                            '   Estrutura Destino resultado
                            Row.Length = CInt(tmpRow("Length"))
                            ' Progress and TaskNumber are not read from the service; every header
                            ' row starts with "0" in both.
                            Row.Progress = CStr(0)
                            Row.Route = CStr(tmpRow("Route"))

                            ' RouteID may be null from the service; in that case the column is
                            ' left unassigned rather than converted, since CStr of DBNull would
                            ' throw.
                            If Not IsDBNull(tmpRow("RouteID")) Then
                                Row.RouteID = CStr(tmpRow("RouteID"))
                            End If

                            Row.ScheduleID = CInt(tmpRow("ScheduleID"))
                            Row.Size = CInt(tmpRow("Size"))
                            Row.TaskNumber = "0"
                            Row.Time = CStr(tmpRow("Time"))
                            Row.Type = CStr(tmpRow("Type"))
                            Row.TypeID = CInt(tmpRow("TypeID"))
                            Row.RepositoryID = CInt(tmpRow("RepositoryID"))
                            Row.Repository = CStr(tmpRow("Repository"))

                            ' Adicionamos a linha a estrutura
                            resultado.Schedule.AddScheduleRow(Row)
                        Next

                        ' Points are added after all headers, in the order the service sends them,
                        ' and each one carries the ScheduleID read from its own service row.
                        For Each tmpRow As DataRow In SchedulePointTable.Rows
                            Dim Row As DSTimeLine.ScheduleItemRow = resultado.ScheduleItem.NewScheduleItemRow

                            ' Fixed arrival, stopped and departure times have no null check, so a
                            ' DBNull in any of them raises InvalidCastException. The real
                            ' counterparts are optional and stay unassigned when null.
                            Row.FixedArrivalTime = ConvertScheduleDateTime(CDate(tmpRow("FixedArrivalTime")))

                            If Not IsDBNull(tmpRow("RealArrivalTime")) Then
                                Row.RealArrivalTime = ConvertScheduleDateTime(CDate(tmpRow("RealArrivalTime")))
                            End If

                            ' Stopped times go through CInt and then ConvertMinToHourMin, while
                            ' arrival and departure times go through ConvertScheduleDateTime.
                            Row.FixedStoppedTime = ConvertMinToHourMin(CInt(tmpRow("FixedStoppedTime")))

                            If Not IsDBNull(tmpRow("RealStoppedTime")) Then
                                Row.RealStoppedTime = ConvertMinToHourMin(CInt(tmpRow("RealStoppedTime")))
                            End If

                            Row.FixedDepartureTime = ConvertScheduleDateTime(CDate(tmpRow("FixedDepartureTime")))

                            If Not IsDBNull(tmpRow("RealDepartureTime")) Then
                                Row.RealDepartureTime = ConvertScheduleDateTime(CDate(tmpRow("RealDepartureTime")))
                            End If

                            Row.Reference = CStr(tmpRow("Reference"))
                            Row.ReferenceID = CInt(tmpRow("ReferenceID"))
                            Row.ScheduleID = CInt(tmpRow("ScheduleID"))
                            Row.SequenceID = CInt(tmpRow("SequenceID"))
                            Row.Latitude = CDbl(tmpRow("Latitude"))
                            Row.Longitude = CDbl(tmpRow("Longitude"))
                            Row.Distance = CInt(tmpRow("Distance"))
                            Row.DrivingTime = CInt(tmpRow("DrivingTime"))
                            ' Delay reason IDs and texts are not checked for null, so every point
                            ' from the service must carry them or the whole call ends in the error
                            ' window.
                            Row.ArrivalDelayReasonID = CInt(tmpRow("ArrivalDelayReasonID"))
                            Row.ArrivalDelayReason = CStr(tmpRow("ArrivalDelayReason"))
                            Row.DepartureDelayReasonID = CInt(tmpRow("DepartureDelayReasonID"))
                            Row.DepartureDelayReason = CStr(tmpRow("DepartureDelayReason"))

                            ' Arrival and departure status always start at 0 here; among the
                            ' status fields, only SequenceStatus comes from the service.
                            Row.ArrivalStatus = 0
                            Row.DepartureStatus = 0

                            Row.SequenceStatus = CInt(tmpRow("SequenceStatus"))
                            resultado.ScheduleItem.AddScheduleItemRow(Row)
                        Next
                    End If

                    ' The DataSet is returned whether or not any schedules were found.
                    Return resultado

                Case 10
                    RaiseEvent ShowSystemPanel(hReturn.Description + " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' Requests the same date again once reauthentication succeeds.
                        Return GetSchedulesByDate(ScheduleDate)
                    End If

                Case Else
                    ' This is the same message as in the other methods, built with String.Format;
                    ' {1} inserts the line break between the number and the description.
                    MessageBox.Show(String.Format("Erro#: {0}{1}Descrição: {2}", hReturn.ID, vbNewLine, hReturn.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select


        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

        ' Reached only when Case 10 reauthentication fails.
        Return Nothing
    End Function

End Class
