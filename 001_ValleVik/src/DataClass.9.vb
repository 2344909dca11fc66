' Fetches vehicle records from the Helios web service and turns them into the typed
' DSHelios.VehicleDataTable. All three public functions run the same sequence:
' HandleConnection(False), a service call carrying ModMain.SClass.SessionID, a LastMsg timestamp,
' then a Select on the returned ReturnInfo.ID. On success, every row of the first returned table
' is copied into a new typed table. On a database-connection code, ShowSystemPanel is raised and
' ReAuthenticate is called; if that succeeds, the same function is called again with the same
' argument. Any other code shows a message box, and every failure path returns Nothing instead of
' throwing.
#Region " Imports "

Imports System.Xml.XPath
Imports MapAPI
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports System.Data.SqlClient

#End Region ' Imports

Partial Public Class DataClass

#Region " Declarations "

#Region " WebService "

#End Region ' WebService

#End Region ' Declarations

#Region " Métodos "

    ''' <summary>
    ''' Returns every vehicle the service sends for the current session, or Nothing on any failure.
    ''' Callers must test for Nothing. A reply with no rows still yields an empty table that is not
    ''' Nothing.
    ''' </summary>
    Public Function GetVehicles() As DSHelios.VehicleDataTable

        Try

            ' HandleConnection is called with False before the request and with True in the three
            ' communication-related Catch blocks below; each function in this file uses the same
            ' pairing.
            HandleConnection(False)

            ' The session ID is read at the moment of the call. The retry after ReAuthenticate
            ' therefore sends whatever value ModMain.SClass.SessionID holds by then.
            Dim RRetorno As HeliosWCF.ReturnInfo = HWS.hwsGetVehicles(ModMain.SClass.SessionID)

            ' LastMsg is stamped only once a reply has come back. If the call throws, control
            ' jumps to a Catch and LastMsg keeps its earlier value.
            LastMsg = DateTime.Now

            ' Only NoError leads to data. The other two branches handle session renewal and
            ' reporting of the status sent by the service.
            Select Case RRetorno.ID

                Case Tables.ErrorsReturn.NoError

                    'Get datatable
                    Dim dtReturn As DataTable = RRetorno.DataSet.Tables(0)

                    ' A new typed table is built on each call, so rows from earlier calls never
                    ' mix in. Only Tables(0) of the returned DataSet is read; any further tables
                    ' are ignored.
                    Dim tVehicle As DSHelios.VehicleDataTable = New DSHelios.VehicleDataTable
                    For Each row As DataRow In dtReturn.Rows

                        ' NewVehicleRow gives a row with the Vehicle schema that stays detached
                        ' from tVehicle until the Rows.Add at the end of the loop body.
                        Dim nvRow As DSHelios.VehicleRow = tVehicle.NewVehicleRow
                        ' Repository, account, plate, chassis, number, year, note and status
                        ' columns are copied with no DBNull check, so this mapping expects the
                        ' service to fill them. Any exception raised while copying a row falls to
                        ' the last Catch, which drops the partly built table and returns Nothing.
                        nvRow.RepositoryID = row.Item("RepositoryID")
                        nvRow.Repository = row.Item("Repository")
                        nvRow.RepositoryTypeID = row.Item("RepositoryTypeID")
                        nvRow.RepositoryType = row.Item("RepositoryType")
                        ' Optional lookups are copied as ID/name pairs, and only the ID is tested.
                        ' If RepositoryGroupID is DBNull, neither RepositoryGroupID nor
                        ' RepositoryGroup is set on the typed row.
                        If Not IsDBNull(row.Item("RepositoryGroupID")) Then
                            nvRow.RepositoryGroupID = row.Item("RepositoryGroupID")
                            nvRow.RepositoryGroup = row.Item("RepositoryGroup")
                        End If
                        nvRow.AccountID = row.Item("AccountID")
                        nvRow.Account = row.Item("Account")
                        If Not IsDBNull(row.Item("SubTypeID")) Then
                            nvRow.SubTypeID = row.Item("SubTypeID")
                            nvRow.SubType = row.Item("SubType")
                        End If
                        nvRow.Plate = row.Item("Plate")
                        nvRow.Chassis = row.Item("Chassis")
                        nvRow.Number = row.Item("Number")
                        nvRow.ManufacturedYear = row.Item("ManufacturedYear")
                        nvRow.ModelYear = row.Item("ModelYear")
                        nvRow.Note = row.Item("Note")
                        nvRow.StatusID = row.Item("StatusID")
                        nvRow.Status = row.Item("Status")
                        ' Country and State copy three columns each (ID, name, code). For example,
                        ' a row with CountryID 1 and StateID DBNull gets CountryID, Country and
                        ' CountryCode set, while StateID, State and StateCode are left unset.
                        If Not IsDBNull(row.Item("CountryID")) Then
                            nvRow.CountryID = row.Item("CountryID")
                            nvRow.Country = row.Item("Country")
                            nvRow.CountryCode = row.Item("CountryCode")
                        End If
                        If Not IsDBNull(row.Item("StateID")) Then
                            nvRow.StateID = row.Item("StateID")
                            nvRow.State = row.Item("State")
                            nvRow.StateCode = row.Item("StateCode")
                        End If
                        If Not IsDBNull(row.Item("CityID")) Then
                            nvRow.CityID = row.Item("CityID")
                            nvRow.City = row.Item("City")
                        End If
                        If Not IsDBNull(row.Item("DriverID")) Then
                            nvRow.DriverID = row.Item("DriverID")
                            nvRow.Driver = row.Item("Driver")
                        End If
                        If Not IsDBNull(row.Item("FuelID")) Then
                            nvRow.FuelID = row.Item("FuelID")
                            nvRow.Fuel = row.Item("Fuel")
                        End If
                        If Not IsDBNull(row.Item("ColorID")) Then
                            nvRow.ColorID = row.Item("ColorID")
                            nvRow.Color = row.Item("Color")
                        End If
                        If Not IsDBNull(row.Item("BrandID")) Then
                            nvRow.BrandID = row.Item("BrandID")
                            nvRow.Brand = row.Item("Brand")
                        End If
                        If Not IsDBNull(row.Item("ModelID")) Then
                            nvRow.ModelID = row.Item("ModelID")
                            nvRow.Model = row.Item("Model")
                        End If
                        If Not IsDBNull(row.Item("PlateTypeID")) Then
                            nvRow.PlateTypeID = row.Item("PlateTypeID")
                            nvRow.PlateType = row.Item("PlateType")
                        End If
                        ' The row is added inside the loop, so tVehicle keeps the same row order
                        ' as dtReturn.
                        tVehicle.Rows.Add(nvRow)

                    Next
                    Return tVehicle

                Case Tables.ErrorsReturn.DatabaseConnectionProblems

                    ' Listeners are told the service's description followed by a re-authenticating
                    ' notice before the session is renewed.
                    RaiseEvent ShowSystemPanel(RRetorno.Description & " " & "Reautenticando...")
                    ' If ReAuthenticate returns True, the whole function runs again and its result
                    ' is returned unchanged. If it returns False, the Select ends with no Return,
                    ' and the function returns Nothing, the default for its reference return type.
                    If ReAuthenticate() Then
                        'Re-run
                        Return GetVehicles()
                    End If

                Case Else
                    ' The status code and description appear in a modal box that blocks the
                    ' calling thread until the user dismisses it. Nothing is then returned to the
                    ' caller.
                    MessageBox.Show("Erro#: " & RRetorno.ID.ToString + vbNewLine + "Descrição: " + RRetorno.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing

            End Select

        Catch ex As System.ServiceModel.FaultException
            ' FaultException is caught before CommunicationException because it derives from it;
            ' in the reverse order its clause could never be reached. All three of these handlers
            ' currently behave the same: they call HandleConnection(True) and return Nothing.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Any other exception, including one thrown while copying a row, is shown through
            ' ModMain.ShowErrorWindow with both the message and the full exception text.
            ' HandleConnection(True) is not called on this path.
            ModMain.ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Uses the same pipeline as GetVehicles but asks hwsGetVehiclesByID for the given VehicleID,
    ''' passed on as a String unchanged. The result is still a table, so the caller may receive
    ''' zero, one or several rows.
    ''' </summary>
    Public Function GetVehiclesByID(ByVal VehicleID As String) As DSHelios.VehicleDataTable

        Try

            HandleConnection(False)

            ' The session ID and the vehicle ID go to the service together; LastMsg is updated
            ' only after the service replies.
            Dim RRetorno As HeliosWCF.ReturnInfo = HWS.hwsGetVehiclesByID(ModMain.SClass.SessionID, VehicleID)

            LastMsg = DateTime.Now

            Select Case RRetorno.ID

                Case Tables.ErrorsReturn.NoError

                    'Get datatable
                    Dim dtReturn As DataTable = RRetorno.DataSet.Tables(0)

                    Dim tVehicle As DSHelios.VehicleDataTable = New DSHelios.VehicleDataTable
                    ' The row mapping matches GetVehicles column for column. A change to the
                    ' Vehicle schema or a new column has to be made in all three copies in this
                    ' file.
                    For Each row As DataRow In dtReturn.Rows

                        Dim nvRow As DSHelios.VehicleRow = tVehicle.NewVehicleRow
                        nvRow.RepositoryID = row.Item("RepositoryID")
                        nvRow.Repository = row.Item("Repository")
                        nvRow.RepositoryTypeID = row.Item("RepositoryTypeID")
                        nvRow.RepositoryType = row.Item("RepositoryType")
                        ' The same ID-only null test applies here: a DBNull RepositoryGroupID
                        ' leaves both group columns unset.
                        If Not IsDBNull(row.Item("RepositoryGroupID")) Then
                            nvRow.RepositoryGroupID = row.Item("RepositoryGroupID")
                            nvRow.RepositoryGroup = row.Item("RepositoryGroup")
                        End If
                        nvRow.AccountID = row.Item("AccountID")
                        nvRow.Account = row.Item("Account")
                        If Not IsDBNull(row.Item("SubTypeID")) Then
                            nvRow.SubTypeID = row.Item("SubTypeID")
                            nvRow.SubType = row.Item("SubType")
                        End If
                        nvRow.Plate = row.Item("Plate")
                        nvRow.Chassis = row.Item("Chassis")
                        nvRow.Number = row.Item("Number")
                        nvRow.ManufacturedYear = row.Item("ManufacturedYear")
                        nvRow.ModelYear = row.Item("ModelYear")
                        nvRow.Note = row.Item("Note")
                        nvRow.StatusID = row.Item("StatusID")
                        nvRow.Status = row.Item("Status")
                        If Not IsDBNull(row.Item("CountryID")) Then
                            nvRow.CountryID = row.Item("CountryID")
                            nvRow.Country = row.Item("Country")
                            nvRow.CountryCode = row.Item("CountryCode")
                        End If
                        If Not IsDBNull(row.Item("StateID")) Then
                            nvRow.StateID = row.Item("StateID")
                            nvRow.State = row.Item("State")
                            nvRow.StateCode = row.Item("StateCode")
                        End If
                        If Not IsDBNull(row.Item("CityID")) Then
                            nvRow.CityID = row.Item("CityID")
                            nvRow.City = row.Item("City")
                        End If
                        If Not IsDBNull(row.Item("DriverID")) Then
                            nvRow.DriverID = row.Item("DriverID")
                            nvRow.Driver = row.Item("Driver")
                        End If
                        If Not IsDBNull(row.Item("FuelID")) Then
                            nvRow.FuelID = row.Item("FuelID")
                            nvRow.Fuel = row.Item("Fuel")
                        End If
                        If Not IsDBNull(row.Item("ColorID")) Then
                            nvRow.ColorID = row.Item("ColorID")
                            nvRow.Color = row.Item("Color")
                        End If
                        If Not IsDBNull(row.Item("BrandID")) Then
                            nvRow.BrandID = row.Item("BrandID")
                            nvRow.Brand = row.Item("Brand")
                        End If
                        If Not IsDBNull(row.Item("ModelID")) Then
                            nvRow.ModelID = row.Item("ModelID")
                            nvRow.Model = row.Item("Model")
                        End If
                        If Not IsDBNull(row.Item("PlateTypeID")) Then
                            nvRow.PlateTypeID = row.Item("PlateTypeID")
                            nvRow.PlateType = row.Item("PlateType")
                        End If
                        ' Rows keep the order the service returned them in.
                        tVehicle.Rows.Add(nvRow)

                    Next
                    Return tVehicle

                Case Tables.ErrorsReturn.DatabaseConnectionProblems

                    RaiseEvent ShowSystemPanel(RRetorno.Description & " " & "Reautenticando...")
                    ' After a successful re-authentication, the same VehicleID is retried through
                    ' a recursive call. A False result falls out of the Select and returns
                    ' Nothing.
                    If ReAuthenticate() Then
                        'Re-run
                        Return GetVehiclesByID(VehicleID)
                    End If

                Case Else
                    ' Any status other than NoError and DatabaseConnectionProblems is shown to the
                    ' user, and the function returns Nothing.
                    MessageBox.Show("Erro#: " & RRetorno.ID.ToString + vbNewLine + "Descrição: " + RRetorno.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing

            End Select

        Catch ex As System.ServiceModel.FaultException
            ' Service faults, timeouts and other communication failures all take the same route:
            ' HandleConnection(True), then Nothing.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Non-communication exceptions are reported through the error window rather than
            ' HandleConnection.
            ModMain.ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the vehicles belonging to one account, or Nothing on failure. Apart from the
    ''' argument conversion below, the sequence matches GetVehicles.
    ''' </summary>
    Public Function GetVehiclesByAccountID(ByVal AccountID As Integer) As DSHelios.VehicleDataTable

        Try

            HandleConnection(False)

            ' AccountID is converted with CStr because the service call takes a string here; for
            ' example, 42 is sent as "42".
            Dim RRetorno As HeliosWCF.ReturnInfo = HWS.hwsGetVehiclesByAccountID(ModMain.SClass.SessionID, CStr(AccountID))

            LastMsg = DateTime.Now

            Select Case RRetorno.ID

                Case Tables.ErrorsReturn.NoError

                    'Get datatable
                    Dim dtReturn As DataTable = RRetorno.DataSet.Tables(0)

                    Dim tVehicle As DSHelios.VehicleDataTable = New DSHelios.VehicleDataTable
                    ' Each returned row is mapped exactly as in the other two functions, so the
                    ' column names must match what the service sends.
                    For Each row As DataRow In dtReturn.Rows

                        Dim nvRow As DSHelios.VehicleRow = tVehicle.NewVehicleRow
                        nvRow.RepositoryID = row.Item("RepositoryID")
                        nvRow.Repository = row.Item("Repository")
                        nvRow.RepositoryTypeID = row.Item("RepositoryTypeID")
                        nvRow.RepositoryType = row.Item("RepositoryType")
                        If Not IsDBNull(row.Item("RepositoryGroupID")) Then
                            nvRow.RepositoryGroupID = row.Item("RepositoryGroupID")
                            nvRow.RepositoryGroup = row.Item("RepositoryGroup")
                        End If
                        ' The account columns are copied without a DBNull check, like the plate
                        ' and status columns that follow.
                        nvRow.AccountID = row.Item("AccountID")
                        nvRow.Account = row.Item("Account")
                        If Not IsDBNull(row.Item("SubTypeID")) Then
                            nvRow.SubTypeID = row.Item("SubTypeID")
                            nvRow.SubType = row.Item("SubType")
                        End If
                        nvRow.Plate = row.Item("Plate")
                        nvRow.Chassis = row.Item("Chassis")
                        nvRow.Number = row.Item("Number")
                        nvRow.ManufacturedYear = row.Item("ManufacturedYear")
                        nvRow.ModelYear = row.Item("ModelYear")
                        nvRow.Note = row.Item("Note")
                        nvRow.StatusID = row.Item("StatusID")
                        nvRow.Status = row.Item("Status")
                        If Not IsDBNull(row.Item("CountryID")) Then
                            nvRow.CountryID = row.Item("CountryID")
                            nvRow.Country = row.Item("Country")
                            nvRow.CountryCode = row.Item("CountryCode")
                        End If
                        If Not IsDBNull(row.Item("StateID")) Then
                            nvRow.StateID = row.Item("StateID")
                            nvRow.State = row.Item("State")
                            nvRow.StateCode = row.Item("StateCode")
                        End If
                        If Not IsDBNull(row.Item("CityID")) Then
                            nvRow.CityID = row.Item("CityID")
                            nvRow.City = row.Item("City")
                        End If
                        If Not IsDBNull(row.Item("DriverID")) Then
                            nvRow.DriverID = row.Item("DriverID")
                            nvRow.Driver = row.Item("Driver")
                        End If
                        If Not IsDBNull(row.Item("FuelID")) Then
                            nvRow.FuelID = row.Item("FuelID")
                            nvRow.Fuel = row.Item("Fuel")
                        End If
                        If Not IsDBNull(row.Item("ColorID")) Then
                            nvRow.ColorID = row.Item("ColorID")
                            nvRow.Color = row.Item("Color")
                        End If
                        If Not IsDBNull(row.Item("BrandID")) Then
                            nvRow.BrandID = row.Item("BrandID")
                            nvRow.Brand = row.Item("Brand")
                        End If
                        If Not IsDBNull(row.Item("ModelID")) Then
                            nvRow.ModelID = row.Item("ModelID")
                            nvRow.Model = row.Item("Model")
                        End If
                        If Not IsDBNull(row.Item("PlateTypeID")) Then
                            nvRow.PlateTypeID = row.Item("PlateTypeID")
                            nvRow.PlateType = row.Item("PlateType")
                        End If
                        ' Each mapped row is appended as it is built; an empty reply skips the
                        ' loop and returns an empty table.
                        tVehicle.Rows.Add(nvRow)

                    Next
                    Return tVehicle

                Case Tables.ErrorsReturn.DatabaseConnectionProblems

                    RaiseEvent ShowSystemPanel(RRetorno.Description & " " & "Reautenticando...")
                    ' The retry passes the original Integer AccountID, so the CStr conversion runs
                    ' again inside the recursive call.
                    If ReAuthenticate() Then
                        'Re-run
                        Return GetVehiclesByAccountID(AccountID)
                    End If

                Case Else
                    ' The message box is modal, so this branch returns Nothing only after the user
                    ' closes it.
                    MessageBox.Show("Erro#: " & RRetorno.ID.ToString + vbNewLine + "Descrição: " + RRetorno.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing

            End Select

        Catch ex As System.ServiceModel.FaultException
            ' As in the other functions, the fault, timeout and communication handlers call
            ' HandleConnection(True) and return Nothing.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As System.ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Returning Nothing from the general handler means callers see the same result for a
            ' mapping error as for a service failure.
            ModMain.ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

#End Region ' Métodos

End Class
