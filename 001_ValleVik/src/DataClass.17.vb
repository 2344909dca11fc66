' Wraps the reference operations of a remote service (fetch one, fetch all, update, create,
' delete) for the partial DataClass. Every method follows the same sequence: call
' HandleConnection(False), invoke the HWS proxy with SClass.SessionID, stamp LastMsg, then branch
' on result.ID. OK results are copied into a typed DSHelios.ReferenceDataTable or turned into a
' Boolean or NewItemStruct. ExpiredSession raises ShowSystemPanel, calls ReAuthenticate and, if
' that succeeds, calls the same method again with the same arguments; any other code shows a
' message box. Communication-level exceptions go to HandleConnection(True), other exceptions to
' ShowErrorWindow, and failure paths return Nothing, False or a -1 NewItemStruct.
Imports System.ServiceModel
Imports ValleVik.HeliosWCF

Partial Public Class DataClass

#Region "DSHelios.Reference"

    ''' <summary>
    ''' Returns a typed table for one reference: empty when the service does not return exactly one
    ''' row, Nothing when the call fails, the user sees an error, or reauthentication fails.
    ''' </summary>
    Public Function GetReference(ByVal ReferenceID As Integer) As DSHelios.ReferenceDataTable
        Try
            'Verifica se tem tempo de resposta
            HandleConnection(False)
            ' The session ID is read from SClass at call time, so a retry after ReAuthenticate
            ' sends whatever session ID SClass holds by then.
            Dim result As ReturnInfo = HWS.hwsGetReference_(SClass.SessionID, ReferenceID)

            ' Stamped only when the proxy call returned without throwing, whatever result.ID says,
            ' so error codes and expired sessions also count as a received message.
            LastMsg = Date.Now

            Select Case result.ID

                Case ReturnID.OK
                    ' Only the first table of the returned DataSet is read; any further tables are
                    ' ignored.
                    Dim dt As DataTable = result.DataSet.Tables(0)
                    Dim ds As New DSHelios.ReferenceDataTable
                    Dim row As DataRow
                    Dim item As DSHelios.ReferenceRow
                    ' With 0 rows, or 2 or more, no row is copied and an empty table comes back
                    ' rather than Nothing, so callers can tell "nothing matched" from a failed
                    ' call.
                    If dt.Rows.Count = 1 Then

                        row = dt.Rows(0)

                        item = ds.NewReferenceRow

                        ' Columns outside the IsDBNull guards are converted directly; CInt or CStr
                        ' on DBNull.Value throws InvalidCastException, which ends in the general
                        ' Exception handler with an error window and a Nothing result.
                        item.ReferenceID = CInt(row("ReferenceID"))
                        item.Reference = CStr(row("Reference"))
                        item.Address = CStr(row("Address"))
                        item.Number = CStr(row("Number"))
                        item.ZIP = CStr(row("ZIP"))
                        item.Phone = CStr(row("Phone"))
                        item.EMail = CStr(row("EMail"))
                        item.Region = CStr(row("Region"))

                        ' Only the ID column is tested, so Country and CountryCode must be
                        ' non-null whenever CountryID is. When the ID is null, the three typed
                        ' columns are left unassigned, and the same holds for the State, City and
                        ' Risk groups below.
                        If IsDBNull(row("CountryID")) = False Then
                            item.CountryID = CInt(row("CountryID"))
                            item.Country = CStr(row("Country"))
                            item.CountryCode = CStr(row("CountryCode"))
                        End If

                        If IsDBNull(row("StateID")) = False Then
                            item.StateID = CInt(row("StateID"))
                            item.State = CStr(row("State"))
                            item.StateCode = CStr(row("StateCode"))
                        End If

                        If IsDBNull(row("CityID")) = False Then
                            item.CityID = CInt(row("CityID"))
                            item.City = CStr(row("City"))
                        End If

                        item.TypeID = CInt(row("TypeID"))
                        item.Type = CStr(row("Type"))

                        item.Icon = CInt(row("Icon"))

                        item.AccountID = CInt(row("AccountID"))
                        item.Account = CStr(row("Account"))

                        If IsDBNull(row("RiskID")) = False Then
                            item.RiskID = CInt(row("RiskID"))
                            item.Risk = CStr(row("Risk"))
                        End If

                        item.Note = CStr(row("Note"))
                        item.AreaType = CStr(row("AreaType"))
                        ' Coordinates are kept as Double and the radius as Integer, matching the
                        ' Latitude, Longitude and Radius properties of the typed row.
                        item.Latitude = CDbl(row("Latitude"))
                        item.Longitude = CDbl(row("Longitude"))
                        item.Radius = CInt(row("Radius"))
                        item.Polygon = CStr(row("Polygon"))

                        item.ReferenceID2 = CStr(row("ReferenceID2"))

                        ' The row joins the table only after every column is assigned, so a
                        ' conversion failure above never leaves a half-filled row in a table that
                        ' is returned.
                        ds.Rows.Add(item)

                    End If

                    Return ds

                Case ReturnID.ExpiredSession

                    ' The service's description is shown in the system panel with a notice that
                    ' reauthentication is under way.
                    RaiseEvent ShowSystemPanel(result.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' Retries with the same ID after a fresh login. If ReAuthenticate returns
                        ' False, execution leaves the Select and the function returns its default
                        ' value, Nothing.
                        Return GetReference(ReferenceID)
                    End If

                Case Else
                    ' Any result code other than OK and ExpiredSession is reported modally with
                    ' its enum name and description, so the caller receives Nothing only after the
                    ' user dismisses the box.
                    MessageBox.Show("Erro#: " & result.ID.ToString & ControlChars.NewLine & "Descrição: " & result.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch ex As FaultException
            ' FaultException derives from CommunicationException, so its handler must stay above
            ' the CommunicationException one or it could never be reached. All three service-level
            ' failures return Nothing without a dialog and leave the reaction to
            ' HandleConnection(True).
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Everything else, including the InvalidCastException from unexpected DBNull values,
            ' is shown in the detailed error window with the message and full exception text.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same flow as GetReference, but copies every row of the first result table; zero rows give an
    ''' empty table, not Nothing.
    ''' </summary>
    Public Function GetReferences() As DSHelios.ReferenceDataTable
        Try
            'Verifica se tem tempo de resposta
            HandleConnection(False)
            Dim result As ReturnInfo = HWS.hwsGetReferences_(SClass.SessionID)

            LastMsg = Date.Now

            Select Case result.ID

                Case ReturnID.OK
                    Dim dt As DataTable = result.DataSet.Tables(0)
                    Dim ds As New DSHelios.ReferenceDataTable
                    Dim row As DataRow
                    Dim item As DSHelios.ReferenceRow
                    ' Each service row becomes one typed row, in the service's order, with the
                    ' same null handling per group as in GetReference. A single unguarded null
                    ' anywhere makes the whole call return Nothing rather than a partial list.
                    For Each row In dt.Rows

                        item = ds.NewReferenceRow

                        item.ReferenceID = CInt(row("ReferenceID"))
                        item.Reference = CStr(row("Reference"))
                        item.Address = CStr(row("Address"))
                        item.Number = CStr(row("Number"))
                        item.ZIP = CStr(row("ZIP"))
                        item.Phone = CStr(row("Phone"))
                        item.EMail = CStr(row("EMail"))
                        item.Region = CStr(row("Region"))

                        If IsDBNull(row("CountryID")) = False Then
                            item.CountryID = CInt(row("CountryID"))
                            item.Country = CStr(row("Country"))
                            item.CountryCode = CStr(row("CountryCode"))
                        End If

                        If IsDBNull(row("StateID")) = False Then
                            item.StateID = CInt(row("StateID"))
                            item.State = CStr(row("State"))
                            item.StateCode = CStr(row("StateCode"))
                        End If

                        If IsDBNull(row("CityID")) = False Then
                            item.CityID = CInt(row("CityID"))
                            item.City = CStr(row("City"))
                        End If

                        item.TypeID = CInt(row("TypeID"))
                        item.Type = CStr(row("Type"))

                        item.Icon = CInt(row("Icon"))

                        item.AccountID = CInt(row("AccountID"))
                        item.Account = CStr(row("Account"))

                        If IsDBNull(row("RiskID")) = False Then
                            item.RiskID = CInt(row("RiskID"))
                            item.Risk = CStr(row("Risk"))
                        End If

                        item.Note = CStr(row("Note"))
                        item.AreaType = CStr(row("AreaType"))
                        item.Latitude = CDbl(row("Latitude"))
                        item.Longitude = CDbl(row("Longitude"))
                        item.Radius = CInt(row("Radius"))

                        item.Polygon = CStr(row("Polygon"))

                        item.ReferenceID2 = CStr(row("ReferenceID2"))

                        ds.Rows.Add(item)

                    Next

                    ' With 3 rows of which the second has a null Note, the exception at that row
                    ' skips this Return and the caller gets Nothing, not the first row alone.
                    Return ds

                Case ReturnID.ExpiredSession

                    RaiseEvent ShowSystemPanel(result.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' Reloads the full list after reauthentication; if ReAuthenticate fails,
                        ' the function falls through and returns Nothing.
                        Return GetReferences()
                    End If

                Case Else
                    MessageBox.Show("Erro#: " & result.ID.ToString & ControlChars.NewLine & "Descrição: " & result.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Updates an existing reference. Most values, including coordinates, radius and the Country,
    ''' State, City and Risk IDs, travel as strings and are passed on unchanged, so any parsing or
    ''' validation happens on the service side. Returns True only for an OK result code.
    ''' </summary>
    Public Function SetReference(ByVal ReferenceID As Integer, ByVal Reference As String, ByVal Street As String, ByVal StreeNum As String, ByVal Region As String, ByVal Code As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As Integer, ByVal RiskID As String, ByVal AccountID As Integer) As Boolean
        Try
            'Verifica se tem tempo de resposta
            HandleConnection(False)
            ' The parameter order here must match the proxy signature exactly, and the retry below
            ' repeats the same order.
            Dim result As ReturnInfo = HWS.hwsSetReference_(SClass.SessionID, ReferenceID, Reference, Street, StreeNum, Region, Code, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID)

            LastMsg = Date.Now

            Select Case result.ID

                Case ReturnID.OK
                    ' No data is read from the result; OK alone signals success.
                    Return True

                Case ReturnID.ExpiredSession

                    RaiseEvent ShowSystemPanel(result.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' Resends every argument unchanged after reauthentication. If
                        ' ReAuthenticate returns False, control leaves the Select and the Boolean
                        ' default, False, is returned.
                        Return SetReference(ReferenceID, Reference, Street, StreeNum, Region, Code, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " & result.ID.ToString & ControlChars.NewLine & "Descrição: " & result.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            ' Here CommunicationException is caught before TimeoutException. The order between
            ' those two does not matter because neither derives from the other, but FaultException
            ' must stay first.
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
    ''' Creates a reference and returns a NewItemStruct: on success ErrID holds the OK code and
    ''' NewID the new reference's ID from the service; every failure path returns ErrID = -1 and
    ''' NewID = -1.
    ''' </summary>
    Public Function NewReference(ByVal Reference As String, ByVal Street As String, ByVal StreeNum As String, ByVal Region As String, ByVal Code As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As Integer, ByVal RiskID As String, ByVal AccountID As Integer) As NewItemStruct
        Try
            'Verifica se tem tempo de resposta
            HandleConnection(False)
            Dim result As ReturnInfo = HWS.hwsNewReference_(SClass.SessionID, Reference, Street, StreeNum, Region, Code, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID)

            LastMsg = Date.Now

            Select Case result.ID

                Case ReturnID.OK
                    Dim dt As DataTable = result.DataSet.Tables(0)
                    ' NewItemStruct is assigned field by field here, so both fields are set before
                    ' it is returned.
                    Dim item As NewItemStruct
                    item.ErrID = result.ID
                    ' The new ID is read from the first row of the first table. If the service
                    ' returned no rows, Rows(0) throws, the general handler shows the error
                    ' window, and the -1 pair is returned.
                    item.NewID = CInt(dt.Rows(0)("ReferenceID"))

                    Return item

                Case ReturnID.ExpiredSession
                    RaiseEvent ShowSystemPanel(result.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        Return NewReference(Reference, Street, StreeNum, Region, Code, Phone, EMail, Note, AreaType, Latitude, Longitude, Radius, Polygon, CountryID, StateID, CityID, TypeID, RiskID, AccountID)
                    End If
                    ' Unlike the other methods, a failed reauthentication returns the explicit -1
                    ' sentinel instead of falling through to a default value.
                    Return New NewItemStruct With {.ErrID = -1, .NewID = -1}
                Case Else
                    MessageBox.Show("Erro#: " & result.ID.ToString & ControlChars.NewLine & "Descrição: " & result.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return New NewItemStruct With {.ErrID = -1, .NewID = -1}
            End Select

        Catch ex As FaultException
            ' Unlike the other four methods, this one also shows the detailed error window for
            ' fault, timeout and communication errors, before handing off to
            ' HandleConnection(True).
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Return New NewItemStruct With {.ErrID = -1, .NewID = -1}
        Catch ex As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Return New NewItemStruct With {.ErrID = -1, .NewID = -1}
        Catch ex As CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Return New NewItemStruct With {.ErrID = -1, .NewID = -1}
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            ' Non-communication errors skip HandleConnection(True), as in the other methods.
            Return New NewItemStruct With {.ErrID = -1, .NewID = -1}
        End Try
    End Function

    ''' <summary>
    ''' Deletes a reference by ID and returns True only when the service answers OK.
    ''' </summary>
    Public Function DelReference(ByVal ReferenceID As Integer) As Boolean
        Try
            'Verifica se tem tempo de resposta
            HandleConnection(False)
            ' Only the session ID and the reference ID are sent; no row data comes back.
            Dim result As ReturnInfo = HWS.hwsDelReference(SClass.SessionID, ReferenceID)

            LastMsg = Date.Now

            Select Case result.ID

                Case ReturnID.OK
                    Return True

                Case ReturnID.ExpiredSession

                    RaiseEvent ShowSystemPanel(result.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' Retries the delete after a new login. If ReAuthenticate returns False,
                        ' the function returns its default value, False.
                        Return DelReference(ReferenceID)
                    End If

                Case Else
                    MessageBox.Show("Erro#: " & result.ID.ToString & ControlChars.NewLine & "Descrição: " & result.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Shown before False is returned, so a caller that shows its own message on
                    ' False would show a second dialog.
                    Return False
            End Select

        Catch ex As FaultException
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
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

End Class
