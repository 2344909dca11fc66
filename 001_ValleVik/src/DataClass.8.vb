' Wraps the event-rule and fence operations of the HWS service client, turning each reply into
' typed DSHelios tables, a NewItemStruct or a Boolean. Every method follows the same sequence:
' HandleConnection prepares the channel, a Begin call is sent with SClass.SessionID, the thread
' blocks on the wait handle, the End call yields a ReturnInfo, and LastMsg is stamped.
' ReturnInfo.ID then chooses the path: 0 is success, 10 raises ShowSystemPanel, re-authenticates
' and repeats the same call recursively, and any other code is shown in a message box.
' FaultException, TimeoutException and CommunicationException reset the connection through
' HandleConnection(True) and yield an empty or failure result.
Imports ValleVik.ModMain
Imports System.ServiceModel
Imports System.Math

Partial Public Class DataClass

#Region "Regras de evento"

    ''' <summary>
    ''' Fetches one rule with its conditions and actions and returns a DataSet named HWSRuleDataSet
    ''' holding three typed tables in this order: rule, conditions, actions. It returns Nothing on
    ''' an error code, on any exception, or when re-authentication fails.
    ''' </summary>
    Public Function GetSystemRule(ByVal RuleID As Integer) As DataSet
        Dim sRule As DataSet
        Try
            ' Prepares the connection before the request; the catch blocks below call it again
            ' with True after a communication failure.
            HandleConnection()

            ' The callback and state arguments are Nothing because the result is collected on this
            ' same thread right after.
            Dim IR As IAsyncResult = HWS.BeginhwsGetSystemRule(SClass.SessionID, RuleID, Nothing, Nothing)

            ' Blocks the calling thread until the asynchronous operation completes, turning the
            ' Begin/End pair into a synchronous call; a failure in the operation is raised by the
            ' End call on the next line and lands in the catch blocks.
            IR.AsyncWaitHandle.WaitOne()

            Dim Info As ValleVik.HeliosWCF.ReturnInfo = HWS.EndhwsGetSystemRule(IR)

            ' Stamped as soon as a reply arrives and before its status is checked, so error and
            ' re-authentication replies also update it, while exceptions skip it.
            LastMsg = Date.Now()

            ' ID 0 means success, 10 asks for re-authentication, and any other value is an error
            ' reported to the user with the server's description.
            Select Case Info.ID
                Case 0
                    sRule = New DataSet("HWSRuleDataSet")

                    ' Tables are looked up by name here, so a reply without HWSRuleTable leaves
                    ' dgt as Nothing and the next access throws, ending in the general catch.
                    Dim dgt As DataTable = Info.DataSet.Tables("HWSRuleTable")
                    Dim sdt As New DSHelios.SystemRuleDataTable
                    ' The rule is copied only when exactly one row came back; with zero or several
                    ' rows the typed rule table is still added but empty, while conditions and
                    ' actions are copied anyway.
                    If dgt.Rows.Count = 1 Then
                        Dim dr As DataRow = dgt.Rows(0)
                        Dim nr As DSHelios.SystemRuleRow = sdt.NewSystemRuleRow
                        nr.RuleID = CInt(dr.Item("RuleID"))
                        nr.Rule = CStr(dr.Item("Rule"))
                        ' FenceID is null for a rule with no fence; FenceID and Fence are then
                        ' left unset in the typed row.
                        If Not IsDBNull(dr.Item("FenceID")) Then
                            nr.FenceID = CInt(dr.Item("FenceID"))
                            nr.Fence = CStr(dr.Item("Fence"))
                        End If
                        nr.AccountID = CInt(dr.Item("AccountID"))
                        nr.Account = CStr(dr.Item("Account"))
                        nr.RepositoryID = CInt(dr.Item("RepositoryID"))
                        nr.Repository = CStr(dr.Item("Repository"))
                        nr.SeverityID = CInt(dr.Item("SeverityID"))
                        nr.Severity = CStr(dr.Item("Severity"))
                        sdt.Rows.Add(nr)
                    End If
                    ' Added even when empty, so the DataSet keeps its three tables in a fixed
                    ' order.
                    sRule.Tables.Add(sdt)

                    dgt = Info.DataSet.Tables("HWSRuleConditionsTable")
                    Dim cdt As New DSHelios.SystemRuleConditionDataTable
                    ' Every condition row is copied with no filtering by RuleID; Operator is
                    ' converted to a number while Value and Value2 stay as text.
                    For Each dr As DataRow In dgt.Rows
                        Dim nr As DSHelios.SystemRuleConditionRow = cdt.NewSystemRuleConditionRow
                        nr.RuleID = CInt(dr.Item("RuleID"))
                        nr.ConditionID = CInt(dr.Item("ConditionID"))
                        nr.ParameterID = CInt(dr.Item("ParameterID"))
                        nr.Parameter = CStr(dr.Item("Parameter"))
                        nr.Operator = CInt(dr.Item("Operator"))
                        nr.Value = CStr(dr.Item("Value"))
                        nr.Value2 = CStr(dr.Item("Value2"))
                        cdt.Rows.Add(nr)
                    Next
                    sRule.Tables.Add(cdt)

                    dgt = Info.DataSet.Tables("HWSRuleActionsTable")
                    Dim adt As New DSHelios.SystemRuleActionDataTable
                    ' Every action row is copied; UnitID is kept as text while the other IDs are
                    ' converted with CInt.
                    For Each dr As DataRow In dgt.Rows
                        Dim nr As DSHelios.SystemRuleActionRow = adt.NewSystemRuleActionRow
                        nr.RuleID = CInt(dr.Item("RuleID"))
                        nr.ActionID = CInt(dr.Item("ActionID"))
                        nr.CommandID = CInt(dr.Item("CommandID"))
                        nr.Command = CStr(dr.Item("Command"))
                        nr.UnitID = CStr(dr.Item("UnitID"))
                        nr.Parameter = CStr(dr.Item("Parameter"))
                        adt.Rows.Add(nr)
                    Next
                    sRule.Tables.Add(adt)

                    Return sRule
                ' On re-authentication the whole request is repeated with the same RuleID; if
                ' ReAuthenticate returns False, control leaves the Select and the function ends
                ' with its default value, Nothing.
                Case 10
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetSystemRule(RuleID)
                    End If
                Case Else
                    ' Any code other than 0 or 10 is shown with its number and the server
                    ' description before returning Nothing.
                    MessageBox.Show("Erro#: " & Info.ID.ToString() & vbCrLf & "Descrição: " & Info.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch ex As FaultException
            ' This handles SOAP faults arising from the x method
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            ' This catches the time-out
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            ' This handles communication based exceptions.
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Any other exception, such as a conversion or missing-column error while copying
            ' rows, shows the error window and does not reset the connection.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the rule rows the service sends as one typed SystemRuleDataTable, without conditions
    ''' or actions, or Nothing on an error code, on exception, or when re-authentication fails.
    ''' </summary>
    Public Function GetSystemRules() As DSHelios.SystemRuleDataTable
        Dim sRules As DSHelios.SystemRuleDataTable
        Try
            HandleConnection()

            Dim IR As IAsyncResult = HWS.BeginhwsGetSystemRules(SClass.SessionID, Nothing, Nothing)

            IR.AsyncWaitHandle.WaitOne()

            Dim Info As ValleVik.HeliosWCF.ReturnInfo = HWS.EndhwsGetSystemRules(IR)

            LastMsg = Date.Now()

            Select Case Info.ID
                Case 0
                    Dim Job As New DataSet("SustemRule")

                    ' Unlike GetSystemRule, rows are read from the first table by position rather
                    ' than by name, and all of them are copied, so an empty reply gives an empty
                    ' table rather than Nothing.
                    Dim dgt As DataTable = Info.DataSet.Tables(0)
                    sRules = New DSHelios.SystemRuleDataTable
                    For Each dr As DataRow In dgt.Rows
                        Dim nr As DSHelios.SystemRuleRow = sRules.NewSystemRuleRow
                        nr.RuleID = CInt(dr.Item("RuleID"))
                        nr.Rule = CStr(dr.Item("Rule"))
                        ' Same null handling as in GetSystemRule: a rule without a fence keeps
                        ' FenceID and Fence unset.
                        If Not IsDBNull(dr.Item("FenceID")) Then
                            nr.FenceID = CInt(dr.Item("FenceID"))
                            nr.Fence = CStr(dr.Item("Fence"))
                        End If
                        nr.AccountID = CInt(dr.Item("AccountID"))
                        nr.Account = CStr(dr.Item("Account"))
                        nr.RepositoryID = CInt(dr.Item("RepositoryID"))
                        nr.Repository = CStr(dr.Item("Repository"))
                        nr.SeverityID = CInt(dr.Item("SeverityID"))
                        nr.Severity = CStr(dr.Item("Severity"))
                        sRules.Rows.Add(nr)
                    Next
                    Return sRules
                Case 10
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    ' Retries the full list request after re-authenticating; a failed
                    ' re-authentication falls out of the Select and the function returns Nothing.
                    If ReAuthenticate() Then
                        Return GetSystemRules()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & Info.ID.ToString() & vbCrLf & "Descrição: " & Info.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch ex As FaultException
            ' This handles SOAP faults arising from the x method
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            ' This catches the time-out
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            ' This handles communication based exceptions.
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Creates a fence and returns a NewItemStruct: ErrID 0 with NewID set to the key the service
    ''' returns on success, or ErrID -1 and NewID -1 on every failure path, including exceptions and
    ''' failed re-authentication.
    ''' </summary>
    Public Function NewSystemFence(ByVal Fence As String, _
                                   ByVal Operador As Integer, _
                                   ByVal HasWeekdays As Boolean, _
                                   ByVal Weekdays As String, _
                                   ByVal HasTime As Boolean, _
                                   ByVal TimeIni As Integer, _
                                   ByVal TimeEnd As Integer, _
                                   ByVal HasDelay As Boolean, _
                                   ByVal Delay As Integer, _
                                   ByVal HasEMails As Boolean, _
                                   ByVal EMails As String, _
                                   ByVal AccountID As Integer, _
                                   ByVal ReferenceID As Integer, _
                                   ByVal SeverityID As Integer) As NewItemStruct

        Dim NFS As NewItemStruct
        Try
            HandleConnection()
            ' Each Has flag is sent as the text "1" or "0", and TimeIni, TimeEnd and Delay are
            ' converted to strings; for example HasDelay True with Delay 30 sends "1" and "30".
            Dim IR As IAsyncResult = HWS.BeginhwsNewSystemFence(SClass.SessionID, Fence, Operador, _
                                                                IIf(HasWeekdays, "1", "0"), Weekdays, _
                                                                IIf(HasTime, "1", "0"), CStr(TimeIni), CStr(TimeEnd), _
                                                                IIf(HasDelay, "1", "0"), CStr(Delay), _
                                                                IIf(HasEMails, "1", "0"), EMails, _
                                                                AccountID, ReferenceID, SeverityID, Nothing, Nothing)

            IR.AsyncWaitHandle.WaitOne()
            Dim Info As ValleVik.HeliosWCF.ReturnInfo = HWS.EndhwsNewSystemFence(IR)

            LastMsg = Date.Now()

            Select Case Info.ID
                Case 0
                    Dim dgt As DataTable = Info.DataSet.Tables(0)
                    NFS.ErrID = Info.ID
                    ' The new key is the first cell of the first row of the first table; an empty
                    ' table here throws and ends in the general catch with the -1 values.
                    NFS.NewID = CInt(dgt.Rows(0).Item(0))
                    Return NFS
                Case 10
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' Re-authentication repeats the call with the original Boolean flags,
                        ' which the retry converts to "1" or "0" again.
                        Return NewSystemFence(Fence, Operador, HasWeekdays, Weekdays, HasTime, TimeIni, TimeEnd, HasDelay, Delay, HasEMails, EMails, AccountID, ReferenceID, SeverityID)
                    End If
                    ' Reached only when ReAuthenticate returns False, so the caller still gets the
                    ' -1 failure values.
                    NFS.ErrID = -1
                    NFS.NewID = -1
                    Return NFS
                Case Else
                    MessageBox.Show("Erro#: " & Info.ID.ToString() & vbCrLf & "Descrição: " & Info.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    NFS.ErrID = -1
                    NFS.NewID = -1
                    Return NFS
            End Select

        Catch ex As FaultException
            ' This handles SOAP faults arising from the x method
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            ' Unlike the getters, these communication catches show the error window before
            ' resetting the connection, so the user sees why the creation failed.
            HandleConnection(True)
            NFS.ErrID = -1
            NFS.NewID = -1
            Return NFS
        Catch ex As TimeoutException
            ' This catches the time-out
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            NFS.ErrID = -1
            NFS.NewID = -1
            Return NFS
        Catch ex As CommunicationException
            ' This handles communication based exceptions.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            NFS.ErrID = -1
            NFS.NewID = -1
            Return NFS
        Catch ex As Exception
            ' The general catch reports the exception and returns the -1 values without resetting
            ' the connection.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            NFS.ErrID = -1
            NFS.NewID = -1
            Return NFS
        End Try
    End Function

    ''' <summary>
    ''' Links a fence to a repository and returns True only when the service answers with ID 0;
    ''' FenceID is taken and passed on as a string.
    ''' </summary>
    Public Function NewSystemFenceAttribution(ByVal FenceID As String, ByVal RepositoryID As Integer) As Boolean
        Try
            HandleConnection()
            Dim IR As IAsyncResult = HWS.BeginhwsNewSystemFenceAttribution(SClass.SessionID, FenceID, RepositoryID, Nothing, Nothing)

            IR.AsyncWaitHandle.WaitOne()
            Dim Info As ValleVik.HeliosWCF.ReturnInfo = HWS.EndhwsNewSystemFenceAttribution(IR)

            LastMsg = Date.Now()

            Select Case Info.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    ' A failed re-authentication falls out of the Select, and the function returns
                    ' the Boolean default, False.
                    If ReAuthenticate() Then
                        Return NewSystemFenceAttribution(FenceID, RepositoryID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & Info.ID.ToString() & vbCrLf & "Descrição: " & Info.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select

        Catch ex As FaultException
            ' This handles SOAP faults arising from the x method
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            ' All three communication catches show the error window, reset the connection and
            ' return False; the general catch only shows the window.
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            ' This catches the time-out
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            ' This handles communication based exceptions.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Creates a rule in one request, passing its conditions and actions as the two strings
    ''' supplied by the caller, and follows the same NewItemStruct convention as NewSystemFence:
    ''' ErrID 0 with the new key, or -1 and -1.
    ''' </summary>
    Public Function NewSystemRule(ByVal Rule As String, ByVal AccountID As Integer, ByVal RepositoryID As Integer, ByVal SeverityID As Integer, ByVal RuleConditions As String, ByVal RuleActions As String) As NewItemStruct
        Dim NFS As NewItemStruct
        Try
            HandleConnection()
            Dim IR As IAsyncResult = HWS.BeginhwsNewSystemRule(SClass.SessionID, Rule, AccountID, RepositoryID, SeverityID, RuleConditions, RuleActions, Nothing, Nothing)

            IR.AsyncWaitHandle.WaitOne()
            Dim Info As ValleVik.HeliosWCF.ReturnInfo = HWS.EndhwsNewSystemRule(IR)

            LastMsg = Date.Now()

            Select Case Info.ID
                Case 0
                    Dim dgt As DataTable = Info.DataSet.Tables(0)
                    NFS.ErrID = Info.ID
                    ' Here the new key is read from the column named RID, not by position as in
                    ' NewSystemFence; a missing column or empty table throws into the general
                    ' catch.
                    NFS.NewID = CInt(dgt.Rows(0).Item("RID"))
                    Return NFS
                Case 10
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' Repeats the creation with the same rule text, IDs, conditions and
                        ' actions after re-authentication; a failed re-authentication continues to
                        ' the -1 values below.
                        Return NewSystemRule(Rule, AccountID, RepositoryID, SeverityID, RuleConditions, RuleActions)
                    End If
                    NFS.ErrID = -1
                    NFS.NewID = -1
                    Return NFS
                Case Else
                    MessageBox.Show("Erro#: " & Info.ID.ToString() & vbCrLf & "Descrição: " & Info.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    NFS.ErrID = -1
                    NFS.NewID = -1
                    Return NFS
            End Select

        Catch ex As FaultException
            ' This handles SOAP faults arising from the x method
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            NFS.ErrID = -1
            NFS.NewID = -1
            Return NFS
        Catch ex As TimeoutException
            ' This catches the time-out
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            NFS.ErrID = -1
            NFS.NewID = -1
            Return NFS
        Catch ex As CommunicationException
            ' This handles communication based exceptions.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            NFS.ErrID = -1
            NFS.NewID = -1
            Return NFS
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            NFS.ErrID = -1
            NFS.NewID = -1
            Return NFS
        End Try
    End Function

    ''' <summary>
    ''' Updates the fence identified by FenceID with the same fields as NewSystemFence and returns
    ''' True only when the service answers with ID 0. Here TimeIni, TimeEnd and Delay are passed as
    ''' integers, not converted to text.
    ''' </summary>
    Public Function SetSystemFence(ByVal FenceID As Integer, _
                                   ByVal Fence As String, _
                                   ByVal Operador As Integer, _
                                   ByVal HasWeekdays As Boolean, _
                                   ByVal Weekdays As String, _
                                   ByVal HasTime As Boolean, _
                                   ByVal TimeIni As Integer, _
                                   ByVal TimeEnd As Integer, _
                                   ByVal HasDelay As Boolean, _
                                   ByVal Delay As Integer, _
                                   ByVal HasEMails As Boolean, _
                                   ByVal EMails As String, _
                                   ByVal AccountID As Integer, _
                                   ByVal ReferenceID As Integer, _
                                   ByVal SeverityID As Integer) As Boolean
        ' FaultException derives from CommunicationException, so its catch must stay before the
        ' CommunicationException catch to be reached; TimeoutException is unrelated, so its
        ' position among them does not matter.
        Try
            HandleConnection()
            ' The flags are sent as "1" or "0" just as in NewSystemFence, with the FenceID of the
            ' fence being changed placed before the fence fields.
            Dim IR As IAsyncResult = HWS.BeginhwsSetSystemFence(SClass.SessionID, FenceID, Fence, Operador, _
                                                                IIf(HasWeekdays, "1", "0"), Weekdays, _
                                                                IIf(HasTime, "1", "0"), TimeIni, TimeEnd, _
                                                                IIf(HasDelay, "1", "0"), Delay, _
                                                                IIf(HasEMails, "1", "0"), EMails, _
                                                                AccountID, ReferenceID, SeverityID, Nothing, Nothing)

            IR.AsyncWaitHandle.WaitOne()
            Dim Info As ValleVik.HeliosWCF.ReturnInfo = HWS.EndhwsSetSystemFence(IR)

            LastMsg = Date.Now()

            Select Case Info.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    ' When ReAuthenticate returns False, control leaves the Select and the
                    ' function returns False.
                    If ReAuthenticate() Then
                        Return SetSystemFence(FenceID, Fence, Operador, IIf(HasWeekdays, "1", "0"), Weekdays, _
                                                                    IIf(HasTime, "1", "0"), TimeIni, TimeEnd, _
                                                                    IIf(HasDelay, "1", "0"), Delay, _
                                                                    IIf(HasEMails, "1", "0"), EMails, _
                                                                    AccountID, ReferenceID, SeverityID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & Info.ID.ToString() & vbCrLf & "Descrição: " & Info.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select

        Catch ex As FaultException
            ' This handles SOAP faults arising from the x method
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            ' This handles communication based exceptions.
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            ' This catches the time-out
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Only exceptions outside the three communication types reach the error window here;
            ' the communication catches reset the connection without a message and return False.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

#End Region

End Class
