' Wraps the remote service's group-right, password and rule operations for the client. Each public
' function calls HandleConnection(False), invokes the matching HWS method with SClass.SessionID,
' stamps LastMsg, then branches on the returned ReturnInfo.ID. Success yields True, a filled
' RuleDataTable or a NewItemStruct. A ReAuthenticate code raises ShowSystemPanel and, when
' ReAuthenticate succeeds, repeats the same call recursively with the same arguments; other codes
' show a warning box and return False, Nothing or -1. Fault, communication and timeout exceptions
' go to HandleConnection(True), while any other exception opens ShowErrorWindow.
Imports System.Data.SqlClient
Imports ValleVik.HeliosWCF
Imports System.Linq

Partial Public Class DataClass

    ''' <summary>
    ''' Removes one right from one group through hwsDelGroupRight. True means the service reported
    ''' Success; False covers service errors, failed re-authentication and exceptions alike.
    ''' </summary>
    Public Function DelGroupRight(ByVal GroupID As Integer, ByVal RightID As Integer) As Boolean
        Try
            ' Called with False before every request, and with True from the network-exception
            ' handlers below, so it is always told whether the last attempt failed at transport
            ' level.
            HandleConnection(False)
            Dim hwsRet As ReturnInfo
            hwsRet = HWS.hwsDelGroupRight(SClass.SessionID, GroupID, RightID)
            ' Runs only after the service has answered, whatever the code; a thrown exception
            ' skips it, so LastMsg holds the time of the last actual reply.
            LastMsg = DateTime.Now
            Select Case hwsRet.ID
                Case ReturnCode.Success
                    Return True
                Case ReturnCode.ReAuthenticate
                    RaiseEvent ShowSystemPanel(hwsRet.Description & " Reautenticando...")
                    ' If ReAuthenticate returns False, no branch returns, so execution leaves the
                    ' Select and the function ends with the Boolean default, False.
                    If ReAuthenticate() Then
                        ' The retry is a full recursive call, so HandleConnection, the service
                        ' call and the LastMsg stamp all run again with the new session.
                        Return DelGroupRight(GroupID, RightID)
                    End If
                Case Else
                    ' Service-side errors show the numeric code and description in a modal box
                    ' before returning; this blocks the calling thread until dismissed.
                    MessageBox.Show("Erro#: " + hwsRet.ID.ToString + vbCrLf + "Descrição: " + hwsRet.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            ' FaultException is listed before CommunicationException, its base type, so it reaches
            ' its own handler. All three network handlers here behave the same: no message,
            ' HandleConnection(True), then False.
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Any other exception, such as a missing DataSet in the reply, shows the error window
            ' and returns False without calling HandleConnection(True).
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends the new password for UserID to hwsSetUserPwd as given, with no checks or
    ''' transformation here; the recursive retry passes the same string again.
    ''' </summary>
    Public Function SetUserPassword(ByVal UserID As Integer, ByVal Password As String) As Boolean
        Try
            HandleConnection(False)
            Dim hwsRet As ReturnInfo
            hwsRet = HWS.hwsSetUserPwd(SClass.SessionID, UserID, Password)
            LastMsg = DateTime.Now
            Select Case hwsRet.ID
                Case ReturnCode.Success
                    Return True
                Case ReturnCode.ReAuthenticate
                    RaiseEvent ShowSystemPanel(hwsRet.Description & " Reautenticando...")
                    ' A failed re-authentication falls through the Select, so the function returns
                    ' the default False.
                    If ReAuthenticate() Then
                        Return SetUserPassword(UserID, Password)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + hwsRet.ID.ToString + vbCrLf + "Descrição: " + hwsRet.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            ' Transport failures return False silently after HandleConnection(True); only the
            ' generic handler shows a window.
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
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
    ''' Deletes one rule by ID through hwsDelRule, with the same True/False mapping and retry
    ''' pattern as the other delete and set calls.
    ''' </summary>
    Public Function DelRule(ByVal RuleID As Integer) As Boolean
        Try
            HandleConnection(False)
            Dim hwsRet As ReturnInfo
            hwsRet = HWS.hwsDelRule(SClass.SessionID, RuleID)
            LastMsg = DateTime.Now
            Select Case hwsRet.ID
                Case ReturnCode.Success
                    Return True
                Case ReturnCode.ReAuthenticate
                    RaiseEvent ShowSystemPanel(hwsRet.Description & " Reautenticando...")
                    ' When ReAuthenticate fails, control leaves the Select and the function
                    ' returns False by default.
                    If ReAuthenticate() Then
                        Return DelRule(RuleID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + hwsRet.ID.ToString + vbCrLf + "Descrição: " + hwsRet.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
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
    ''' Fetches one rule and copies it into a typed RuleDataTable. The result is Nothing on any
    ''' failure, an empty table when the service returns zero rows or more than one, and a one-row
    ''' table only when exactly one row comes back.
    ''' </summary>
    Public Function GetRule(ByVal RuleID As Integer) As DSHelios.RuleDataTable
        Try
            HandleConnection(False)
            Dim hwsRet As ReturnInfo
            hwsRet = HWS.hwsGetRule(SClass.SessionID, RuleID)
            LastMsg = DateTime.Now
            Select Case hwsRet.ID
                Case ReturnCode.Success
                    ' Assumes the reply carries at least one table on Success; if DataSet is
                    ' Nothing or has no tables, the exception lands in the generic handler and the
                    ' function returns Nothing.
                    Dim DT As DataTable = hwsRet.DataSet.Tables(0)
                    Dim dr As DataRow
                    Dim dtREG As New DSHelios.RuleDataTable
                    Dim REG As DSHelios.RuleRow
                    ' Any row count other than 1 skips the copy entirely, so callers must check
                    ' Rows.Count rather than test for Nothing to detect a missing rule.
                    If DT.Rows.Count = 1 Then
                        dr = DT.Rows(0)
                        REG = dtREG.NewRuleRow()
                        ' Each column is assigned by name with implicit conversion from Object to
                        ' the typed property; a missing column name throws and ends in the generic
                        ' handler.
                        REG.RuleID = dr("RuleID")
                        REG.Rule = dr("Rule")
                        REG.Status = dr("Status")
                        REG.MainPower = dr("MainPower")
                        REG.GPRS = dr("GPRS")
                        REG.InputMask = dr("InputMask")
                        REG.InputControl = dr("InputControl")
                        ' ReferenceID and Reference are treated as a pair: when ReferenceID is
                        ' null, ReferenceID is left unassigned on the new row and Reference is set
                        ' to an empty string instead of copying the null.
                        If Not IsDBNull(dr("ReferenceID")) Then
                            REG.ReferenceID = dr("ReferenceID")
                            REG.Reference = dr("Reference")
                        Else
                            REG.Reference = ""
                        End If
                        REG.ZoneControl = dr("ZoneControl")
                        REG.MinSpeed = dr("MinSpeed")
                        REG.MaxSpeed = dr("MaxSpeed")
                        REG.Tolerance = dr("Tolerance")
                        REG.ScheduleControl = dr("ScheduleControl")
                        REG.DaysOfWeek = dr("DaysOfWeek")
                        REG.StartTime = dr("StartTime")
                        REG.EndTime = dr("EndTime")
                        REG.ActionMask = dr("ActionMask")
                        REG.TimeInterval = dr("TimeInterval")
                        REG.OutputMask = dr("OutputMask")
                        REG.Output1State = dr("Output1State")
                        REG.Output1ActiveTime = dr("Output1ActiveTime")
                        REG.Output1InactiveTime = dr("Output1InactiveTime")
                        REG.Output1ToggleTimes = dr("Output1ToggleTimes")
                        REG.Output2State = dr("Output2State")
                        REG.Output2ActiveTime = dr("Output2ActiveTime")
                        REG.Output2InactiveTime = dr("Output2InactiveTime")
                        REG.Output2ToggleTimes = dr("Output2ToggleTimes")
                        REG.Output3State = dr("Output3State")
                        REG.Output3ActiveTime = dr("Output3ActiveTime")
                        REG.Output3InactiveTime = dr("Output3InactiveTime")
                        REG.Output3ToggleTimes = dr("Output3ToggleTimes")
                        REG.Output4State = dr("Output4State")
                        REG.Output4ActiveTime = dr("Output4ActiveTime")
                        REG.Output4InactiveTime = dr("Output4InactiveTime")
                        REG.Output4ToggleTimes = dr("Output4ToggleTimes")
                        REG.VoiceCall = dr("VoiceCall")
                        REG.SMS = dr("SMS")
                        ' The row is added only after every field is set, so a conversion failure
                        ' part way through never leaves a partly filled row in dtREG.
                        dtREG.Rows.Add(REG)
                    End If
                    Return dtREG
                Case ReturnCode.ReAuthenticate
                    RaiseEvent ShowSystemPanel(hwsRet.Description & " Reautenticando...")
                    ' If ReAuthenticate returns False the function ends without a Return and
                    ' yields Nothing, the same as an error.
                    If ReAuthenticate() Then
                        Return GetRule(RuleID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + hwsRet.ID.ToString + vbCrLf + "Descrição: " + hwsRet.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            ' The handler order here puts TimeoutException before CommunicationException, unlike
            ' the delete functions; both are unrelated branches apart from FaultException, so the
            ' outcome, Nothing after HandleConnection(True), is the same.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches every rule visible to the session and copies each row into a new typed
    ''' RuleDataTable. Nothing signals failure, while an empty table means the service succeeded
    ''' with no rules.
    ''' </summary>
    Public Function GetRules() As DSHelios.RuleDataTable
        Try
            HandleConnection(False)
            Dim hwsRet As ReturnInfo
            hwsRet = HWS.hwsGetRules(SClass.SessionID)
            LastMsg = DateTime.Now
            Select Case hwsRet.ID
                Case ReturnCode.Success
                    ' Only the first table of the reply is read; any further tables the service
                    ' returns are ignored.
                    Dim DT As DataTable = hwsRet.DataSet.Tables(0)
                    Dim dtREG As New DSHelios.RuleDataTable
                    Dim REG As DSHelios.RuleRow
                    ' Rows are copied in the order the service returns them; no sorting or
                    ' filtering happens here. For example, three source rows produce three
                    ' RuleRows in the same sequence.
                    For Each dr As DataRow In DT.Rows
                        REG = dtREG.NewRuleRow()
                        REG.RuleID = dr("RuleID")
                        REG.Rule = dr("Rule")
                        REG.Status = dr("Status")
                        REG.MainPower = dr("MainPower")
                        REG.GPRS = dr("GPRS")
                        REG.InputMask = dr("InputMask")
                        REG.InputControl = dr("InputControl")
                        ' Same null handling as GetRule: a null ReferenceID leaves that field
                        ' unassigned and forces Reference to an empty string.
                        If Not IsDBNull(dr("ReferenceID")) Then
                            REG.ReferenceID = dr("ReferenceID")
                            REG.Reference = dr("Reference")
                        Else
                            REG.Reference = ""
                        End If
                        REG.ZoneControl = dr("ZoneControl")
                        REG.MinSpeed = dr("MinSpeed")
                        REG.MaxSpeed = dr("MaxSpeed")
                        REG.Tolerance = dr("Tolerance")
                        REG.ScheduleControl = dr("ScheduleControl")
                        REG.DaysOfWeek = dr("DaysOfWeek")
                        REG.StartTime = dr("StartTime")
                        REG.EndTime = dr("EndTime")
                        REG.ActionMask = dr("ActionMask")
                        REG.TimeInterval = dr("TimeInterval")
                        REG.OutputMask = dr("OutputMask")
                        REG.Output1State = dr("Output1State")
                        REG.Output1ActiveTime = dr("Output1ActiveTime")
                        REG.Output1InactiveTime = dr("Output1InactiveTime")
                        REG.Output1ToggleTimes = dr("Output1ToggleTimes")
                        REG.Output2State = dr("Output2State")
                        REG.Output2ActiveTime = dr("Output2ActiveTime")
                        REG.Output2InactiveTime = dr("Output2InactiveTime")
                        REG.Output2ToggleTimes = dr("Output2ToggleTimes")
                        REG.Output3State = dr("Output3State")
                        REG.Output3ActiveTime = dr("Output3ActiveTime")
                        REG.Output3InactiveTime = dr("Output3InactiveTime")
                        REG.Output3ToggleTimes = dr("Output3ToggleTimes")
                        REG.Output4State = dr("Output4State")
                        REG.Output4ActiveTime = dr("Output4ActiveTime")
                        REG.Output4InactiveTime = dr("Output4InactiveTime")
                        REG.Output4ToggleTimes = dr("Output4ToggleTimes")
                        REG.VoiceCall = dr("VoiceCall")
                        REG.SMS = dr("SMS")
                        dtREG.Rows.Add(REG)
                    Next
                    ' The table is returned even if the loop never ran, so an empty result is
                    ' distinguishable from the Nothing returned on errors.
                    Return dtREG
                Case ReturnCode.ReAuthenticate
                    RaiseEvent ShowSystemPanel(hwsRet.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' A successful re-authentication repeats the whole fetch; a failed one
                        ' falls through and returns Nothing.
                        Return GetRules()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " + hwsRet.ID.ToString + vbCrLf + "Descrição: " + hwsRet.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Creates a rule from 36 string arguments passed unchanged, in the same order, to hwsNewRule
    ''' after the session ID. The NewItemStruct carries the outcome: on Success, ErrID holds the
    ''' Success code and NewID the new RuleID; every failure path sets both to -1.
    ''' </summary>
    Public Function NewRule(ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, _
            ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, _
            ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, _
            ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, _
            ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, _
            ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, _
            ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, _
            ByVal VoiceCall As String, ByVal SMS As String) As NewItemStruct
        Try
            HandleConnection(False)
            Dim hwsRet As ReturnInfo
            ' All values travel as strings; no parsing or range checks happen on the client side,
            ' so any conversion or validation belongs to the service.
            hwsRet = HWS.hwsNewRule(SClass.SessionID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, _
                                    ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, _
                                    Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS)
            LastMsg = DateTime.Now
            Select Case hwsRet.ID
                Case ReturnCode.Success
                    ' The new key is read from the RuleID column of the first row of the first
                    ' table; an empty table would throw here and end in the generic handler with
                    ' -1 in both fields.
                    Dim DT As DataTable = hwsRet.DataSet.Tables(0)
                    Dim nris As NewItemStruct
                    ' ErrID copies the service code instead of a fixed value, so callers can
                    ' compare it with ReturnCode.Success or with -1.
                    nris.ErrID = hwsRet.ID
                    nris.NewID = DT.Rows(0).Item("RuleID")
                    Return nris
                Case ReturnCode.ReAuthenticate
                    RaiseEvent ShowSystemPanel(hwsRet.Description & " Reautenticando...")
                    ' If ReAuthenticate returns False, the caller gets -1 in both fields, the
                    ' same as a service-reported error.
                    If ReAuthenticate() Then
                        ' The recursive retry forwards every argument in the original order;
                        ' adding or reordering a parameter requires changing the signature, the
                        ' service call and this retry together.
                        Return NewRule(Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, ZoneControl, MinSpeed, MaxSpeed, _
                            Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, _
                            ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, _
                            Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS)
                    End If
                    Dim nris As NewItemStruct
                    nris.ErrID = -1
                    nris.NewID = -1
                    Return nris
                Case Else
                    ' Service-reported errors show the code and description, then return -1 in
                    ' both fields, so the specific service code is not passed back to the caller.
                    MessageBox.Show("Erro#: " + hwsRet.ID.ToString + vbCrLf + "Descrição: " + hwsRet.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Dim nris As NewItemStruct
                    nris.ErrID = -1
                    nris.NewID = -1
                    Return nris
            End Select
        Catch ex As ServiceModel.FaultException
            ' Unlike the other functions, NewRule shows the error window for network exceptions
            ' too, and only then calls HandleConnection(True); the user always sees a message when
            ' creation fails.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Dim nris As NewItemStruct
            nris.ErrID = -1
            nris.NewID = -1
            Return nris
        Catch ex As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Dim nris As NewItemStruct
            nris.ErrID = -1
            nris.NewID = -1
            Return nris
        Catch ex As ServiceModel.CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Dim nris As NewItemStruct
            nris.ErrID = -1
            nris.NewID = -1
            Return nris
        Catch ex As Exception
            ' The generic handler shows the window but does not call HandleConnection(True), so an
            ' unexpected error does not go through the connection-failure path.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Dim nris As NewItemStruct
            nris.ErrID = -1
            nris.NewID = -1
            Return nris
        End Try
    End Function

End Class
