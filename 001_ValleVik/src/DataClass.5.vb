' Deletes units and fetches command, event, parameter and parameter-state profiles through the HWS
' service client. Each reply becomes a typed DSHelios table or a Boolean. Every method follows the
' same sequence: call HandleConnection(False), invoke the remote operation with SClass.SessionID,
' set LastMsg, then branch on ReturnInfo.ID. ID 0 is success; ID 10 raises ShowSystemPanel, runs
' ReAuthenticate and retries by calling the same method again; any other ID shows a warning box.
' WCF fault, communication and timeout exceptions go to HandleConnection(True), other exceptions
' open ShowErrorWindow, and every failure path shown ends in False or Nothing.
Partial Public Class DataClass

    ''' <summary>
    ''' Returns True only when the service answers ID 0 for removing UnitID from repository
    ''' RepositoryID. A failed reauthentication leaves the Select with no Return, and Visual Basic
    ''' then yields the Boolean default, False.
    ''' </summary>
    Public Function DelRepositoryUnit(RepositoryID As Integer, UnitID As String) As Boolean
        Try
            ' Every method here calls HandleConnection with False before its request and with True
            ' in its transport-failure handlers.
            HandleConnection(False)

            Dim iRI As HeliosWCF.ReturnInfo
            ' SClass.SessionID is read on each attempt, so a retry after ReAuthenticate sends
            ' whatever session SClass holds at that moment, not the one used by the first call.
            iRI = HWS.hwsDelRepositoryUnit(SClass.SessionID, RepositoryID, UnitID)


            ' LastMsg changes only after the call returns a ReturnInfo, whatever its ID. If the
            ' call throws, LastMsg keeps its previous value.
            LastMsg = DateTime.Now()
            Select Case iRI.ID

                Case 0
                    Return True

                Case 10
                    ' ID 10 is the only code that leads to a retry. The server's description, with
                    ' a "reauthenticating" suffix, goes to ShowSystemPanel before ReAuthenticate
                    ' runs.
                    RaiseEvent ShowSystemPanel(iRI.Description + " Reautenticando...")
                    ' The retry is a recursive call with the same arguments, so HandleConnection,
                    ' the service call and this Select all run again. Another ID 10 reply starts a
                    ' further round for as long as ReAuthenticate returns True.
                    If ReAuthenticate() Then Return DelRepositoryUnit(RepositoryID, UnitID)

                Case Else
                    ' Other IDs are shown to the user, not thrown. For ID 7 with description "X",
                    ' the box reads "Erro#: 7", then a line break, then "Descrição: X", and the
                    ' method returns False.
                    MessageBox.Show("Erro#: " + iRI.ID.ToString + vbCrLf + "Descrição: " + iRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False

            End Select

        Catch ex As System.ServiceModel.FaultException
            ' FaultException is caught first because WCF derives it from CommunicationException,
            ' and the reverse order would make this handler unreachable. All three transport
            ' handlers act the same, so the order only matters if one of them is changed.
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Any exception outside the WCF transport types lands here and gets the detailed error
            ' window. HandleConnection(True) is not called in this case.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same flow as DelRepositoryUnit, but the unit is removed by UnitID alone, with no repository
    ''' given.
    ''' </summary>
    Public Function DelUnit(UnitID As String) As Boolean
        Try
            HandleConnection(False)

            Dim iRI As HeliosWCF.ReturnInfo
            iRI = HWS.hwsDelUnit(SClass.SessionID, UnitID)


            LastMsg = DateTime.Now()
            Select Case iRI.ID

                Case 0
                    Return True

                Case 10
                    RaiseEvent ShowSystemPanel(iRI.Description + " Reautenticando...")
                    ' The retry goes through DelUnit itself, so the recursion and the False result
                    ' on a failed ReAuthenticate work as in DelRepositoryUnit.
                    If ReAuthenticate() Then Return DelUnit(UnitID)

                Case Else
                    MessageBox.Show("Erro#: " + iRI.ID.ToString + vbCrLf + "Descrição: " + iRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False

            End Select

        Catch ex As System.ServiceModel.FaultException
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
    ''' Builds a new CommandsProfileDataTable from the reply and returns Nothing on any failure. An
    ''' ID 0 reply with no rows gives an empty table, not Nothing, so callers can tell the two cases
    ''' apart.
    ''' </summary>
    Public Function GetProtocolCommandsProfile(ProtocolID As Integer) As DSHelios.CommandsProfileDataTable
        Try
            HandleConnection(False)

            Dim iRI As HeliosWCF.ReturnInfo
            iRI = HWS.hwsGetProtocolCommandsProfile(SClass.SessionID, ProtocolID)

            LastMsg = DateTime.Now()
            Select Case iRI.ID

                Case 0

                    ' Only Tables(0) is read. A Nothing DataSet, or one with no tables, throws
                    ' here and ends in the generic catch, which returns Nothing.
                    Dim dat As DataTable = iRI.DataSet.Tables(0)

                    Dim dt As New DSHelios.CommandsProfileDataTable
                    Dim dr As DSHelios.CommandsProfileRow

                    ' Values are copied column by column into fresh typed rows, so the result has
                    ' the DSHelios schema rather than the server's. If the reply lacks a column,
                    ' DataRow.Item throws ArgumentException, and the final catch shows the error
                    ' window and returns Nothing.
                    For Each rel As DataRow In dat.Rows
                        dr = dt.NewCommandsProfileRow
                        ' Each value arrives as Object and is converted when assigned to the typed
                        ' property. A value that cannot be converted throws and also reaches the
                        ' generic catch.
                        dr.CmdID = rel.Item("CmdID")
                        dr.Command = rel.Item("Command")
                        dr.CmdLabel = rel.Item("CmdLabel")
                        dr.CmdVisible = rel.Item("CmdVisible")
                        dt.Rows.Add(dr)
                    Next

                    ' The returned table is a standalone instance built for this call and belongs
                    ' to no DSHelios dataset object.
                    Return dt

                Case 10
                    RaiseEvent ShowSystemPanel(iRI.Description + " Reautenticando...")
                    ' If ReAuthenticate fails, control leaves the Select without a Return, so the
                    ' function returns Nothing, just as the error branches do.
                    If ReAuthenticate() Then Return GetProtocolCommandsProfile(ProtocolID)

                Case Else
                    MessageBox.Show("Erro#: " + iRI.ID.ToString + vbCrLf + "Descrição: " + iRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch ex As System.ServiceModel.FaultException
            ' TimeoutException is unrelated to CommunicationException, so its position among the
            ' handlers has no effect. Only FaultException has to stay ahead of
            ' CommunicationException.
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
    ''' Reads a protocol's event profile into an EventsListDataTable. GetUnitEventsProfile returns
    ''' the same type, so code that reads one table can read the other.
    ''' </summary>
    Public Function GetProtocolEventsProfile(ProtocolID As Integer) As DSHelios.EventsListDataTable
        Try
            HandleConnection(False)

            Dim iRI As HeliosWCF.ReturnInfo
            iRI = HWS.hwsGetProtocolEventsProfile(SClass.SessionID, ProtocolID)

            LastMsg = DateTime.Now()
            Select Case iRI.ID

                Case 0

                    Dim dat As DataTable = iRI.DataSet.Tables(0)

                    Dim dt As New DSHelios.EventsListDataTable
                    Dim dr As DSHelios.EventsListRow

                    For Each rel As DataRow In dat.Rows
                        dr = dt.NewEventsListRow
                        dr.EventID = rel.Item("EventID")
                        ' The typed row exposes this column as Event_ because Event is a reserved
                        ' word in Visual Basic. The source column is still named "Event".
                        dr.Event_ = rel.Item("Event")
                        dr.EventLabel = rel.Item("EventLabel")
                        ' Type and severity each arrive as an ID plus a text, and both are copied
                        ' as sent. Nothing here checks that an ID matches its text.
                        dr.EvtTypeID = rel.Item("EvtTypeID")
                        dr.EvtType = rel.Item("EvtType")
                        dr.SeverityID = rel.Item("SeverityID")
                        dr.Severity = rel.Item("Severity")
                        dt.Rows.Add(dr)
                    Next

                    Return dt

                Case 10
                    RaiseEvent ShowSystemPanel(iRI.Description + " Reautenticando...")
                    If ReAuthenticate() Then Return GetProtocolEventsProfile(ProtocolID)

                Case Else
                    MessageBox.Show("Erro#: " + iRI.ID.ToString + vbCrLf + "Descrição: " + iRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch ex As System.ServiceModel.FaultException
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
    ''' Copies the six parameter columns of each row, including the default value and the visibility
    ''' flag, into a ParametersProfileDataTable.
    ''' </summary>
    Public Function GetProtocolParametersProfile(ProtocolID As Integer) As DSHelios.ParametersProfileDataTable
        Try
            HandleConnection(False)

            Dim iRI As HeliosWCF.ReturnInfo
            iRI = HWS.hwsGetProtocolParametersProfile(SClass.SessionID, ProtocolID)

            LastMsg = DateTime.Now()
            Select Case iRI.ID

                Case 0

                    Dim dat As DataTable = iRI.DataSet.Tables(0)

                    Dim dt As New DSHelios.ParametersProfileDataTable
                    Dim dr As DSHelios.ParametersProfileRow

                    For Each rel As DataRow In dat.Rows
                        dr = dt.NewParametersProfileRow
                        dr.ParID = rel.Item("ParID")
                        dr.Parameter = rel.Item("Parameter")
                        dr.ParType = rel.Item("ParType")
                        ' ParDefault is not checked against ParType. Its only conversion is the
                        ' one made when it is assigned to the typed property.
                        dr.ParDefault = rel.Item("ParDefault")
                        dr.ParLabel = rel.Item("ParLabel")
                        dr.ParVisible = rel.Item("ParVisible")
                        dt.Rows.Add(dr)
                    Next

                    Return dt

                Case 10
                    RaiseEvent ShowSystemPanel(iRI.Description + " Reautenticando...")
                    If ReAuthenticate() Then Return GetProtocolParametersProfile(ProtocolID)

                Case Else
                    MessageBox.Show("Erro#: " + iRI.ID.ToString + vbCrLf + "Descrição: " + iRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch ex As System.ServiceModel.FaultException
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
    ''' Same mapping as GetProtocolEventsProfile, but the request is keyed by a String UnitID. Both
    ''' replies must carry the same seven event columns for the copy to succeed.
    ''' </summary>
    Public Function GetUnitEventsProfile(UnitID As String) As DSHelios.EventsListDataTable
        Try
            HandleConnection(False)

            Dim iRI As HeliosWCF.ReturnInfo
            iRI = HWS.hwsGetUnitEventsProfile(SClass.SessionID, UnitID)

            LastMsg = DateTime.Now()
            Select Case iRI.ID

                Case 0

                    Dim dat As DataTable = iRI.DataSet.Tables(0)

                    Dim dt As New DSHelios.EventsListDataTable
                    Dim dr As DSHelios.EventsListRow

                    For Each rel As DataRow In dat.Rows
                        dr = dt.NewEventsListRow
                        dr.EventID = rel.Item("EventID")
                        dr.Event_ = rel.Item("Event")
                        dr.EventLabel = rel.Item("EventLabel")
                        dr.EvtTypeID = rel.Item("EvtTypeID")
                        dr.EvtType = rel.Item("EvtType")
                        dr.SeverityID = rel.Item("SeverityID")
                        dr.Severity = rel.Item("Severity")
                        dt.Rows.Add(dr)
                    Next

                    Return dt

                Case 10
                    RaiseEvent ShowSystemPanel(iRI.Description + " Reautenticando...")
                    If ReAuthenticate() Then Return GetUnitEventsProfile(UnitID)

                Case Else
                    MessageBox.Show("Erro#: " + iRI.ID.ToString + vbCrLf + "Descrição: " + iRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch ex As System.ServiceModel.FaultException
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
    ''' Each returned row carries its own UnitID, so one table can hold parameter states for several
    ''' units of the repository.
    ''' </summary>
    Public Function GetRepositoryParamsState(RepositoryID As Integer) As DSHelios.RepositoryParamsStateDataTable
        Try
            HandleConnection(False)

            Dim iRI As HeliosWCF.ReturnInfo
            iRI = HWS.hwsGetRepositoryParamsState(SClass.SessionID, RepositoryID)

            LastMsg = DateTime.Now()

            Dim dat As DataTable
            ' Unlike the other readers, this one creates the table before the Select, so it exists
            ' even when the reply is an error. It is returned only in the ID 0 branch.
            Dim dt As New DSHelios.RepositoryParamsStateDataTable
            Dim dr As DSHelios.RepositoryParamsStateRow

            Select Case iRI.ID

                Case 0

                    dat = iRI.DataSet.Tables(0)

                    For Each rel As DataRow In dat.Rows
                        dr = dt.NewRepositoryParamsStateRow
                        dr.UnitID = rel.Item("UnitID")
                        dr.ParID = rel.Item("ParID")
                        dr.ParType = rel.Item("ParType")
                        dr.Parameter = rel.Item("Parameter")
                        dr.ParState = rel.Item("ParState")
                        dt.Rows.Add(dr)
                    Next

                    Return dt

                Case 10
                    RaiseEvent ShowSystemPanel(iRI.Description + " Reautenticando...")
                    ' The recursive retry builds and returns its own table, and the one created
                    ' above is dropped.
                    If ReAuthenticate() Then Return GetRepositoryParamsState(RepositoryID)

                Case Else
                    MessageBox.Show("Erro#: " + iRI.ID.ToString + vbCrLf + "Descrição: " + iRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch ex As System.ServiceModel.FaultException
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
    ''' Mirrors GetProtocolCommandsProfile for a single unit and fills the same
    ''' CommandsProfileDataTable layout.
    ''' </summary>
    Public Function GetUnitCommandsProfile(UnitID As String) As DSHelios.CommandsProfileDataTable
        Try
            HandleConnection(False)

            Dim iRI As HeliosWCF.ReturnInfo
            iRI = HWS.hwsGetUnitCommandsProfile(SClass.SessionID, UnitID)

            LastMsg = DateTime.Now()
            Select Case iRI.ID

                Case 0

                    Dim dat As DataTable = iRI.DataSet.Tables(0)

                    Dim dt As New DSHelios.CommandsProfileDataTable
                    Dim dr As DSHelios.CommandsProfileRow

                    For Each rel As DataRow In dat.Rows
                        dr = dt.NewCommandsProfileRow
                        dr.CmdID = rel.Item("CmdID")
                        dr.Command = rel.Item("Command")
                        dr.CmdLabel = rel.Item("CmdLabel")
                        dr.CmdVisible = rel.Item("CmdVisible")
                        dt.Rows.Add(dr)
                    Next

                    Return dt

                Case 10
                    RaiseEvent ShowSystemPanel(iRI.Description + " Reautenticando...")
                    If ReAuthenticate() Then Return GetUnitCommandsProfile(UnitID)

                Case Else
                    MessageBox.Show("Erro#: " + iRI.ID.ToString + vbCrLf + "Descrição: " + iRI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch ex As System.ServiceModel.FaultException
            ' Because a transport failure returns Nothing, callers must test the result before
            ' binding to it or iterating over it.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' ex.Message and ex.ToString are both passed, so the window gets a short text and the
            ' full exception detail with its stack trace.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

End Class
