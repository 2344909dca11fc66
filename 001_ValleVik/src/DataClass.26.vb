' Wraps a web service client as blocking functions that fetch or update data for the current
' session and convert the replies into typed DSHelios tables. Every method follows the same
' sequence. It calls HandleConnection(False), sends SClass.SessionID with its arguments, stamps
' LastMsg, and then branches on the ReturnInfo.ID code: 0 is success, 10 triggers ReAuthenticate
' and a recursive retry of the same call, and any other code shows a message box. Communication,
' timeout and fault exceptions lead to HandleConnection(True), and any other exception goes to
' ShowErrorWindow. Failures return False or Nothing, so callers can tell an error from an empty
' result.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.Reflection

Partial Public Class DataClass

    ''' <summary>
    ''' Sends a new address for message MsgID and returns True only when the service answers with
    ''' code 0. Every error path returns False, including when reauthentication fails.
    ''' </summary>
    Public Function SetAddress(ByVal MsgID As Integer, ByVal Address As String) As Boolean

        Try


            ' Called with False before each request, and with True from the communication catch
            ' blocks below, so that shared connection handling brackets every call.
            HandleConnection(False)
            ' Uses the Begin/End asynchronous pair with no callback and no state object, then
            ' blocks on the wait handle, so the method is synchronous for its caller.
            Dim LoginIAR As IAsyncResult = HWS.BeginhwsSetAddress(SClass.SessionID,
                                                            MsgID, Address,
                                                            Nothing, Nothing)
            ' Blocks the calling thread until the reply arrives. EndhwsSetAddress below then
            ' either returns the ReturnInfo or rethrows any service or transport exception into
            ' the catch blocks.
            LoginIAR.AsyncWaitHandle.WaitOne()
            Dim myReturnInfo As HeliosWCF.ReturnInfo = HWS.EndhwsSetAddress(LoginIAR)
            ' Stamped after any reply, whatever its code, but not when the call throws, so LastMsg
            ' records the last time the service actually answered.
            LastMsg = Date.Now
            ' Code 0 means success and code 10 means the session must be renewed. The description
            ' is shown before reauthenticating. Any other code is reported to the user as an
            ' error.
            Select Case myReturnInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(myReturnInfo.Description & " Reautenticando...")
                    ' Retries by calling the method again with the same arguments, so a second
                    ' code 10 repeats the cycle. If ReAuthenticate returns False, control leaves
                    ' the Select with no Return, and the function ends with its default value,
                    ' False.
                    If ReAuthenticate() Then Return SetAddress(MsgID, Address)
                Case Else
                    ' Shows the service's numeric code and description in a modal dialog, which
                    ' blocks this thread until the user dismisses it.
                    MessageBox.Show("Erro#: " & myReturnInfo.ID.ToString & vbNewLine & "Descrição: " & myReturnInfo.Description,
                                   "Mensagem de erro",
                                   MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select

        Catch exF As FaultException
            ' FaultException is caught ahead of CommunicationException because it derives from it.
            ' TimeoutException is a separate type, so it needs its own catch.
            HandleConnection(True)
            Return False
        Catch exC As CommunicationException
            HandleConnection(True)
            Return False
        Catch exT As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Also catches exceptions raised inside the code 0 branch, such as a bad cast, and
            ' reports them through ShowErrorWindow rather than as connection trouble.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try


    End Function

#Region "SCIDR"


#End Region

#Region "Risk"

    ''' <summary>
    ''' Returns every row of the service's first table as a RiskDataTable. It returns Nothing on any
    ''' error code, on an exception, or after a failed reauthentication.
    ''' </summary>
    Public Function GetRisks() As DSHelios.RiskDataTable

        Try
            HandleConnection(False)
            Dim myReturnInfo As HeliosWCF.ReturnInfo = HWS.hwsGetRisks(SClass.SessionID)
            LastMsg = Date.Now
            Select Case myReturnInfo.ID
                Case 0
                    ' Only the first table of the returned DataSet is read. A missing DataSet or
                    ' table raises an exception, which ends in the general catch block and returns
                    ' Nothing.
                    Dim dtT = myReturnInfo.DataSet.Tables(0)
                    Dim dt As New DSHelios.RiskDataTable
                    For Each r As DataRow In dtT.Rows
                        Dim row As DSHelios.RiskRow = dt.NewRiskRow
                        ' The Byte cast limits RiskID to 0 through 255. A larger value or a DBNull
                        ' throws, and the whole result is then discarded as Nothing rather than
                        ' partly filled.
                        row.RiskID = CType(r("RiskID"), Byte)
                        row.Risk = CType(r("Risk"), String)
                        dt.Rows.Add(row)
                    Next
                    Return dt
                Case 10
                    RaiseEvent ShowSystemPanel(myReturnInfo.Description & " Reautenticando...")
                    ' On a second code 10 the recursion repeats. If ReAuthenticate fails, control
                    ' falls through and the function ends returning Nothing.
                    If ReAuthenticate() Then Return GetRisks()
                Case Else
                    MessageBox.Show("Erro#: " & myReturnInfo.ID.ToString & vbNewLine & "Descrição: " & myReturnInfo.Description,
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch exF As FaultException
            HandleConnection(True)
            Return Nothing
        Catch exT As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch exC As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

#End Region

#Region "User"

    ''' <summary>
    ''' Builds a UserDataTable from the users the service returns for StatusID. Each field is copied
    ''' by column name. Location fields are copied only when the service supplies them.
    ''' </summary>
    Public Function GetUsersByStatus(ByVal StatusID As Integer) As DSHelios.UserDataTable

        Try
            HandleConnection(False)
            ' The returned table must contain every column read below. A missing column name
            ' throws and sends control to the general catch block.
            Dim myReturnInfo As HeliosWCF.ReturnInfo = HWS.hwsGetUsersByStatus_(SClass.SessionID, StatusID)
            LastMsg = Date.Now
            Select Case myReturnInfo.ID
                Case 0
                    Dim dtT = myReturnInfo.DataSet.Tables(0)
                    Dim dt As New DSHelios.UserDataTable
                    For Each r As DataRow In dtT.Rows
                        Dim row As DSHelios.UserRow = dt.NewUserRow
                        row.UserID = CType(r("UserID"), Integer)
                        row.User = CType(r("User"), String)
                        row.Name = CType(r("Name"), String)
                        row.Phone = CType(r("Phone"), String)
                        row.Address = CType(r("Address"), String)
                        row.EMail = CType(r("EMail"), String)
                        row.Note = CType(r("Note"), String)
                        row.StatusID = CType(r("StatusID"), Integer)
                        row.Status = CType(r("Status"), String)
                        ' Country, state and city each form a group guarded only by its ID. When
                        ' the ID is DBNull the whole group stays unset in the typed row. When the
                        ' ID is present, the name and code must also be non-null, or the cast
                        ' throws.
                        If IsDBNull(r("CountryID")) = False Then
                            row.CountryID = CType(r("CountryID"), Integer)
                            row.Country = CType(r("Country"), String)
                            row.CountryCode = CType(r("CountryCode"), String)
                        End If
                        If IsDBNull(r("StateID")) = False Then
                            row.StateID = CType(r("StateID"), Integer)
                            row.State = CType(r("State"), String)
                            row.StateCode = CType(r("StateCode"), String)
                        End If
                        If IsDBNull(r("CityID")) = False Then
                            row.CityID = CType(r("CityID"), Integer)
                            row.City = CType(r("City"), String)
                        End If
                        ' AccountID, Account and the columns above the location groups have no
                        ' DBNull check, so a null in any of them turns the whole call into a
                        ' Nothing result.
                        row.AccountID = CType(r("AccountID"), Integer)
                        row.Account = CType(r("Account"), String)

                        dt.Rows.Add(row)
                    Next
                    Return dt
                Case 10
                    RaiseEvent ShowSystemPanel(myReturnInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return GetUsersByStatus(StatusID)
                Case Else
                    MessageBox.Show("Erro#: " & myReturnInfo.ID.ToString & vbNewLine & "Descrição: " & myReturnInfo.Description,
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch exF As FaultException
            HandleConnection(True)
            Return Nothing
        Catch exT As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch exC As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

#End Region


#Region "Group"

    ''' <summary>
    ''' Returns every right the service lists, with its module, as a RightsDataTable. The row
    ''' mapping is identical to the one in GetGroupRights.
    ''' </summary>
    Public Function GetRights() As DSHelios.RightsDataTable

        Try
            HandleConnection(False)
            Dim myReturnInfo As HeliosWCF.ReturnInfo = HWS.hwsGetRights(SClass.SessionID)
            LastMsg = Date.Now
            Select Case myReturnInfo.ID
                Case 0
                    Dim dtT = myReturnInfo.DataSet.Tables(0)
                    Dim dt As New DSHelios.RightsDataTable
                    For Each r As DataRow In dtT.Rows
                        Dim row As DSHelios.RightsRow = dt.NewRightsRow
                        row.RightID = CType(r("RightID"), Integer)
                        row.Right = CType(r("Right"), String)
                        row.ModuleID = CType(r("ModuleID"), Integer)
                        ' The typed column property is named _Module because Module is a reserved
                        ' word in Visual Basic. The source column is still read as "Module".
                        row._Module = CType(r("Module"), String)
                        dt.Rows.Add(row)
                    Next
                    Return dt
                Case 10
                    RaiseEvent ShowSystemPanel(myReturnInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return GetRights()
                Case Else
                    MessageBox.Show("Erro#: " & myReturnInfo.ID.ToString & vbNewLine & "Descrição: " & myReturnInfo.Description,
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch exF As FaultException
            HandleConnection(True)
            Return Nothing
        Catch exT As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch exC As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Returns only the rights assigned to GroupID, in the same RightsDataTable shape as GetRights.
    ''' A group with no rights yields an empty table, not Nothing.
    ''' </summary>
    Public Function GetGroupRights(ByVal GroupID As Integer) As DSHelios.RightsDataTable

        Try
            HandleConnection(False)
            Dim myReturnInfo As HeliosWCF.ReturnInfo = HWS.hwsGetGroupRights(SClass.SessionID, GroupID)

            LastMsg = Date.Now
            Select Case myReturnInfo.ID
                Case 0
                    Dim dtT = myReturnInfo.DataSet.Tables(0)
                    Dim dt As New DSHelios.RightsDataTable
                    For Each r As DataRow In dtT.Rows
                        Dim row As DSHelios.RightsRow = dt.NewRightsRow
                        row.RightID = CType(r("RightID"), Integer)
                        row.Right = CType(r("Right"), String)
                        row.ModuleID = CType(r("ModuleID"), Integer)
                        row._Module = CType(r("Module"), String)
                        dt.Rows.Add(row)
                    Next
                    Return dt
                Case 10
                    RaiseEvent ShowSystemPanel(myReturnInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return GetGroupRights(GroupID)
                Case Else
                    MessageBox.Show("Erro#: " & myReturnInfo.ID.ToString & vbNewLine & "Descrição: " & myReturnInfo.Description,
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch exF As FaultException
            HandleConnection(True)
            Return Nothing
        Catch exT As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch exC As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Returns the groups that UserID belongs to. The row mapping is the same as in GetGroups and
    ''' GetGroup, so a change to the group columns must be made in all three methods.
    ''' </summary>
    Public Function GetUserGroups(ByVal UserID As Integer) As DSHelios.GroupDataTable

        Try
            HandleConnection(False)
            Dim myReturnInfo As HeliosWCF.ReturnInfo = HWS.hwsGetUserGroups(SClass.SessionID, UserID)
            LastMsg = Date.Now
            Select Case myReturnInfo.ID
                Case 0
                    Dim dtT = myReturnInfo.DataSet.Tables(0)
                    Dim dt As New DSHelios.GroupDataTable
                    For Each r As DataRow In dtT.Rows
                        Dim row As DSHelios.GroupRow = dt.NewGroupRow
                        row.GroupID = CType(r("GroupID"), Integer)
                        row.Group = CType(r("Group"), String)
                        row.Description = CType(r("Description"), String)
                        row.Type = CType(r("Type"), String)
                        dt.Rows.Add(row)
                    Next
                    Return dt
                Case 10
                    RaiseEvent ShowSystemPanel(myReturnInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return GetUserGroups(UserID)
                Case Else
                    MessageBox.Show("Erro#: " & myReturnInfo.ID.ToString & vbNewLine & "Descrição: " & myReturnInfo.Description,
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch exF As FaultException
            HandleConnection(True)
            Return Nothing
        Catch exT As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch exC As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Looks up a single group by GroupID. It returns an empty table when the service finds none,
    ''' and Nothing only on an error or an exception.
    ''' </summary>
    Public Function GetGroup(ByVal GroupID As Integer) As DSHelios.GroupDataTable

        Try
            HandleConnection(False)
            Dim myReturnInfo As HeliosWCF.ReturnInfo = HWS.hwsGetGroup(SClass.SessionID, GroupID)

            LastMsg = Date.Now
            Select Case myReturnInfo.ID
                Case 0
                    Dim dtT = myReturnInfo.DataSet.Tables(0)

                    Dim dr As DataRow
                    Dim dt As New DSHelios.GroupDataTable
                    Dim row As DSHelios.GroupRow
                    ' A row is copied only when exactly one match comes back. With zero rows, or
                    ' with two or more, the method returns an empty GroupDataTable.
                    If dtT.Rows.Count = 1 Then
                        dr = dtT.Rows(0)
                        row = dt.NewGroupRow
                        row.GroupID = CType(dr("GroupID"), Integer)
                        row.Group = CType(dr("Group"), String)
                        row.Description = CType(dr("Description"), String)
                        row.Type = CType(dr("Type"), String)
                        dt.Rows.Add(row)
                    End If
                    ' Reached for any row count, so callers should check dt.Rows.Count as well as
                    ' testing for Nothing.
                    Return dt
                Case 10
                    RaiseEvent ShowSystemPanel(myReturnInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return GetGroup(GroupID)
                Case Else
                    MessageBox.Show("Erro#: " & myReturnInfo.ID.ToString & vbNewLine & "Descrição: " & myReturnInfo.Description,
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch exF As FaultException
            HandleConnection(True)
            Return Nothing
        Catch exT As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch exC As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Returns every group for the session as a GroupDataTable. The flow is the same as in the
    ''' other getters: code 0 copies the rows, code 10 reauthenticates and retries, and other codes
    ''' show the error and return Nothing.
    ''' </summary>
    Public Function GetGroups() As DSHelios.GroupDataTable

        Try
            HandleConnection(False)
            Dim myReturnInfo As HeliosWCF.ReturnInfo = HWS.hwsGetGroups(SClass.SessionID)
            LastMsg = Date.Now
            Select Case myReturnInfo.ID
                Case 0
                    Dim dtT = myReturnInfo.DataSet.Tables(0)
                    Dim dt As New DSHelios.GroupDataTable
                    For Each r As DataRow In dtT.Rows
                        Dim row As DSHelios.GroupRow = dt.NewGroupRow
                        row.GroupID = CType(r("GroupID"), Integer)
                        row.Group = CType(r("Group"), String)
                        row.Description = CType(r("Description"), String)
                        row.Type = CType(r("Type"), String)
                        dt.Rows.Add(row)
                    Next
                    Return dt
                Case 10
                    RaiseEvent ShowSystemPanel(myReturnInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return GetGroups()
                Case Else
                    MessageBox.Show("Erro#: " & myReturnInfo.ID.ToString & vbNewLine & "Descrição: " & myReturnInfo.Description,
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch exF As FaultException
            HandleConnection(True)
            Return Nothing
        Catch exT As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch exC As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' As in the other methods, cast or indexing failures while copying rows land here.
            ' They are reported with the generic web services message and produce Nothing.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function


#End Region


End Class
