' Wraps four reads from the Helios web service and copies each reply into a typed DSHelios table.
' Every method follows the same path: call HandleConnection(False), start the Begin call with
' SClass.SessionID, block until it completes, stamp LastMsg, then branch on ReturnInfo.ID, where 0
' means data, 10 means reauthenticate and retry, and any other code shows a message box and
' returns Nothing. Fault, timeout and communication exceptions go to HandleConnection(True);
' anything else goes to ShowErrorWindow. GetEventsByMsgID also reads and advances the shared
' LMsrID and raises NewEventReceived, so repeated calls return only events newer than the last one
' copied.
Imports ValleVik.HeliosWCF
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Math

Partial Public Class DataClass

#Region "Events"
#End Region

    ''' <summary>
    ''' Fetches the short tracking grid. Only RepositoryID is copied unconditionally; every other
    ''' column is copied only when it is not DBNull, so a null in the service table leaves that
    ''' typed column unset instead of failing the conversion.
    ''' </summary>
    Public Function GetShortTrackingGrid() As DSHelios.ShortTrackingGridDataTable
        Try
            HandleConnection(False)

            'Executa a leitura dos eventos
            Dim _dt As DataTable = Nothing
            ' The Begin call gets no callback and no state, and the WaitOne below blocks the
            ' calling thread until the reply arrives, so the method behaves synchronously. The End
            ' call must follow the wait: it yields the ReturnInfo or rethrows any service or
            ' transport exception inside this Try.
            Dim asyncResult = HWS.BeginhwsGetTrackingGridShort(SClass.SessionID, Nothing, Nothing)
            asyncResult.AsyncWaitHandle.WaitOne()
            Dim _RType As ReturnInfo = HWS.EndhwsGetTrackingGridShort(asyncResult)
            ' LastMsg is refreshed on any reply, including error codes, before ID is inspected.
            LastMsg = System.DateTime.Now
            Select Case _RType.ID
                Case 0
                    ' Only the first table of the returned DataSet is read.
                    _dt = _RType.DataSet.Tables(0)
                    Dim _DSAux As New DSHelios.ShortTrackingGridDataTable
                    Dim _row As DSHelios.ShortTrackingGridRow
                    For Each row As DataRow In _dt.Rows
                        _row = _DSAux.NewShortTrackingGridRow
                        ' Copied without a DBNull check, so a null RepositoryID fails the copy and
                        ' ends in the general Catch, which returns Nothing.
                        _row.RepositoryID = row.Item("RepositoryID")
                        If Not IsDBNull(row.Item("MsgID")) Then
                            _row.MsgID = row.Item("MsgID")
                        End If
                        If Not IsDBNull(row.Item("GPSDate")) Then
                            _row.GPSDate = row.Item("GPSDate")
                        End If
                        If Not IsDBNull(row.Item("GPSStatus")) Then
                            _row.GPSStatus = row.Item("GPSStatus")
                        End If
                        If Not IsDBNull(row.Item("Latitude")) Then
                            _row.Latitude = row.Item("Latitude")
                        End If
                        If Not IsDBNull(row.Item("Longitude")) Then
                            _row.Longitude = row.Item("Longitude")
                        End If
                        If Not IsDBNull(row.Item("Heading")) Then
                            _row.Heading = row.Item("Heading")
                        End If
                        If Not IsDBNull(row.Item("Speed")) Then
                            _row.Speed = row.Item("Speed")
                        End If
                        If Not IsDBNull(row.Item("Address")) Then
                            _row.Address = row.Item("Address")
                        End If
                        _DSAux.Rows.Add(_row)
                    Next
                    Return _DSAux
                ' ReAuthenticate runs and, if it returns True, the method calls itself, so the new
                ' session is used. If it returns False, Exit Function returns Nothing. No counter
                ' limits how often this retry can repeat.
                Case 10 'trabalhar aqui para reautenticar
                    RaiseEvent ShowSystemPanel(_RType.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetShortTrackingGrid()
                    End If
                    Exit Function
                Case Else
                    ' For example, ID 5 with Description "X" shows "Erro#: 5", a line break, then
                    ' "Descrição: X", and the caller receives Nothing.
                    MessageBox.Show("Erro#: " & _RType.ID.ToString & vbNewLine & "Descrição: " & _RType.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch _fault As FaultException
            'Falha
            HandleConnection(True)
            Return Nothing
        Catch _timeoutfault As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch _commnunicationfault As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Asks for events within Radius around a point between two dates. The date strings are passed
    ''' to the service unchanged, and the coordinates are sent as text.
    ''' </summary>
    Public Function GetEventsByCoordinates(ByVal DateTimeStart As String,
                ByVal DateTimeEnd As String, ByVal Latitude As Single, ByVal Longitude As Single,
                ByVal Radius As Integer) As DSHelios.EventsDataTable

        Try
            HandleConnection(False)

            'Longitudes e Latitudes estão sendo gravadas no banco com ponto "." por isso temos que forçar
            'o webservice a gravar com a mesma formatação, forçando a enviar com Cultura "en-US"
            Dim _LatString As String = Latitude.ToString(SClass.CultureInfo)
            ' With a culture that uses a comma separator, -23.5 would become "-23,5"; formatting
            ' through SClass.CultureInfo keeps the dot.
            Dim _LongString As String = Longitude.ToString(SClass.CultureInfo)

            'Executa a leitura dos eventos
            Dim _dt As DataTable = Nothing
            ' Argument order is session, start, end, latitude, longitude, radius. The two trailing
            ' Nothing values are the callback and state.
            Dim asyncResult = HWS.BeginhwsGetEventsByCoordinates(SClass.SessionID, DateTimeStart, DateTimeEnd, _LatString, _LongString, Radius, Nothing, Nothing)
            asyncResult.AsyncWaitHandle.WaitOne()
            Dim _RType As ReturnInfo = HWS.EndhwsGetEventsByCoordinates(asyncResult)
            LastMsg = System.DateTime.Now
            Select Case _RType.ID
                Case 0
                    _dt = _RType.DataSet.Tables(0)
                    Dim _DSAux As New DSHelios.EventsDataTable
                    Dim _row As DSHelios.EventsRow
                    For Each row As DataRow In _dt.Rows
                        _row = _DSAux.NewEventsRow
                        ' These columns are copied without DBNull checks, so a null in any of them
                        ' makes the whole call fail through the general Catch and return Nothing.
                        _row.UnitID = row.Item("UnitID")
                        _row.RepositoryID = row.Item("RepositoryID")
                        _row.Repository = row.Item("Repository")
                        _row.MsgSource = row.Item("MsgSource")
                        _row.MsgType = row.Item("MsgType")
                        _row.MsgID = row.Item("MsgID")

                        _row.ReceivedDate = row.Item("ReceivedDate")

                        _row.GPSDate = row.Item("GPSDate")

                        _row.EventID = row.Item("EventID")
                        _row.Event_ = row.Item("Event")
                        _row.SeverityID = row.Item("SeverityID")
                        _row.Severity = row.Item("Severity")

                        ' Position, ignition, odometer and address are copied only when MsgSource
                        ' equals "UNIT". For every other source these typed columns stay unset,
                        ' even if the service sent values.
                        If _row.MsgSource = "UNIT" Then
                            _row.GPSStatus = row.Item("GPSStatus")
                            _row.Latitude = row.Item("Latitude")
                            _row.Longitude = row.Item("Longitude")
                            _row.Heading = row.Item("Heading")
                            _row.Speed = row.Item("Speed")
                            _row.Ignition = row.Item("Ignition")
                            _row.Odometer = row.Item("Odometer")
                            _row.Odometer2 = row.Item("Odometer2")
                            _row.Address = row.Item("Address")
                        End If

                        _row.Parameters = row.Item("Parameters")
                        _row.NwkStatusID = row.Item("NwkStatusID")
                        _row.NwkStatus = row.Item("NwkStatus")
                        _row.MsgStatusID = row.Item("MsgStatusID")
                        _row.MsgStatus = row.Item("MsgStatus")
                        ' ReadUser is read only when ReadDate is present. When ReadDate is null,
                        ' ReadDate stays unset and ReadUser becomes an empty string, so ReadUser
                        ' is never left null.
                        If Not IsDBNull(row.Item(("ReadDate"))) Then
                            _row.ReadDate = row.Item("ReadDate")
                            _row.ReadUser = row.Item("ReadUser")
                        Else
                            _row.ReadUser = ""
                        End If

                        _DSAux.Rows.Add(_row)

                    Next
                    Return _DSAux
                Case 10 'trabalhar aqui para reautenticar
                    RaiseEvent ShowSystemPanel(_RType.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' The retry passes the original arguments again, so the coordinates are
                        ' reformatted with SClass.CultureInfo.
                        Return GetEventsByCoordinates(DateTimeStart, DateTimeEnd, Latitude, Longitude, Radius)
                    End If
                    Exit Function
                Case Else
                    MessageBox.Show("Erro#: " & _RType.ID.ToString & vbNewLine & "Descrição: " & _RType.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch _fault As FaultException
            'Falha
            HandleConnection(True)
            Return Nothing
        Catch _timeoutfault As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch _commnunicationfault As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Polls for new events using LMsrID as the high-water mark. Each copied row advances LMsrID
    ''' and raises NewEventReceived immediately, so handlers see events one by one before the full
    ''' table is returned. If the copy fails partway, rows already processed have advanced LMsrID
    ''' and raised their events, but the method still returns Nothing.
    ''' </summary>
    Public Function GetEventsByMsgID() As DSHelios.EventsDataTable
        'Como único parâmetro usar o último MsgID recebido.
        'Recebo todos os eventos que possuam um ID maior que o último recebido enviado como parâmetro

        Dim tableDummy As DataTable
        ' Created outside the Try. On the reauthentication or error paths it is discarded and the
        ' recursive call builds its own.
        Dim resultDT As New DSHelios.EventsDataTable

        Try
            HandleConnection(False)

            'Executa a leitura dos eventos
            Dim asyncResult = HWS.BeginhwsGetEventsByMsgID(SClass.SessionID, LMsrID, Nothing, Nothing)
            ' Blocks until the service replies, as in the other methods; the End call below must
            ' come after the wait.
            asyncResult.AsyncWaitHandle.WaitOne()
            Dim _RType As ReturnInfo = HWS.EndhwsGetEventsByMsgID(asyncResult)

            ' Updated before the ID check, so even a reauthentication or error reply refreshes
            ' LMsrID's companion timestamp LastMsg.
            LastMsg = System.DateTime.Now

            Select Case _RType.ID
                Case 0

                    ' Only the first table is read. An empty table leaves LMsrID unchanged and
                    ' returns an empty resultDT rather than Nothing.
                    tableDummy = _RType.DataSet.Tables(0)

                    Dim rowResultDT As DSHelios.EventsRow

                    For Each dataRow As DataRow In tableDummy.Rows

                        rowResultDT = resultDT.NewEventsRow
                        rowResultDT.UnitID = dataRow("UnitID")
                        rowResultDT.RepositoryID = dataRow("RepositoryID")
                        rowResultDT.Repository = dataRow("Repository")
                        rowResultDT.MsgSource = dataRow("MsgSource")
                        rowResultDT.MsgType = dataRow("MsgType")
                        rowResultDT.MsgID = dataRow("MsgID")

                        rowResultDT.ReceivedDate = dataRow("ReceivedDate")
                        rowResultDT.GPSDate = dataRow("GPSDate")

                        rowResultDT.EventID = dataRow("EventID")
                        rowResultDT.Event_ = dataRow("Event")
                        rowResultDT.SeverityID = dataRow("SeverityID")
                        rowResultDT.Severity = dataRow("Severity")
                        ' As in GetEventsByCoordinates, location fields are filled only for "UNIT"
                        ' messages.
                        If rowResultDT.MsgSource = "UNIT" Then
                            rowResultDT.GPSStatus = dataRow("GPSStatus")
                            rowResultDT.Latitude = dataRow("Latitude")
                            rowResultDT.Longitude = dataRow("Longitude")
                            rowResultDT.Heading = dataRow("Heading")
                            rowResultDT.Speed = dataRow("Speed")
                            rowResultDT.Ignition = dataRow("Ignition")
                            rowResultDT.Odometer = dataRow("Odometer")
                            rowResultDT.Odometer2 = dataRow("Odometer2")
                            rowResultDT.Address = dataRow("Address")
                        End If
                        rowResultDT.Parameters = dataRow("Parameters")
                        rowResultDT.NwkStatusID = dataRow("NwkStatusID")
                        rowResultDT.NwkStatus = dataRow("NwkStatus")
                        rowResultDT.MsgStatusID = dataRow("MsgStatusID")
                        rowResultDT.MsgStatus = dataRow("MsgStatus")

                        ' A null ReadDate yields an empty ReadUser and an unset ReadDate.
                        If Not IsDBNull(dataRow.Item(("ReadDate"))) Then
                            rowResultDT.ReadDate = dataRow("ReadDate")
                            rowResultDT.ReadUser = dataRow("ReadUser")
                        Else
                            rowResultDT.ReadUser = ""
                        End If

                        ' The row is added before LMsrID moves, so the marker is advanced only for
                        ' rows that reached the table.
                        resultDT.Rows.Add(rowResultDT)

                        'Aqui sim vou atualizar a variável.
                        LMsrID = rowResultDT.MsgID
                        ' Raised inside the loop, once per row, so a handler that throws
                        ' interrupts the copy and leads to the general Catch.
                        RaiseEvent NewEventReceived(rowResultDT)

                    Next

                    ' Returns the typed table built above.
                    Return (resultDT)

                Case 10 'trabalhar aqui para reautenticar

                    RaiseEvent ShowSystemPanel(_RType.Description & " Reautenticando...")

                    If ReAuthenticate() Then
                        'Executa novamente
                        Return GetEventsByMsgID()
                    End If

                    Exit Function

                Case Else
                    ' Any code other than 0 or 10 leaves LMsrID untouched, so the same events are
                    ' requested again on the next poll.
                    MessageBox.Show("Erro#: " & _RType.ID.ToString & vbNewLine & "Descrição: " & _RType.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch _fault As FaultException
            'Falha
            HandleConnection(True)
            Return Nothing
        Catch _timeoutfault As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch _commnunicationfault As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Looks up one event by its MsgID. It neither reads nor changes LMsrID and raises no
    ''' NewEventReceived event.
    ''' </summary>
    Public Function GetEventByMsgID(ByVal MsrID As Integer) As DSHelios.EventsDataTable

        Try
            HandleConnection(False)

            'Executa a leitura dos eventos
            Dim asyncResult = HWS.BeginhwsGetEventByMsgID(SClass.SessionID, MsrID, Nothing, Nothing)
            ' Waits for the reply, as in the other methods, before calling End.
            asyncResult.AsyncWaitHandle.WaitOne()
            Dim _RType As ReturnInfo = HWS.EndhwsGetEventByMsgID(asyncResult)

            LastMsg = System.DateTime.Now

            Select Case _RType.ID
                Case 0
                    Dim _dt As DataTable = _RType.DataSet.Tables(0)
                    Dim _DSAux As New DSHelios.EventsDataTable
                    Dim _row As DSHelios.EventsRow
                    ' A row is copied only when the service returns exactly one. Zero rows, or
                    ' more than one, yield an empty table, not Nothing.
                    If _dt.Rows.Count = 1 Then
                        Dim dataRow As DataRow = _dt.Rows(0)
                        _row = _DSAux.NewEventsRow
                        _row.UnitID = dataRow("UnitID")
                        _row.RepositoryID = dataRow("RepositoryID")
                        _row.Repository = dataRow("Repository")
                        _row.MsgSource = dataRow("MsgSource")
                        _row.MsgType = dataRow("MsgType")
                        _row.MsgID = dataRow("MsgID")

                        ''Usando o recebido no serviço (nao utilizar o do computador local)
                        _row.ReceivedDate = dataRow("ReceivedDate")
                        ' ''Usando o data gps (manter por enquanto)
                        _row.GPSDate = dataRow("GPSDate")

                        _row.EventID = dataRow("EventID")
                        _row.Event_ = dataRow("Event")
                        _row.SeverityID = dataRow("SeverityID")
                        _row.Severity = dataRow("Severity")
                        ' Location and odometer fields are filled only when MsgSource is "UNIT".
                        If _row.MsgSource = "UNIT" Then
                            _row.GPSStatus = dataRow("GPSStatus")
                            _row.Latitude = dataRow("Latitude")
                            _row.Longitude = dataRow("Longitude")
                            _row.Heading = dataRow("Heading")
                            _row.Speed = dataRow("Speed")
                            _row.Ignition = dataRow("Ignition")
                            _row.Odometer = dataRow("Odometer")
                            _row.Odometer2 = dataRow("Odometer2")
                            _row.Address = dataRow("Address")
                        End If
                        _row.Parameters = dataRow("Parameters")
                        _row.NwkStatusID = dataRow("NwkStatusID")
                        _row.NwkStatus = dataRow("NwkStatus")
                        _row.MsgStatusID = dataRow("MsgStatusID")
                        _row.MsgStatus = dataRow("MsgStatus")
                        ' Same rule as the other event copies: ReadUser is filled from the service
                        ' only when ReadDate is present, otherwise it is an empty string.
                        If Not IsDBNull(dataRow.Item(("ReadDate"))) Then
                            _row.ReadDate = dataRow("ReadDate")
                            _row.ReadUser = dataRow("ReadUser")
                        Else
                            _row.ReadUser = ""
                        End If
                        _DSAux.Rows.Add(_row)
                    End If
                    ' An empty table means no single match was found, while Nothing means the call
                    ' or copy failed, so callers can tell the two apart.
                    Return _DSAux
                Case 10 'trabalhar aqui para reautenticar
                    RaiseEvent ShowSystemPanel(_RType.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' Retries with the same MsrID after a successful reauthentication; if
                        ' ReAuthenticate fails, Exit Function returns Nothing.
                        Return GetEventByMsgID(MsrID)
                    End If
                    Exit Function
                Case Else
                    MessageBox.Show("Erro#: " & _RType.ID.ToString & vbNewLine & "Descrição: " & _RType.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' A message box is shown before returning Nothing, as in the other methods.
                    Return Nothing
            End Select

        Catch _fault As FaultException
            'Falha
            HandleConnection(True)
            Return Nothing
        Catch _timeoutfault As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch _commnunicationfault As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

End Class
