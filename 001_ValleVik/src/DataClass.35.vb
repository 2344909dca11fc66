' Wraps calls to the Helios web service for unit cameras, repository accounts, repository groups,
' unit events, unit parameters and parameter reports, passing the session ID from SClass with each
' request. Every method follows the same sequence: HandleConnection(False), the service call,
' stamping LastMsg, then a Select on the returned ReturnInfo.ID. An ID of 0 is success, 10 raises
' ShowSystemPanel and, if ReAuthenticate succeeds, reruns the same method with the same arguments,
' and any other ID shows a warning box. Fault, communication and timeout exceptions go to
' HandleConnection(True). Any other exception opens the error window. The list-returning methods
' copy rows from the first untyped table of the reply into a DSHelios typed table.
Imports ValleVik.HeliosWCF
Imports System.Math

Partial Public Class DataClass

    ''' <summary>
    ''' Sends a camera ID, name and URL for one unit to the service and returns True only when the
    ''' reply ID is 0. Every failure path returns False after showing a message box, firing
    ''' ShowSystemPanel or calling HandleConnection(True), so callers need not show their own error.
    ''' </summary>
    Public Function SetUnitCamera(ByVal UnitID As String, ByVal CameraID As Integer, ByVal Name As String, ByVal Url As String) As Boolean
        Try
            ' Runs before the request in every method here, and again on each re-authenticated
            ' retry, because the retry re-enters the method from the top.
            Me.HandleConnection(False)
            Dim RI As ReturnInfo = HWS.hwsSetUnitCamera(SClass.SessionID, UnitID, CameraID, Name, Url)
            ' Set only once a reply has arrived. When the call throws, control jumps to a Catch
            ' first and LastMsg keeps its previous value.
            Me.LastMsg = Date.Now
            ' 0 and 10 are the only IDs given their own handling. Any other value, including
            ' service-side validation errors, takes the Case Else message box.
            Select Case RI.ID
                Case Is = 0
                    Return True
                Case Is = 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    ' If ReAuthenticate returns False, control leaves the Select without a Return,
                    ' so the function ends with the default value of its return type, which here
                    ' is False.
                    If Me.ReAuthenticate() Then
                        Return Me.SetUnitCamera(UnitID, CameraID, Name, Url)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            ' FaultException derives from CommunicationException, so its Catch must stay ahead of
            ' the CommunicationException one to be reached. TimeoutException is a separate type,
            ' and all three end in HandleConnection(True) rather than an error window.
            Me.HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            Me.HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Catches anything not raised by the transport, such as a conversion failure while
            ' reading the reply. It shows the message and full stack text instead of touching the
            ' connection state.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Links a repository to an account on the server. It returns True on ID 0 and False on every
    ''' other outcome, including a failed re-authentication, which falls out of the Select.
    ''' </summary>
    Public Function SetRepositoryAccount(ByVal RepositoryID As Integer, ByVal AccountID As Integer) As Boolean
        Try
            Me.HandleConnection(False)
            Dim RI As ReturnInfo = HWS.hwsSetRepositoryAccount(SClass.SessionID, RepositoryID, AccountID)
            Me.LastMsg = Date.Now
            Select Case RI.ID
                Case Is = 0
                    Return True
                Case Is = 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If Me.ReAuthenticate() Then
                        Return Me.SetRepositoryAccount(RepositoryID, AccountID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            Me.HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            Me.HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Returns one typed UnitsList row per row of the reply's first table, copying account,
    ''' repository and unit identifiers. An empty reply table yields an empty typed table, while
    ''' every error path yields Nothing, so callers must check for Nothing before binding.
    ''' </summary>
    Public Function GetRepositoriesWithMdt() As DSHelios.UnitsListDataTable
        Try
            Me.HandleConnection(False)
            Dim RI As ReturnInfo = HWS.hwsGetRepositoriesWithMdt(SClass.SessionID)
            Me.LastMsg = Date.Now
            Select Case RI.ID
                Case Is = 0
                    ' Only table index 0 is read. A reply DataSet with no tables throws here, and
                    ' that exception is handled by the general Catch.
                    Dim DT As DataTable = RI.DataSet.Tables(0)
                    Dim DTR As DataRow
                    Dim DR As DSHelios.UnitsListRow
                    Dim DS As New DSHelios.UnitsListDataTable
                    For Each DTR In DT.Rows
                        DR = DS.NewUnitsListRow
                        ' Each assignment converts the untyped column value to the typed property.
                        ' A DBNull or an unconvertible value throws, which abandons the whole list
                        ' and returns Nothing through the general Catch.
                        DR.Account = DTR("Account")
                        DR.AccountID = DTR("AccountID")
                        DR.Repository = DTR("Repository")
                        DR.RepositoryID = DTR("RepositoryID")
                        DR.UnitID = DTR("UnitID")
                        DS.Rows.Add(DR)
                    Next
                    Return DS
                Case Is = 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If Me.ReAuthenticate() Then
                        ' The retry calls the method recursively, so a repeated ID of 10 after a
                        ' successful ReAuthenticate nests another full call each time.
                        Return Me.GetRepositoriesWithMdt()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As System.TimeoutException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches the event definitions available for one unit and maps six columns into a typed
    ''' UnitEvents table. Unlike the synchronous calls above, it uses the Begin/End pair of the
    ''' service proxy.
    ''' </summary>
    Public Function GetUnitEvents(ByVal UnitID As String) As DSHelios.UnitEventsDataTable
        Try
            Me.HandleConnection(False)
            ' -> VERSÃO ASSINCRONA -> ESTA É A VERSÃO A USAR DAQUI PARA A FRENTE
            Dim RI As ReturnInfo
            ' The Begin call passes Nothing for both callback and state, and WaitOne blocks the
            ' calling thread until the request finishes. The method is therefore just as blocking
            ' as a direct call, and EndhwsGetUnitEvents rethrows any transport exception into the
            ' Catch blocks below.
            Dim Async As IAsyncResult
            ' Call the BeginMethod method to start the asynchronous 
            ' operation.
            Async = HWS.BeginhwsGetUnitEvents(SClass.SessionID, UnitID, Nothing, Nothing)
            ' Wait until the method numberon the Web Services is done.
            Async.AsyncWaitHandle.WaitOne()
            ' Call EndMethod to get the result.
            RI = HWS.EndhwsGetUnitEvents(Async)
            Me.LastMsg = Date.Now

            Select Case RI.ID
                Case Is = 0
                    Dim DT As DataTable = RI.DataSet.Tables(0)
                    Dim DTR As DataRow
                    Dim DR As DSHelios.UnitEventsRow
                    Dim DS As New DSHelios.UnitEventsDataTable
                    For Each DTR In DT.Rows
                        DR = DS.NewUnitEventsRow
                        ' The source columns come in name/ID pairs, such as Event with EventID and
                        ' Severity with SeverityID, and both members of each pair are copied so
                        ' the typed row can show a label and keep its key.
                        DR.Event = DTR("Event")
                        DR.EventID = DTR("EventID")
                        DR.EvtType = DTR("EvtType")
                        DR.EvtTypeID = DTR("EvtTypeID")
                        DR.Severity = DTR("Severity")
                        DR.SeverityID = DTR("SeverityID")
                        DS.Rows.Add(DR)
                    Next
                    Return DS
                Case Is = 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If Me.ReAuthenticate() Then
                        Return Me.GetUnitEvents(UnitID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches the parameter definitions for one unit through the same blocking Begin/WaitOne/End
    ''' sequence and copies the name, default, ID, type and visibility flag of each parameter into a
    ''' typed table.
    ''' </summary>
    Public Function GetUnitParameters(ByVal UnitID As String) As DSHelios.UnitParametersDataTable
        Try
            Me.HandleConnection(False)
            ' -> VERSÃO ASSINCRONA -> ESTA É A VERSÃO A USAR DAQUI PARA A FRENTE
            Dim RI As ReturnInfo
            Dim Async As IAsyncResult
            ' Call the BeginMethod method to start the asynchronous 
            ' operation.
            Async = HWS.BeginhwsGetUnitParameters(SClass.SessionID, UnitID, Nothing, Nothing)
            ' Wait until the method numberon the Web Services is done.
            Async.AsyncWaitHandle.WaitOne()
            ' Call EndMethod to get the result.
            RI = HWS.EndhwsGetUnitParameters(Async)
            ' As in the other methods, the timestamp is taken only after EndhwsGetUnitParameters
            ' has returned a ReturnInfo without throwing.
            Me.LastMsg = Date.Now

            Select Case RI.ID
                Case Is = 0
                    Dim DT As DataTable = RI.DataSet.Tables(0)
                    Dim DTR As DataRow
                    Dim DR As DSHelios.UnitParametersRow
                    Dim DS As New DSHelios.UnitParametersDataTable
                    For Each DTR In DT.Rows
                        DR = DS.NewUnitParametersRow
                        DR.Parameter = DTR("Parameter")
                        DR.ParDefault = DTR("ParDefault")
                        DR.ParID = DTR("ParID")
                        DR.ParType = DTR("ParType")
                        DR.ParVisible = DTR("ParVisible")
                        DS.Rows.Add(DR)
                    Next
                    Return DS
                Case Is = 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If Me.ReAuthenticate() Then
                        Return Me.GetUnitParameters(UnitID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Requests a report for one unit over a time window. EventsList and ParamsList are passed to
    ''' the service as given, without any parsing here.
    ''' </summary>
    Public Function GetParametersReport(ByVal UnitID As String, ByVal EventsList As String, ByVal ParamsList As String, _
                                        ByVal StartDateTime As DateTime, ByVal EndDateTime As DateTime) As System.Data.DataTable
        Try
            Me.HandleConnection(False)
            ' Both bounds are converted to UTC and formatted as a 14-digit string with no
            ' separators: four digits of year, then two each for month, day, 24-hour hour, minute
            ' and second. A DateTime whose Kind is Unspecified is treated as local time by
            ' ToUniversalTime, and one with Kind Utc is left unchanged.
            Dim StartDT As String = StartDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")
            Dim EndDT As String = EndDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")
            ' -> VERSÃO ASSINCRONA -> ESTA É A VERSÃO A USAR DAQUI PARA A FRENTE
            Dim RI As ReturnInfo
            Dim Async As IAsyncResult
            ' Call the BeginMethod method to start the asynchronous 
            ' operation.
            Async = HWS.BeginhwsGetParametersReport(SClass.SessionID, UnitID, EventsList, ParamsList, StartDT, EndDT, Nothing, Nothing)
            ' Wait until the method numberon the Web Services is done.
            Async.AsyncWaitHandle.WaitOne()
            ' Call EndMethod to get the result.
            RI = HWS.EndhwsGetParametersReport(Async)
            Me.LastMsg = Date.Now
            Select Case RI.ID
                Case Is = 0
                    ' Returned untyped, unlike the other lists, because its columns depend on the
                    ' requested parameters. The caller receives the reply's own table, with no row
                    ' copying.
                    Return RI.DataSet.Tables(0)
                Case Is = 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If Me.ReAuthenticate() Then
                        ' The retry passes the original local DateTime values rather than the
                        ' formatted strings, so the UTC conversion runs again on re-entry.
                        Return Me.GetParametersReport(UnitID, EventsList, ParamsList, StartDateTime, EndDateTime)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Lists every repository group, with its icon, note and time zone details, by calling
    ''' hwsGetRepositoryGroups and copying seven columns per row. It uses the same typed table as
    ''' GetRepositoryGroup, so both results can feed the same bindings.
    ''' </summary>
    Public Function GetRepositoriesGroups() As DSHelios.RepositoryGroupDataTable
        Try
            Me.HandleConnection(False)
            Dim RI As ReturnInfo = HWS.hwsGetRepositoryGroups(SClass.SessionID)
            Me.LastMsg = Date.Now
            Select Case RI.ID
                Case Is = 0
                    Dim DT As DataTable = RI.DataSet.Tables(0)
                    Dim DTR As DataRow
                    Dim DR As DSHelios.RepositoryGroupRow
                    Dim DS As New DSHelios.RepositoryGroupDataTable
                    For Each DTR In DT.Rows
                        DR = DS.NewRepositoryGroupRow
                        DR.RepositoryGroup = DTR("RepositoryGroup")
                        DR.RepositoryGroupIcon = DTR("RepositoryGroupIcon")
                        DR.RepositoryGroupID = DTR("RepositoryGroupID")
                        DR.RepositoryGroupNote = DTR("RepositoryGroupNote")
                        DR.TimeZone = DTR("TimeZone")
                        DR.TimeZoneID = DTR("TimeZoneID")
                        ' TimeZoneOffset is copied as the service sends it, and nothing in this
                        ' method applies it to any date value.
                        DR.TimeZoneOffset = DTR("TimeZoneOffset")
                        DS.Rows.Add(DR)
                    Next
                    Return DS
                Case Is = 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If Me.ReAuthenticate() Then
                        Return Me.GetRepositoriesGroups()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As System.TimeoutException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches one repository group by ID. The result is always a RepositoryGroup table on success,
    ''' never a single row, so callers read Rows(0) after checking the count.
    ''' </summary>
    Public Function GetRepositoryGroup(ByVal GroupID As Integer) As DSHelios.RepositoryGroupDataTable
        Try
            Me.HandleConnection(False)
            Dim RI As ReturnInfo = HWS.hwsGetRepositoryGroup(SClass.SessionID, GroupID)
            Me.LastMsg = Date.Now
            Select Case RI.ID
                Case Is = 0
                    Dim DT As DataTable = RI.DataSet.Tables(0)
                    Dim DTR As DataRow
                    Dim DS As New DSHelios.RepositoryGroupDataTable
                    Dim DR As DSHelios.RepositoryGroupRow
                    ' A row is copied only when the reply holds exactly one row. Zero rows, for an
                    ' unknown ID, and two or more rows both leave the typed table empty.
                    If DT.Rows.Count = 1 Then
                        DTR = DT.Rows(0)
                        DR = DS.NewRepositoryGroupRow
                        DR.RepositoryGroup = DTR("RepositoryGroup")
                        DR.RepositoryGroupIcon = DTR("RepositoryGroupIcon")
                        DR.RepositoryGroupID = DTR("RepositoryGroupID")
                        DR.RepositoryGroupNote = DTR("RepositoryGroupNote")
                        DR.TimeZone = DTR("TimeZone")
                        DR.TimeZoneID = DTR("TimeZoneID")
                        DR.TimeZoneOffset = DTR("TimeZoneOffset")
                        DS.Rows.Add(DR)
                    End If
                    ' Success with no matching group therefore returns an empty table rather than
                    ' Nothing. This lets a caller tell "not found" (Count = 0) apart from an error
                    ' (Nothing).
                    Return DS
                Case Is = 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If Me.ReAuthenticate() Then
                        Return Me.GetRepositoryGroup(GroupID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Service error IDs other than 10 end here with Nothing, after the user has
                    ' already seen the ID and description in a warning box.
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As System.TimeoutException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            Me.HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

End Class
