' Wraps remote calls for unit rules and tracking attributions in blocking methods that all follow
' one pattern: HandleConnection() runs first, SClass.SessionID is sent as the first argument,
' LastMsg is stamped once the service answers, and the returned ReturnInfo.ID picks the outcome.
' Code 0 means success, and any DataSet in the reply has its first table copied into a typed
' DSHelios table. Code 10 raises ShowSystemPanel, calls ReAuthenticate and, if that succeeds, runs
' the same method again with the same arguments. Other codes show a modal warning.
' Connection-level exceptions call HandleConnection(True), while other exceptions go to
' ShowErrorWindow. Failures are reported to the user and turned into False, Nothing or -1 rather
' than passed to the caller as exceptions.
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Security
Imports Microsoft.Threading.Tasks

Partial Public Class DataClass
#Region "WCF Functions"

#Region "WebService Instance"
#End Region

#Region "Tracking Automation"

    'Synchronous call to set rule
    Public Function SetRule(ByVal RuleID As String, ByVal Rule As String, ByVal Status As String, _
                            ByVal MainPower As String, ByVal GPRS As String, _
                            ByVal InputMask As String, ByVal InputControl As String, _
                            ByVal ReferenceID As String, ByVal ZoneControl As String, _
                            ByVal MinSpeed As String, ByVal MaxSpeed As String, _
                            ByVal Tolerance As String, ByVal ScheduleControl As String, _
                            ByVal DaysOfWeek As String, ByVal StartTime As String, _
                            ByVal EndTime As String, ByVal ActionMask As String, _
                            ByVal TimeInterval As String, ByVal OutputMask As String, _
                            ByVal Output1State As String, ByVal Output1ActiveTime As String, _
                            ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, _
                            ByVal Output2State As String, ByVal Output2ActiveTime As String, _
                            ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, _
                            ByVal Output3State As String, ByVal Output3ActiveTime As String, _
                            ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, _
                            ByVal Output4State As String, ByVal Output4ActiveTime As String, _
                            ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, _
                            ByVal VoiceCall As String, ByVal SMS As String) As Boolean
        ' Returns True only when the service answers with code 0. A nonzero code, a failed
        ' reauthentication or an exception all give False, so the result alone does not tell a
        ' rejected rule from a dropped connection.
        Try
            ' Runs on every attempt, including the retry after reauthentication, because the retry
            ' re-enters this method from the top.
            HandleConnection()
            ' The 37 rule values are forwarded unchanged as strings, in the positional order
            ' hwsSetRule takes after the session ID. Nothing is parsed or checked on this side, so
            ' bad values come back only as a nonzero code. Adding or reordering a parameter needs
            ' the same change here and in the recursive retry below.
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsSetRule(SClass.SessionID, RuleID, Rule, Status, MainPower, _
                                                               GPRS, InputMask, InputControl, _
                                                               ReferenceID, ZoneControl, _
                                                               MinSpeed, MaxSpeed, _
                                                               Tolerance, ScheduleControl, _
                                                               DaysOfWeek, StartTime, _
                                                               EndTime, ActionMask, _
                                                               TimeInterval, OutputMask, _
                                                               Output1State, Output1ActiveTime, _
                                                               Output1InactiveTime, Output1ToggleTimes, _
                                                               Output2State, Output2ActiveTime, _
                                                               Output2InactiveTime, Output2ToggleTimes, _
                                                               Output3State, Output3ActiveTime, _
                                                               Output3InactiveTime, Output3ToggleTimes, _
                                                               Output4State, Output4ActiveTime, _
                                                               Output4InactiveTime, Output4ToggleTimes, _
                                                               VoiceCall, SMS)
            ' Stamped as soon as the service replies, whatever the code, but not when the call
            ' throws. It therefore records the last answered request, not the last successful one.
            LastMsg = DateTime.Now
            ' ReturnInfo.ID is the service status: 0 is success, 10 leads to reauthentication, and
            ' any other value is shown to the user as an error number with its description.
            Select Case rInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    ' If ReAuthenticate returns False, control leaves the Select without a Return,
                    ' so the function ends with its default value, False.
                    If ReAuthenticate() Then
                        ' The retry is a full recursive call with identical arguments. It repeats
                        ' HandleConnection, reads SClass.SessionID again and goes through the same
                        ' switch, so each further 10 that is followed by a successful
                        ' reauthentication adds another call level.
                        Return SetRule(RuleID, Rule, Status, MainPower, _
                                GPRS, InputMask, InputControl, _
                                ReferenceID, ZoneControl, _
                                MinSpeed, MaxSpeed, _
                                Tolerance, ScheduleControl, _
                                DaysOfWeek, StartTime, EndTime, ActionMask, _
                                TimeInterval, OutputMask, _
                                Output1State, Output1ActiveTime, _
                                Output1InactiveTime, Output1ToggleTimes, _
                                Output2State, Output2ActiveTime, _
                                Output2InactiveTime, Output2ToggleTimes, _
                                Output3State, Output3ActiveTime, _
                                Output3InactiveTime, Output3ToggleTimes, _
                                Output4State, Output4ActiveTime, _
                                Output4InactiveTime, Output4ToggleTimes, _
                                VoiceCall, SMS)
                    End If
                ' MessageBox.Show is modal and blocks the caller until dismissed. For example, ID
                ' 3 with description "X" shows "Erro#: 3" and "Descrição: X" on two lines.
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbNewLine & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex As FaultException
            ' FaultException is caught before CommunicationException, its base class, so this
            ' order must be kept. All three handlers act alike: they flag the connection through
            ' HandleConnection(True) and return False without telling the user.
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Any other exception, such as an invalid cast, is shown through ShowErrorWindow with
            ' both its message and its full text. The connection is not flagged in this case.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return False
        End Try
    End Function

    'Synchronous call to get unit rules:
    Public Function GetUnitRules(ByVal UnitID As String) As DSHelios.UnitRulesDataTable
        ' Returns a new UnitRulesDataTable filled from the reply, or Nothing on an error code, a
        ' failed reauthentication or any exception. Callers must check for Nothing before using
        ' the result.
        Try
            HandleConnection()
            ' Unlike the tracking-attribution reads below, this calls the service method directly
            ' and blocks until the reply arrives.
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetUnitRules(SClass.SessionID, UnitID)
            LastMsg = DateTime.Now

            Select Case rInfo.ID
                ' Only Tables(0) of the reply is read. A reply with no tables or no DataSet
                ' throws, and the generic handler turns that into ShowErrorWindow and Nothing.
                Case 0
                    ' Set data table
                    Dim DTRules As DataTable = rInfo.DataSet.Tables(0)

                    ' Make the return an UnitRulesDataTable:
                    Dim returnDT As DSHelios.UnitRulesDataTable = New DSHelios.UnitRulesDataTable()
                    Dim returnRow As DSHelios.UnitRulesRow

                    Dim sRuleRow As DataRow

                    ' Each source row becomes one typed row, in the same order. An empty source
                    ' table yields an empty table, not Nothing.
                    For Each sRuleRow In DTRules.Rows
                        returnRow = returnDT.NewUnitRulesRow
                        ' RuleIndex and RuleStatus are converted without a DBNull check. A null in
                        ' either one throws, so the whole call returns Nothing rather than a
                        ' partial table.
                        returnRow.RuleIndex = CInt(sRuleRow("RuleIndex"))
                        returnRow.RuleStatus = CStr(sRuleRow("RuleStatus"))
                        ' RuleID, Rule and RuleState are optional. A DBNull leaves that column
                        ' unset in the new row, so code reading these columns must allow for null.
                        If Not IsDBNull(sRuleRow("RuleID")) Then returnRow.RuleID = CInt(sRuleRow("RuleID"))
                        If Not IsDBNull(sRuleRow("Rule")) Then returnRow.Rule = CStr(sRuleRow("Rule"))
                        If Not IsDBNull(sRuleRow("RuleState")) Then returnRow.RuleState = CStr(sRuleRow("RuleState"))
                        ' Add row to return data table
                        returnDT.Rows.Add(returnRow)
                    Next

                    Return returnDT
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    ' A failed ReAuthenticate falls out of the Select, and the function returns
                    ' Nothing.
                    If ReAuthenticate() Then
                        Return GetUnitRules(UnitID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbNewLine & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As FaultException
            ' Here the handlers run in the order fault, timeout, communication. The fault handler
            ' must stay ahead of the communication one, since FaultException derives from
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
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try
    End Function

#End Region

#Region "Tracking Attribution"

    'Synchronous call to get all tracking attributions:
    Public Function GetTrackingAttributions() As DSHelios.TrackingAttributionsDataTable
        ' Has the same result contract as GetUnitRules, but the request uses the client's
        ' Begin/End pair and is made blocking by waiting on the wait handle.
        Try
            HandleConnection()
            ' Callback and state are both Nothing, so completion is observed only through the wait
            ' handle below.
            Dim R As IAsyncResult = HWS.BeginhwsGetTrackingAttributions(SClass.SessionID, Nothing, Nothing)
            ' WaitOne without a timeout blocks the calling thread until the operation completes.
            ' Errors from the request surface at the End call, not here.
            R.AsyncWaitHandle.WaitOne()
            ' End must receive the same IAsyncResult that Begin returned. It rethrows any error
            ' from the operation, which the handlers below then catch.
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.EndhwsGetTrackingAttributions(R)
            LastMsg = DateTime.Now

            Select Case rInfo.ID
                Case 0
                    ' Set data table
                    Dim DTTrackingAttributions As DataTable = rInfo.DataSet.Tables(0)

                    ' Make the return a TrackingAttributionsDataTable:
                    Dim returnDT As DSHelios.TrackingAttributionsDataTable = New DSHelios.TrackingAttributionsDataTable()
                    Dim returnRow As DSHelios.TrackingAttributionsRow

                    Dim sTrackingAttributionsRow As DataRow

                    ' All eight columns are converted without DBNull checks, so a single null
                    ' value throws and discards the whole result in favour of Nothing.
                    For Each sTrackingAttributionsRow In DTTrackingAttributions.Rows
                        returnRow = returnDT.NewTrackingAttributionsRow
                        returnRow.RepositoryID = CInt(sTrackingAttributionsRow("RepositoryID"))
                        returnRow.Repository = CStr(sTrackingAttributionsRow("Repository"))
                        returnRow.RAccountID = CInt(sTrackingAttributionsRow("RAccountID"))
                        returnRow.RAccount = CStr(sTrackingAttributionsRow("RAccount"))
                        returnRow.UserID = CInt(sTrackingAttributionsRow("UserID"))
                        returnRow.User = CStr(sTrackingAttributionsRow("User"))
                        returnRow.UAccountID = CInt(sTrackingAttributionsRow("UAccountID"))
                        returnRow.UAccount = CStr(sTrackingAttributionsRow("UAccount"))
                        ' Add row to return data table
                        returnDT.Rows.Add(returnRow)
                    Next
                    Return returnDT
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    ' On a successful reauthentication the whole Begin/wait/End sequence runs
                    ' again; on failure, control falls through and the function returns Nothing.
                    If ReAuthenticate() Then
                        Return GetTrackingAttributions()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbNewLine & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As FaultException
            ' After a fault, timeout or communication failure, the connection is flagged and
            ' Nothing is returned silently.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try
    End Function

    'Synchronous call to get all tracking attributions by RepositoryID:
    Public Function GetTrackingAttributionsByRepository(ByVal RepositoryID As String) As DSHelios.TrackingAttributionsDataTable
        ' Has the same contract as GetTrackingAttributions, with the result filtered by the
        ' service to one repository. RepositoryID is forwarded as the given string.
        Try
            HandleConnection()
            Dim R As IAsyncResult = HWS.BeginhwsGetTrackingAttributionsByRepository(SClass.SessionID, RepositoryID, Nothing, Nothing)
            ' Blocks until the request completes, just as in GetTrackingAttributions.
            R.AsyncWaitHandle.WaitOne()
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.EndhwsGetTrackingAttributionsByRepository(R)
            LastMsg = DateTime.Now

            Select Case rInfo.ID
                Case 0
                    ' Set data table
                    Dim DTTrackingAttributions As DataTable = rInfo.DataSet.Tables(0)

                    ' Make the return a TrackingAttributionsDataTable:
                    Dim returnDT As DSHelios.TrackingAttributionsDataTable = New DSHelios.TrackingAttributionsDataTable()
                    Dim returnRow As DSHelios.TrackingAttributionsRow

                    Dim sTrackingAttributionsRow As DataRow

                    ' Every column is copied without null checks, just as in the unfiltered read.
                    ' Any change to the column set has to be made in all three attribution
                    ' readers.
                    For Each sTrackingAttributionsRow In DTTrackingAttributions.Rows
                        returnRow = returnDT.NewTrackingAttributionsRow
                        returnRow.RepositoryID = CInt(sTrackingAttributionsRow("RepositoryID"))
                        returnRow.Repository = CStr(sTrackingAttributionsRow("Repository"))
                        returnRow.RAccountID = CInt(sTrackingAttributionsRow("RAccountID"))
                        returnRow.RAccount = CStr(sTrackingAttributionsRow("RAccount"))
                        returnRow.UserID = CInt(sTrackingAttributionsRow("UserID"))
                        returnRow.User = CStr(sTrackingAttributionsRow("User"))
                        returnRow.UAccountID = CInt(sTrackingAttributionsRow("UAccountID"))
                        returnRow.UAccount = CStr(sTrackingAttributionsRow("UAccount"))
                        ' Add row to return data table
                        returnDT.Rows.Add(returnRow)
                    Next
                    Return returnDT
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' The retry passes the same RepositoryID. If reauthentication fails, the
                        ' function returns Nothing.
                        Return GetTrackingAttributionsByRepository(RepositoryID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbNewLine & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try
    End Function

    'Synchronous call to get all tracking attributions by UserID:
    Public Function GetTrackingAttributionsByUser(ByVal UserID As Integer) As DSHelios.TrackingAttributionsDataTable
        ' Has the same contract as the other attribution reads, filtered by the user on the
        ' service side.
        Try
            HandleConnection()
            ' The service takes the user as a string, so the Integer is converted first; for
            ' example, 42 is sent as "42".
            Dim R As IAsyncResult = HWS.BeginhwsGetTrackingAttributionsByUser(SClass.SessionID, CStr(UserID), Nothing, Nothing)
            R.AsyncWaitHandle.WaitOne()
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.EndhwsGetTrackingAttributionsByUser(R)
            LastMsg = DateTime.Now

            Select Case rInfo.ID
                Case 0
                    ' Set data table
                    Dim DTTrackingAttributions As DataTable = rInfo.DataSet.Tables(0)

                    ' Make the return a TrackingAttributionsDataTable:
                    Dim returnDT As DSHelios.TrackingAttributionsDataTable = New DSHelios.TrackingAttributionsDataTable()
                    Dim returnRow As DSHelios.TrackingAttributionsRow

                    Dim sTrackingAttributionsRow As DataRow

                    ' Maps rows exactly as the other attribution readers do, including the lack of
                    ' DBNull checks.
                    For Each sTrackingAttributionsRow In DTTrackingAttributions.Rows
                        returnRow = returnDT.NewTrackingAttributionsRow
                        returnRow.RepositoryID = CInt(sTrackingAttributionsRow("RepositoryID"))
                        returnRow.Repository = CStr(sTrackingAttributionsRow("Repository"))
                        returnRow.RAccountID = CInt(sTrackingAttributionsRow("RAccountID"))
                        returnRow.RAccount = CStr(sTrackingAttributionsRow("RAccount"))
                        returnRow.UserID = CInt(sTrackingAttributionsRow("UserID"))
                        returnRow.User = CStr(sTrackingAttributionsRow("User"))
                        returnRow.UAccountID = CInt(sTrackingAttributionsRow("UAccountID"))
                        returnRow.UAccount = CStr(sTrackingAttributionsRow("UAccount"))
                        ' Add row to return data table
                        returnDT.Rows.Add(returnRow)
                    Next
                    Return returnDT
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' The retry passes the original Integer UserID, which is converted again
                        ' on the next attempt.
                        Return GetTrackingAttributionsByUser(UserID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbNewLine & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try
    End Function

    'Create new tracking attribution
    Public Function NewTrackingAttribution(ByVal UserID As String, ByVal RepID As String) As Integer
        ' Returns 0 on success, because that is the value of rInfo.ID in that branch, and -1 on
        ' any failure. The result is a status, not the key of the new attribution.
        Try
            HandleConnection()
            ' Both identifiers are sent as strings in the order user then repository, matching the
            ' service call.
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsNewTrackingAttribution(SClass.SessionID, UserID, RepID)
            LastMsg = DateTime.Now

            Select Case rInfo.ID
                Case 0
                    Return rInfo.ID
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return NewTrackingAttribution(UserID, RepID)
                    End If
                    ' Unlike the other methods, a failed reauthentication returns -1 explicitly
                    ' instead of falling through to a default value.
                    Return -1
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbNewLine & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return -1
            End Select
        Catch ex As Exception
            ' This method has a single handler for every exception. A timeout or fault here is
            ' therefore shown to the user in ShowErrorWindow and also flagged through
            ' HandleConnection(True), unlike in the other methods.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            HandleConnection(True)
            Return -1
        End Try
    End Function

    'Synchronous delete tracking attribution
    Public Function DelTrackingAttribution(ByVal UserID As String, ByVal RepID As Integer) As Boolean
        ' Returns True only for code 0. An error code, a failed reauthentication or an exception
        ' gives False.
        Try
            HandleConnection()
            ' RepID arrives as an Integer and is converted for the service; for example, 7 is sent
            ' as "7". UserID is passed as given.
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsDelTrackingAttribution(SClass.SessionID, UserID, CStr(RepID))
            LastMsg = DateTime.Now

            Select Case rInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    ' If ReAuthenticate fails, control leaves the Select and the Boolean default,
                    ' False, is returned.
                    If ReAuthenticate() Then
                        Return DelTrackingAttribution(UserID, RepID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbNewLine & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex As FaultException
            ' Connection-level failures return False without a message, and only the generic
            ' handler below shows an error window.
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return False
        End Try
    End Function

#End Region

#End Region

End Class
