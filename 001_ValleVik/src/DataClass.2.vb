' Wraps the HeliosWCF service calls made through HWS for login, session upkeep, user rights, and
' country and state records, turning each ReturnInfo into values the caller can use. Authenticate
' fills the shared SClass session fields, and the calls after it, except ReAuthenticate, send
' SClass.SessionID, while LastMsg is stamped each time the service answers. A ReturnInfo.ID of 0
' means success. An ID of 10 raises ShowSystemPanel, calls ReAuthenticate and, if that succeeds,
' calls the same method again with the same arguments. Any other ID is shown in a message box, and
' service faults, communication errors and timeouts lead to HandleConnection(True).
Imports System.Data.SqlClient
Imports System.ComponentModel

Imports System.ServiceModel


Partial Public Class DataClass

#Region "Declarations"

#End Region

    ''' <summary>
    ''' Logs in with the given domain, user and password and, on ID 0, copies the session, domain,
    ''' user and version values from the first reply row into SClass. Of the methods here, only this
    ''' one calls Create(), so it is the one to call first.
    ''' </summary>
    Public Function Authenticate(ByVal Dominio As String, ByVal Usuario As String, ByVal Senha As String) As Boolean
        Try
            Create()
            HandleConnection(False)

            ' SClass.ProductID must already be set, and the domain, user and password are sent
            ' exactly as given, with no checks here.
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetAuthentication(SClass.ProductID, Dominio, Usuario, Senha)
            ' LastMsg is stamped only when the service answered, because an exception skips this
            ' line and leaves the time of the last reply.
            LastMsg = Date.Now()

            Select Case rInfo.ID
                Case 0
                    ' result ok
                    Dim oData = rInfo.DataSet.Tables(0)
                    ' Only row 0 of the first table is read. An empty table throws here and the
                    ' general Catch returns False, while a missing column further down throws
                    ' midway and leaves the SClass fields above it already overwritten.
                    SClass.SessionID = oData.Rows(0)("SessionID")
                    SClass.DomainID = oData.Rows(0)("DomainID")
                    SClass.DomainUI = oData.Rows(0)("DomainUI")
                    ' Domain comes from the argument, not from the reply, so that ReAuthenticate
                    ' can send it again later.
                    SClass.Domain = Dominio
                    SClass.PrimaryID = oData.Rows(0)("PrimaryID")
                    SClass.UsrID = oData.Rows(0)("UsrID")
                    SClass.UsrUI = oData.Rows(0)("UsrUI")
                    SClass.VersionLst = oData.Rows(0)("VersionLst")
                    SClass.VersionMin = oData.Rows(0)("VersionMin")

                    Return True

                ' Any nonzero ID, 10 included, is a login failure here, and there is no retry
                ' because this is the login itself.
                Case Else
                    ' error display
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As System.ServiceModel.FaultException
            ' Fault, communication and timeout errors only call HandleConnection(True) and return
            ' False with no message, while any other exception opens the error window instead.
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Logs in again with the stored SClass.Domain, UsrName and UsrPwd and refreshes the session
    ''' fields, and the other methods call it when the service answers ID 10. It does not call
    ''' Create() or HandleConnection(False), and unlike Authenticate it leaves SClass.PrimaryID
    ''' unchanged.
    ''' </summary>
    Public Function ReAuthenticate() As Boolean
        Try
            ' An empty SessionID means no earlier login filled the session, so this method cannot
            ' replace a first Authenticate and callers get False.
            If SClass.SessionID = "" Then Return False
            ' Authenticate does not set UsrName and UsrPwd, so they must already hold the login
            ' details before this retry can succeed.
            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetAuthentication(SClass.ProductID, SClass.Domain, SClass.UsrName, SClass.UsrPwd)
            LastMsg = Date.Now()

            Select Case rInfo.ID
                Case 0
                    ' result ok
                    Dim oData = rInfo.DataSet.Tables(0)
                    SClass.SessionID = oData.Rows(0)("SessionID")
                    SClass.DomainID = oData.Rows(0)("DomainID")
                    SClass.DomainUI = oData.Rows(0)("DomainUI")
                    ' Assigning Domain to itself changes nothing, so the domain sent above is
                    ' kept.
                    SClass.Domain = SClass.Domain
                    SClass.UsrID = oData.Rows(0)("UsrID")
                    SClass.UsrUI = oData.Rows(0)("UsrUI")
                    SClass.VersionLst = oData.Rows(0)("VersionLst")
                    SClass.VersionMin = oData.Rows(0)("VersionMin")

                    Return True

                ' A rejected re-login shows the message box and returns False, so the calling
                ' method ends without retrying.
                Case Else
                    ' error display
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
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
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        Finally
            RaiseEvent ShowSystemPanel("")
        End Try
    End Function

    ''' <summary>
    ''' Pings the service with the current SessionID. LastMsg is set before the call, so it moves
    ''' even when the call throws, and every exception becomes a silent False with no
    ''' HandleConnection call.
    ''' </summary>
    Public Function KeepSessionAlive() As Boolean
        Try
            LastMsg = Date.Now()
            Return HWS.hwsKeepSessionAlive(SClass.SessionID)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Ends the session on the service. SClass.SessionID and LastMsg stay as they were, so a later
    ''' ReAuthenticate still sees a nonempty SessionID, and any exception becomes a silent False.
    ''' </summary>
    Public Function Logout() As Boolean
        Try
            Return HWS.hwsLogout(SClass.SessionID)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the user's rights into MyRights, one string per reply row, taken from the first column
    ''' of the first table.
    ''' </summary>
    Public Function GetUserRights() As Boolean
        Try
            HandleConnection(False)

            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetUserRights(SClass.SessionID)
            LastMsg = Date.Now()

            Select Case rInfo.ID
                Case 0
                    ' result ok
                    Dim oData = rInfo.DataSet.Tables(0)
                    ' MyRights is cleared only after a successful reply, so on any error status
                    ' the previous list stays. For example, three returned rows give exactly three
                    ' entries, replacing what was there.
                    MyRights.Clear()
                    For i = 0 To oData.Rows.Count - 1
                        ' CStr on a DBNull cell throws, and the general Catch then returns False
                        ' with MyRights holding only the rows added before it.
                        MyRights.Add(CStr(oData.Rows(i).Item(0)))
                    Next
                    Return True

                ' Each successful ReAuthenticate leads to one fresh call with the new SessionID.
                ' If ReAuthenticate fails, control leaves the Select with no Return, and the
                ' function yields its default, False.
                Case 10 ' INVALID SESSION REAUTHENTICATE
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")

                    If ReAuthenticate() Then
                        Return GetUserRights()
                    End If

                Case Else
                    ' error display
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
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
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies the returned countries into a new typed CountryDataTable. A reply with no rows gives
    ''' an empty table, while every failure gives Nothing, so callers must check for Nothing rather
    ''' than for zero rows.
    ''' </summary>
    Public Function GetCountries() As DSHelios.CountryDataTable
        Try
            HandleConnection(False)

            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetCountries(SClass.SessionID)
            LastMsg = Date.Now()

            Select Case rInfo.ID
                Case 0
                    Dim oData = rInfo.DataSet.Tables(0)
                    Dim ret As New DSHelios.CountryDataTable
                    Dim row As DSHelios.CountryRow
                    ' Each source row becomes one typed row read by column name, so a missing or
                    ' null CountryID, Country or CountryCode throws into the general Catch, which
                    ' returns Nothing.
                    For Each daDataRow As DataRow In oData.Rows
                        row = ret.NewCountryRow
                        row.CountryID = daDataRow("CountryID")
                        row.Country = daDataRow("Country")
                        row.CountryCode = daDataRow("CountryCode")
                        ret.Rows.Add(row)
                    Next
                    Return ret

                Case 10 ' INVALID SESSION REAUTHENTICATE
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")

                    ' When ReAuthenticate fails, execution falls out of the Select without a
                    ' Return, so the function returns Nothing, as the Case Else path does.
                    If ReAuthenticate() Then
                        Return GetCountries()
                    End If

                Case Else
                    ' error display
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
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
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Creates a country and returns a NewItemStruct with ErrID 0 and the new CountryID on success,
    ''' and ErrID -1 with NewID -1 on every failure, so callers test ErrID.
    ''' </summary>
    Public Function NewCountry(ByVal Country As String, ByVal CountryCode As String) As NewItemStruct

        Dim ret As NewItemStruct

        Try
            HandleConnection(False)

            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsNewCountry(SClass.SessionID, Country, CountryCode)
            LastMsg = Date.Now()

            Select Case rInfo.ID
                Case 0
                    ' result ok
                    Dim oData = rInfo.DataSet.Tables(0)
                    ret.ErrID = rInfo.ID
                    ' NewID comes from the CountryID column of row 0. For example, a reply row
                    ' with CountryID 42 yields ErrID 0 and NewID 42.
                    ret.NewID = oData.Rows(0)("CountryID")

                    Return ret

                Case 10 ' INVALID SESSION REAUTHENTICATE
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")

                    If ReAuthenticate() Then
                        Return NewCountry(Country, CountryCode)
                    End If
                    ' Unlike the Boolean methods, a failed reauthentication here sets the -1 pair
                    ' explicitly instead of falling through.
                    ret.ErrID = -1
                    ret.NewID = -1
                    Return ret

                Case Else
                    ' error display
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
                    ret.ErrID = -1
                    ret.NewID = -1
                    Return ret
            End Select
        Catch ex As ServiceModel.FaultException
            ' Here every Catch opens the error window, and the three connection cases also call
            ' HandleConnection(True) after it, unlike the Boolean and table-returning methods,
            ' which keep those errors silent.
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            ret.ErrID = -1
            ret.NewID = -1
            Return ret
        Catch ex As TimeoutException
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            ret.ErrID = -1
            ret.NewID = -1
            Return ret
        Catch ex As ServiceModel.CommunicationException
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            ret.ErrID = -1
            ret.NewID = -1
            Return ret
        Catch ex As Exception
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            ret.ErrID = -1
            ret.NewID = -1
            Return ret
        End Try
    End Function

    ''' <summary>
    ''' Updates an existing country by ID and returns True only on ID 0. The integer ID is sent as
    ''' text through CStr, as in DelCountry and the state calls.
    ''' </summary>
    Public Function SetCountry(ByVal CountryID As Integer, ByVal Country As String, ByVal CountryCode As String) As Boolean
        Try
            HandleConnection(False)

            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsSetCountry(SClass.SessionID, CStr(CountryID), Country, CountryCode)
            LastMsg = Date.Now()

            Select Case rInfo.ID
                Case 0
                    Return True

                Case 10 ' INVALID SESSION REAUTHENTICATE
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")

                    ' A failed ReAuthenticate leaves the Select without a Return, so the result is
                    ' the Boolean default, False.
                    If ReAuthenticate() Then
                        Return SetCountry(CountryID, Country, CountryCode)
                    End If

                Case Else
                    ' error display
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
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
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Deletes the country with this ID, with the outcome taken only from ReturnInfo.ID. Tables
    ''' already returned by GetCountries are not touched.
    ''' </summary>
    Public Function DelCountry(ByVal CountryID As Integer) As Boolean
        Try
            HandleConnection(False)

            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsDelCountry(SClass.SessionID, CStr(CountryID))
            LastMsg = Date.Now()

            Select Case rInfo.ID
                Case 0
                    Return True

                Case 10 ' INVALID SESSION REAUTHENTICATE
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")

                    If ReAuthenticate() Then
                        Return DelCountry(CountryID)
                    End If

                Case Else
                    ' error display
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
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
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fetches the states of one country into a typed StateDataTable. CountryID only filters the
    ''' request and is not written into the returned rows. Nothing means failure, while an empty
    ''' table means the reply held no states.
    ''' </summary>
    Public Function GetStatesByCountry(ByVal CountryID As Integer) As DSHelios.StateDataTable
        Try
            HandleConnection(False)

            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsGetStatesByCountry(SClass.SessionID, CStr(CountryID))
            LastMsg = Date.Now()

            Select Case rInfo.ID
                Case 0
                    Dim oData = rInfo.DataSet.Tables(0)
                    Dim ret As New DSHelios.StateDataTable
                    Dim row As DSHelios.StateRow
                    For Each daDataRow As DataRow In oData.Rows
                        row = ret.NewStateRow
                        ' Columns are read by name, so a missing or null StateID, State or
                        ' StateCode throws into the general Catch, which returns Nothing.
                        row.StateID = daDataRow("StateID")
                        row.State = daDataRow("State")
                        row.StateCode = daDataRow("StateCode")
                        ret.Rows.Add(row)
                    Next
                    Return ret

                Case 10 ' INVALID SESSION REAUTHENTICATE
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")

                    If ReAuthenticate() Then
                        Return GetStatesByCountry(CountryID)
                    End If

                Case Else
                    ' error display
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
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
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Creates a state under the given country and returns the StateID from row 0 as NewID, using
    ''' NewCountry's convention of ErrID 0 on success and -1 for both fields on every failure.
    ''' </summary>
    Public Function NewState(ByVal CountryID As Integer, ByVal State As String, ByVal StateCode As String) As NewItemStruct

        Dim ret As NewItemStruct

        Try
            HandleConnection(False)

            Dim rInfo As HeliosWCF.ReturnInfo = HWS.hwsNewState(SClass.SessionID, CStr(CountryID), State, StateCode)
            LastMsg = Date.Now()

            Select Case rInfo.ID
                Case 0
                    ' result ok
                    Dim oData = rInfo.DataSet.Tables(0)
                    ret.ErrID = rInfo.ID
                    ret.NewID = oData.Rows(0)("StateID")

                    Return ret

                Case 10 ' INVALID SESSION REAUTHENTICATE
                    RaiseEvent ShowSystemPanel(rInfo.Description & " Reautenticando...")

                    ' The retry passes the original arguments, so a successful reauthentication
                    ' sends the same creation request once more under the new SessionID.
                    If ReAuthenticate() Then
                        Return NewState(CountryID, State, StateCode)
                    End If
                    ret.ErrID = -1
                    ret.NewID = -1
                    Return ret

                Case Else
                    ' error display
                    MessageBox.Show("Erro#: " & rInfo.ID.ToString & vbCrLf & _
                                    "Descrição: " & rInfo.Description, _
                                    "Mensagem de erro", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
                    ret.ErrID = -1
                    ret.NewID = -1
                    Return ret
            End Select
        Catch ex As ServiceModel.FaultException
            ' Every Catch shows the error window, and only the fault, timeout and communication
            ' cases also call HandleConnection(True).
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            ret.ErrID = -1
            ret.NewID = -1
            Return ret
        Catch ex As TimeoutException
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            ret.ErrID = -1
            ret.NewID = -1
            Return ret
        Catch ex As ServiceModel.CommunicationException
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            ret.ErrID = -1
            ret.NewID = -1
            Return ret
        Catch ex As Exception
            Call ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            ret.ErrID = -1
            ret.NewID = -1
            Return ret
        End Try
    End Function

End Class
