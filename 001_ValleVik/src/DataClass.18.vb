' Wraps the Helios web service calls for references and reference types, turning each reply into a
' typed DSHelios table or a success flag. Every method follows one sequence:
' HandleConnection(False), a service call carrying SClass.SessionID, a LastMsg timestamp, then a
' Select on Info.ID. Code 0 is success, 10 shows a system panel and repeats the same call once
' ReAuthenticate returns True, and any other code shows a message box. WCF fault, timeout and
' communication exceptions go to HandleConnection(True), and anything else goes to
' ShowErrorWindow. Failures yield Nothing from the table readers and False from SetReferenceType.
Partial Public Class DataClass

#Region "References"
    ''' <summary>
    ''' Looks up references by name and copies the first table of the reply into a typed
    ''' ReferenceDataTable, column by column by name. A column missing from the reply makes
    ''' irow(...) throw, which lands in the general Exception handler and returns Nothing.
    ''' </summary>
    Public Function GetReferencesByName(ByVal Reference As String) As DSHelios.ReferenceDataTable
        Try

            ' Called with False before every service call; the True form is used only in the WCF
            ' exception handlers below.
            HandleConnection(False)

            ' The session ID is read at call time, so a retry after ReAuthenticate sends whatever
            ' SClass.SessionID holds then.
            Dim Info As HeliosWCF.ReturnInfo = HWS.hwsGetReferencesByName_(SClass.SessionID, Reference)
            ' Stamped as soon as any reply arrives, before the result code is checked, so error
            ' replies also update LastMsg.
            LastMsg = Date.Now()

            Select Case Info.ID
                Case 0
                    ' Only Tables(0) of the returned DataSet is read; any further tables are
                    ' ignored.
                    Dim itbl As DataTable = Info.DataSet.Tables(0)
                    Dim otbl As New DSHelios.ReferenceDataTable
                    Dim orow As DSHelios.ReferenceRow

                    For Each irow As DataRow In itbl.Rows
                        orow = otbl.NewReferenceRow
                        ' Columns outside the IsDBNull guards are assigned directly, so the copy
                        ' relies on them being non-null; a DBNull that cannot convert to the typed
                        ' property throws and ends in the general Exception handler.
                        orow.ReferenceID = irow("ReferenceID")
                        orow.Reference = irow("Reference")
                        orow.Address = irow("Address")
                        orow.Number = irow("Number")
                        orow.ZIP = irow("ZIP")
                        orow.Phone = irow("Phone")
                        orow.EMail = irow("EMail")
                        orow.Region = irow("Region")
                        ' Only the ID column is tested, and Country and CountryCode are copied
                        ' only when CountryID is present. When CountryID is DBNull, all three stay
                        ' at the typed row's defaults. The State, City and Risk groups below
                        ' follow the same rule.
                        If Not IsDBNull(irow("CountryID")) Then
                            orow.CountryID = irow("CountryID")
                            orow.Country = irow("Country")
                            orow.CountryCode = irow("CountryCode")
                        End If
                        If Not IsDBNull(irow("StateID")) Then
                            orow.StateID = irow("StateID")
                            orow.State = irow("State")
                            orow.StateCode = irow("StateCode")
                        End If
                        If Not IsDBNull(irow("CityID")) Then
                            orow.CityID = irow("CityID")
                            orow.City = irow("City")
                        End If
                        orow.TypeID = irow("TypeID")
                        orow.Type = irow("Type")
                        orow.Icon = irow("Icon")
                        orow.AccountID = irow("AccountID")
                        orow.Account = irow("Account")
                        If Not IsDBNull(irow("RiskID")) Then
                            orow.RiskID = irow("RiskID")
                            orow.Risk = irow("Risk")
                        End If
                        orow.Note = irow("Note")
                        orow.AreaType = irow("AreaType")
                        orow.Latitude = irow("Latitude")
                        orow.Longitude = irow("Longitude")
                        orow.Radius = irow("Radius")
                        orow.Polygon = irow("Polygon")
                        orow.ReferenceID2 = irow("ReferenceID2")
                        ' The row is added only after every field is set; NewReferenceRow alone
                        ' does not put it in the table.
                        otbl.Rows.Add(orow)
                    Next
                    ' An empty reply table gives an empty ReferenceDataTable, not Nothing, so
                    ' callers can tell "no matches" from a failure.
                    Return otbl
                Case 10
                    ' Code 10 raises ShowSystemPanel with the service description plus a suffix.
                    ' If ReAuthenticate returns True, the whole method runs again with the same
                    ' Reference, including HandleConnection(False). If it returns False, control
                    ' leaves the Select without a Return, and the function yields Nothing.
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return GetReferencesByName(Reference)
                Case Else
                    ' Any code other than 0 or 10 is shown to the user with its number and
                    ' description, for example "Erro#: 3" on one line and the description on the
                    ' next, and the method returns Nothing.
                    MessageBox.Show("Erro#: " + Info.ID.ToString + vbNewLine + "Descrição: " + Info.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch ex As ServiceModel.FaultException
            ' FaultException derives from CommunicationException, so it has to be caught before
            ' the broader CommunicationException clause; TimeoutException is separate. All three
            ' paths call HandleConnection(True) and return Nothing without any message here.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Any other exception, including cast or missing-column errors from the row copy, is
            ' reported through ShowErrorWindow with the full exception text, and the method
            ' returns Nothing.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Same flow and row mapping as GetReferencesByName, but it filters by reference type ID.
    ''' </summary>
    Public Function GetReferencesByType(ByVal TypeID As Integer) As DSHelios.ReferenceDataTable
        Try

            HandleConnection(False)

            ' The TypeID is passed through unchanged, and the retry on code 10 reuses it. For
            ' example, GetReferencesByType(3) calls GetReferencesByType(3) again after a
            ' successful ReAuthenticate.
            Dim Info As HeliosWCF.ReturnInfo = HWS.hwsGetReferencesByType_(SClass.SessionID, TypeID)
            LastMsg = Date.Now()

            Select Case Info.ID
                Case 0
                    Dim itbl As DataTable = Info.DataSet.Tables(0)
                    Dim otbl As New DSHelios.ReferenceDataTable
                    Dim orow As DSHelios.ReferenceRow

                    ' The field copy and IsDBNull guards match GetReferencesByName line for line,
                    ' so a column change on the service side has to be made in all three reference
                    ' readers.
                    For Each irow As DataRow In itbl.Rows
                        orow = otbl.NewReferenceRow
                        orow.ReferenceID = irow("ReferenceID")
                        orow.Reference = irow("Reference")
                        orow.Address = irow("Address")
                        orow.Number = irow("Number")
                        orow.ZIP = irow("ZIP")
                        orow.Phone = irow("Phone")
                        orow.EMail = irow("EMail")
                        orow.Region = irow("Region")
                        If Not IsDBNull(irow("CountryID")) Then
                            orow.CountryID = irow("CountryID")
                            orow.Country = irow("Country")
                            orow.CountryCode = irow("CountryCode")
                        End If
                        If Not IsDBNull(irow("StateID")) Then
                            orow.StateID = irow("StateID")
                            orow.State = irow("State")
                            orow.StateCode = irow("StateCode")
                        End If
                        If Not IsDBNull(irow("CityID")) Then
                            orow.CityID = irow("CityID")
                            orow.City = irow("City")
                        End If
                        orow.TypeID = irow("TypeID")
                        orow.Type = irow("Type")
                        orow.Icon = irow("Icon")
                        orow.AccountID = irow("AccountID")
                        orow.Account = irow("Account")
                        If Not IsDBNull(irow("RiskID")) Then
                            orow.RiskID = irow("RiskID")
                            orow.Risk = irow("Risk")
                        End If
                        orow.Note = irow("Note")
                        orow.AreaType = irow("AreaType")
                        orow.Latitude = irow("Latitude")
                        orow.Longitude = irow("Longitude")
                        orow.Radius = irow("Radius")
                        orow.Polygon = irow("Polygon")
                        orow.ReferenceID2 = irow("ReferenceID2")
                        otbl.Rows.Add(orow)
                    Next
                    Return otbl
                Case 10
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    ' When ReAuthenticate returns False, execution falls out of the Select and the
                    ' function returns Nothing, the same result as the error branches.
                    If ReAuthenticate() Then Return GetReferencesByType(TypeID)
                Case Else
                    MessageBox.Show("Erro#: " + Info.ID.ToString + vbNewLine + "Descrição: " + Info.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same flow and row mapping as the other reference readers, here keyed by route ID; the result
    ''' holds whatever rows the service returns for that route.
    ''' </summary>
    Public Function GetReferencesByRoute(ByVal RouteID As Integer) As DSHelios.ReferenceDataTable
        Try

            HandleConnection(False)

            ' Uses the trailing-underscore service method, like the name and type lookups. LastMsg
            ' is set on the next line before the code is inspected.
            Dim Info As HeliosWCF.ReturnInfo = HWS.hwsGetReferencesByRoute_(SClass.SessionID, RouteID)
            LastMsg = Date.Now()

            Select Case Info.ID
                Case 0
                    Dim itbl As DataTable = Info.DataSet.Tables(0)
                    Dim otbl As New DSHelios.ReferenceDataTable
                    Dim orow As DSHelios.ReferenceRow

                    For Each irow As DataRow In itbl.Rows
                        orow = otbl.NewReferenceRow
                        orow.ReferenceID = irow("ReferenceID")
                        orow.Reference = irow("Reference")
                        orow.Address = irow("Address")
                        orow.Number = irow("Number")
                        orow.ZIP = irow("ZIP")
                        orow.Phone = irow("Phone")
                        orow.EMail = irow("EMail")
                        orow.Region = irow("Region")
                        If Not IsDBNull(irow("CountryID")) Then
                            orow.CountryID = irow("CountryID")
                            orow.Country = irow("Country")
                            orow.CountryCode = irow("CountryCode")
                        End If
                        If Not IsDBNull(irow("StateID")) Then
                            orow.StateID = irow("StateID")
                            orow.State = irow("State")
                            orow.StateCode = irow("StateCode")
                        End If
                        If Not IsDBNull(irow("CityID")) Then
                            orow.CityID = irow("CityID")
                            orow.City = irow("City")
                        End If
                        orow.TypeID = irow("TypeID")
                        orow.Type = irow("Type")
                        orow.Icon = irow("Icon")
                        orow.AccountID = irow("AccountID")
                        orow.Account = irow("Account")
                        If Not IsDBNull(irow("RiskID")) Then
                            orow.RiskID = irow("RiskID")
                            orow.Risk = irow("Risk")
                        End If
                        orow.Note = irow("Note")
                        orow.AreaType = irow("AreaType")
                        orow.Latitude = irow("Latitude")
                        orow.Longitude = irow("Longitude")
                        orow.Radius = irow("Radius")
                        orow.Polygon = irow("Polygon")
                        orow.ReferenceID2 = irow("ReferenceID2")
                        otbl.Rows.Add(orow)
                    Next
                    Return otbl
                Case 10
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    ' Retries with the same RouteID after successful re-authentication; a False
                    ' result from ReAuthenticate leaves the function returning Nothing.
                    If ReAuthenticate() Then Return GetReferencesByRoute(RouteID)
                Case Else
                    MessageBox.Show("Erro#: " + Info.ID.ToString + vbNewLine + "Descrição: " + Info.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Reads the list of reference types, keeping only TypeID, Type and Icon from the first reply
    ''' table. Failures return Nothing, while an empty list returns an empty table.
    ''' </summary>
    Public Function GetReferencesTypes() As DSHelios.ReferenceTypeDataTable
        Try

            HandleConnection(False)

            Dim Info As HeliosWCF.ReturnInfo = HWS.hwsGetReferencesTypes(SClass.SessionID)
            LastMsg = Date.Now()

            Select Case Info.ID
                Case 0
                    ' Copies without IsDBNull checks, so a null in any of the three columns that
                    ' cannot convert goes to the general Exception handler.
                    Dim itbl As DataTable = Info.DataSet.Tables(0)
                    Dim otbl As New DSHelios.ReferenceTypeDataTable
                    Dim orow As DSHelios.ReferenceTypeRow

                    For Each irow As DataRow In itbl.Rows
                        ' NewReferenceTypeRow creates a row with the typed table's schema, and it
                        ' joins the table only through Rows.Add below.
                        orow = otbl.NewReferenceTypeRow
                        orow.TypeID = irow("TypeID")
                        orow.Type = irow("Type")
                        orow.Icon = irow("Icon")
                        otbl.Rows.Add(orow)
                    Next
                    Return otbl
                Case 10
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    ' Takes no arguments, so the retry after ReAuthenticate is a plain repeat of
                    ' the same request.
                    If ReAuthenticate() Then Return GetReferencesTypes()
                Case Else
                    MessageBox.Show("Erro#: " + Info.ID.ToString + vbNewLine + "Descrição: " + Info.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Sends ID, Type and Icon to the service and reports only success or failure; no data from the
    ''' reply is read. The same values are resent on a retry after re-authentication.
    ''' </summary>
    Public Function SetReferenceType(ByVal ID As Integer, ByVal Type As String, ByVal Icon As Integer) As Boolean
        Try

            HandleConnection(False)

            ' The arguments go to the service as given, with no checks on this side, so any
            ' validation happens remotely and comes back as a non-zero Info.ID.
            Dim Info As HeliosWCF.ReturnInfo = HWS.hwsSetReferenceType(SClass.SessionID, ID, Type, Icon)
            LastMsg = Date.Now()

            Select Case Info.ID
                Case 0
                    ' Only code 0 counts as success; Info.DataSet is not touched on this path.
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(Info.Description & " Reautenticando...")
                    ' If ReAuthenticate returns False, the Select ends without a Return, and the
                    ' Boolean function yields its default, False.
                    If ReAuthenticate() Then Return SetReferenceType(ID, Type, Icon)
                Case Else
                    MessageBox.Show("Erro#: " + Info.ID.ToString + vbNewLine + "Descrição: " + Info.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Non-zero, non-10 codes show the message box and return False, which matches
                    ' the exception paths. Callers therefore cannot tell a service rejection from
                    ' a transport error by the return value.
                    Return False
            End Select
        Catch ex As ServiceModel.FaultException
            ' The catch order here is Fault, Communication, Timeout. FaultException still precedes
            ' its base CommunicationException, so each clause is reachable, and all three give
            ' False after HandleConnection(True).
            HandleConnection(True)
            Return False
        Catch ex As ServiceModel.CommunicationException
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

End Class
