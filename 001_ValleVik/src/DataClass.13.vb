' Wraps the remote service calls for drivers (list by name, update, create, delete) and for the
' tracking grid, and turns each reply into a typed table, a Boolean or a NewItemStruct. Every
' method follows the same sequence: it calls HandleConnection(False), sends SClass.SessionID and
' its arguments through HWS, stamps LastMsg, then branches on ReturnInfo.ID. ID 0 means success,
' and ID 10 triggers ReAuthenticate followed by a recursive retry with the same arguments. Any
' other ID is shown in a message box, and WCF exceptions lead to HandleConnection(True). Callers
' get Nothing, False or -1 on failure instead of an exception.
Imports System.ServiceModel
Imports ValleVik.DSHelios
Imports ValleVik.HeliosWCF
Imports Google.KML

Partial Public Class DataClass

#Region "Drivers"

    ''' <summary>
    ''' Returns a DriverDataTable built from the first table of the reply, or Nothing when the
    ''' server reports an error or a call exception is caught.
    ''' </summary>
    Public Function GetDriversByName(ByVal Driver As String) As DriverDataTable

        Try

            ' Runs before the service call with False, while each WCF catch below calls it with
            ' True, so the connection handling sees both the attempt and the failure.
            HandleConnection(False)

            Dim RetInfo As ReturnInfo = HWS.hwsGetDriversByName(SClass.SessionID, Driver)
            ' Set as soon as any reply arrives, whatever its ID, so it records the last contact
            ' with the service and not the last success.
            LastMsg = DateTime.Now

            ' A reply can carry ID 0 (data present), ID 10 (session must be renewed) or any other
            ' ID, which is treated as a server error.
            Select Case RetInfo.ID
                Case 0
                    ' Only Tables(0) is read, so any further tables in the reply are ignored.
                    Dim dt As DataTable = RetInfo.DataSet.Tables(0)
                    Dim oDT As New DriverDataTable

                    Dim dr As DriverRow
                    For Each rowReg As DataRow In dt.Rows
                        dr = oDT.NewDriverRow
                        dr.DriverID = rowReg("DriverID")
                        dr.Driver = rowReg("Driver")
                        dr.Address = rowReg("Address")
                        dr.Region = rowReg("Region")
                        dr.ZIP = rowReg("ZIP")
                        dr.Phone = rowReg("Phone")
                        dr.EMail = rowReg("EMail")
                        dr.Identification1 = rowReg("Identification1")
                        dr.Identification2 = rowReg("Identification2")
                        dr.Identification3 = rowReg("Identification3")
                        dr.DriverLicense1 = rowReg("DriverLicense1")
                        dr.DriverLicense2 = rowReg("DriverLicense2")
                        dr.Category = rowReg("Category")
                        ' Expires and BirthDate are copied only when not DBNull, so a driver
                        ' without these dates keeps them unset on the typed row.
                        If IsDBNull(rowReg("Expires")) = False Then dr.Expires = rowReg("Expires")
                        If IsDBNull(rowReg("BirthDate")) = False Then dr.BirthDate = rowReg("BirthDate")
                        dr.Note = rowReg("Note")
                        dr.IButton = rowReg("IButton")
                        dr.StatusID = rowReg("StatusID")
                        dr.Status = rowReg("Status")

                        ' Country name and code are read only when CountryID has a value, so the
                        ' three fields are either all set or all left unset.
                        If IsDBNull(rowReg("CountryID")) = False Then
                            dr.CountryID = rowReg("CountryID")
                            dr.Country = rowReg("Country")
                            dr.CountryCode = rowReg("CountryCode")
                        End If

                        If IsDBNull(rowReg("StateID")) = False Then
                            dr.StateID = rowReg("StateID")
                            dr.State = rowReg("State")
                            dr.StateCode = rowReg("StateCode")
                        End If

                        If IsDBNull(rowReg("CityID")) = False Then
                            dr.CityID = rowReg("CityID")
                            dr.City = rowReg("City")
                        End If

                        ' Each source row yields one typed row in the same order, so an empty
                        ' result set gives an empty table, not Nothing.
                        oDT.Rows.Add(dr)
                    Next

                    Return oDT
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description + " Reautenticando...")
                    ' After a successful re-login the method calls itself with the same name and
                    ' retries. If ReAuthenticate returns False, the Select ends without a Return
                    ' and the function yields its default, Nothing.
                    If ReAuthenticate() Then Return GetDriversByName(Driver)
                Case Else
                    ' Server-side errors are shown directly to the user, with the numeric ID and
                    ' the description, before Nothing is returned.
                    MessageBox.Show("Erro#: " + RetInfo.ID.ToString + vbNewLine & "Descrição: " + RetInfo.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Return Nothing
            End Select

        Catch ex As FaultException
            ' FaultException must stay ahead of CommunicationException, because it derives from it
            ' and would otherwise be caught by the broader clause.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Any other exception only opens the error window; HandleConnection(True) is not
            ' called on this path.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, _
                         ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Sends every driver field as a string to the update call and returns True only when the
    ''' server answers with ID 0.
    ''' </summary>
    Public Function SetDriver(ByVal DriverID As String, ByVal Driver As String, ByVal Address As String, ByVal Region As String, _
                     ByVal ZIP As String, ByVal Phone As String, ByVal EMail As String, ByVal Identification1 As String, _
                     ByVal Identification2 As String, ByVal Identification3 As String, ByVal DriverLicense1 As String, _
                     ByVal DriverLicense2 As String, ByVal Category As String, ByVal Expires As String, _
                     ByVal BirthDate As String, ByVal Note As String, ByVal IButton As String, _
                     ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As Boolean

        Try

            HandleConnection(False)

            ' Expires and BirthDate are passed on as the caller's strings, with no date parsing
            ' here, so their format is up to the caller.
            Dim RetInfo As ReturnInfo = HWS.hwsSetDriver(SClass.SessionID, DriverID, Driver, Address, Region, ZIP, Phone, EMail, _
                                                        Identification1, Identification2, Identification3, DriverLicense1, _
                                                        DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, _
                                                        CountryID, StateID, CityID)

            LastMsg = DateTime.Now

            Select Case RetInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description + " Reautenticando...")
                    ' The retry repeats the full argument list. A failed ReAuthenticate drops out
                    ' of the Select, and the function returns False by default.
                    If ReAuthenticate() Then Return SetDriver(DriverID, Driver, Address, Region, ZIP, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID)
                Case Else
                    ' Non-zero IDs other than 10 end here, with a message box and False.
                    MessageBox.Show("Erro#: " + RetInfo.ID.ToString + vbNewLine & "Descrição: " + RetInfo.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Return False
            End Select

        Catch ex As FaultException
            ' Faults, communication errors and timeouts all return False after
            ' HandleConnection(True), without an error window.
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Unexpected exceptions show the error window with the message and full text, then
            ' return False.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, _
                         ex.Message, ex.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Creates a driver and returns a NewItemStruct. On success ErrID is 0 and NewID is the
    ''' server's new DriverID; every failure path returns ErrID = -1 and NewID = -1.
    ''' </summary>
    Public Function NewDriver(ByVal Driver As String, ByVal Address As String, ByVal Region As String, ByVal ZIP As String, _
                     ByVal Phone As String, ByVal EMail As String, ByVal Identification1 As String, _
                     ByVal Identification2 As String, ByVal Identification3 As String, ByVal DriverLicense1 As String, _
                     ByVal DriverLicense2 As String, ByVal Category As String, ByVal Expires As String, _
                     ByVal BirthDate As String, ByVal Note As String, ByVal IButton As String, _
                     ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As NewItemStruct

        Try

            HandleConnection(False)

            ' Same field list as SetDriver without DriverID, because the server assigns the
            ' identifier.
            Dim RetInfo As ReturnInfo = HWS.hwsNewDriver(SClass.SessionID, Driver, Address, Region, ZIP, Phone, EMail, _
                                                        Identification1, Identification2, Identification3, DriverLicense1, _
                                                        DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, _
                                                        CountryID, StateID, CityID)
            LastMsg = DateTime.Now


            Select Case RetInfo.ID
                Case 0
                    ' The new key is read from the first row of the first table. For example, a
                    ' reply row with DriverID 57 yields ErrID 0 and NewID 57.
                    Dim dt As DataTable = RetInfo.DataSet.Tables(0)
                    Dim NewItem As NewItemStruct

                    ' RetInfo.ID is 0 in this branch, so ErrID is always 0 on success.
                    NewItem.ErrID = RetInfo.ID
                    NewItem.NewID = dt.Rows(0).Item("DriverID")

                    Return NewItem
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description + " Reautenticando...")
                    If ReAuthenticate() Then Return NewDriver(Driver, Address, Region, ZIP, Phone, EMail, Identification1, Identification2, Identification3, DriverLicense1, DriverLicense2, Category, Expires, BirthDate, Note, IButton, StatusID, CountryID, StateID, CityID)
                    ' Unlike the other methods, this branch returns an explicit -1/-1 result when
                    ' re-authentication fails.
                    Return New NewItemStruct With {.ErrID = -1, .NewID = -1}
                Case Else
                    MessageBox.Show("Erro#: " + RetInfo.ID.ToString + vbNewLine & "Descrição: " + RetInfo.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Callers can recognise a failure by the -1 values, because this path also
                    ' shows the message box.
                    Dim NewItem As NewItemStruct
                    NewItem.ErrID = -1
                    NewItem.NewID = -1

                    Return NewItem
            End Select

        Catch ex As FaultException
            ' In this method the WCF exceptions also open the error window before
            ' HandleConnection(True), whereas the other methods only call HandleConnection.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, _
                         ex.Message, ex.ToString)
            HandleConnection(True)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1

            Return NewItem
        Catch ex As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, _
                         ex.Message, ex.ToString)
            HandleConnection(True)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1

            Return NewItem
        Catch ex As CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, _
                         ex.Message, ex.ToString)
            HandleConnection(True)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1

            Return NewItem
        Catch ex As Exception
            ' The general catch builds the same -1/-1 result but does not call
            ' HandleConnection(True).
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, _
                         ex.Message, ex.ToString)
            Dim NewItem As NewItemStruct
            NewItem.ErrID = -1
            NewItem.NewID = -1

            Return NewItem
        End Try

    End Function

    ''' <summary>
    ''' Deletes a driver by numeric ID and returns True when the server answers with ID 0.
    ''' </summary>
    Public Function DelDriver(ByVal DriverID As Integer) As Boolean
        Try

            HandleConnection(False)

            ' The integer key is sent as text through CStr, so 42 becomes "42".
            Dim RetInfo As ReturnInfo = HWS.hwsDelDriver(SClass.SessionID, CStr(DriverID))
            LastMsg = DateTime.Now


            Select Case RetInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description + " Reautenticando...")
                    ' A successful re-login retries the delete with the same ID; otherwise the
                    ' function falls through and returns False.
                    If ReAuthenticate() Then Return DelDriver(DriverID)
                Case Else
                    MessageBox.Show("Erro#: " + RetInfo.ID.ToString + vbNewLine & "Descrição: " + RetInfo.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select


        Catch ex As FaultException
            ' Connection-level exceptions return False after HandleConnection(True);
            ' FaultException comes first because it derives from CommunicationException.
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Any other exception opens the error window and returns False.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, _
                         ex.Message, ex.ToString)
            Return False
        End Try
    End Function

#End Region

#Region "Tracking Grid"
    ''' <summary>
    ''' Fetches the current tracking grid and maps each row into a TrackingGridDataTable, returning
    ''' Nothing on error.
    ''' </summary>
    Public Function GetTrackingGrid() As TrackingGridDataTable
        Try

            HandleConnection(False)

            ' Starts the asynchronous form of the call with no callback and no state. WaitOne then
            ' blocks the calling thread until the reply arrives, so the method still behaves
            ' synchronously.
            Dim result As IAsyncResult = HWS.BeginhwsGetTrackingGrid_(SClass.SessionID, Nothing, Nothing)
            result.AsyncWaitHandle.WaitOne()
            ' End must receive the same IAsyncResult that Begin returned; it yields the ReturnInfo
            ' or rethrows any call exception into the catches below.
            Dim RetInfo As ReturnInfo = HWS.EndhwsGetTrackingGrid_(result)

            LastMsg = DateTime.Now

            Select Case RetInfo.ID
                Case 0
                    Dim dt As DataTable = RetInfo.DataSet.Tables(0)
                    Dim oDt As New TrackingGridDataTable
                    Dim sDrows As DataRow
                    Dim oDRow As TrackingGridRow

                    For Each sDrows In dt.Rows
                        oDRow = oDt.NewTrackingGridRow

                        ' These identity and account columns are copied without a DBNull check and
                        ' are expected to be present on every row.
                        oDRow.RepositoryID = sDrows("RepositoryID")
                        oDRow.Repository = sDrows("Repository")
                        oDRow.Plate = sDrows("Plate")
                        oDRow.RepositoryTypeID = sDrows("RepositoryTypeID")
                        oDRow.RepositoryType = sDrows("RepositoryType")
                        oDRow.AccountID = sDrows("AccountID")
                        oDRow.Account = sDrows("Account")

                        ' Group ID, name and icon are copied together only when the group ID is
                        ' present.
                        If IsDBNull(sDrows("RepositoryGroupID")) = False Then
                            oDRow.RepositoryGroupID = sDrows("RepositoryGroupID")
                            oDRow.RepositoryGroup = sDrows("RepositoryGroup")
                            oDRow.RepositoryGroupIcon = sDrows("RepositoryGroupIcon")
                        End If

                        ' Each position and status column is copied only when not DBNull, so a
                        ' repository with no reported position keeps these fields unset.
                        If IsDBNull(sDrows("Source")) = False Then oDRow.Source = sDrows("Source")
                        If IsDBNull(sDrows("GSMStatus")) = False Then oDRow.GSMStatus = sDrows("GSMStatus")
                        If IsDBNull(sDrows("SATStatus")) = False Then oDRow.SATStatus = sDrows("SATStatus")
                        If IsDBNull(sDrows("GPSStatus")) = False Then oDRow.GPSStatus = sDrows("GPSStatus")
                        If IsDBNull(sDrows("GPSDate")) = False Then oDRow.GPSDate = sDrows("GPSDate")
                        If IsDBNull(sDrows("Latitude")) = False Then oDRow.Latitude = sDrows("Latitude")
                        If IsDBNull(sDrows("Longitude")) = False Then oDRow.Longitude = sDrows("Longitude")
                        If IsDBNull(sDrows("Heading")) = False Then oDRow.Heading = sDrows("Heading")
                        If IsDBNull(sDrows("Speed")) = False Then oDRow.Speed = sDrows("Speed")
                        If IsDBNull(sDrows("Address")) = False Then oDRow.Address = sDrows("Address")
                        If IsDBNull(sDrows("Ignition")) = False Then oDRow.Ignition = sDrows("Ignition")
                        If IsDBNull(sDrows("Odometer")) = False Then oDRow.Odometer = sDrows("Odometer")
                        If IsDBNull(sDrows("Odometer2")) = False Then oDRow.Odometer2 = sDrows("Odometer2")
                        If IsDBNull(sDrows("Note")) = False Then oDRow.Note = sDrows("Note")
                        If IsDBNull(sDrows("MsgID")) = False Then oDRow.MsgID = sDrows("MsgID")
                        ' Driver name is read only with a DriverID, so rows without an assigned
                        ' driver leave both fields unset.
                        If IsDBNull(sDrows("DriverID")) = False Then
                            oDRow.DriverID = sDrows("DriverID")
                            oDRow.Driver = sDrows("Driver")
                        End If

                        oDt.Rows.Add(oDRow)
                    Next


                    Return oDt
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description + " Reautenticando...")
                    ' A successful re-login retries the whole fetch; a failed one ends the Select,
                    ' and the function returns Nothing.
                    If ReAuthenticate() Then Return GetTrackingGrid()
                Case Else
                    MessageBox.Show("Erro#: " + RetInfo.ID.ToString + vbNewLine & "Descrição: " + RetInfo.Description, _
                                    "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Return Nothing
            End Select

        Catch ex As FaultException
            ' Faults, timeouts and communication errors all return Nothing after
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
            ' Unexpected exceptions, including mapping errors in the loop above, show the error
            ' window and return Nothing.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, _
                         ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function
#End Region

End Class
