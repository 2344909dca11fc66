' Sends user, group, membership and group-right requests to the HWS service client and turns each
' ReturnInfo reply into a value the caller can test. Every method follows the same sequence:
' HandleConnection() before the request, the request carrying SClass.SessionID, LastMsg stamped
' when the reply arrives, then a Select on ri.ID. In that Select, 0 is success, 10 triggers
' ReAuthenticate and a recursive retry with the same arguments, and any other code is shown in a
' message box. Fault, timeout and communication exceptions call HandleConnection(True), while
' other exceptions go to ShowErrorWindow. Failure is reported as Nothing, False, -1 or an
' ErrID/NewID pair of -1, depending on the method.
Imports System.Management
Imports System.ServiceModel
Imports Google.KML
Imports System.Xml.Serialization
Imports DevExpress.XtraCharts

Partial Public Class DataClass

#Region "Clases de datos y colecciones"

#End Region

#Region "Funciones y subs"

#Region "Personas usuarias"
    ''' <summary>
    ''' Returns a typed DSHelios.UserDataTable holding at most one row, copied from the first table
    ''' of the reply. Nothing means a server error code, an exception, or a failed
    ''' re-authentication.
    ''' </summary>
    Public Function GetUser(ByVal UserID As Integer) As DSHelios.UserDataTable
        Try
            ' Runs before every request in this class; the transport catch blocks below call the
            ' same method with True.
            HandleConnection()
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsGetUser_(SClass.SessionID, UserID)
            ' Stamped as soon as any reply arrives, including replies that carry an error code, so
            ' LastMsg records the last round trip rather than the last success.
            LastMsg = Date.Now

            ' ri.ID is the server's result code: 0 for success, 10 when the session must be
            ' re-authenticated, and any other value is an error whose text is in ri.Description.
            Select Case ri.ID
                Case 0 'all ok
                    Dim dt As DataTable = ri.DataSet.Tables(0)

                    Dim DSTmp As DSHelios.UserDataTable
                    DSTmp = New DSHelios.UserDataTable

                    ' Only a reply with exactly one row is copied. Zero or several rows leave
                    ' DSTmp empty, so callers get an empty table rather than Nothing and must
                    ' check Rows.Count.
                    If dt.Rows.Count() = 1 Then
                        Dim drUser As DataRow = dt.Rows(0)
                        Dim drTmp As DSHelios.UserRow
                        drTmp = DSTmp.NewUserRow

                        ' These columns are cast with CInt/CStr without a DBNull test. A null in
                        ' any of them raises InvalidCastException, which reaches the general catch
                        ' and yields Nothing after the error window.
                        drTmp.UserID = CInt(drUser("UserID"))
                        drTmp.User = CStr(drUser("User"))
                        drTmp.Name = CStr(drUser("Name"))
                        drTmp.Phone = CStr(drUser("Phone"))
                        drTmp.Address = CStr(drUser("Address"))
                        drTmp.EMail = CStr(drUser("EMail"))
                        drTmp.Note = CStr(drUser("Note"))
                        drTmp.StatusID = CInt(drUser("StatusID"))
                        drTmp.Status = CStr(drUser("Status"))

                        ' Country, state and city are optional. When an ID column is DBNull, its
                        ' related typed columns are left unset. For example, a user with CountryID
                        ' 5 and a null StateID gets only the country fields filled.
                        If IsDBNull(drUser("CountryID")) = False Then
                            drTmp.CountryID = CInt(drUser("CountryID"))
                            drTmp.Country = CStr(drUser("Country"))
                            drTmp.CountryCode = CStr(drUser("CountryCode"))
                        End If

                        If IsDBNull(drUser("StateID")) = False Then
                            drTmp.StateID = CInt(drUser("StateID"))
                            drTmp.State = CStr(drUser("State"))
                            drTmp.StateCode = CStr(drUser("StateCode"))
                        End If

                        If IsDBNull(drUser("CityID")) = False Then
                            drTmp.CityID = CInt(drUser("CityID"))
                            drTmp.City = CStr(drUser("City"))
                        End If

                        drTmp.AccountID = CInt(drUser("AccountID"))
                        drTmp.Account = CStr(drUser("Account"))
                        ' The row is added only after every field has been assigned, so a cast
                        ' failure above never leaves a partial row in DSTmp.
                        DSTmp.Rows.Add(drTmp)
                    End If
                    ' This Return also covers the empty-table case, so success with no matching
                    ' user is not distinguished from success with one.
                    Return DSTmp

                ' On code 10 the method calls itself with the same UserID after a successful
                ' ReAuthenticate and returns the retry's result unchanged.
                Case 10  're-autenticacion necesaria
                    RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
                    ' If ReAuthenticate returns False, control leaves the Select without a Return,
                    ' so the function ends with its default value Nothing.
                    If ReAuthenticate() Then
                        Return GetUser(UserID)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " + ri.ID.ToString + vbNewLine + "Descrição: " + ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            ' Fault, timeout and communication failures all call HandleConnection(True) and return
            ' Nothing without showing the user any message.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Any other exception, including cast errors while copying the row, shows the error
            ' window but does not call HandleConnection(True).
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Updates an existing user and returns True only for code 0. The status, location and account
    ''' IDs are passed as strings straight through to hwsSetUser_.
    ''' </summary>
    Public Function SetUser(ByVal UserID As Integer, ByVal User As String, ByVal Name As String,
                            ByVal Phone As String, ByVal Address As String, ByVal EMail As String,
                            ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String,
                            ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String) As Boolean
        Try
            HandleConnection()
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsSetUser_(SClass.SessionID, UserID, User, Name, Phone, Address, EMail,
                                                           Notes, StatusID, CountryID, StateID, CityID, AccountID)
            ' Set for every reply, whatever its code, as in the other methods.
            LastMsg = Date.Now

            Select Case ri.ID
                Case 0 'all ok
                    Return True

                Case 10  're-autenticacion necesaria
                    RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
                    ' When ReAuthenticate fails, this branch has no Return, so the Boolean
                    ' function ends with its default False.
                    If ReAuthenticate() Then
                        Return SetUser(UserID, User, Name, Phone, Address, EMail, Notes, StatusID, _
                                CountryID, StateID, CityID, AccountID)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " + ri.ID.ToString + vbNewLine + "Descrição: " + ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            ' Transport failures return False silently after HandleConnection(True); only the
            ' general catch below shows a window.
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
    ''' Follows the SetUser pattern for a group. Here GroupID and Type are strings, while DelGroup
    ''' and NewGroupRight take the group ID as Integer.
    ''' </summary>
    Public Function SetGroup(ByVal GroupID As String, ByVal Group As String, ByVal Description As String,
                             ByVal Type As String) As Boolean
        Try
            HandleConnection()
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsSetGroup(SClass.SessionID, GroupID, Group, Description, Type)
            LastMsg = Date.Now

            Select Case ri.ID
                Case 0 'all ok
                    Return True

                Case 10  're-autenticacion necesaria
                    RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return SetGroup(GroupID, Group, Description, Type)
                    End If
                    ' A failed ReAuthenticate returns False explicitly here; this matches the
                    ' implicit default that the other Boolean methods reach by falling out of the
                    ' Select.
                    Return False

                Case Else
                    MessageBox.Show("Erro#: " + ri.ID.ToString + vbNewLine + "Descrição: " + ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Creates a user and returns NewItemStruct. On success, ErrID is 0 and NewID is the UserID
    ''' read from the first row of the reply; on any failure both fields are -1. For example, a
    ''' reply with ID 0 and UserID 42 gives ErrID 0 and NewID 42.
    ''' </summary>
    Public Function NewUser(ByVal User As String, ByVal Name As String, ByVal Phone As String,
                            ByVal Address As String, ByVal EMail As String, ByVal Notes As String,
                            ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String,
                            ByVal CityID As String, ByVal AccountID As String) As NewItemStruct
        Try
            HandleConnection()
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsNewUser_(SClass.SessionID, User, Name, Phone, Address, EMail,
                                                           Notes, StatusID, CountryID, StateID, CityID, AccountID)
            LastMsg = Date.Now

            Select Case ri.ID
                Case 0 'all ok
                    ' If the reply has code 0 but its first table has no rows, Rows(0) throws, and
                    ' the general catch converts that into the -1/-1 pair.
                    Dim TB1 As DataTable = ri.DataSet.Tables(0)
                    ' NewItemStruct is a value type, so the declaration alone creates the
                    ' instance; both fields are assigned before every Return.
                    Dim NewItem As NewItemStruct

                    NewItem.ErrID = ri.ID
                    NewItem.NewID = CInt(TB1.Rows(0)("UserID"))
                    Return NewItem

                Case 10  're-autenticacion necesaria
                    RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return NewUser(User, Name, Phone, Address, EMail, Notes, StatusID, _
                                CountryID, StateID, CityID, AccountID)
                    End If
                    ' A failed re-authentication is reported with the same -1/-1 pair as any other
                    ' failure, so callers cannot tell the cases apart from the struct.
                    Dim NewItem As NewItemStruct
                    NewItem.ErrID = -1
                    NewItem.NewID = -1
                    Return NewItem

                Case Else
                    MessageBox.Show("Erro#: " + ri.ID.ToString + vbNewLine + "Descrição: " + ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Dim NewItem As NewItemStruct
                    NewItem.ErrID = -1
                    NewItem.NewID = -1
                    Return NewItem
            End Select
        Catch ex As ServiceModel.FaultException
            ' Unlike GetUser and the Boolean methods, the create methods show the error window for
            ' transport failures too, and only then call HandleConnection(True).
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1
            Return NewItem
        Catch ex As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1
            Return NewItem
        Catch ex As ServiceModel.CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1
            Return NewItem
        Catch ex As Exception
            ' The general catch shows the window but does not call HandleConnection(True),
            ' consistent with the other methods.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1
            Return NewItem
        End Try
    End Function

    ''' <summary>
    ''' Adds a user to a group and returns the raw result code instead of a Boolean. The result is 0
    ''' on success, the server's code on error, 10 when re-authentication fails, and -1 for any
    ''' exception.
    ''' </summary>
    Public Function NewUserGroup(ByVal UserID As Integer, ByVal GroupID As Integer) As Integer
        Try
            HandleConnection()
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsNewUserGroup(SClass.SessionID, UserID, GroupID)
            LastMsg = Date.Now

            Select Case ri.ID
                Case 0 'all ok
                    Return ri.ID

                Case 10  're-autenticacion necesaria
                    RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        ' The retry's code is returned directly, so a second code 10 from the
                        ' server repeats this branch.
                        Return NewUserGroup(UserID, GroupID)
                    End If
                    ' ri.ID is still 10 here, so a caller sees 10, not -1, when ReAuthenticate
                    ' returns False.
                    Return ri.ID

                Case Else
                    MessageBox.Show("Erro#: " + ri.ID.ToString + vbNewLine + "Descrição: " + ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return ri.ID
            End Select
        Catch ex As Exception
            ' A single catch handles every exception type, so here even non-transport errors call
            ' HandleConnection(True), after the error window.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Creates a group the same way NewUser creates a user, reading the new ID from the GroupID
    ''' column of the first returned row. Any failure gives ErrID and NewID of -1.
    ''' </summary>
    Public Function NewGroup(ByVal Group As String, ByVal Description As String, ByVal Type As String) As NewItemStruct
        Try
            HandleConnection()
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsNewGroup(SClass.SessionID, Group, Description, Type)
            LastMsg = Date.Now

            Select Case ri.ID
                Case 0 'all ok
                    Dim TB1 As DataTable = ri.DataSet.Tables(0)
                    Dim NewItem As NewItemStruct

                    NewItem.ErrID = ri.ID
                    ' A code 0 reply with 3 returned rows still yields only the GroupID of row 0;
                    ' the other rows are ignored.
                    NewItem.NewID = CInt(TB1.Rows(0)("GroupID"))
                    Return NewItem

                Case 10  're-autenticacion necesaria
                    RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return NewGroup(Group, Description, Type)
                    End If
                    Dim NewItem As NewItemStruct
                    NewItem.ErrID = -1
                    NewItem.NewID = -1
                    Return NewItem

                Case Else
                    MessageBox.Show("Erro#: " + ri.ID.ToString + vbNewLine + "Descrição: " + ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Dim NewItem As NewItemStruct
                    NewItem.ErrID = -1
                    NewItem.NewID = -1
                    Return NewItem
            End Select
        Catch ex As ServiceModel.FaultException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1
            Return NewItem
        Catch ex As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1
            Return NewItem
        Catch ex As ServiceModel.CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1
            Return NewItem
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1
            Return NewItem
        End Try
    End Function

    ''' <summary>
    ''' Grants a right to a group. The result is True only for code 0, and False for server errors,
    ''' exceptions, or a failed re-authentication that falls out of the Select.
    ''' </summary>
    Public Function NewGroupRight(ByVal GroupID As Integer, ByVal RightID As Integer) As Boolean
        Try
            HandleConnection() 'comprobar la conexion con el servidor
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsNewGroupRight(SClass.SessionID, GroupID, RightID)
            LastMsg = Date.Now

            Select Case ri.ID
                Case 0 'all ok
                    Return True

                Case 10  're-autenticacion necesaria
                    RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return NewGroupRight(GroupID, RightID)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " + ri.ID.ToString + vbNewLine + "Descrição: " + ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Deletes a user by ID. The result is True only for code 0; a server error shows its code and
    ''' description, and transport failures return False without a message.
    ''' </summary>
    Public Function DelUser(ByVal UserID As Integer) As Boolean
        Try
            HandleConnection()
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsDelUser(SClass.SessionID, UserID)
            LastMsg = Date.Now

            Select Case ri.ID
                Case 0 'all ok
                    Return True

                Case 10  're-autenticacion necesaria
                    RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
                    ' Retries with the same UserID after re-authentication. If ReAuthenticate
                    ' fails, the function ends with its default False.
                    If ReAuthenticate() Then
                        Return DelUser(UserID)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " + ri.ID.ToString + vbNewLine + "Descrição: " + ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Removes a user from a group. This is the counterpart of NewUserGroup, but it returns a
    ''' Boolean instead of the result code, so callers lose the server's error number.
    ''' </summary>
    Public Function DelUserGroup(ByVal UserID As Integer, ByVal GroupID As Integer) As Boolean
        Try
            HandleConnection()
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsDelUserGroup(SClass.SessionID, UserID, GroupID)
            LastMsg = Date.Now

            Select Case ri.ID
                Case 0 'all ok
                    Return True

                Case 10  're-autenticacion necesaria
                    RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelUserGroup(UserID, GroupID)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " + ri.ID.ToString + vbNewLine + "Descrição: " + ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Deletes a group by ID, with the same result and exception handling as DelUser.
    ''' </summary>
    Public Function DelGroup(ByVal GroupID As Integer) As Boolean
        Try
            HandleConnection()
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsDelGroup(SClass.SessionID, GroupID)
            LastMsg = Date.Now

            Select Case ri.ID
                Case 0 'all ok
                    Return True

                Case 10  're-autenticacion necesaria
                    RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
                    ' Retries with the same GroupID; a failed ReAuthenticate falls through to the
                    ' default False.
                    If ReAuthenticate() Then
                        Return DelGroup(GroupID)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " + ri.ID.ToString + vbNewLine + "Descrição: " + ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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

#End Region

#End Region

End Class
