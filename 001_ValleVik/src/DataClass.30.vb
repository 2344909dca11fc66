' Wraps the remote service calls for account records, account statuses, time zones and the
' repositories of an account, and copies each reply into a typed DSHelios table or a simple result
' for the client. Every method runs the same sequence. It calls HandleConnection(False), sends the
' request on HWS with SClass.SessionID and stamps LastMsg. It then branches on the reply code: 0
' is success, 10 raises ShowSystemPanel and calls ReAuthenticate before a recursive retry with the
' same arguments, and any other code is shown in a message box. WCF fault, timeout and
' communication exceptions lead to HandleConnection(True), while other exceptions open
' ShowErrorWindow. Failure yields Nothing for the table methods, False for SetAccount and an
' ErrID/NewID pair of -1 for NewAccount.
Imports System.Net.Mail
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports Google.Api.Kml
Imports ValleVik.HeliosWCF
Imports System.Device.Location
Imports System.Data.OleDb
Imports System.Math

Partial Public Class DataClass

#Region " Account "

    ''' <summary>
    ''' Builds an AccountDataTable with one row per account returned for the current session. On an
    ''' error code, an exception or a conversion failure the result is Nothing rather than an empty
    ''' table, so callers must test for Nothing.
    ''' </summary>
    Public Function GetAccounts() As DSHelios.AccountDataTable
        Try
            ' Called with False before each request and with True in the WCF exception handlers
            ' below; the same pairing is repeated in every method of this region.
            HandleConnection(False)

            ' Each request carries SClass.SessionID. The reply exposes ID, Description and, on
            ' success, DataSet, which the code below reads in that order.
            Dim ret = HWS.hwsGetAccounts_(SClass.SessionID)
            ' Stamped as soon as any reply arrives, whatever its code; a thrown exception skips
            ' this assignment.
            LastMsg = Date.Now

            ' Reply code 0 is success, 10 asks for reauthentication, and anything else is shown to
            ' the user as an error.
            Select Case ret.ID
                Case 0
                    ' Only the first table of the reply DataSet is read.
                    Dim dtret As DataTable = ret.DataSet.Tables(0)
                    Dim dt As New DSHelios.AccountDataTable
                    Dim dr As DSHelios.AccountRow
                    Dim dataRowRet As DataRow

                    For Each dataRowRet In dtret.Rows
                        dr = dt.NewAccountRow
                        ' These values are assigned without null checks. A DBNull in any of these
                        ' columns cannot convert to the typed property, so the exception falls to
                        ' the general Catch, which shows the error window and returns Nothing.
                        dr.Account = dataRowRet.Item("Account")
                        dr.AccountID = dataRowRet.Item("AccountID")
                        dr.Address = dataRowRet.Item("Address")
                        dr.EMail = dataRowRet.Item("EMail")
                        ' CBool accepts a Boolean, a number or a string such as "True"; for
                        ' example, a Main of 1 becomes True and 0 becomes False.
                        dr.Main = CBool(dataRowRet.Item("Main"))
                        dr.Name = dataRowRet.Item("Name")
                        dr.Neighborhood = dataRowRet.Item("Neighborhood")
                        dr.Notes = dataRowRet.Item("Notes")
                        dr.Phones = dataRowRet.Item("Phones")
                        dr.Registration = dataRowRet.Item("Registration")
                        dr.Status = dataRowRet.Item("Status")
                        dr.StatusID = CInt(dataRowRet.Item("StatusID"))
                        dr.ZipCode = dataRowRet.Item("ZipCode")

                        'Se o IdCountry não for vazio
                        If Not IsDBNull(dataRowRet.Item("CountryID")) Then
                            ' Country and CountryCode are copied only together with CountryID, so
                            ' an account without a country leaves all three columns unset (DBNull)
                            ' on the new row. State and city follow the same pattern below.
                            dr.CountryID = dataRowRet.Item("CountryID")
                            dr.Country = dataRowRet.Item("Country")
                            dr.CountryCode = dataRowRet.Item("CountryCode")
                        End If

                        'Se o estado não for vazio
                        If Not IsDBNull(dataRowRet.Item("StateID")) Then
                            dr.StateID = dataRowRet.Item("StateID")
                            dr.State = dataRowRet.Item("State")
                            dr.StateCode = dataRowRet.Item("StateCode")
                        End If

                        'Se o idCity não for vazio
                        If Not IsDBNull(dataRowRet.Item("CityID")) Then
                            dr.CityID = dataRowRet.Item("CityID")
                            dr.City = dataRowRet.Item("City")
                        End If

                        ' NewAccountRow only creates a detached row with the table's schema;
                        ' adding it here is what makes it part of the returned table.
                        dt.Rows.Add(dr)
                    Next
                    Return dt

                Case 10
                    ' Code 10 shows the service's own description plus a notice before trying to
                    ' log in again.
                    RaiseEvent ShowSystemPanel(ret.Description & " Reautenticando...")
                    If Me.ReAuthenticate() Then
                        ' The retry is a full recursive call with the same arguments, so a further
                        ' code 10 goes through reauthentication again. If ReAuthenticate returns
                        ' False, control leaves the Select and the function ends returning
                        ' Nothing, its default value.
                        Return GetAccounts()
                    End If
                Case Else
                    ' Any code other than 0 or 10 is shown in a modal message box and yields
                    ' Nothing.
                    MessageBox.Show("Erro#: " & ret.ID.ToString & vbNewLine & "Descrição: " & ret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch ex As FaultException
            ' FaultException derives from CommunicationException, so it is listed first to be
            ' caught on its own; here both handlers do the same thing.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Any other exception, including conversion errors from the row copying above, opens
            ' the error window and does not call HandleConnection(True).
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches a single account by ID and returns it inside an AccountDataTable, using the same
    ''' column mapping and null rules as GetAccounts.
    ''' </summary>
    Public Function GetAccount(ByVal AccountID As Integer) As DSHelios.AccountDataTable
        Try
            HandleConnection(False)

            Dim ret = HWS.hwsGetAccount_(SClass.SessionID, AccountID)
            LastMsg = Date.Now

            Select Case ret.ID
                Case 0
                    Dim dtRet As DataTable = ret.DataSet.Tables(0)
                    Dim ddr As DataRow

                    Dim dt As New DSHelios.AccountDataTable
                    Dim dr As DSHelios.AccountRow

                    ' The row is copied only when the reply holds exactly one row. With zero rows,
                    ' or with two or more, the method returns an empty table rather than Nothing,
                    ' so callers should check Rows.Count as well.
                    If dtRet.Rows.Count = 1 Then
                        ddr = dtRet.Rows(0)

                        dr = dt.NewAccountRow
                        dr.Account = ddr.Item("Account")
                        dr.AccountID = ddr.Item("AccountID")
                        dr.Address = ddr.Item("Address")
                        dr.EMail = ddr.Item("EMail")
                        dr.Main = CBool(ddr.Item("Main"))
                        dr.Name = ddr.Item("Name")
                        dr.Neighborhood = ddr.Item("Neighborhood")
                        dr.Notes = ddr.Item("Notes")
                        dr.Phones = ddr.Item("Phones")
                        dr.Registration = ddr.Item("Registration")
                        dr.Status = ddr.Item("Status")
                        dr.StatusID = CInt(ddr.Item("StatusID"))
                        dr.ZipCode = ddr.Item("ZipCode")

                        'Se o IdCountry não for vazio
                        If Not IsDBNull(ddr.Item("CountryID")) Then
                            dr.CountryID = ddr.Item("CountryID")
                            dr.Country = ddr.Item("Country")
                            dr.CountryCode = ddr.Item("CountryCode")
                        End If

                        'Se o estado não for vazio
                        If Not IsDBNull(ddr.Item("StateID")) Then
                            dr.StateID = ddr.Item("StateID")
                            dr.State = ddr.Item("State")
                            dr.StateCode = ddr.Item("StateCode")
                        End If

                        'Se o idCity não for vazio
                        If Not IsDBNull(ddr.Item("CityID")) Then
                            dr.CityID = ddr.Item("CityID")
                            dr.City = ddr.Item("City")
                        End If

                        dt.Rows.Add(dr)
                    End If
                    Return dt

                Case 10
                    RaiseEvent ShowSystemPanel(ret.Description & " Reautenticando...")

                    If Me.ReAuthenticate() Then
                        Return GetAccount(AccountID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ret.ID.ToString & vbNewLine & "Descrição: " & ret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Lists the repositories of one account, each row carrying both the account and repository IDs
    ''' and names, with the same reply-code and exception handling as GetAccounts.
    ''' </summary>
    Public Function GetAllRepositoriesByAccount(ByVal AccountID As Integer) As DSHelios.RepositoriesDataTable
        Try
            HandleConnection(False)

            Dim ret = HWS.hwsGetAllRepositoriesByAccount(SClass.SessionID, AccountID)
            LastMsg = Date.Now

            Select Case ret.ID
                Case 0
                    Dim dtret As DataTable = ret.DataSet.Tables(0)
                    Dim dt As New DSHelios.RepositoriesDataTable
                    Dim dr As DSHelios.RepositoriesRow
                    Dim dataRowRet As DataRow

                    ' An empty reply table gives an empty, non-Nothing result; a DBNull in any of
                    ' the four columns throws into the general Catch.
                    For Each dataRowRet In dtret.Rows
                        dr = dt.NewRepositoriesRow()
                        dr.Account = dataRowRet.Item("Account")
                        dr.AccountID = dataRowRet.Item("AccountID")
                        dr.Repository = dataRowRet.Item("Repository")
                        dr.RepositoryID = dataRowRet.Item("RepositoryID")
                        dt.Rows.Add(dr)
                    Next
                    Return dt

                Case 10
                    RaiseEvent ShowSystemPanel(ret.Description & " Reautenticando...")
                    If Me.ReAuthenticate() Then
                        Return GetAllRepositoriesByAccount(AccountID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ret.ID.ToString & vbNewLine & "Descrição: " & ret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Returns the list of account status IDs with their names, copied column by column from the
    ''' reply.
    ''' </summary>
    Public Function GetAccountsStatus() As DSHelios.AccountsStatusDataTable
        Try
            HandleConnection(False)

            Dim ret = HWS.hwsGetAccountsStatus(SClass.SessionID)
            LastMsg = Date.Now

            Select Case ret.ID
                Case 0
                    Dim dtRet As DataTable = ret.DataSet.Tables(0)
                    Dim dt As New DSHelios.AccountsStatusDataTable
                    Dim dr As DSHelios.AccountsStatusRow
                    Dim dataRowRet As DataRow

                    For Each dataRowRet In dtRet.Rows
                        dr = dt.NewAccountsStatusRow()
                        dr.AccountStatusID = dataRowRet.Item("AccountStatusID")
                        dr.AccountStatus = dataRowRet.Item("AccountStatus")

                        dt.Rows.Add(dr)
                    Next
                    Return dt

                Case 10
                    RaiseEvent ShowSystemPanel(ret.Description & " Reautenticando...")

                    If Me.ReAuthenticate() Then
                        Return GetAccountsStatus()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ret.ID.ToString & vbNewLine & "Descrição: " & ret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Returns time zones with their offsets, each copied as delivered with no conversion or
    ''' sorting.
    ''' </summary>
    Public Function GetTimeZones() As DSHelios.TimeZonesDataTable
        Try
            HandleConnection(False)

            Dim ret = HWS.hwsGetTimeZones(SClass.SessionID)
            LastMsg = Date.Now

            Select Case ret.ID
                Case 0
                    Dim dtRet As DataTable = ret.DataSet.Tables(0)
                    Dim dt As New DSHelios.TimeZonesDataTable
                    Dim dr As DSHelios.TimeZonesRow
                    Dim dataRowRet As DataRow

                    For Each dataRowRet In dtRet.Rows
                        dr = dt.NewTimeZonesRow()
                        dr.TimeZoneID = dataRowRet.Item("TimeZoneID")
                        dr.TimeZone = dataRowRet.Item("TimeZone")
                        ' The offset is assigned as it comes; its unit and format are whatever the
                        ' service and the typed column define.
                        dr.TimeZoneOffset = dataRowRet.Item("TimeZoneOffset")

                        dt.Rows.Add(dr)
                    Next
                    Return dt

                Case 10
                    RaiseEvent ShowSystemPanel(ret.Description & " Reautenticando...")

                    If Me.ReAuthenticate() Then
                        Return GetTimeZones()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ret.ID.ToString & vbNewLine & "Descrição: " & ret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Creates an account on the service and returns the new ID inside a NewItemStruct.
    ''' </summary>
    Public Function NewAccount( _
        ByVal Account As String, _
        ByVal Registration As String, _
        ByVal Name As String, _
        ByVal EMail As String, _
        ByVal Phones As String, _
        ByVal Address As String, _
        ByVal Neighborhood As String, _
        ByVal ZipCode As String, _
        ByVal Notes As String, _
        ByVal StatusID As String, _
        ByVal CountryID As String, _
        ByVal StateID As String, _
        ByVal CityID As String) As NewItemStruct

        ' Success is signalled by ErrID 0 with NewID holding the created AccountID; every failure
        ' path sets both fields to -1.
        Dim struNew As NewItemStruct

        Try
            HandleConnection(False)

            ' The status, country, state and city IDs are passed as the strings received, so no
            ' conversion happens here.
            Dim ret = HWS.hwsNewAccount_(SClass.SessionID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID)
            LastMsg = Date.Now

            Select Case ret.ID
                Case 0
                    Dim dt As DataTable = ret.DataSet.Tables(0)

                    struNew.ErrID = ret.ID
                    ' The new ID is read from the first row of the reply's first table. An empty
                    ' table makes Rows(0) throw, which lands in the general Catch and yields
                    ' -1/-1.
                    struNew.NewID = dt.Rows(0).Item("AccountID")

                    Return struNew
                Case 10
                    RaiseEvent ShowSystemPanel(ret.Description & " Reautenticando...")

                    If Me.ReAuthenticate() Then
                        Return NewAccount(Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID)
                    End If
                    ' Unlike the table-returning methods, a failed reauthentication here returns
                    ' an explicit -1 pair instead of falling out of the Select.
                    struNew.ErrID = -1
                    struNew.NewID = -1
                    Return struNew
                Case Else
                    MessageBox.Show("Erro#: " & ret.ID.ToString & vbNewLine & "Descrição: " & ret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    struNew.ErrID = -1
                    struNew.NewID = -1
                    Return struNew
            End Select
        Catch ex As FaultException
            ' In this method the WCF exceptions also open the error window before
            ' HandleConnection(True), so the user sees every failure.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            struNew.ErrID = -1
            struNew.NewID = -1
            Return struNew
        Catch ex As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            struNew.ErrID = -1
            struNew.NewID = -1
            Return struNew
        Catch ex As CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            struNew.ErrID = -1
            struNew.NewID = -1
            Return struNew
        Catch ex As Exception
            ' A general exception shows the error window but skips HandleConnection(True),
            ' matching the other methods.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            struNew.ErrID = -1
            struNew.NewID = -1
            Return struNew
        End Try
    End Function

    ''' <summary>
    ''' Updates the account identified by AccountID, sending every field again; True means the
    ''' service answered with code 0.
    ''' </summary>
    Public Function SetAccount( _
            ByVal AccountID As String, _
            ByVal Account As String, _
            ByVal Registration As String, _
            ByVal Name As String, _
            ByVal EMail As String, _
            ByVal Phones As String, _
            ByVal Address As String, _
            ByVal Neighborhood As String, _
            ByVal ZipCode As String, _
            ByVal Notes As String, _
            ByVal StatusID As String, _
            ByVal CountryID As String, _
            ByVal StateID As String, _
            ByVal CityID As String) As Boolean

        Try
            HandleConnection(False)

            Dim ret = HWS.hwsSetAccount_(SClass.SessionID, AccountID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID)
            LastMsg = Date.Now

            Select Case ret.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(ret.Description & " Reautenticando...")

                    If Me.ReAuthenticate() Then
                        ' If ReAuthenticate fails, the Select ends without a Return and the
                        ' function gives back False, the default for Boolean.
                        Return SetAccount(AccountID, Account, Registration, Name, EMail, Phones, Address, Neighborhood, ZipCode, Notes, StatusID, CountryID, StateID, CityID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ret.ID.ToString & vbNewLine & "Descrição: " & ret.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As FaultException
            ' The handler order differs from the other methods. TimeoutException is not a
            ' CommunicationException, so each exception still reaches a handler that calls
            ' HandleConnection(True) and returns False.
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

End Class
