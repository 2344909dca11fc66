' Wraps calls to a remote service through HWS so that operations on accounts, commands, unit event
' profiles, repository types, trips and MacroTx entries come back as plain values or typed
' DSHelios tables. Every method follows one sequence: HandleConnection(0), then the service call
' with SClass.SessionID, then stamping LastMsg, then a branch on the returned ReturnInfo.ID. In
' that branch 0 is success, 10 raises ShowSystemPanel and repeats the request once ReAuthenticate
' succeeds, and any other code is shown in a message box. Fault, communication and timeout
' exceptions lead to HandleConnection(1), and any other exception opens ShowErrorWindow. Callers
' see failure as False, Nothing or -1 identifiers, never as a thrown exception from these
' handlers.
Option Explicit On
Imports System.Data.OleDb
Imports ValleVik.HeliosWCF
Imports Google

Partial Public Class DataClass

    ''' <summary>
    ''' Deletes the account with the given ID. It returns True only when the service answers with
    ''' code 0, and False for any other code or any caught exception.
    ''' </summary>
    Public Function DelAccount(ByVal AccountID As Integer) As Boolean
        Try
            ' Runs before the request is made, and again on each recursive retry after
            ' reauthentication, because the retry re-enters this method from the top.
            HandleConnection(0)
            ' The session identifier held in SClass goes with every request. Code 10 is the only
            ' answer that leads to a new authentication and a repeat of the request.
            Dim rInfo As ReturnInfo = HWS.hwsDelAccount(SClass.SessionID, AccountID)

            ' Set only after the service returned a ReturnInfo, whatever its code. A thrown
            ' exception skips this line, so LastMsg keeps the time of the last answer actually
            ' received.
            LastMsg = Date.Now

            ' ReturnInfo.ID carries the service's result code and Description carries its text.
            ' Only 0 and 10 get special handling.
            Select Case rInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    ' After a successful reauthentication the method calls itself with the same
                    ' arguments and returns that result, so a second code 10 leads to another
                    ' round. If ReAuthenticate returns False, control leaves the Select without a
                    ' Return and the function ends with Boolean's default, False.
                    If ReAuthenticate() Then
                        Return DelAccount(AccountID)
                    End If
                Case Else
                    ' Shows the numeric code and the service's description together in a modal
                    ' warning box. The method does not return until the user closes it.
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString _
                                    & ControlChars.CrLf & "Descrição: " & rInfo.Description, "Mensagem de erro",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As System.ServiceModel.FaultException
            ' FaultException derives from CommunicationException, so it must stay listed before it
            ' or its own handler can never be reached. All three service-side failures end the
            ' same way.
            HandleConnection(1)
            Return False
        Catch ex2 As ServiceModel.CommunicationException
            HandleConnection(1)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(1)
            Return False
        Catch ex As Exception
            ' Catches any exception outside the three service types, whether it comes from the
            ' call, from the result handling or from the helpers. HandleConnection(1) is not
            ' called on this path.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fetches the command list and copies it into a typed CommandsListDataTable. It returns
    ''' Nothing on any failure, so callers must check for Nothing before using the table.
    ''' </summary>
    Public Function GetCommands() As DSHelios.CommandsListDataTable
        Try
            HandleConnection(0)
            Dim rInfo As ReturnInfo = HWS.hwsGetCommands(SClass.SessionID)

            LastMsg = Date.Now

            Select Case rInfo.ID
                Case 0
                    ' Only the first table of the returned DataSet is read; any further tables are
                    ' ignored.
                    Dim tblCommands As DataTable = rInfo.DataSet.Tables(0)
                    Dim newTbl As New DSHelios.CommandsListDataTable
                    ' Each source row is copied field by field. A missing column or a DBNull value
                    ' therefore raises an exception that the general handler catches, and the
                    ' whole list is lost rather than one row.
                    For Each r As DataRow In tblCommands.Rows
                        Dim newRow As DSHelios.CommandsListRow = newTbl.NewCommandsListRow
                        With newRow
                            .CmdID = CInt(r("CmdID"))
                            .Command = CStr(r("Command"))
                            ' CShort narrows the type ID to 16 bits: a value of 120 copies as 120,
                            ' while 40000 throws OverflowException and the method returns Nothing.
                            .CmdTypeID = CShort(r("CmdTypeID"))
                            .CmdType = CStr(r("CmdType"))
                            .CmdClass = CStr(r("CmdClass"))
                        End With
                        ' Rows are added in the order the service sent them; no sorting happens
                        ' here.
                        newTbl.Rows.Add(newRow)
                    Next
                    Return newTbl
                ' Follows the same reauthentication rule as DelAccount. A failed ReAuthenticate
                ' falls through to the end, and the method returns Nothing.
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetCommands()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString _
                                    & ControlChars.CrLf & "Descrição: " & rInfo.Description, "Mensagem de erro",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex1 As System.ServiceModel.FaultException
            ' Catch order here is fault, timeout, communication. TimeoutException is not a
            ' CommunicationException, so each handler can still be reached.
            HandleConnection(1)
            Return Nothing
        Catch ex2 As TimeoutException
            HandleConnection(1)
            Return Nothing
        Catch ex3 As ServiceModel.CommunicationException
            HandleConnection(1)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends one event profile setting for a unit: a severity and a label for an event ID. The
    ''' service call takes UnitID before EventID, while this method takes EventID first, and callers
    ''' use this method's order.
    ''' </summary>
    Public Function SetUnitEventProfile(ByVal EventID As Integer, ByVal UnitID As String, ByVal SeverityID As Integer, ByVal EventLabel As String) As Boolean
        Try
            HandleConnection(0)
            ' The arguments are reordered here relative to the method signature, so keep this
            ' mapping in step if either side changes.
            Dim rInfo As ReturnInfo = HWS.hwsSetUnitEventProfile(SClass.SessionID, UnitID, EventID, SeverityID, EventLabel)

            LastMsg = Date.Now

            Select Case rInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' The retry passes the arguments in this method's own order, and they are
                        ' reordered again on the next pass.
                        Return SetUnitEventProfile(EventID, UnitID, SeverityID, EventLabel)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString _
                                    & ControlChars.CrLf & "Descrição: " & rInfo.Description, "Mensagem de erro",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex1 As System.ServiceModel.FaultException
            HandleConnection(1)
            Return False
        Catch ex2 As ServiceModel.CommunicationException
            HandleConnection(1)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(1)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Uses the same copy pattern as GetCommands for repository types, with two columns: an Integer
    ''' ID and a name.
    ''' </summary>
    Public Function GetAllRepositoriesTypes() As DSHelios.RepositoriesTypesDataTable
        Try
            HandleConnection(0)
            Dim rInfo As ReturnInfo = HWS.hwsGetAllRepositoriesTypes(SClass.SessionID)

            LastMsg = Date.Now

            Select Case rInfo.ID
                Case 0
                    Dim tblRepositoriesTypes As DataTable = rInfo.DataSet.Tables(0)
                    Dim newTbl As New DSHelios.RepositoriesTypesDataTable
                    For Each r As DataRow In tblRepositoriesTypes.Rows
                        Dim newRow As DSHelios.RepositoriesTypesRow = newTbl.NewRepositoriesTypesRow
                        With newRow
                            .RepositoryTypeID = CInt(r("RepositoryTypeID"))
                            ' CStr on DBNull throws, so a type returned without a name makes the
                            ' whole fetch return Nothing.
                            .RepositoryType = CStr(r("RepositoryType"))
                        End With
                        newTbl.Rows.Add(newRow)
                    Next
                    Return newTbl
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetAllRepositoriesTypes()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString _
                                    & ControlChars.CrLf & "Descrição: " & rInfo.Description, "Mensagem de erro",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex1 As System.ServiceModel.FaultException
            HandleConnection(1)
            Return Nothing
        Catch ex2 As TimeoutException
            HandleConnection(1)
            Return Nothing
        Catch ex3 As ServiceModel.CommunicationException
            HandleConnection(1)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Looks up trips by the given name text; whether the match is exact or partial is decided by
    ''' the service. When nothing matches, the result is an empty table, not Nothing.
    ''' </summary>
    Public Function GetTripsByName(Trip As String) As DSHelios.TripDataTable
        Try
            HandleConnection(0)
            Dim rInfo As ReturnInfo = HWS.hwsGetTripsByName(SClass.SessionID, Trip)

            LastMsg = Date.Now

            Select Case rInfo.ID
                Case 0
                    Dim tblTrips As DataTable = rInfo.DataSet.Tables(0)
                    Dim newTbl As New DSHelios.TripDataTable
                    For Each r As DataRow In tblTrips.Rows
                        Dim newRow As DSHelios.TripRow = newTbl.NewTripRow
                        With newRow
                            .TripID = CInt(r("TripID"))
                            .Trip = CStr(r("Trip"))
                            ' CDate converts the returned values. A DBNull start or end date
                            ' throws, and the whole lookup returns Nothing.
                            .StartDate = CDate(r("StartDate"))
                            .EndDate = CDate(r("EndDate"))
                            .UnitID = CStr(r("UnitID"))
                            ' Note is copied with CStr, so a trip whose note comes back as DBNull
                            ' fails the lookup in the same way.
                            .Note = CStr(r("Note"))
                        End With
                        newTbl.Rows.Add(newRow)
                    Next
                    Return newTbl
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetTripsByName(Trip)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString _
                                    & ControlChars.CrLf & "Descrição: " & rInfo.Description, "Mensagem de erro",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex1 As System.ServiceModel.FaultException
            HandleConnection(1)
            Return Nothing
        Catch ex2 As TimeoutException
            HandleConnection(1)
            Return Nothing
        Catch ex3 As ServiceModel.CommunicationException
            HandleConnection(1)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Reads a single trip by ID into a TripDataTable, using the same column mapping as
    ''' GetTripsByName.
    ''' </summary>
    Public Function GetTrip(TripID As Integer) As DSHelios.TripDataTable
        Try
            HandleConnection(0)
            Dim rInfo As ReturnInfo = HWS.hwsGetTrip(SClass.SessionID, TripID)

            LastMsg = Date.Now

            Select Case rInfo.ID
                Case 0
                    Dim tblTrips As DataTable = rInfo.DataSet.Tables(0)
                    Dim newTbl As New DSHelios.TripDataTable
                    ' The row is copied only when exactly one row came back. With zero rows, or
                    ' with two or more, the method returns an empty table, so callers should test
                    ' Rows.Count; Nothing still means the request itself failed.
                    If tblTrips.Rows.Count = 1 Then
                        Dim r As DataRow = tblTrips.Rows(0)
                        Dim newRow As DSHelios.TripRow = newTbl.NewTripRow
                        With newRow
                            .TripID = CInt(r("TripID"))
                            .Trip = CStr(r("Trip"))
                            .StartDate = CDate(r("StartDate"))
                            .EndDate = CDate(r("EndDate"))
                            .UnitID = CStr(r("UnitID"))
                            .Note = CStr(r("Note"))
                        End With
                        newTbl.Rows.Add(newRow)
                    End If
                    Return newTbl
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetTrip(TripID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString _
                                    & ControlChars.CrLf & "Descrição: " & rInfo.Description, "Mensagem de erro",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex1 As System.ServiceModel.FaultException
            HandleConnection(1)
            Return Nothing
        Catch ex2 As TimeoutException
            HandleConnection(1)
            Return Nothing
        Catch ex3 As ServiceModel.CommunicationException
            HandleConnection(1)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Creates a trip and returns its new ID. The dates are passed on unchanged as strings, so
    ''' their format is whatever the caller supplies.
    ''' </summary>
    Public Function NewTrip(Trip As String, StartDate As String, EndDate As String, UnitID As String, Note As String) As NewItemStruct
        ' res is filled on every path before it is returned: ErrID 0 with the new ID on success,
        ' and -1 in both fields on any failure.
        Dim res As NewItemStruct
        Try
            HandleConnection(0)
            Dim rInfo As ReturnInfo = HWS.hwsNewTrip(SClass.SessionID, Trip, StartDate, EndDate, UnitID, Note)

            LastMsg = Date.Now

            Select Case rInfo.ID
                Case 0
                    Dim tblNew As DataTable = rInfo.DataSet.Tables(0)
                    ' ErrID is always 0 here, because this branch is taken only when rInfo.ID is
                    ' 0.
                    res.ErrID = rInfo.ID
                    ' The new ID is read from column TripID of the first row. An answer with no
                    ' rows throws IndexOutOfRangeException, which the general catch handles,
                    ' yielding -1 and -1.
                    res.NewID = CInt(tblNew.Rows(0)("TripID"))
                    Return res
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return NewTrip(Trip, StartDate, EndDate, UnitID, Note)
                    End If
                    ' Reached only when ReAuthenticate returned False. Unlike the Boolean methods,
                    ' this branch sets explicit -1 values instead of leaving the default.
                    res.ErrID = -1
                    res.NewID = -1
                    Return res
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString _
                                    & ControlChars.CrLf & "Descrição: " & rInfo.Description, "Mensagem de erro",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    res.ErrID = -1
                    res.NewID = -1
                    Return res
            End Select

        Catch ex1 As System.ServiceModel.FaultException
            ' Unlike the other methods, NewTrip also shows the error window for service
            ' exceptions, before HandleConnection(1), so service failures during a create are
            ' reported to the user.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex1.Message, ex1.ToString)
            HandleConnection(1)
            res.ErrID = -1
            res.NewID = -1
            Return res
        Catch ex2 As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex2.Message, ex2.ToString)
            HandleConnection(1)
            res.ErrID = -1
            res.NewID = -1
            Return res
        Catch ex3 As ServiceModel.CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex3.Message, ex3.ToString)
            HandleConnection(1)
            res.ErrID = -1
            res.NewID = -1
            Return res
        Catch ex As Exception
            ' No HandleConnection(1) on this path, matching the general handler of the other
            ' methods.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            res.ErrID = -1
            res.NewID = -1
            Return res
        End Try
    End Function
    ''' <summary>
    ''' Updates a trip. TripID is a String here, although GetTrip and DelTrip take an Integer, and
    ''' it is passed to the service as given.
    ''' </summary>
    Public Function SetTrip(TripID As String, Trip As String, StartDate As String, EndDate As String, UnitID As String, Note As String) As Boolean
        Try
            HandleConnection(0)
            Dim rInfo As ReturnInfo = HWS.hwsSetTrip(SClass.SessionID, TripID, Trip, StartDate, EndDate, UnitID, Note)

            LastMsg = Date.Now

            Select Case rInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' On retry the same string arguments are sent again unchanged.
                        Return SetTrip(TripID, Trip, StartDate, EndDate, UnitID, Note)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString _
                                    & ControlChars.CrLf & "Descrição: " & rInfo.Description, "Mensagem de erro",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex1 As System.ServiceModel.FaultException
            HandleConnection(1)
            Return False
        Catch ex2 As ServiceModel.CommunicationException
            HandleConnection(1)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(1)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Deletes the trip with the given ID. It returns True only when the service returns code 0,
    ''' and False for other codes, caught exceptions or a failed reauthentication.
    ''' </summary>
    Public Function DelTrip(TripID As Integer) As Boolean
        Try
            HandleConnection(0)
            Dim rInfo As ReturnInfo = HWS.hwsDelTrip(SClass.SessionID, TripID)

            LastMsg = Date.Now

            Select Case rInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelTrip(TripID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString _
                                    & ControlChars.CrLf & "Descrição: " & rInfo.Description, "Mensagem de erro",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As System.ServiceModel.FaultException
            HandleConnection(1)
            Return False
        Catch ex2 As ServiceModel.CommunicationException
            HandleConnection(1)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(1)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Deletes a MacroTx entry by its ID with the same flow and return values as DelTrip.
    ''' </summary>
    Public Function DelMacroTx(MacroTxID As Integer) As Boolean
        Try
            HandleConnection(0)
            Dim rInfo As ReturnInfo = HWS.hwsDelMacroTx(SClass.SessionID, MacroTxID)

            LastMsg = Date.Now

            Select Case rInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelMacroTx(MacroTxID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString _
                                    & ControlChars.CrLf & "Descrição: " & rInfo.Description, "Mensagem de erro",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As System.ServiceModel.FaultException
            HandleConnection(1)
            Return False
        Catch ex2 As ServiceModel.CommunicationException
            HandleConnection(1)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(1)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function
End Class
