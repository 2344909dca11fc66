Imports ValleVik.DSHelios

Partial Public Class DataClass

#Region "Acessos"

#Region "Horários"

    ''' <summary>
    ''' Regista um novo elemento de horário.
    ''' </summary>
    ''' <param name="ScheduleID">Identificador do horário.</param>
    ''' <param name="SequenceID">Sequência do elemento de horário.</param>
    ''' <param name="ReferenceID">Identificador da referência do elemento de horário.</param>
    ''' <param name="ArrivalTime">Hora prevista de chegada.</param>
    ''' <param name="DepartureTime">Hora prevista de partida.</param>
    ''' <param name="Distance">Distância percorrida do elemento de horário anterior.</param>
    ''' <returns>Devolve um código de erro</returns>
    ''' <remarks></remarks>
    Public Function NewScheduleItem(ScheduleID As Integer, SequenceID As Integer, ReferenceID As Integer, ArrivalTime As String,
                                    DepartureTime As String, Distance As String) As Integer
        Dim rInfo As HeliosWCF.ReturnInfo

        Try
            'Controla a conexão
            HandleConnection()
            rInfo = HWS.hwsNewScheduleItem(SClass.SessionID, ScheduleID, SequenceID, ReferenceID, ArrivalTime, DepartureTime, Distance)
            ' The time is taken before the result is checked, so it changes whatever the outcome.
            LastMsg = Date.Now

            'Analiza o resultado do acesso
            Select Case rInfo.ID
                'Espera os erros possíveis
                Case 0
                    'Não se faz nada
                    Return rInfo.ID
                Case 10
                    'Sessão expirada
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...") 'Informa do acontecido

                    If ReAuthenticate() Then Return NewScheduleItem(ScheduleID, SequenceID, ReferenceID, ArrivalTime, DepartureTime, Distance) 'Reautentica
                    Return -1
                Case Else
                    'Qualquer outro resultado
                    MessageBox.Show("Erro#: " & rInfo.ID & vbCrLf & "Descrição: " & rInfo.Description,
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Callers get 0 on success and -1 for any failure, whether a service code or
                    ' an exception.
                    Return -1
            End Select
        Catch ex As Exception
            ' In this method any exception also calls HandleConnection(True) after the error
            ' window, not only the channel failures.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            'Controla a conexão
            HandleConnection(True)

            'Devolve erro
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Apaga um horário.
    ''' </summary>
    ''' <param name="ScheduleID">Identificador do horário.</param>
    ''' <returns>Verdadeiro se tudo correr bem, falso caso contrário.</returns>
    ''' <remarks></remarks>
    Public Function DelSchedule(ScheduleID As String) As Boolean
        ' Result codes from the service: 0 is success, 10 is an expired session, and any other
        ' code is shown to the user with its number and description.
        Try
            'Controla a conexão
            HandleConnection()

            'Executa o acesso
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsDelSchedule(SClass.SessionID, ScheduleID)

            'Analiza o resultado do acesso
            Select Case rInfo.ID
                'Espera os erros possíveis
                Case 0
                    Return True
                Case 10
                    'Sessão expirada
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    ' The status panel event is raised before ReAuthenticate. RaiseEvent runs its
                    ' handlers synchronously, so the notice is shown before the new login starts.
                    If ReAuthenticate() Then
                        ' Once re-authentication succeeds, the same call is made again with the
                        ' same arguments.
                        Return DelSchedule(ScheduleID)
                    End If
                Case Else
                    'Qualquer outro resultado
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & "Descrição: " & rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' MessageBox.Show is modal, so False comes back only after the user closes the
                    ' message.
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            ' FaultException derives from CommunicationException, so its clause must stay above
            ' the CommunicationException clause, or it can never be reached.
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            'Timeout
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Here any other exception shows the error window but does not call
            ' HandleConnection(True), unlike the three channel failures above.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            'Devolve erro
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Apaga um conjunto de horários sobre um intervalo de horas.
    ''' </summary>
    ''' <param name="StartDate">Data de início.</param>
    ''' <param name="EndDate">Data de fim.</param>
    ''' <returns>Verdadeiro se tudo correr bem, falso caso contrário.</returns>
    ''' <remarks></remarks>
    Public Function DelSchedulesByDate(StartDate As Date, EndDate As Date) As Boolean
        ' StartDate and EndDate are not compared here. The pair is sent in the order given.
        Dim strStartDate As String = "", strEndDate As String = ""

        Try
            'Controla a conexão
            HandleConnection()

            'Prepara os dados
            strStartDate = StartDate.ToString("yyyyMMdd")
            strEndDate = EndDate.ToString("yyyyMMdd")

            'Executa o acesso
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsDelSchedulesByDate(SClass.SessionID, strStartDate, strEndDate)

            'Analiza o resultado do acesso
            Select Case rInfo.ID
                'Espera os erros possíveis
                Case 0
                    Return True
                Case 10
                    'Sessão expirada
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelSchedulesByDate(StartDate, EndDate)
                    End If
                Case Else
                    'Qualquer outro resultado
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & "Descrição: " & rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            'Timeout
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            'Devolve erro
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Apaga um conjunto de horários sobre um repositório e um intervalo de horas.
    ''' </summary>
    ''' <param name="RepositoryID">Identificador do repositório.</param>
    ''' <param name="StartDate">Data de início.</param>
    ''' <param name="EndDate">Data de fim.</param>
    ''' <returns>Verdadeiro se tudo correr bem, falso caso contrário.</returns>
    ''' <remarks></remarks>
    Public Function DelSchedulesByRepository(RepositoryID As Integer, StartDate As Date, EndDate As Date) As Boolean
        Dim strStartDate As String, strEndDate As String
        Dim rInfo As HeliosWCF.ReturnInfo

        Try
            'Controla a conexão
            HandleConnection()

            'Prepara os dados
            strStartDate = StartDate.ToString("yyyyMMdd")
            strEndDate = EndDate.ToString("yyyyMMdd")

            'Executa o acesso
            rInfo = HWS.hwsDelSchedulesByRepository(SClass.SessionID, RepositoryID, strStartDate, strEndDate)

            'Analiza o resultado do acesso
            Select Case rInfo.ID
                'Espera os erros possíveis
                Case 0
                    Return True
                Case 10
                    'Sessão expirada
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelSchedulesByRepository(RepositoryID, StartDate, EndDate)
                    End If
                Case Else
                    'Qualquer outro resultado
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & "Descrição: " & rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            'Timeout
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            'Devolve erro
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Devolve um tabela com os atrasos nos horários.
    ''' </summary>
    ''' <param name="ScheduleDate">Data do horário.</param>
    ''' <returns>Lista dos atrasos.</returns>
    ''' <remarks></remarks>
    Public Function GetSchedulesDelaysByDate(ScheduleDate As String) As DSHelios.LogisticsScheduleDelaysDataTable
        ' ScheduleDate is passed to the service exactly as given and is not formatted here. The
        ' caller must supply the text form the service expects.
        Try
            'Controla a conexão
            HandleConnection()

            'Executa o acesso
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetSchedulesDelaysByDate(SClass.SessionID, ScheduleDate)

            'Analiza o resultado do acesso
            Select Case rInfo.ID
                'Espera os erros possíveis
                Case 0
                    'Prepara o resultado
                    Dim dt As DataTable = rInfo.DataSet.Tables(0)
                    ' A new typed table is built on each call. A success with no rows gives an
                    ' empty table, so callers can tell it apart from the Nothing returned on
                    ' failure.
                    Dim dtRes As New DSHelios.LogisticsScheduleDelaysDataTable
                    Dim drRes As DSHelios.LogisticsScheduleDelaysRow

                    'Preenche os atrasos
                    For Each dr As DataRow In dt.Rows
                        ' Columns are read by name, so their order in the service table does not
                        ' matter. A missing column throws ArgumentException, which ends in the
                        ' error window and Nothing.
                        drRes = dtRes.NewLogisticsScheduleDelaysRow

                        ' Every other column is copied without a DBNull check. A null in any of
                        ' them makes the conversion throw, and the general handler then discards
                        ' the whole table and returns Nothing.
                        drRes.ArrivalDelayReason = dr("ArrivalDelayReason")
                        drRes.ArrivalDelayReasonID = dr("ArrivalDelayReasonID")
                        drRes.DepartureDelayReason = dr("DepartureDelayReason")
                        drRes.DepartureDelayReasonID = dr("DepartureDelayReasonID")
                        drRes.FixedArrivalTime = ConvertScheduleDateTime(dr("FixedArrivalTime"))
                        drRes.FixedDepartureTime = ConvertScheduleDateTime(dr("FixedDepartureTime"))
                        ' Only the real times are checked for DBNull. When the service sends no
                        ' real arrival or departure, the field in the result row is left unset.
                        If Not IsDBNull(dr("RealArrivalTime")) Then drRes.RealArrivalTime = ConvertScheduleDateTime(dr("RealArrivalTime"))
                        If Not IsDBNull(dr("RealDepartureTime")) Then drRes.RealDepartureTime = ConvertScheduleDateTime(dr("RealDepartureTime"))
                        drRes.Reference = dr("Reference")
                        drRes.ReferenceID = dr("ReferenceID")
                        drRes.ScheduleID = dr("ScheduleID")
                        drRes.SequenceID = dr("SequenceID")
                        drRes.RouteID = dr("RouteID")
                        drRes.Route = dr("Route")
                        drRes.RepositoryID = dr("RepositoryID")
                        drRes.Repository = dr("Repository")

                        'Adiciona ao resultado
                        dtRes.Rows.Add(drRes)
                    Next

                    'Resultado
                    Return dtRes
                Case 10
                    'Sessão expirada
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    ' The retry uses the same ScheduleDate under the session left by
                    ' ReAuthenticate.
                    If ReAuthenticate() Then
                        Return GetSchedulesDelaysByDate(ScheduleDate)
                    End If
                Case Else
                    'Qualquer outro resultado
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & "Descrição: " & rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' A non-zero code other than 10 returns Nothing, the same as an exception, so
                    ' callers cannot tell a service refusal from a broken channel.
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            'Erro de comunicação
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            'Timeout
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            'Erro de comunicação
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            'Devolve erro
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Devolve um tabela com as razões de atraso à chegada.
    ''' </summary>
    ''' <returns>Lista das razões de atraso à chegada.</returns>
    ''' <remarks></remarks>
    Public Function GetSchedulesArrivalDelayReasons() As DSHelios.LogisticsScheduleArrivalDelayReasonsDataTable
        Try
            'Controla a conexão
            HandleConnection()

            'Executa o acesso
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetSchedulesArrivalDelayReasons(SClass.SessionID)

            'Analiza o resultado do acesso
            Select Case rInfo.ID
                'Espera os erros possíveis
                Case 0
                    'Prepara o resultado
                    Dim dt As DataTable = rInfo.DataSet.Tables(0)
                    ' The ID and text are copied as given, with no null check. One null reason
                    ' fails the whole list.
                    Dim dtRes As New DSHelios.LogisticsScheduleArrivalDelayReasonsDataTable
                    Dim drRes As DSHelios.LogisticsScheduleArrivalDelayReasonsRow

                    'Preenche as razões de atraso
                    For Each dr As DataRow In dt.Rows
                        drRes = dtRes.NewLogisticsScheduleArrivalDelayReasonsRow

                        drRes.ArrivalDelayReasonID = dr("ArrivalDelayReasonID")
                        drRes.ArrivalDelayReason = dr("ArrivalDelayReason")

                        'Adiciona ao resultado
                        dtRes.Rows.Add(drRes)
                    Next

                    'Resultado
                    Return dtRes
                Case 10
                    'Sessão expirada
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    ' The reason list is requested again once re-authentication succeeds.
                    If ReAuthenticate() Then
                        Return GetSchedulesArrivalDelayReasons()
                    End If
                Case Else
                    'Qualquer outro resultado
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & "Descrição: " & rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            'Erro de comunicação
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            'Timeout
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            'Erro de comunicação
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            'Devolve erro
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Devolve um tabela com as razões de atraso à partida.
    ''' </summary>
    ''' <returns>Lista das razões de atraso à partida.</returns>
    ''' <remarks></remarks>
    Public Function GetSchedulesDepartureDelayReasons() As DSHelios.LogisticsScheduleDepartureDelayReasonsDataTable
        Try
            'Controla a conexão
            HandleConnection()

            'Executa o acesso
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetSchedulesDepartureDelayReasons(SClass.SessionID)

            'Analiza o resultado do acesso
            Select Case rInfo.ID
                'Espera os erros possíveis
                Case 0
                    'Prepara o resultado
                    Dim dt As DataTable = rInfo.DataSet.Tables(0)
                    ' Same copy rule as the arrival reasons. A null ID or text in any row fails
                    ' the whole list.
                    Dim dtRes As New DSHelios.LogisticsScheduleDepartureDelayReasonsDataTable
                    Dim drRes As DSHelios.LogisticsScheduleDepartureDelayReasonsRow

                    'Preenche as razões de atraso
                    For Each dr As DataRow In dt.Rows
                        drRes = dtRes.NewLogisticsScheduleDepartureDelayReasonsRow

                        drRes.DepartureDelayReasonID = dr("DepartureDelayReasonID")
                        drRes.DepartureDelayReason = dr("DepartureDelayReason")


                        'Adiciona ao resultado
                        dtRes.Rows.Add(drRes)
                    Next

                    'Resultado
                    Return dtRes
                Case 10
                    'Sessão expirada
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    ' The reason list is requested again once re-authentication succeeds.
                    If ReAuthenticate() Then
                        Return GetSchedulesDepartureDelayReasons()
                    End If
                Case Else
                    'Qualquer outro resultado
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & "Descrição: " & rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            'Erro de comunicação
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            'Timeout
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            'Erro de comunicação
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            'Devolve erro
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Define a razão de atraso à chegada para um elemento de um horário.
    ''' </summary>
    ''' <param name="ScheduleID">Identificador do horário.</param>
    ''' <param name="Sequence">Número de sequência do elemento.</param>
    ''' <param name="ArrivalDelayReasonID">Identificador da razão de atraso à chegada.</param>
    ''' <returns>Verdadeiro se tudo correr bem, falso caso contrário.</returns>
    ''' <remarks></remarks>
    Public Function SetScheduleArrivalDelayReason(ScheduleID As Integer, Sequence As Integer, ArrivalDelayReasonID As Integer) As Boolean
        Try
            'Controla a conexão
            HandleConnection()

            'Executa o acesso
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsSetScheduleArrivalDelayReason(SClass.SessionID, CStr(ScheduleID), CStr(Sequence), CStr(ArrivalDelayReasonID))

            'Analiza o resultado do acesso
            Select Case rInfo.ID
                'Espera os erros possíveis
                Case 0
                    Return True
                Case 10
                    'Sessão expirada
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return SetScheduleArrivalDelayReason(ScheduleID, Sequence, ArrivalDelayReasonID)
                    End If
                Case Else
                    'Qualquer outro resultado
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & "Descrição: " & rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            'Timeout
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            'Devolve erro
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Define a razão de atraso à partida para um elemento de um horário.
    ''' </summary>
    ''' <param name="ScheduleID">Identificador do horário.</param>
    ''' <param name="Sequence">Número de sequência do elemento.</param>
    ''' <param name="DepartureDelayReasonID">Identificador da razão de atraso à partida.</param>
    ''' <returns>Verdadeiro se tudo correr bem, falso caso contrário.</returns>
    ''' <remarks></remarks>
    Public Function SetScheduleDepartureDelayReason(ScheduleID As Integer, Sequence As Integer, DepartureDelayReasonID As Integer) As Boolean
        Try
            'Controla a conexão
            HandleConnection()

            'Executa o acesso
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsSetScheduleDepartureDelayReason(SClass.SessionID, CStr(ScheduleID), CStr(Sequence), CStr(DepartureDelayReasonID))

            'Analiza o resultado do acesso
            Select Case rInfo.ID
                'Espera os erros possíveis
                Case 0
                    Return True
                Case 10
                    'Sessão expirada
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return SetScheduleDepartureDelayReason(ScheduleID, Sequence, DepartureDelayReasonID)
                    End If
                Case Else
                    'Qualquer outro resultado
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & "Descrição: " & rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            'Timeout
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            'Devolve erro
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Define a razão de atraso à chegada e à partida para um elemento de um horário.
    ''' </summary>
    ''' <param name="ScheduleID">Identificador do horário.</param>
    ''' <param name="SequenceID">Número de sequência do elemento.</param>
    ''' <param name="ArrivalDelayReasonID">Identificador da razão de atraso à chegada.</param>
    ''' <param name="DepartureDelayReasonID">Identificador da razão de atraso à partida.</param>
    ''' <returns>Verdadeiro se tudo correr bem, falso caso contrário.</returns>
    ''' <remarks></remarks>
    Public Function SetScheduleDelayReasons(ScheduleID As Integer, SequenceID As Integer, ArrivalDelayReasonID As Integer, DepartureDelayReasonID As Integer) As Boolean
        Try
            'Controla a conexão
            HandleConnection()

            'Executa o acesso
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsSetScheduleDelayReasons(SClass.SessionID, CStr(ScheduleID), CStr(SequenceID), CStr(ArrivalDelayReasonID), CStr(DepartureDelayReasonID))

            'Analiza o resultado do acesso
            Select Case rInfo.ID
                'Espera os erros possíveis
                Case 0
                    Return True
                Case 10
                    'Sessão expirada
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return SetScheduleDelayReasons(ScheduleID, SequenceID, ArrivalDelayReasonID, DepartureDelayReasonID)
                    End If
                Case Else
                    'Qualquer outro resultado
                    MessageBox.Show($"Erro#: {rInfo.ID}{vbCrLf}Descrição: {rInfo.Description}", "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            'Erro de comunicação
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            'Timeout
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            'Devolve erro
            Return False
        End Try
    End Function

#End Region

#End Region

End Class
