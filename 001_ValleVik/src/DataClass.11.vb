' Wraps the vehicle operations of the remote HWS service: reading models by brand, plate types,
' statuses and types by repository type, creating vehicles, brands and models, and updating a
' vehicle. Each method first calls HandleConnection, calls the matching HWS operation with
' SClass.SessionID, stamps LastMsg, and then branches on ReturnInfo.ID. Code 0 means success. Code
' 10 raises ShowSystemPanel and, if ReAuthenticate returns True, runs the same method again with
' the same arguments. Any other code shows a warning box. Lookups copy the first returned table
' into a typed DSHelios table by column position, creators return a NewItemStruct, and the updater
' returns a Boolean. Failures come back as Nothing, False or -1 ids rather than as thrown
' exceptions.
Imports ValleVik.My.Resources

Partial Public Class DataClass

#Region "Vehicle"

    ''' <summary>
    ''' Returns the models of one brand as a typed table, passing BrandID to the service unchanged.
    ''' Every failure path returns Nothing, including a re-authentication that fails, so callers
    ''' must check for Nothing before binding the result.
    ''' </summary>
    Function GetVehiclesModels(ByVal BrandID As Integer) As DSHelios.VehicleModelDataTable

        Try
            ' Called before every service call in this file. The WCF exception handlers below call
            ' it again with True.
            HandleConnection()

            Dim RI As HeliosWCF.ReturnInfo = HWS.hwsGetVehiclesModels(SClass.SessionID, BrandID)
            ' LastMsg is stamped as soon as the call returns, whatever the result code. An
            ' exception thrown by the call leaves it unchanged.
            LastMsg = Date.Now

            Dim DT As DataTable

            Select Case RI.ID

                Case 0
                    ' Only the first table of the returned DataSet is read, and any further tables
                    ' are ignored.
                    DT = RI.DataSet.Tables(0)

                    Dim DTDS As New DSHelios.VehicleModelDataTable
                    Dim DRDS As DSHelios.VehicleModelRow
                    ' An empty result table gives an empty typed table, not Nothing, so a brand
                    ' with no models can be told apart from a failure.
                    For Each DR As DataRow In DT.Rows
                        DRDS = DTDS.NewVehicleModelRow
                        ' Columns are matched by position, not by name. With a typed table of
                        ' three columns, DR(0), DR(1) and DR(2) go into columns 0 to 2. Extra
                        ' service columns are dropped. A service table with fewer columns makes
                        ' DR(Index) throw, and the general catch then returns Nothing.
                        For Index As Integer = 0 To DTDS.Columns.Count - 1
                            DRDS(Index) = DR(Index)
                        Next
                        DTDS.Rows.Add(DRDS)
                    Next

                    Return DTDS

                Case 10
                    ' The panel text is the service's own description with " Reautenticando..."
                    ' appended.
                    RaiseEvent ShowSystemPanel(RI.Description + " Reautenticando...")
                    ' After a successful re-authentication the method calls itself recursively, so
                    ' the retry reads SClass.SessionID again. If ReAuthenticate returns False,
                    ' control leaves the Select without a Return, and the function ends returning
                    ' Nothing.
                    If ReAuthenticate() Then Return GetVehiclesModels(BrandID)

                Case Else
                    ' Any code other than 0 or 10 is shown in a modal box with its number and
                    ' description, and the caller gets Nothing.
                    MessageBox.Show("Erro#: " + RI.ID.ToString + vbNewLine + "Descrição: " + RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch fex As ServiceModel.FaultException
            ' FaultException derives from CommunicationException, so it must be caught first, or
            ' this handler could never run. These WCF failures call HandleConnection(True) and
            ' return Nothing without showing a message.
            HandleConnection(True)
            Return Nothing
        Catch tex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch cex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Every other exception, including row-copy errors from the loop above, goes to
            ' ShowErrorWindow with its message and full text. HandleConnection is not called on
            ' this path.
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' The plate types take no filter, only the session. The result codes, the positional copy and
    ''' the Nothing-on-failure rule are the same as in GetVehiclesModels.
    ''' </summary>
    Function GetVehiclesPlatesTypes() As DSHelios.VehiclePlateTypeDataTable

        Try
            HandleConnection()

            Dim RI As HeliosWCF.ReturnInfo = HWS.hwsGetVehiclesPlatesTypes(SClass.SessionID)
            LastMsg = Date.Now

            Dim DT As DataTable

            Select Case RI.ID

                Case 0
                    DT = RI.DataSet.Tables(0)

                    Dim DTDS As New DSHelios.VehiclePlateTypeDataTable
                    Dim DRDS As DSHelios.VehiclePlateTypeRow
                    For Each DR As DataRow In DT.Rows
                        DRDS = DTDS.NewVehiclePlateTypeRow
                        For Index As Integer = 0 To DTDS.Columns.Count - 1
                            DRDS(Index) = DR(Index)
                        Next
                        DTDS.Rows.Add(DRDS)
                    Next

                    Return DTDS

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description + " Reautenticando...")
                    ' If ReAuthenticate returns False, control falls out of the Select and the
                    ' method returns Nothing.
                    If ReAuthenticate() Then Return GetVehiclesPlatesTypes()

                Case Else
                    MessageBox.Show("Erro#: " + RI.ID.ToString + vbNewLine + "Descrição: " + RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch fex As ServiceModel.FaultException
            HandleConnection(True)
            Return Nothing
        Catch tex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch cex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Reads the vehicle statuses with no filter. An empty table comes back as an empty typed
    ''' table, and failures come back as Nothing.
    ''' </summary>
    Function GetVehiclesStatus() As DSHelios.VehicleStatusDataTable

        Try
            HandleConnection()

            Dim RI As HeliosWCF.ReturnInfo = HWS.hwsGetVehiclesStatus(SClass.SessionID)
            LastMsg = Date.Now

            Dim DT As DataTable

            Select Case RI.ID

                Case 0
                    DT = RI.DataSet.Tables(0)

                    Dim DTDS As New DSHelios.VehicleStatusDataTable
                    Dim DRDS As DSHelios.VehicleStatusRow
                    For Each DR As DataRow In DT.Rows
                        DRDS = DTDS.NewVehicleStatusRow
                        ' The copy is positional, as in the other lookups, so the service column
                        ' order must match the typed VehicleStatus table.
                        For Index As Integer = 0 To DTDS.Columns.Count - 1
                            DRDS(Index) = DR(Index)
                        Next
                        DTDS.Rows.Add(DRDS)
                    Next

                    Return DTDS

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description + " Reautenticando...")
                    ' A retry after re-authentication repeats the call unchanged, and a refusal
                    ' falls through to Nothing.
                    If ReAuthenticate() Then Return GetVehiclesStatus()

                Case Else
                    MessageBox.Show("Erro#: " + RI.ID.ToString + vbNewLine + "Descrição: " + RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch fex As ServiceModel.FaultException
            HandleConnection(True)
            Return Nothing
        Catch tex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch cex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' RepositoryTypeID is passed through to the service as the only filter besides the session.
    ''' </summary>
    Function GetVehiclesTypes(ByVal RepositoryTypeID As Integer) As DSHelios.VehicleTypeDataTable

        Try
            HandleConnection()

            Dim RI As HeliosWCF.ReturnInfo = HWS.hwsGetVehiclesTypes(SClass.SessionID, RepositoryTypeID)
            LastMsg = Date.Now

            Dim DT As DataTable

            Select Case RI.ID

                Case 0

                    DT = RI.DataSet.Tables(0)

                    Dim DTDS As New DSHelios.VehicleTypeDataTable
                    Dim DRDS As DSHelios.VehicleTypeRow
                    For Each DR As DataRow In DT.Rows
                        DRDS = DTDS.NewVehicleTypeRow
                        For Index As Integer = 0 To DTDS.Columns.Count - 1
                            ' The copy is by index. A service value that cannot be converted to
                            ' the typed column's type throws, and the general catch handles it.
                            DRDS(Index) = DR(Index)
                        Next
                        DTDS.Rows.Add(DRDS)
                    Next

                    Return DTDS

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description + " Reautenticando...")
                    ' The same RepositoryTypeID is reused on the retry.
                    If ReAuthenticate() Then Return GetVehiclesTypes(RepositoryTypeID)

                Case Else
                    MessageBox.Show("Erro#: " + RI.ID.ToString + vbNewLine + "Descrição: " + RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch fex As ServiceModel.FaultException
            HandleConnection(True)
            Return Nothing
        Catch tex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch cex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Creates a vehicle and returns a NewItemStruct. ErrID 0 with NewID read from the RID column
    ''' means success, and ErrID and NewID both -1 mean failure. The mixed Integer and String
    ''' arguments are passed to hwsNewVehicle_ in exactly this order.
    ''' </summary>
    Function NewVehicle(ByVal VehicleID As String, ByVal TypeID As Integer, ByVal AccountID As Integer, ByVal GroupID As Integer, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As Integer, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String) As NewItemStruct

        ' Every path below that does not recurse sets both fields before returning.
        Dim NewItemInfo As NewItemStruct

        Try
            HandleConnection()

            Dim RI As HeliosWCF.ReturnInfo = HWS.hwsNewVehicle_(SClass.SessionID, VehicleID, TypeID, AccountID, GroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID)
            LastMsg = Date.Now

            Dim DT As DataTable

            Select Case RI.ID

                Case 0
                    DT = RI.DataSet.Tables(0)

                    ' ErrID takes RI.ID, which is 0 on this branch.
                    NewItemInfo.ErrID = RI.ID
                    ' The new id is taken from the RID column of the first row. An empty table
                    ' makes Rows(0) throw, and the general catch turns that into -1/-1 after
                    ' showing the error window.
                    NewItemInfo.NewID = DT.Rows(0).Item("RID")
                    Return NewItemInfo

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description + " Reautenticando...")
                    ' Unlike the lookups, a refused re-authentication does not fall out of the
                    ' Select. The next lines return -1/-1 explicitly.
                    If ReAuthenticate() Then Return NewVehicle(VehicleID, TypeID, AccountID, GroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID)
                    NewItemInfo.ErrID = -1
                    NewItemInfo.NewID = -1
                    Return NewItemInfo

                Case Else
                    ' After the box is closed, the caller gets -1/-1, the same as for exceptions.
                    MessageBox.Show("Erro#: " + RI.ID.ToString + vbNewLine + "Descrição: " + RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    NewItemInfo.ErrID = -1
                    NewItemInfo.NewID = -1
                    Return NewItemInfo
            End Select

        Catch fex As ServiceModel.FaultException
            ' Unlike the lookup methods, the WCF failures here are first shown in the error window
            ' and only then passed to HandleConnection(True).
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, fex.Message, fex.ToString)
            HandleConnection(True)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        Catch tex As TimeoutException
            ' Timeouts are reported the same way, then the -1 pair is returned.
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, tex.Message, tex.ToString)
            HandleConnection(True)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        Catch cex As ServiceModel.CommunicationException
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, cex.Message, cex.ToString)
            HandleConnection(True)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        Catch ex As Exception
            ' The general catch shows the error but does not call HandleConnection.
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        End Try

    End Function

    ''' <summary>
    ''' Adds a brand by name and returns its new id from the BrandID column. It follows the same
    ''' NewItemStruct convention as NewVehicle.
    ''' </summary>
    Function NewVehicleBrand(ByVal Brand As String) As NewItemStruct

        Dim NewItemInfo As NewItemStruct

        Try
            HandleConnection()

            Dim RI As HeliosWCF.ReturnInfo = HWS.hwsNewVehicleBrand(SClass.SessionID, Brand)
            LastMsg = Date.Now

            Dim DT As DataTable

            Select Case RI.ID

                Case 0
                    DT = RI.DataSet.Tables(0)

                    NewItemInfo.ErrID = RI.ID
                    ' If no row is returned, Rows(0) throws, and the general catch yields -1/-1.
                    NewItemInfo.NewID = DT.Rows(0).Item("BrandID")
                    Return NewItemInfo

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description + " Reautenticando...")
                    ' The retry resends the same brand name.
                    If ReAuthenticate() Then Return NewVehicleBrand(Brand)
                    NewItemInfo.ErrID = -1
                    NewItemInfo.NewID = -1
                    Return NewItemInfo

                Case Else
                    MessageBox.Show("Erro#: " + RI.ID.ToString + vbNewLine + "Descrição: " + RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    NewItemInfo.ErrID = -1
                    NewItemInfo.NewID = -1
                    Return NewItemInfo
            End Select

        Catch fex As ServiceModel.FaultException
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, fex.Message, fex.ToString)
            HandleConnection(True)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        Catch tex As TimeoutException
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, tex.Message, tex.ToString)
            HandleConnection(True)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        Catch cex As ServiceModel.CommunicationException
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, cex.Message, cex.ToString)
            HandleConnection(True)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        End Try

    End Function

    ''' <summary>
    ''' Adds a model under BrandID and returns the new id from the ModelID column. The struct
    ''' convention is the same as for the other creators.
    ''' </summary>
    Function NewVehicleModel(ByVal BrandID As Integer, ByVal Model As String) As NewItemStruct

        Dim NewItemInfo As NewItemStruct

        Try
            HandleConnection()

            Dim RI As HeliosWCF.ReturnInfo = HWS.hwsNewVehicleModel(SClass.SessionID, BrandID, Model)
            LastMsg = Date.Now

            Dim DT As DataTable

            Select Case RI.ID

                Case 0
                    DT = RI.DataSet.Tables(0)

                    NewItemInfo.ErrID = RI.ID
                    ' The same first-row rule applies: no row means an exception, which becomes
                    ' -1/-1.
                    NewItemInfo.NewID = DT.Rows(0).Item("ModelID")
                    Return NewItemInfo

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description + " Reautenticando...")
                    ' BrandID and Model are resent unchanged after re-authentication.
                    If ReAuthenticate() Then Return NewVehicleModel(BrandID, Model)
                    NewItemInfo.ErrID = -1
                    NewItemInfo.NewID = -1
                    Return NewItemInfo

                Case Else
                    MessageBox.Show("Erro#: " + RI.ID.ToString + vbNewLine + "Descrição: " + RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    NewItemInfo.ErrID = -1
                    NewItemInfo.NewID = -1
                    Return NewItemInfo
            End Select

        Catch fex As ServiceModel.FaultException
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, fex.Message, fex.ToString)
            HandleConnection(True)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        Catch tex As TimeoutException
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, tex.Message, tex.ToString)
            HandleConnection(True)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        Catch cex As ServiceModel.CommunicationException
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, cex.Message, cex.ToString)
            HandleConnection(True)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)

            NewItemInfo.ErrID = -1
            NewItemInfo.NewID = -1

            Return NewItemInfo
        End Try

    End Function

    ''' <summary>
    ''' Updates the vehicle identified by RID with the same fields as NewVehicle. It returns True
    ''' only for result code 0, and no data is read back from the reply.
    ''' </summary>
    Function SetVehicle(ByVal RID As Integer, ByVal VehicleID As String, ByVal TypeID As Integer, ByVal AccountID As Integer, ByVal GroupID As Integer, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As Integer, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String) As Boolean
        Try
            HandleConnection()


            ' The argument order must match hwsSetVehicle_, with RID placed right after the
            ' session.
            Dim RI As HeliosWCF.ReturnInfo = HWS.hwsSetVehicle_(SClass.SessionID, RID, VehicleID, TypeID, AccountID, GroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID)
            LastMsg = Date.Now

            Select Case RI.ID

                Case 0
                    Return True

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description + " Reautenticando...")
                    ' If ReAuthenticate returns False, control leaves the Select and the function
                    ' returns False, the Boolean default.
                    If ReAuthenticate() Then Return SetVehicle(RID, VehicleID, TypeID, AccountID, GroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID)

                Case Else
                    ' Unexpected codes are shown to the user, and the update is reported as not
                    ' done.
                    MessageBox.Show("Erro#: " + RI.ID.ToString + vbNewLine + "Descrição: " + RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch fex As ServiceModel.FaultException
            ' CommunicationException is caught here before TimeoutException. Their relative order
            ' does not matter because TimeoutException is not a CommunicationException, but
            ' FaultException has to stay ahead of CommunicationException.
            HandleConnection(True)
            Return False
        Catch cex As ServiceModel.CommunicationException
            HandleConnection(True)
            Return False
        Catch tex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Any other exception is shown in the error window and reported as False.
            ' HandleConnection is not called.
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

#End Region

End Class
