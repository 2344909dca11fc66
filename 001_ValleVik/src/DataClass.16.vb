' Wraps the Helios web service calls for the command queue, command reports, a single-command
' lookup, command creation and unit position, and turns each reply into typed data for the client.
' Every method follows the same sequence: call HandleConnection, call HWS with SClass.SessionID,
' stamp LastMsg, then switch on the reply code. Code 0 is success. Code 10 raises ShowSystemPanel,
' calls ReAuthenticate and, if that succeeds, retries recursively with the same arguments. Any
' other code shows a message box. The three read methods copy rows column by column into a
' DSHelios.CommandsDataTable, and the report and single-lookup methods also update LMseID and
' raise NewCommandReceived for each copied row. Failures reach callers as Nothing, 0 or a -1 pair,
' depending on the method.
Option Explicit On
Imports System.ServiceModel

Partial Public Class DataClass


#Region "Commands"

    ''' <summary>
    ''' Returns the current command queue as a new typed table, or Nothing on an error reply or
    ''' exception. Unlike GetCommandsReport, it raises no per-row events and leaves LMseID
    ''' untouched.
    ''' </summary>
    Public Function GetCommandsQueue() As DSHelios.CommandsDataTable
        Try
            ' Runs before every service call, including the recursive retry after
            ' re-authentication, so each attempt goes through the same connection handling.
            HandleConnection
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsGetCommandsQueue(SClass.SessionID)
            ' Set as soon as any reply arrives, whatever its code, so error and re-authenticate
            ' replies also update it. An exception thrown by the call skips this line.
            LastMsg = DateTime.Now
            Select Case ri.ID
                Case 0 'OK

                    ' Only the first table of the reply DataSet is read, and any further tables
                    ' are ignored.
                    Dim tabela As System.Data.DataTable = ri.DataSet.Tables(0)

                    Dim Lista As New DSHelios.CommandsDataTable
                    ' A fresh table is built on each call, so rows from earlier calls never carry
                    ' over. An empty result table yields an empty table, not Nothing.
                    For Each linha As System.Data.DataRow In tabela.Rows
                        Dim Cmd As DSHelios.CommandsRow
                        Cmd = Lista.NewCommandsRow

                        ' Only the date columns are checked for DBNull, and an unset date keeps
                        ' the new row's column default. The other columns are assigned directly
                        ' through implicit conversion from Object, which needs Option Strict off.
                        ' A DBNull or unconvertible value in those columns therefore throws and
                        ' ends in the general Exception handler.
                        If Not IsDBNull(linha("CancelledDate")) Then Cmd.CancelledDate = linha("CancelledDate")
                        Cmd.Command = linha("Command")
                        Cmd.CommandID = linha("CommandID")
                        If Not IsDBNull(linha("CreatedDate")) Then Cmd.CreatedDate = linha("CreatedDate")
                        If Not IsDBNull(linha("Expires")) Then Cmd.Expires = linha("Expires")
                        Cmd.MsgID = linha("MsgID")
                        Cmd.MsgSource = linha("MsgSource")
                        Cmd.MsgStatus = linha("MsgStatus")
                        Cmd.MsgStatusID = linha("MsgStatusID")
                        Cmd.MsgType = linha("MsgType")
                        Cmd.Parameters = linha("Parameters")
                        If Not IsDBNull(linha("ReadDate")) Then Cmd.ReadDate = linha("ReadDate")
                        If Not IsDBNull(linha("ReceivedDate")) Then Cmd.ReceivedDate = linha("ReceivedDate")
                        If Not IsDBNull(linha("ScheduledDate")) Then Cmd.ScheduledDate = linha("ScheduledDate")
                        Cmd.SendTries = linha("SendTries")
                        If Not IsDBNull(linha("SentDate")) Then Cmd.SentDate = linha("SentDate")
                        Cmd.SentUser = linha("SentUser")
                        Cmd.RepositoryID = linha("RepositoryID")
                        Cmd.Repository = linha("Repository")
                        Cmd.UnitID = linha("UnitID")

                        ' NewCommandsRow only creates a detached row, and adding it here is what
                        ' puts it in the returned table.
                        Lista.Rows.Add(Cmd)
                    Next

                    Return Lista

                ' The retry's own result is returned. If ReAuthenticate returns False, control
                ' falls out of the Select without a Return, so the function yields Nothing by the
                ' language default.
                Case 10 'Re-authenticate
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetCommandsQueue()
                    End If
                Case Else
                    ' MessageBox.Show is modal, so Nothing is returned only after the user
                    ' dismisses the dialog.
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch ex2 As FaultException
            ' Fault, timeout and communication failures are not shown to the user here. They only
            ' pass True to HandleConnection and return Nothing. FaultException derives from
            ' CommunicationException, so its clause must stay before that one to be caught
            ' separately.
            HandleConnection(True)
            Return Nothing
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex4 As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex5 As Exception
            ' Any other exception, including a cast error from the row copy, is shown in the error
            ' window without calling HandleConnection(True).
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex5.Message, ex5.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Uses the same reply handling and row copy as GetCommandsQueue. The date strings, repository
    ''' id and command list are forwarded to the server unchanged, with no validation here.
    ''' </summary>
    Public Function GetCommandsReport(ByVal DateTimeStart As String, ByVal DateTimeEnd As String, ByVal RepositoryID As Integer, ByVal CommandsList As String) As DSHelios.CommandsDataTable
        Try
            HandleConnection
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsGetCommandsReport(SClass.SessionID, DateTimeStart, DateTimeEnd, RepositoryID, CommandsList)
            LastMsg = DateTime.Now
            Select Case ri.ID
                Case 0 'OK

                    Dim tabela As System.Data.DataTable = ri.DataSet.Tables(0)

                    Dim Lista As New DSHelios.CommandsDataTable
                    For Each linha As System.Data.DataRow In tabela.Rows
                        Dim Cmd As DSHelios.CommandsRow
                        Cmd = Lista.NewCommandsRow

                        If Not IsDBNull(linha("CancelledDate")) Then Cmd.CancelledDate = linha("CancelledDate")
                        Cmd.Command = linha("Command")
                        Cmd.CommandID = linha("CommandID")
                        If Not IsDBNull(linha("CreatedDate")) Then Cmd.CreatedDate = linha("CreatedDate")
                        If Not IsDBNull(linha("Expires")) Then Cmd.Expires = linha("Expires")
                        Cmd.MsgID = linha("MsgID")
                        Cmd.MsgSource = linha("MsgSource")
                        Cmd.MsgStatus = linha("MsgStatus")
                        Cmd.MsgStatusID = linha("MsgStatusID")
                        Cmd.MsgType = linha("MsgType")
                        Cmd.Parameters = linha("Parameters")
                        If Not IsDBNull(linha("ReadDate")) Then Cmd.ReadDate = linha("ReadDate")
                        If Not IsDBNull(linha("ReceivedDate")) Then Cmd.ReceivedDate = linha("ReceivedDate")
                        If Not IsDBNull(linha("ScheduledDate")) Then Cmd.ScheduledDate = linha("ScheduledDate")
                        Cmd.SendTries = linha("SendTries")
                        If Not IsDBNull(linha("SentDate")) Then Cmd.SentDate = linha("SentDate")
                        Cmd.SentUser = linha("SentUser")
                        Cmd.RepositoryID = linha("RepositoryID")
                        Cmd.Repository = linha("Repository")
                        Cmd.UnitID = linha("UnitID")

                        Lista.Rows.Add(Cmd)

                        ' Overwritten for every row, so after the loop LMseID holds the MsgID of
                        ' the last row copied. For example, with rows whose MsgIDs are 5, 7 and 9
                        ' it ends as 9. With no rows it keeps its previous value.
                        LMseID = Cmd.MsgID

                        ' Raised after the row is added to Lista, so handlers receive a row
                        ' already attached to the table, and one event fires per row. If a later
                        ' row fails to copy, the events already raised stand, but the method
                        ' returns Nothing.
                        RaiseEvent NewCommandReceived(Cmd)

                    Next

                    Return Lista

                Case 10 'Re-authenticate
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetCommandsReport(DateTimeStart, DateTimeEnd, RepositoryID, CommandsList)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch ex2 As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex4 As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex5 As Exception
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex5.Message, ex5.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Looks up one command by message id and returns a table holding at most one row, with the
    ''' same reply and exception handling as the other read methods.
    ''' </summary>
    Public Function GetCommandByMsgID(ByVal MseID As Integer) As DSHelios.CommandsDataTable
        Try
            HandleConnection()
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsGetCommandByMsgID(SClass.SessionID, MseID)
            LastMsg = DateTime.Now
            Select Case ri.ID
                Case 0 'OK

                    Dim tabela As System.Data.DataTable = ri.DataSet.Tables(0)

                    Dim Lista As New DSHelios.CommandsDataTable
                    ' Only an exact single-row result is copied. Zero rows or more than one row
                    ' return an empty table, raise no event and leave LMseID unchanged.
                    If tabela.Rows.Count = 1 Then
                        Dim linha As System.Data.DataRow
                        linha = tabela.Rows(0)

                        Dim Cmd As DSHelios.CommandsRow
                        Cmd = Lista.NewCommandsRow

                        If Not IsDBNull(linha("CancelledDate")) Then Cmd.CancelledDate = linha("CancelledDate")
                        Cmd.Command = linha("Command")
                        Cmd.CommandID = linha("CommandID")
                        If Not IsDBNull(linha("CreatedDate")) Then Cmd.CreatedDate = linha("CreatedDate")
                        If Not IsDBNull(linha("Expires")) Then Cmd.Expires = linha("Expires")
                        Cmd.MsgID = linha("MsgID")
                        Cmd.MsgSource = linha("MsgSource")
                        Cmd.MsgStatus = linha("MsgStatus")
                        Cmd.MsgStatusID = linha("MsgStatusID")
                        Cmd.MsgType = linha("MsgType")
                        Cmd.Parameters = linha("Parameters")
                        If Not IsDBNull(linha("ReadDate")) Then Cmd.ReadDate = linha("ReadDate")
                        If Not IsDBNull(linha("ReceivedDate")) Then Cmd.ReceivedDate = linha("ReceivedDate")
                        If Not IsDBNull(linha("ScheduledDate")) Then Cmd.ScheduledDate = linha("ScheduledDate")
                        Cmd.SendTries = linha("SendTries")
                        If Not IsDBNull(linha("SentDate")) Then Cmd.SentDate = linha("SentDate")
                        Cmd.SentUser = linha("SentUser")
                        Cmd.RepositoryID = linha("RepositoryID")
                        Cmd.Repository = linha("Repository")
                        Cmd.UnitID = linha("UnitID")

                        Lista.Rows.Add(Cmd)

                        ' Here LMseID simply becomes the MsgID of the one row found, and
                        ' NewCommandReceived fires once.
                        LMseID = Cmd.MsgID

                        RaiseEvent NewCommandReceived(Cmd)

                    End If

                    Return Lista

                Case 10 'Re-authenticate
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetCommandByMsgID(MseID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch ex2 As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex4 As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex5 As Exception
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex5.Message, ex5.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Asks the server to create a command for a unit, forwarding the schedule and up to ten
    ''' parameter strings unchanged, with omitted ones sent as empty strings. On success ErrID is 0
    ''' and NewID is the new MsgID. Every failure path sets both to -1.
    ''' </summary>
    Public Function NewCommand(ByVal CmdID As Integer, ByVal UnitID As String, Optional ByVal Schedule As String = "", Optional ByVal Par1 As String = "", Optional ByVal Par2 As String = "", Optional ByVal Par3 As String = "", Optional ByVal Par4 As String = "",
                          Optional ByVal Par5 As String = "", Optional ByVal Par6 As String = "", Optional ByVal Par7 As String = "", Optional ByVal Par8 As String = "", Optional ByVal Par9 As String = "", Optional ByVal Par10 As String = "") As NewItemStruct
        Dim np As NewItemStruct
        Try
            HandleConnection(False)
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsNewCommand(SClass.SessionID, CmdID, UnitID, Schedule, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10)
            LastMsg = DateTime.Now
            Select Case ri.ID
                Case 0 'OK

                    Dim tabela As System.Data.DataTable = ri.DataSet.Tables(0)

                    ' This branch is only reached when ri.ID is 0, so ErrID is 0 here.
                    np.ErrID = ri.ID
                    ' Reads the first row without checking the row count. An empty table throws,
                    ' which the general handler reports with the error window and the -1 pair.
                    np.NewID = tabela.Rows(0)("MsgID")

                    Return np

                Case 10 'Re-authenticate
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    ' If re-authentication fails, the caller receives the -1 pair.
                    If ReAuthenticate() Then
                        Return NewCommand(CmdID, UnitID, Schedule, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10)
                    End If
                    np.ErrID = -1
                    np.NewID = -1
                    Return np
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    np.ErrID = -1
                    np.NewID = -1
                    Return np
            End Select
        Catch ex2 As FaultException
            ' Unlike the read methods, this one shows the error window for fault, timeout and
            ' communication failures too, and then passes True to HandleConnection.
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex2.Message, ex2.ToString)
            HandleConnection(True)
            np.ErrID = -1
            np.NewID = -1
            Return np
        Catch ex3 As TimeoutException
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex3.Message, ex3.ToString)
            HandleConnection(True)
            np.ErrID = -1
            np.NewID = -1
            Return np
        Catch ex4 As CommunicationException
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex4.Message, ex4.ToString)
            HandleConnection(True)
            np.ErrID = -1
            np.NewID = -1
            Return np
        Catch ex5 As Exception
            ' There is no HandleConnection(True) call here, so this method passes True only for
            ' the three WCF exception types.
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex5.Message, ex5.ToString)
            np.ErrID = -1
            np.NewID = -1
            Return np
        End Try
    End Function

#End Region

#Region "GetPositions"

    ''' <summary>
    ''' Returns the MseID from the first row of the position reply for a unit, converted to Integer.
    ''' It returns 0 on an error reply or an exception. A failed re-authentication falls out of the
    ''' Select and also returns 0, the Integer default.
    ''' </summary>
    Public Function GetPosition(ByVal UnitID As String) As Integer
        Try
            HandleConnection(False)
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsGetPosition(SClass.SessionID, UnitID)
            LastMsg = DateTime.Now
            Select Case ri.ID
                Case 0 'OK
                    ' Throws if the reply has no rows or MseID is DBNull, and that exception is
                    ' handled by the single Catch below.
                    Return ri.DataSet.Tables(0).Rows(0)("MseID")
                Case 10 'Re-authenticate
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetPosition(UnitID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return 0
            End Select
        Catch ex5 As Exception
            ' One handler covers every exception type here, so WCF failures and data errors alike
            ' show the error window, pass True to HandleConnection and return 0.
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex5.Message, ex5.ToString)
            HandleConnection(True)
            Return 0
        End Try
    End Function


#End Region


End Class
