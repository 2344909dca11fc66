' Keeps a client to the data service usable and wraps its calls. Each data method first runs
' HandleConnection, which rebuilds the client through Create when it is missing, closed or
' faulted. It then calls the service with SClass.SessionID and branches on the reply's ID. A code
' of 0 copies the first returned table into a typed table or reports success. A code of 10
' reauthenticates and repeats the same call. Any other code shows a message box. Communication,
' timeout and fault exceptions hand over to HandleConnection(True), which stops MClass's update
' polling and blocks the caller in a loop of reconnect attempts.
Imports Microsoft
Imports System.ServiceModel

Partial Public Class DataClass
    ''' <summary>
    ''' Create sets this to Nothing before building, so a failure before construction leaves it
    ''' Nothing and the next check builds again. A failure after construction leaves an aborted
    ''' client in the Closed state, which the next check also rebuilds.
    ''' </summary>
    Public WithEvents HWS As HeliosWCF.HeliosServiceClient
    ''' <summary>
    ''' UserRight tests membership with ArrayList.Contains, so a right given as a string matches by
    ''' exact, case-sensitive value.
    ''' </summary>
    Public MyRights As New ArrayList
    Public LMsrID As Long = 0
    Public LMseID As Long = 0
    ''' <summary>
    ''' Set only when a service reply arrives, before its ID is checked. Until the first reply it
    ''' holds the time the object was created.
    ''' </summary>
    Public LastMsg As DateTime = Now
    ''' <summary>
    ''' Upper bound for count. With a 10-second wait per attempt, giving up takes at least about 500
    ''' seconds.
    ''' </summary>
    Dim tries As Integer = 50
    ''' <summary>
    ''' Shared by every caller. It is reset to 0 when a keep-alive or reauthentication succeeds, and
    ''' when tries is reached.
    ''' </summary>
    Dim count As Integer = 0
    Dim sleep As Integer = 10000
    'Network events.
    Public Event NewEventReceived As NewEventReceivedEventHandler
    Public Event NewAlertReceived As NewAlertReceivedEventHandler
    Public Event NewCommandReceived As NewCommandReceivedEventHandler
    Public Event ShowSystemPanel As ShowSystemPanelEventHandler
    Public Event Reconnecting As ReconnectingEventHandler
    Public Event Reconnected As ReconnectedEventHandler

    ''' <summary>
    ''' Faulted is False for the check that runs before every service call, and True after a call
    ''' has failed. The outer Catch swallows everything, so callers never see an exception from
    ''' here.
    ''' </summary>
    Private Sub HandleConnection(Optional ByVal Faulted As Boolean = False)
        Try
            ' Once the application is closing, the client is torn down instead of rebuilt.
            If Not IsAppClosing Then
                If Not Faulted Then
                    If HWS Is Nothing Then
                        Create()
                    ElseIf HWS.State = ServiceModel.CommunicationState.Closed Then
                        Create()
                    ElseIf HWS.State = ServiceModel.CommunicationState.Faulted Then
                        ' A faulted channel cannot be closed gracefully, so it is aborted. Faulted
                        ' is then set so the reconnect loop below runs in this same call.
                        HWS.Abort()
                        Create()
                        ' Polling is stopped so that it does not use the channel while the
                        ' reconnect loop is running.
                        MClass.StopUpdateTcp()
                        Faulted = True
                    End If
                Else
                    HWS.Abort()
                    MClass.StopUpdateTcp()
                    Create()
                End If

                ' Each attempt waits 10 seconds, and count numbers the attempts shown to the user.
                ' A failed attempt calls this method again, so the wait repeats and count keeps
                ' growing until one attempt succeeds or tries attempts have failed; then the
                ' update polls start again, so their next failed call retries.
                If Faulted Then
                    'A seguir será feito um loop de tentativas de reconexão
                    'com intervalo de 10 segundos.
                    count += 1
                    ' This blocks the calling thread, and with it the UI if a form called, for 10
                    ' seconds per attempt.
                    Threading.Thread.Sleep(10000)
                    RaiseEvent Reconnecting("Reconectando ao servidor de dados. Tentativa #" & count)
                    ' Lets pending window messages run, such as a repaint after the Reconnecting
                    ' event, while this thread stays inside the loop.
                    Application.DoEvents()
                    Try
                        ' With an empty SessionID there is nothing to keep alive. In that case
                        ' this wait is the only attempt, and no further one follows.
                        If SClass.SessionID <> String.Empty Then
                            ' A True reply means the old session is still valid. Polling restarts
                            ' without raising Reconnected, which is raised only after a
                            ' reauthentication.
                            If HWS.hwsKeepSessionAlive(SClass.SessionID) Then
                                MClass.StartUpdateTcp()
                                count = 0
                            Else
                                If ReAuthenticate() Then
                                    MClass.StartUpdateTcp()
                                    count = 0
                                    RaiseEvent Reconnected()
                                End If
                            End If
                        End If
                    Catch ex As ServiceModel.CommunicationException
                        ' Each retry is a nested call, so the stack grows by one frame per
                        ' attempt. On the 50th failure, count < tries is False. The Else part of
                        ' this single-line If then resets count and restarts polling.
                        If count < tries Then HandleConnection(True) Else count = 0 : MClass.StartUpdateTcp()
                    Catch ex As Exception
                        'Esperar
                        If count < tries Then HandleConnection(True) Else count = 0 : MClass.StartUpdateTcp()
                    End Try
                End If
            ElseIf IsAppClosing Then
                ' A faulted channel cannot carry a logout call, so it is only aborted.
                If HWS.State = ServiceModel.CommunicationState.Faulted Then
                    HWS.Abort()
                Else
                    If SClass.SessionID <> String.Empty Then
                        ' Logout runs while the client is still open, before Close below.
                        DClass.Logout()
                    End If
                    HWS.Close()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds a plain SOAP-over-HTTP client for SClass.WSUrl. Every exception is caught, so callers
    ''' cannot tell whether HWS was built.
    ''' </summary>
    Private Sub Create()
        Try
            HWS = Nothing
            ' This is a process-wide setting. Requests send their body without first waiting for
            ' an HTTP 100-Continue reply.
            Net.ServicePointManager.Expect100Continue = False
            Dim _httpAddr As New EndpointAddress(SClass.WSUrl)
            Dim _httpBind As New BasicHttpBinding
            _httpBind.TransferMode = TransferMode.Buffered
            _httpBind.MessageEncoding = WSMessageEncoding.Text

            ' All limits are raised to Integer.MaxValue so that large DataSet replies stay within
            ' the quotas. In Buffered mode, MaxBufferSize must equal MaxReceivedMessageSize.
            _httpBind.MaxBufferPoolSize = Integer.MaxValue
            _httpBind.MaxBufferSize = Integer.MaxValue
            _httpBind.MaxReceivedMessageSize = Integer.MaxValue
            _httpBind.ReaderQuotas.MaxNameTableCharCount = Integer.MaxValue
            HWS = New HeliosWCF.HeliosServiceClient(_httpBind, _httpAddr)
            HWS.Endpoint.Behaviors.Add(New HeliosWCF.NoSyncContextBehavior)
            ' With a proxy, Basic credentials from SClass go to the proxy built from
            ' SClass.ProxyAddress and SClass.ProxyPort. Automatic proxy detection is turned off.
            If SClass.Proxy Then
                _httpBind.Security.Mode = BasicHttpSecurityMode.TransportCredentialOnly
                _httpBind.Security.Transport.ProxyCredentialType = HttpProxyCredentialType.Basic
                _httpBind.UseDefaultWebProxy = False
                _httpBind.ProxyAddress = New Uri(String.Format("http://{0}:{1}", SClass.ProxyAddress, SClass.ProxyPort))
                HWS.ClientCredentials.UserName.UserName = SClass.ProxyUser
                HWS.ClientCredentials.UserName.Password = SClass.ProxyPwd
            End If
        Catch ex As ServiceModel.FaultException
            ' Every Catch branch does the same thing: it aborts any partly built client and lets
            ' Create return normally.
            If HWS IsNot Nothing Then HWS.Abort()
        Catch ex As ServiceModel.CommunicationException
            If HWS IsNot Nothing Then HWS.Abort()
        Catch ex As TimeoutException
            If HWS IsNot Nothing Then HWS.Abort()
        Catch ex As Exception
            If HWS IsNot Nothing Then HWS.Abort()
        End Try
    End Sub

    ''' <summary>
    ''' Shows a warning box when the right is missing, so it belongs on the UI thread. Any exception
    ''' gives False, with an error box only when bShowError is set.
    ''' </summary>
    Public Function UserRight(ByVal right As String) As Boolean
        Try
            If MyRights.Contains(right) Then
                Return True
            Else
                MessageBox.Show(My.Resources.Resource.acesso_negado, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Public Function GetSubDomains() As DSHelios.DomainDataTable
        Try
            ' If Create failed, HWS is Nothing and the call below throws NullReferenceException.
            ' The last Catch turns that into Nothing.
            Me.HandleConnection()

            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetSubDomains(SClass.SessionID)
            LastMsg = DateTime.Now
            Select Case rInfo.ID
                Case 0 'Sucesso
                    ' Only the first table is read, and columns are copied by name. A missing
                    ' column or a DBNull value throws, and the last Catch returns Nothing.
                    Dim dataTable As DataTable = rInfo.DataSet.Tables(0)

                    Dim tblDomain As New DSHelios.DomainDataTable
                    Dim newRow As DSHelios.DomainRow
                    For Each r As DataRow In dataTable.Rows
                        newRow = tblDomain.NewDomainRow
                        newRow.AllowSub = r.Item("AllowSub")
                        newRow.Domain = r.Item("Domain")
                        newRow.DomainDesc = r.Item("DomainDesc")
                        newRow.DomainID = r.Item("DomainID")
                        newRow.DomainLang = r.Item("DomainLang")
                        newRow.DomainUI = r.Item("DomainUI")
                        newRow.IPCheck = r.Item("IPCheck")
                        tblDomain.Rows.Add(newRow)
                    Next
                    Return tblDomain
                ' Code 10 means the session was rejected. After a successful reauthentication the
                ' same call runs again, and every further 10 reply repeats this.
                Case 10 'Reautenticar
                    RaiseEvent ShowSystemPanel(rInfo.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetSubDomains()
                    Else
                        'Seus direitos foram revogados ou senha alterada. Fale com seu chefe!
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + rInfo.ID.ToString + vbNewLine + "Descrição: " + rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

            ' Reached only when reauthentication fails, so the caller gets Nothing without any
            ' message.
            Return Nothing

        Catch ex As ServiceModel.FaultException
            ' A communication failure runs the reconnect loop, which blocks until it succeeds or gives
            ' up, and this call still returns Nothing. The caller must ask again.
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Unlike the other data methods, an unexpected exception here returns Nothing without
            ' showing an error window.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Follows the same connect, call, reply-code and exception path as GetSubDomains, but for
    ''' hardware rows.
    ''' </summary>
    Public Function GetHardwareList() As DSHelios.HardwareDataTable
        Try

            Me.HandleConnection()

            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetHardwareList(SClass.SessionID)
            LastMsg = DateTime.Now
            Select Case rInfo.ID
                Case 0 'Sucesso
                    Dim dataTable As DataTable = rInfo.DataSet.Tables(0)

                    Dim tbl As New DSHelios.HardwareDataTable
                    Dim newRow As DSHelios.HardwareRow
                    For Each r As DataRow In dataTable.Rows
                        newRow = tbl.NewHardwareRow
                        newRow.Description = r.Item("Description")
                        newRow.Hardware = r.Item("Hardware")
                        newRow.HardwareID = r.Item("HardwareID")
                        newRow.Protocol = r.Item("Protocol")
                        newRow.ProtocolID = r.Item("ProtocolID")
                        newRow.Version = r.Item("Version")
                        tbl.Rows.Add(newRow)
                    Next
                    Return tbl
                Case 10 'Reautenticar
                    RaiseEvent ShowSystemPanel(rInfo.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetHardwareList()
                    Else
                        'Seus direitos foram revogados ou senha alterada. Fale com seu chefe!
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + rInfo.ID.ToString + vbNewLine + "Descrição: " + rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

            Return Nothing

        Catch ex As ServiceModel.FaultException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Exceptions other than communication failures, such as a missing column, are shown in
            ' the error window rather than retried.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Follows the same path as GetHardwareList. ProtocolID is passed on unchanged to the service
    ''' and to the retry after reauthentication.
    ''' </summary>
    Public Function GetServiceByProtocol(ByVal ProtocolID As Integer) As DSHelios.ServiceDataTable
        Try

            Me.HandleConnection()

            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetServiceByProtocol(SClass.SessionID, ProtocolID)
            LastMsg = DateTime.Now
            Select Case rInfo.ID
                Case 0 'Sucesso
                    Dim dataTable As DataTable = rInfo.DataSet.Tables(0)

                    Dim tbl As New DSHelios.ServiceDataTable
                    Dim newRow As DSHelios.ServiceRow
                    For Each r As DataRow In dataTable.Rows
                        newRow = tbl.NewServiceRow
                        newRow.SvcID = r.Item("SvcID")
                        newRow.SvcName = r.Item("SvcName")
                        newRow.SvcMode = r.Item("SvcMode")
                        tbl.Rows.Add(newRow)
                    Next
                    Return tbl
                Case 10 'Reautenticar
                    RaiseEvent ShowSystemPanel(rInfo.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetServiceByProtocol(ProtocolID)
                    Else
                        'Seus direitos foram revogados ou senha alterada. Fale com seu chefe!
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + rInfo.ID.ToString + vbNewLine + "Descrição: " + rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

            Return Nothing

        Catch ex As ServiceModel.FaultException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when the service replies with code 0. Every failure path returns False.
    ''' </summary>
    Public Function NewDomain(ByVal DomainID As Integer, ByVal Domain As String, ByVal AllowSub As Boolean) As Boolean
        Try
            Me.HandleConnection()
            ' The service receives the flag as the string "1" or "0".
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsNewDomain(SClass.SessionID, DomainID, Domain, IIf(AllowSub, "1", "0"))
            LastMsg = DateTime.Now
            Select Case rInfo.ID
                Case 0 'Sucesso
                    Return True
                Case 10 'Reautenticar
                    RaiseEvent ShowSystemPanel(rInfo.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        'Re-executando stored procedure
                        Return Me.NewDomain(DomainID, Domain, AllowSub)
                    Else
                        'Seus direitos foram revogados ou senha alterada. Fale com seu chefe!
                    End If
                    ' A failed reauthentication gives False without showing a message.
                    Return False
                Case Else
                    MessageBox.Show("Erro#: " + rInfo.ID.ToString + vbNewLine + "Descrição: " + rInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select

        Catch ex As ServiceModel.FaultException
            ' FaultException derives from CommunicationException, so its Catch must come first to
            ' be reached. Both lead to the same reconnect loop.
            Me.HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            Me.HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

End Class
