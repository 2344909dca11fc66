' Wraps query methods on the HWS web service proxy, and each one turns the service's ReturnInfo
' into a strongly typed DSHelios table. Every method runs the same sequence:
' HandleConnection(False) to prepare the proxy, then a service call tagged with SClass.SessionID,
' then a LastMsg timestamp, then a branch on the status ID. Status 0 copies the rows of the first
' returned table. Status 10 raises ShowSystemPanel, calls ReAuthenticate and, when that succeeds,
' reruns the same method. Any other status shows a message box. Fault, timeout and communication
' exceptions call HandleConnection(True) and return Nothing, and any other exception goes to
' ShowErrorWindow, so callers must read Nothing as failure and an empty table as a successful
' query with no rows.
Imports System.ServiceModel
Imports ValleVik.HeliosWCF

Partial Public Class DataClass

#Region "Unit Querys"

    ''' <summary>
    ''' Fetches the units report for the current session through the asynchronous Begin/End pair,
    ''' used here as a blocking call. Unit, status, hardware, protocol and registry date are copied
    ''' on every row. Repository, repository type and account are copied only when present, and each
    ''' comes as an ID/name pair.
    ''' </summary>
    Public Function GetUnitsReport() As DSHelios.UnitsReportDataTable

        Try

            'os vínculos entre serviços WCF e Proxy, precisam ser estabelecidos a cada conexão,  em alguns momentos esses vínculos são resetados automaticamente
            'caso esse evento ocorra, a próxima chamada será direcionada para o tratamento de exceção, que chamará o método HandleConnection(True)
            HandleConnection(False)

            'WEB-SERVICES
            Dim iAsync As IAsyncResult = HWS.BeginhwsGetUnitsReport(SClass.SessionID, Nothing, Nothing)
            ' WaitOne has no timeout, so the calling thread stays blocked until the request
            ' finishes or fails. No callback or state object is passed to Begin, so this handle is
            ' the only signal that the request has completed.
            iAsync.AsyncWaitHandle.WaitOne()
            ' End rethrows any fault, timeout or communication error raised by the request, which
            ' sends control to the Catch blocks below instead of the status check.
            Dim clsRI As ReturnInfo = HWS.EndhwsGetUnitsReport(iAsync)
            ' The timestamp is set before the status is examined, so any answered call updates it,
            ' including error statuses. It is not updated when Begin or End throws.
            LastMsg = DateTime.Now

            Select Case clsRI.ID
                Case 0 'SUCESSO

                    ' Only the first table of the returned DataSet is read, so a success response
                    ' must carry at least one table or the generic Exception handler takes over.
                    Dim dt As DataTable = clsRI.DataSet.Tables(0)

                    Dim dcUnitsReport As New DSHelios.UnitsReportDataTable
                    For Each dr As DataRow In dt.Rows

                        Dim drUnitsReportRow = dcUnitsReport.NewUnitsReportRow

                        ' These columns are copied without a null check. A DBNull in any of them
                        ' fails the conversion into the typed property, and the generic Exception
                        ' handler then discards the whole report rather than skipping the row.
                        drUnitsReportRow.UnitID = dr("UnitID")
                        drUnitsReportRow.UnitStatusID = dr("UnitStatusID")
                        drUnitsReportRow.UnitStatus = dr("UnitStatus")
                        drUnitsReportRow.Hardware = dr("Hardware")
                        drUnitsReportRow.HardwareID = dr("HardwareID")
                        drUnitsReportRow.ProtocolID = dr("ProtocolID")
                        drUnitsReportRow.Protocol = dr("Protocol")
                        drUnitsReportRow.RegistryDate = dr("RegistryDate")
                        ' Only the ID of each optional pair is tested, and the name is copied
                        ' along with it, so the service must supply the name whenever the ID is
                        ' present. When the ID is DBNull, both columns of the new row are left
                        ' unassigned.
                        If IsDBNull(dr("RepositoryID")) = False Then
                            drUnitsReportRow.RepositoryID = dr("RepositoryID")
                            drUnitsReportRow.Repository = dr("Repository")
                        End If
                        If IsDBNull(dr("RepositoryTypeID")) = False Then
                            drUnitsReportRow.RepositoryTypeID = dr("RepositoryTypeID")
                            drUnitsReportRow.RepositoryType = dr("RepositoryType")
                        End If
                        If IsDBNull(dr("AccountID")) = False Then
                            drUnitsReportRow.AccountID = dr("AccountID")
                            drUnitsReportRow.Account = dr("Account")
                        End If

                        ' Rows are appended in the order the service returned them, so the typed
                        ' table preserves the server's ordering.
                        dcUnitsReport.Rows.Add(drUnitsReportRow)
                    Next

                    Return dcUnitsReport

                ' Status 10 is the only status that triggers a retry. If ReAuthenticate returns
                ' False, no Return runs inside this Case, and execution leaves the Select and
                ' reaches the final Return Nothing.
                Case 10
                    RaiseEvent ShowSystemPanel(clsRI.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' The retry reruns the whole method, including HandleConnection and a new
                        ' service call with the refreshed SClass.SessionID, and returns whatever
                        ' that call produces, which may itself be Nothing.
                        Return GetUnitsReport()
                    End If


                Case Else
                    ' For any status other than 0 or 10, the number and description are shown to
                    ' the user. The connection is not reset on this path, because the service did
                    ' answer.
                    MessageBox.Show("Erro#: " & clsRI.ID.ToString & vbCrLf &
                                    "Descrição: " & clsRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch ex_Fault As FaultException
            ' FaultException derives from CommunicationException, so this Catch must stay above
            ' the CommunicationException one to be reached. All three network-level handlers ask
            ' HandleConnection(True) to re-establish the proxy link and return Nothing without
            ' telling the user.
            HandleConnection(True)
            Return Nothing
        Catch ex_Timeout As TimeoutException
            ' TimeoutException is not a CommunicationException, so it needs its own handler to get
            ' the same reconnect treatment.
            HandleConnection(True)
            Return Nothing
        Catch ex_com As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception

            ' Everything else lands here, including conversion errors while mapping rows. The user
            ' sees the resource caption and message together with the exception message and its
            ' full text, and the connection is left as it is.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

        ' Reached only when the status was 10 and ReAuthenticate returned False.
        Return Nothing

    End Function

    ''' <summary>
    ''' Fetches the commands of one repository. RepositoryID is forwarded to the service unchanged,
    ''' and each command row is copied with its unit, ID, type, class and command text.
    ''' </summary>
    Public Function GetRepositoryCommands(ByVal RepositoryID As Integer) As DSHelios.RepositoryCommandsDataTable

        Try

            'os vínculos entre serviços WCF e Proxy, precisam ser estabelecidos a cada conexão,  em alguns momentos esses vínculos são resetados automaticamente
            'caso esse evento ocorra, a próxima chamada será direcionada para o tratamento de exceção, que chamará o método HandleConnection(True)
            HandleConnection(False)

            'WEB-SERVICES
            Dim iAsync As IAsyncResult = HWS.BeginhwsGetRepositoryCommands(SClass.SessionID, RepositoryID, Nothing, Nothing)
            ' Blocks without a timeout until the asynchronous request completes, as in the other
            ' Begin/End methods.
            iAsync.AsyncWaitHandle.WaitOne()
            Dim clsRI As ReturnInfo = HWS.EndhwsGetRepositoryCommands(iAsync)
            LastMsg = DateTime.Now

            ' Unlike the other methods, the table is taken before the status is checked. Every
            ' response, including error and reauthentication ones, must therefore carry a DataSet
            ' with at least one table, or the generic handler fires and the status message box is
            ' never shown.
            Dim dt As DataTable = clsRI.DataSet.Tables(0)
            Dim dcRepositoryCommands As New DSHelios.RepositoryCommandsDataTable
            ' The variable is declared once and reassigned on each pass. Each
            ' NewRepositoryCommandsRow call still produces a separate row, so the added rows do
            ' not share state.
            Dim drRepositoryCommandsRow As DSHelios.RepositoryCommandsRow

            Select Case clsRI.ID
                Case 0 'SUCESSO

                    For Each dr As DataRow In dt.Rows

                        drRepositoryCommandsRow = dcRepositoryCommands.NewRepositoryCommandsRow()

                        drRepositoryCommandsRow.UnitID = dr("UnitID")
                        ' CmdID goes through CInt, so a numeric value of another type is
                        ' converted. For example, 7.0 becomes 7, and 2.5 becomes 2 under banker's
                        ' rounding. DBNull raises an exception that ends in the generic handler.
                        drRepositoryCommandsRow.CmdID = CInt(dr("CmdID"))
                        drRepositoryCommandsRow.CmdTypeID = dr("CmdTypeID")
                        drRepositoryCommandsRow.CmdType = dr("CmdType")
                        drRepositoryCommandsRow.CmdClass = dr("CmdClass")
                        drRepositoryCommandsRow.Command = dr("Command")

                        ' Rows keep the service's order, and no null checks are made, so all six
                        ' columns must be filled on every row.
                        dcRepositoryCommands.Rows.Add(drRepositoryCommandsRow)

                    Next

                    Return dcRepositoryCommands

                Case 10
                    RaiseEvent ShowSystemPanel(clsRI.Description & " Reautenticando...")


                    ' When ReAuthenticate returns False, control drops out of the Select and
                    ' reaches the final Return Nothing.
                    If ReAuthenticate() = True Then
                        Return GetRepositoryCommands(RepositoryID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & clsRI.ID.ToString & vbCrLf &
                    "Descrição: " & clsRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select


        Catch ex_Fault As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex_Timeout As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex_com As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing

        End Try

        ' Reached only on status 10 with a failed reauthentication.
        Return Nothing

    End Function

    ''' <summary>
    ''' Lists every repository visible to the session. The account ID and name are copied without a
    ''' null check here, unlike in the unit methods, so a repository without an account makes the
    ''' whole call fail into the generic handler.
    ''' </summary>
    Public Function GetAllRepositories() As DSHelios.RepositoriesDataTable

        Try

            'os vínculos entre serviços WCF e Proxy, precisam ser estabelecidos a cada conexão,  em alguns momentos esses vínculos são resetados automaticamente
            'caso esse evento ocorra, a próxima chamada será direcionada para o tratamento de exceção, que chamará o método HandleConnection(True)
            HandleConnection(False)

            'WEB-SERVICES
            Dim iAsync As IAsyncResult = HWS.BeginhwsGetAllRepositories(SClass.SessionID, Nothing, Nothing)
            iAsync.AsyncWaitHandle.WaitOne()
            Dim clsRI As ReturnInfo = HWS.EndhwsGetAllRepositories(iAsync)
            ' Set as soon as the service answers, before the status decides the outcome.
            LastMsg = DateTime.Now


            Select Case clsRI.ID
                Case 0 'SUCESSO

                    Dim dt As DataTable = clsRI.DataSet.Tables(0)

                    Dim dcRepository As New DSHelios.RepositoriesDataTable
                    For Each dr As DataRow In dt.Rows

                        Dim drRepositoryRow = dcRepository.NewRepositoriesRow
                        ' All four columns are required on every row, and a DBNull in any of them
                        ' aborts the whole list.
                        drRepositoryRow.RepositoryID = dr("RepositoryID")
                        drRepositoryRow.Repository = dr("Repository")
                        drRepositoryRow.AccountID = dr("AccountID")
                        drRepositoryRow.Account = dr("Account")
                        dcRepository.Rows.Add(drRepositoryRow)
                    Next
                    Return dcRepository

                Case 10
                    RaiseEvent ShowSystemPanel(clsRI.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        Return GetAllRepositories()
                    End If
                    ' Every branch returns explicitly, so no Return is needed after the Try block.
                    Return Nothing

                Case Else
                    MessageBox.Show("Erro#: " & clsRI.ID.ToString & vbCrLf &
                    "Descrição: " & clsRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select


        Catch ex_Fault As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex_Timeout As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex_com As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Lists every unit with its optional repository and account. UnitID is the only column
    ''' required on each row.
    ''' </summary>
    Public Function GetAllUnits() As DSHelios.UnitsListDataTable

        Try

            'os vínculos entre serviços WCF e Proxy, precisam ser estabelecidos a cada conexão,  em alguns momentos esses vínculos são resetados automaticamente
            'caso esse evento ocorra, a próxima chamada será direcionada para o tratamento de exceção, que chamará o método HandleConnection(True)
            HandleConnection(False)

            'WEB-SERVICES
            Dim iAsync As IAsyncResult = HWS.BeginhwsGetAllUnits(SClass.SessionID, Nothing, Nothing)
            iAsync.AsyncWaitHandle.WaitOne()
            Dim clsRI As ReturnInfo = HWS.EndhwsGetAllUnits(iAsync)
            ' Updated only when the asynchronous call returned a ReturnInfo, whatever its status.
            LastMsg = DateTime.Now


            Select Case clsRI.ID
                Case 0 'SUCESSO

                    Dim dt As DataTable = clsRI.DataSet.Tables(0)

                    Dim dcAllUnits As New DSHelios.UnitsListDataTable
                    For Each dr As DataRow In dt.Rows

                        Dim drAllUnitsRow = dcAllUnits.NewUnitsListRow()
                        drAllUnitsRow.UnitID = dr("UnitID")
                        ' Each pair is guarded by its ID alone. A unit with no repository but with
                        ' an account still gets its account columns filled.
                        If IsDBNull(dr("RepositoryID")) = False Then
                            drAllUnitsRow.RepositoryID = dr("RepositoryID")
                            drAllUnitsRow.Repository = dr("Repository")
                        End If
                        If IsDBNull(dr("AccountID")) = False Then
                            drAllUnitsRow.AccountID = dr("AccountID")
                            drAllUnitsRow.Account = dr("Account")
                        End If
                        dcAllUnits.Rows.Add(drAllUnitsRow)
                    Next
                    Return dcAllUnits

                Case 10
                    RaiseEvent ShowSystemPanel(clsRI.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        Return GetAllUnits()
                    End If
                    ' A failed reauthentication returns Nothing, the same result as any other
                    ' failure.
                    Return Nothing

                Case Else
                    MessageBox.Show("Erro#: " & clsRI.ID.ToString & vbCrLf &
                    "Descrição: " & clsRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex_Fault As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex_Timeout As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex_com As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' Produces the same row mapping as GetUnitsReport, including the optional repository,
    ''' repository type and account pairs. It calls the service's synchronous method directly, so
    ''' there is no wait handle, and failures surface straight from that call into the Catch blocks.
    ''' </summary>
    Public Function GetAllUnitsReport() As DSHelios.UnitsReportDataTable

        Try

            'os vínculos entre serviços WCF e Proxy, precisam ser estabelecidos a cada conexão,  em alguns momentos esses vínculos são resetados automaticamente
            'caso esse evento ocorra, a próxima chamada será direcionada para o tratamento de exceção, que chamará o método HandleConnection(True)
            HandleConnection(False)

            'WEB-SERVICES
            Dim clsRI As ReturnInfo = HWS.hwsGetAllUnitsReport(SClass.SessionID)
            ' Set only after the synchronous call returns normally. An exception from the call
            ' skips it.
            LastMsg = DateTime.Now

            Select Case clsRI.ID
                Case 0 'SUCESSO

                    Dim dt As DataTable = clsRI.DataSet.Tables(0)

                    Dim dcUnitsReport As New DSHelios.UnitsReportDataTable
                    For Each dr As DataRow In dt.Rows

                        Dim drUnitsReportRow = dcUnitsReport.NewUnitsReportRow

                        ' The required columns follow the same rule as in GetUnitsReport: a DBNull
                        ' in any of them sends the whole call to the generic handler.
                        drUnitsReportRow.UnitID = dr("UnitID")
                        drUnitsReportRow.UnitStatusID = dr("UnitStatusID")
                        drUnitsReportRow.UnitStatus = dr("UnitStatus")
                        drUnitsReportRow.Hardware = dr("Hardware")
                        drUnitsReportRow.HardwareID = dr("HardwareID")
                        drUnitsReportRow.ProtocolID = dr("ProtocolID")
                        drUnitsReportRow.Protocol = dr("Protocol")
                        drUnitsReportRow.RegistryDate = dr("RegistryDate")
                        If IsDBNull(dr("RepositoryID")) = False Then
                            drUnitsReportRow.RepositoryID = dr("RepositoryID")
                            drUnitsReportRow.Repository = dr("Repository")
                        End If
                        If IsDBNull(dr("RepositoryTypeID")) = False Then
                            drUnitsReportRow.RepositoryTypeID = dr("RepositoryTypeID")
                            drUnitsReportRow.RepositoryType = dr("RepositoryType")
                        End If
                        If IsDBNull(dr("AccountID")) = False Then
                            drUnitsReportRow.AccountID = dr("AccountID")
                            drUnitsReportRow.Account = dr("Account")
                        End If
                        dcUnitsReport.Rows.Add(drUnitsReportRow)
                    Next

                    Return dcUnitsReport

                Case 10
                    RaiseEvent ShowSystemPanel(clsRI.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' The retry reruns this method from the start, including a new
                        ' HandleConnection(False).
                        Return GetAllUnitsReport()
                    End If


                Case Else
                    MessageBox.Show("Erro#: " & clsRI.ID.ToString & vbCrLf &
                                    "Descrição: " & clsRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch ex_Fault As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex_Timeout As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex_com As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

        ' Reached only when the status was 10 and ReAuthenticate returned False.
        Return Nothing

    End Function

    ''' <summary>
    ''' Fetches a single repository by ID with a synchronous call and returns a typed table holding
    ''' at most one row.
    ''' </summary>
    Public Function GetRepository(ByVal RepositoryID As Integer) As DSHelios.RepositoryDataTable

        Try

            'os vínculos entre serviços WCF e Proxy, precisam ser estabelecidos a cada conexão,  em alguns momentos esses vínculos são resetados automaticamente
            'caso esse evento ocorra, a próxima chamada será direcionada para o tratamento de exceção, que chamará o método HandleConnection(True)
            HandleConnection(False)

            'WEB-SERVICES
            Dim clsRI As ReturnInfo = HWS.hwsGetRepository(SClass.SessionID, RepositoryID)
            LastMsg = DateTime.Now

            Select Case clsRI.ID
                Case 0 'SUCESSO

                    Dim dt As DataTable = clsRI.DataSet.Tables(0)
                    Dim dr As DataRow
                    Dim dcRepository As New DSHelios.RepositoryDataTable
                    Dim drRepositoryRow As DSHelios.RepositoryRow

                    ' A row is copied only when exactly one comes back. For example, zero rows or
                    ' two rows both give an empty table rather than Nothing, so callers must check
                    ' Rows.Count to tell "not found" from failure.
                    If dt.Rows.Count = 1 Then
                        dr = dt.Rows(0)
                        drRepositoryRow = dcRepository.NewRepositoryRow()
                        drRepositoryRow.RepositoryID = dr("RepositoryID")
                        drRepositoryRow.Repository = dr("Repository")
                        ' The repository type is copied without a null check here, unlike in the
                        ' report methods, so a repository with no type aborts into the generic
                        ' handler.
                        drRepositoryRow.RepositoryTypeID = dr("RepositoryTypeID")
                        drRepositoryRow.RepositoryType = dr("RepositoryType")
                        dcRepository.Rows.Add(drRepositoryRow)
                    End If


                    Return dcRepository

                Case 10
                    RaiseEvent ShowSystemPanel(clsRI.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' The same RepositoryID is passed to the retry.
                        Return GetRepository(RepositoryID)
                    End If


                Case Else
                    MessageBox.Show("Erro#: " & clsRI.ID.ToString & vbCrLf &
                                    "Descrição: " & clsRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch ex_Fault As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex_Timeout As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex_com As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

        ' Reached only after a failed reauthentication.
        Return Nothing

    End Function

    ''' <summary>
    ''' Lists repository types. Filter is forwarded unchanged to the synchronous service call, and
    ''' the service alone decides which types match it.
    ''' </summary>
    Public Function GetRepositoriesTypes(ByVal Filter As String) As DSHelios.RepositoriesTypesDataTable

        Try

            'os vínculos entre serviços WCF e Proxy, precisam ser estabelecidos a cada conexão,  em alguns momentos esses vínculos são resetados automaticamente
            'caso esse evento ocorra, a próxima chamada será direcionada para o tratamento de exceção, que chamará o método HandleConnection(True)
            HandleConnection(False)

            'WEB-SERVICES
            Dim clsRI As ReturnInfo = HWS.hwsGetRepositoriesTypes(SClass.SessionID, Filter)
            LastMsg = DateTime.Now

            Select Case clsRI.ID
                Case 0 'SUCESSO

                    Dim dt As DataTable = clsRI.DataSet.Tables(0)

                    Dim dcRepositoriesTypes As New DSHelios.RepositoriesTypesDataTable
                    For Each dr As DataRow In dt.Rows

                        Dim drRepositoriesTypesRow = dcRepositoriesTypes.NewRepositoriesTypesRow

                        ' Both columns are required on every row, and a DBNull aborts the whole
                        ' list.
                        drRepositoriesTypesRow.RepositoryTypeID = dr("RepositoryTypeID")
                        drRepositoriesTypesRow.RepositoryType = dr("RepositoryType")

                        dcRepositoriesTypes.Rows.Add(drRepositoriesTypesRow)
                    Next

                    Return dcRepositoriesTypes

                Case 10
                    RaiseEvent ShowSystemPanel(clsRI.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' The retry reuses the same Filter, so it repeats the original query after
                        ' reauthenticating.
                        Return GetRepositoriesTypes(Filter)
                    End If


                Case Else
                    MessageBox.Show("Erro#: " & clsRI.ID.ToString & vbCrLf &
                                    "Descrição: " & clsRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch ex_Fault As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex_Timeout As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex_com As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

        ' Reached only when the status was 10 and ReAuthenticate returned False.
        Return Nothing

    End Function

#End Region

End Class
