' Wraps the web-service calls for the state, city, repository and unit tables, and every method
' follows the same sequence: HandleConnection(False), a call on HWS with SClass.SessionID, then a
' LastMsg timestamp, then a branch on ReturnInfo.ID. ID 0 means success. Read methods then copy
' rows from the first table of the returned DataSet into a typed DSHelios table, and write methods
' return True. ID 10 raises ShowSystemPanel, calls ReAuthenticate and, if that succeeds, repeats
' the same call recursively. Other IDs show a message box and yield False, Nothing or -1 IDs,
' while communication exceptions call HandleConnection(True) and all other exceptions go to
' ShowErrorWindow.
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.Security.Cryptography

Partial Public Class DataClass

#Region "HeliosProxy Declarations"

    ' instancia do proxy de comunicação

#End Region

#Region "Tabela State"

#Region "Enviar requisição para o WS"

    ''' <summary>
    ''' Updates a state's name and code through the service. It returns True only when the service
    ''' reports ID 0, either directly or on a reauthenticated retry. If ReAuthenticate fails after
    ''' ID 10, control leaves the Select without a Return, so the function yields its default False.
    ''' </summary>
    Public Function SetState(ByVal CountryID As Integer, ByVal StateID As Integer, ByVal State As String, ByVal StateCode As String) As Boolean

        Try
            ' Called with False before each request, while the catch blocks below call it with
            ' True after a connection-level failure, so each service call is framed by this pair.
            HandleConnection(False)

            ' On the ID 10 branch below, the whole method runs again after ReAuthenticate, so
            ' SClass.SessionID is read afresh on the retry.
            Dim objret As HeliosWCF.ReturnInfo = HWS.hwsSetState(SClass.SessionID, CountryID, StateID, State, StateCode)
            ' Stamped only after the service has answered, whatever ID it returned; a thrown
            ' exception leaves LastMsg unchanged.
            LastMsg = DateTime.Now

            'Valida retorno
            Select Case objret.ID
                Case 0 'Sem erros
                    Return True
                ' The panel text gets the reauthentication suffix. A successful ReAuthenticate
                ' then reruns the whole method with the same arguments, including HandleConnection
                ' and a new LastMsg stamp, and its result is returned directly; the retry can
                ' reach this branch again.
                Case 10
                    RaiseEvent ShowSystemPanel(objret.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return SetState(CountryID, StateID, State, StateCode)
                    End If
                ' Any other nonzero ID is shown to the user as number plus description, and the
                ' operation is reported as failed.
                Case Else
                    MessageBox.Show("Erro#: " + objret.ID.ToString() + vbCrLf + "Descrição: " + objret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex As FaultException
            ' FaultException derives from CommunicationException, so it must be caught before it.
            ' These three handlers only call HandleConnection(True) and return False, showing
            ' nothing to the user.
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Any other exception lands here, including ones raised while reading the result. It
            ' shows the error window, and HandleConnection is not called on this path.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Deletes a state by ID under the same result rules as SetState: True on ID 0, and False on
    ''' other IDs, on exceptions, or by default after a failed reauthentication.
    ''' </summary>
    Public Function DelState(ByVal StateID As Integer) As Boolean

        Try
            HandleConnection(False)

            Dim objret As HeliosWCF.ReturnInfo = HWS.hwsDelState(SClass.SessionID, StateID)
            LastMsg = DateTime.Now

            'Valida retorno
            Select Case objret.ID
                Case 0 'Sem erros
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(objret.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelState(StateID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + objret.ID.ToString() + vbCrLf + "Descrição: " + objret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

#End Region

#Region "Tabela de City"

    ''' <summary>
    ''' Returns the cities of a state as a typed CityDataTable. It returns Nothing on any error or
    ''' failed reauthentication, so callers must check for Nothing before using the table.
    ''' </summary>
    Public Function GetCitiesByState(ByVal StateID As Integer) As DSHelios.CityDataTable

        Try
            HandleConnection(False)

            Dim objret As HeliosWCF.ReturnInfo = HWS.hwsGetCitiesByState(SClass.SessionID, StateID)
            LastMsg = DateTime.Now

            'Valida retorno
            Select Case objret.ID
                Case 0 'Sem erros

                    ' Only the first table of the returned DataSet is read; if the DataSet or
                    ' table is absent, the access throws and the generic handler returns Nothing.
                    Dim SourceTable As DataTable = objret.DataSet.Tables(0)
                    Dim DestTable As New DSHelios.CityDataTable

                    ' Copies each row column by column into a new typed row. A DBNull in CityID or
                    ' City makes CType throw, so one bad row discards the whole result. For
                    ' example, 3 source rows yield a 3-row CityDataTable in the same order.
                    For Each sourceRow As DataRow In SourceTable.Rows
                        Dim NewRow As DSHelios.CityRow = DestTable.NewCityRow

                        NewRow.CityID = CType(sourceRow("CityID"), Integer)
                        NewRow.City = CType(sourceRow("City"), String)

                        DestTable.Rows.Add(NewRow)
                    Next

                    Return DestTable
                Case 10
                    RaiseEvent ShowSystemPanel(objret.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetCitiesByState(StateID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + objret.ID.ToString() + vbCrLf + "Descrição: " + objret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex As FaultException
            ' Here TimeoutException precedes CommunicationException; neither derives from the
            ' other, so their relative order is free, but FaultException must stay ahead of
            ' CommunicationException.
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

    End Function

    ''' <summary>
    ''' Creates a city and returns a NewItemStruct. On success ErrID is 0 and NewID holds the CityID
    ''' the service assigned; on every failure path below, both fields are set to -1.
    ''' </summary>
    Public Function NewCity(ByVal StateID As Integer, ByVal City As String) As NewItemStruct

        Dim NewItem As NewItemStruct

        Try
            HandleConnection(False)

            Dim objret As HeliosWCF.ReturnInfo = HWS.hwsNewCity(SClass.SessionID, StateID, City)
            LastMsg = DateTime.Now

            'Valida retorno
            Select Case objret.ID
                Case 0 'Sem erros

                    ' The new ID comes from the CityID column of the first row of the first table.
                    ' If that table is empty, Rows(0) throws and the generic handler returns
                    ' -1/-1.
                    Dim SourceTable As DataTable = objret.DataSet.Tables(0)

                    ' ErrID is copied from objret.ID, which is 0 on this branch.
                    NewItem.ErrID = objret.ID
                    NewItem.NewID = CType(SourceTable.Rows(0)("CityID"), Integer)

                    Return NewItem
                Case 10
                    RaiseEvent ShowSystemPanel(objret.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return NewCity(StateID, City)
                    End If
                    ' Unlike the Boolean methods, a failed ReAuthenticate falls through to an
                    ' explicit -1/-1 result here.
                    NewItem.ErrID = -1
                    NewItem.NewID = -1
                    Return NewItem
                Case Else
                    MessageBox.Show("Erro#: " + objret.ID.ToString() + vbCrLf + "Descrição: " + objret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    NewItem.ErrID = -1
                    NewItem.NewID = -1
                    Return NewItem
            End Select

        Catch ex As FaultException
            ' For service faults, timeouts and communication errors, this method also shows the
            ' error window before HandleConnection(True), where the other methods stay silent.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            NewItem.ErrID = -1
            NewItem.NewID = -1

            Return NewItem
        Catch ex As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            NewItem.ErrID = -1
            NewItem.NewID = -1

            Return NewItem
        Catch ex As CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            NewItem.ErrID = -1
            NewItem.NewID = -1

            Return NewItem
        Catch ex As Exception
            ' The generic handler sets -1/-1 but does not call HandleConnection.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            NewItem.ErrID = -1
            NewItem.NewID = -1
            Return NewItem
        End Try

    End Function

    ''' <summary>
    ''' Renames a city within a state, with the same True/False rules as SetState.
    ''' </summary>
    Public Function SetCity(ByVal StateID As Integer, ByVal CityID As Integer, ByVal City As String) As Boolean

        Try
            HandleConnection(False)

            Dim objret As HeliosWCF.ReturnInfo = HWS.hwsSetCity(SClass.SessionID, StateID, CityID, City)
            LastMsg = DateTime.Now

            'Valida retorno
            Select Case objret.ID
                Case 0 'Sem erros
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(objret.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return SetCity(StateID, CityID, City)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + objret.ID.ToString() + vbCrLf + "Descrição: " + objret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Deletes a city by ID. It returns True only on ID 0 or on a successful retry after
    ''' reauthentication.
    ''' </summary>
    Public Function DelCity(ByVal CityID As Integer) As Boolean

        Try
            HandleConnection(False)

            Dim objret As HeliosWCF.ReturnInfo = HWS.hwsDelCity(SClass.SessionID, CityID)
            LastMsg = DateTime.Now

            'Valida retorno
            Select Case objret.ID
                Case 0 'Sem erros
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(objret.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelCity(CityID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + objret.ID.ToString() + vbCrLf + "Descrição: " + objret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

#End Region

#Region "Tabela Repositories"

    ''' <summary>
    ''' Reads all repositories with their accounts into a typed table, or returns Nothing on
    ''' failure.
    ''' </summary>
    Public Function GetRepositories() As DSHelios.RepositoriesDataTable

        Try
            HandleConnection(False)

            Dim asyncResult As System.IAsyncResult
            ' The Begin call is given no callback and no state, and the next line blocks on its
            ' wait handle, so the calling thread waits for the reply just as it would with a
            ' direct call.
            asyncResult = HWS.BeginhwsGetRepositories(SClass.SessionID, Nothing, Nothing)

            asyncResult.AsyncWaitHandle.WaitOne()

            ' End returns the reply and rethrows any failure of the call, so the same catch blocks
            ' below handle it.
            Dim objret As HeliosWCF.ReturnInfo = HWS.EndhwsGetRepositories(asyncResult)
            LastMsg = DateTime.Now

            'Valida retorno
            Select Case objret.ID
                Case 0 'Sem erros

                    Dim SourceTable As DataTable = objret.DataSet.Tables(0)
                    Dim DestTable As New DSHelios.RepositoriesDataTable

                    For Each sourceRow As DataRow In SourceTable.Rows
                        Dim NewRow As DSHelios.RepositoriesRow = DestTable.NewRepositoriesRow

                        ' All four columns are cast without DBNull checks, so a repository row
                        ' without an account throws and the method returns Nothing through the
                        ' generic handler.
                        NewRow.RepositoryID = CType(sourceRow("RepositoryID"), Integer)
                        NewRow.Repository = CType(sourceRow("Repository"), String)
                        NewRow.AccountID = CType(sourceRow("AccountID"), Integer)
                        NewRow.Account = CType(sourceRow("Account"), String)

                        DestTable.Rows.Add(NewRow)
                    Next

                    Return DestTable
                Case 10
                    RaiseEvent ShowSystemPanel(objret.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetRepositories()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + objret.ID.ToString() + vbCrLf + "Descrição: " + objret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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

    End Function

    ''' <summary>
    ''' Lists the unit IDs of one repository using the same blocking Begin/End pattern. The
    ''' parameter is passed ByRef but only read, both here and in the recursive retry.
    ''' </summary>
    Public Function GetRepositoryUnits(ByRef RepositoryID As Integer) As DSHelios.UnitsDataTable
        Try
            HandleConnection(False)
            Dim asyncResult As System.IAsyncResult
            asyncResult = HWS.BeginhwsGetRepositoryUnits(SClass.SessionID, RepositoryID, Nothing, Nothing)
            asyncResult.AsyncWaitHandle.WaitOne()
            Dim objret As HeliosWCF.ReturnInfo = HWS.EndhwsGetRepositoryUnits(asyncResult)
            LastMsg = DateTime.Now

            'Valida retorno
            Select Case objret.ID
                Case 0 'Sem erros

                    Dim SourceTable As DataTable = objret.DataSet.Tables(0)
                    Dim DestTable As New DSHelios.UnitsDataTable

                    For Each sourceRow As DataRow In SourceTable.Rows
                        Dim NewRow As DSHelios.UnitsRow = DestTable.NewUnitsRow

                        ' UnitID is read as a string, and it is the only column copied into the
                        ' UnitsDataTable.
                        NewRow.UnitID = CType(sourceRow("UnitID"), String)
                        DestTable.Rows.Add(NewRow)
                    Next

                    Return DestTable
                Case 10
                    RaiseEvent ShowSystemPanel(objret.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetRepositoryUnits(RepositoryID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + objret.ID.ToString() + vbCrLf + "Descrição: " + objret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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

    End Function

#End Region

#Region "Tabela Units"

    ''' <summary>
    ''' Lists all units, with their repository and account when present; GetRepositories, by
    ''' contrast, requires every row to have both.
    ''' </summary>
    Public Function GetUnits() As DSHelios.UnitsListDataTable
        Try
            HandleConnection(False)
            Dim asyncResult As System.IAsyncResult
            asyncResult = HWS.BeginhwsGetUnits(SClass.SessionID, Nothing, Nothing)
            asyncResult.AsyncWaitHandle.WaitOne()
            Dim objret As HeliosWCF.ReturnInfo = HWS.EndhwsGetUnits(asyncResult)
            LastMsg = DateTime.Now

            'Valida retorno
            Select Case objret.ID
                Case 0 'Sem erros

                    Dim SourceTable As DataTable = objret.DataSet.Tables(0)
                    Dim DestTable As New DSHelios.UnitsListDataTable

                    For Each sourceRow As DataRow In SourceTable.Rows

                        Dim NewRow As DSHelios.UnitsListRow = DestTable.NewUnitsListRow

                        NewRow.UnitID = CType(sourceRow("UnitID"), String)
                        ' A null RepositoryID leaves both repository fields of the typed row
                        ' unassigned. The Repository name is read only when the ID is present, so
                        ' a null name next to a non-null ID would still throw. For example, a unit
                        ' with RepositoryID 5 and a null AccountID gets its repository fields
                        ' filled and its account fields left unassigned.
                        If Not IsDBNull(sourceRow("RepositoryID")) Then
                            NewRow.RepositoryID = CType(sourceRow("RepositoryID"), Integer)
                            NewRow.Repository = CType(sourceRow("Repository"), String)
                        End If
                        ' The account pair follows the same rule, independently of the repository
                        ' check above.
                        If Not IsDBNull(sourceRow("AccountID")) Then
                            NewRow.AccountID = CType(sourceRow("AccountID"), Integer)
                            NewRow.Account = CType(sourceRow("Account"), String)
                        End If
                        DestTable.Rows.Add(NewRow)
                    Next

                    Return DestTable
                ' Same reauthentication retry as in the other methods; if ReAuthenticate fails,
                ' control leaves the Select and the function returns its default, Nothing.
                Case 10
                    RaiseEvent ShowSystemPanel(objret.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetUnits()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + objret.ID.ToString() + vbCrLf + "Descrição: " + objret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
    End Function

#End Region

#End Region

End Class
