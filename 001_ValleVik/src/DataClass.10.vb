' Fetches vehicle records and the brand, colour and fuel lookup lists from the Helios web service
' and turns each reply into a typed DSHelios table. Every method runs the same sequence. It calls
' HandleConnection(False), makes the service call carrying SClass.SessionID, stamps LastMsg, then
' branches on ReturnInfo.ID: 0 delivers data, 10 triggers ReAuthenticate followed by a repeat of
' the same call, and any other code is shown to the user. Every failure path returns Nothing,
' while a successful reply with no usable rows returns an empty table, so callers can tell the two
' apart.
Imports ValleVik.HeliosWCF
Imports System.ServiceModel
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Environment
Imports System.ServiceModel.Description
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.XML

Partial Public Class DataClass

#Region "Global"


#End Region

#Region "Vehicles"

    ''' <summary>
    ''' Returns one VehicleRow for each row the service sends back for Plate, in the service's
    ''' order. Plate is passed on unchanged, so the service alone decides which vehicles match.
    ''' </summary>
    Public Function GetVehiclesByPlate(ByVal Plate As String) As DSHelios.VehicleDataTable
        Try
            'Verifica Status Conexão
            HandleConnection(False)

            ' ID 10 in the reply is the code this method treats as needing re-authentication.
            ' Service-level errors arrive as codes here, while transport problems arrive as
            ' exceptions.
            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsGetVehiclesByPlate(SClass.SessionID, Plate)
            ' LastMsg is stamped only when the call returns without throwing. It therefore records
            ' the time of the last reply from the service, including replies that carry an error
            ' code.
            LastMsg = Date.Now
            Select Case ri.ID
                Case 0

                    ' Only the first table of the returned DataSet is read; any further tables are
                    ' ignored.
                    Dim dt As DataTable = ri.DataSet.Tables(0)

                    'Preencher e retorna objeto
                    Dim oData As New DSHelios.VehicleDataTable

                    ' When the result table has no rows, the loop does not run and an empty
                    ' VehicleDataTable is returned rather than Nothing.
                    For Each dr As DataRow In dt.Rows
                        ' NewVehicleRow only creates a row with the table's schema. The row joins
                        ' the table at Rows.Add below, so dropping that call would silently lose
                        ' the vehicle.
                        Dim nr As DSHelios.VehicleRow = oData.NewVehicleRow()
                        'Já preenchidos
                        nr.RepositoryID = dr("RepositoryID")
                        nr.Repository = dr("Repository")
                        nr.RepositoryTypeID = dr("RepositoryTypeID")
                        nr.RepositoryType = dr("RepositoryType")
                        ' Optional groups are copied only when their ID is not DBNull, because
                        ' converting DBNull through a typed row property fails. In that case the
                        ' row keeps those columns unset. The name column is read only inside its
                        ' ID check, so an ID and its name are treated as present or absent
                        ' together.
                        If Not IsDBNull(dr("RepositoryGroupID")) Then
                            nr.RepositoryGroupID = dr("RepositoryGroupID")
                            nr.RepositoryGroup = dr("RepositoryGroup")
                        End If
                        nr.AccountID = dr("AccountID")
                        nr.Account = dr("Account")
                        If Not IsDBNull(dr("SubTypeID")) Then
                            nr.SubTypeID = dr("SubTypeID")
                            nr.SubType = dr("SubType")
                        End If
                        ' The columns from Plate to Status are copied without a DBNull check, so
                        ' the service must always fill them. A DBNull there throws, and the
                        ' generic handler below then returns Nothing rather than a partial table.
                        nr.Plate = dr("Plate")
                        nr.Chassis = dr("Chassis")
                        nr.Number = dr("Number")
                        nr.ManufacturedYear = dr("ManufacturedYear")
                        nr.ModelYear = dr("ModelYear")
                        nr.Note = dr("Note")
                        nr.StatusID = dr("StatusID")
                        nr.Status = dr("Status")
                        ' Country, state and city are checked independently, so a row can carry a
                        ' state without a country. CountryCode and StateCode are copied only
                        ' together with their IDs.
                        If Not IsDBNull(dr("CountryID")) Then
                            nr.CountryID = dr("CountryID")
                            nr.Country = dr("Country")
                            nr.CountryCode = dr("CountryCode")
                        End If
                        If Not IsDBNull(dr("StateID")) Then
                            nr.StateID = dr("StateID")
                            nr.State = dr("State")
                            nr.StateCode = dr("StateCode")
                        End If
                        If Not IsDBNull(dr("CityID")) Then
                            nr.CityID = dr("CityID")
                            nr.City = dr("City")
                        End If
                        If Not IsDBNull(dr("DriverID")) Then
                            nr.DriverID = dr("DriverID")
                            nr.Driver = dr("Driver")
                        End If
                        If Not IsDBNull(dr("FuelID")) Then
                            nr.FuelID = dr("FuelID")
                            nr.Fuel = dr("Fuel")
                        End If
                        If Not IsDBNull(dr("ColorID")) Then
                            nr.ColorID = dr("ColorID")
                            nr.Color = dr("Color")
                        End If
                        If Not IsDBNull(dr("BrandID")) Then
                            nr.BrandID = dr("BrandID")
                            nr.Brand = dr("Brand")
                        End If
                        If Not IsDBNull(dr("ModelID")) Then
                            nr.ModelID = dr("ModelID")
                            nr.Model = dr("Model")
                        End If
                        If Not IsDBNull(dr("PlateTypeID")) Then
                            nr.PlateTypeID = dr("PlateTypeID")
                            nr.PlateType = dr("PlateType")
                        End If

                        ' Each row is added inside the loop, which keeps the output in the same
                        ' order as the service rows.
                        oData.Rows.Add(nr)
                    Next

                    Return oData
                ' On code 10 the same request is made again only if ReAuthenticate reports
                ' success. The retry runs the whole method again, including its own connection
                ' check and error handling, and its result is passed straight back.
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    ' If ReAuthenticate returns False, this path has no Return, so the function
                    ' reaches its end and Visual Basic returns Nothing.
                    If ReAuthenticate() Then
                        Return GetVehiclesByPlate(Plate)
                    End If
                Case Else
                    ' Any other code is shown to the user with the server's number and
                    ' description, and the caller receives Nothing, the same as for a
                    ' communication failure.
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch exfault As FaultException
            'Falha ao carregar servico
            'Se retornar erro de conexão temos que destruir o service e tentar uma nova conexão
            HandleConnection(True)

            ' FaultException derives from CommunicationException, so its handler must stay ahead
            ' of the later one to remain reachable. After the channel reset the request is not
            ' repeated; the caller gets Nothing and must retry itself.
            Return Nothing
        Catch extime As TimeoutException
            'Reset the channel.
            HandleConnection(True)

            ' TimeoutException is not a CommunicationException, so it needs its own handler to
            ' reset the channel instead of falling through to the generic handler.
            Return Nothing
        Catch excomm As CommunicationException
            'Reset the channel.
            HandleConnection(True)

            Return Nothing
        Catch ex As Exception
            'Any other type of error - client side
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            ' This handler catches failures that are not WCF communication errors, such as a
            ' missing column or a DBNull in an unchecked column during the copy. In that case the
            ' connection is left as it is.
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Fetches the vehicle identified by RID and returns it as a one-row VehicleDataTable, using
    ''' the same field mapping as GetVehiclesByPlate.
    ''' </summary>
    Public Function GetVehicle(ByVal RID As Integer) As DSHelios.VehicleDataTable
        Try
            'Verifica Status Conexão
            HandleConnection(False)

            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsGetVehicle(SClass.SessionID, RID)
            LastMsg = Date.Now
            Select Case ri.ID
                Case 0

                    Dim dt As DataTable = ri.DataSet.Tables(0)
                    Dim dr As DataRow

                    'Preencher e retorna objeto
                    Dim oData As New DSHelios.VehicleDataTable

                    ' A row is built only when the service returns exactly one. Zero rows and
                    ' several rows both give an empty table; for example, a reply with 2 rows
                    ' yields Count 0.
                    If dt.Rows.Count = 1 Then
                        dr = dt.Rows(0)

                        Dim nr As DSHelios.VehicleRow = oData.NewVehicleRow()
                        'Já preenchidos
                        nr.RepositoryID = dr("RepositoryID")
                        nr.Repository = dr("Repository")
                        nr.RepositoryTypeID = dr("RepositoryTypeID")
                        nr.RepositoryType = dr("RepositoryType")
                        ' The DBNull handling here matches GetVehiclesByPlate. Any change to the
                        ' field mapping must be made in both methods to keep their rows identical.
                        If Not IsDBNull(dr("RepositoryGroupID")) Then
                            nr.RepositoryGroupID = dr("RepositoryGroupID")
                            nr.RepositoryGroup = dr("RepositoryGroup")
                        End If
                        nr.AccountID = dr("AccountID")
                        nr.Account = dr("Account")
                        If Not IsDBNull(dr("SubTypeID")) Then
                            nr.SubTypeID = dr("SubTypeID")
                            nr.SubType = dr("SubType")
                        End If
                        nr.Plate = dr("Plate")
                        nr.Chassis = dr("Chassis")
                        nr.Number = dr("Number")
                        nr.ManufacturedYear = dr("ManufacturedYear")
                        nr.ModelYear = dr("ModelYear")
                        nr.Note = dr("Note")
                        nr.StatusID = dr("StatusID")
                        nr.Status = dr("Status")
                        If Not IsDBNull(dr("CountryID")) Then
                            nr.CountryID = dr("CountryID")
                            nr.Country = dr("Country")
                            nr.CountryCode = dr("CountryCode")
                        End If
                        If Not IsDBNull(dr("StateID")) Then
                            nr.StateID = dr("StateID")
                            nr.State = dr("State")
                            nr.StateCode = dr("StateCode")
                        End If
                        If Not IsDBNull(dr("CityID")) Then
                            nr.CityID = dr("CityID")
                            nr.City = dr("City")
                        End If
                        If Not IsDBNull(dr("DriverID")) Then
                            nr.DriverID = dr("DriverID")
                            nr.Driver = dr("Driver")
                        End If
                        If Not IsDBNull(dr("FuelID")) Then
                            nr.FuelID = dr("FuelID")
                            nr.Fuel = dr("Fuel")
                        End If
                        If Not IsDBNull(dr("ColorID")) Then
                            nr.ColorID = dr("ColorID")
                            nr.Color = dr("Color")
                        End If
                        If Not IsDBNull(dr("BrandID")) Then
                            nr.BrandID = dr("BrandID")
                            nr.Brand = dr("Brand")
                        End If
                        If Not IsDBNull(dr("ModelID")) Then
                            nr.ModelID = dr("ModelID")
                            nr.Model = dr("Model")
                        End If
                        If Not IsDBNull(dr("PlateTypeID")) Then
                            nr.PlateTypeID = dr("PlateTypeID")
                            nr.PlateType = dr("PlateType")
                        End If

                        oData.Rows.Add(nr)
                    End If

                    ' The table is returned even when no row was added, so an empty result here
                    ' means the reply did not hold exactly one row.
                    Return oData
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' The retry reuses RID. If ReAuthenticate fails, the method ends without a
                        ' Return and yields Nothing.
                        Return GetVehicle(RID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch exfault As FaultException
            'Falha ao carregar servico
            'Se retornar erro de conexão temos que destruir o service e tentar uma nova conexão
            HandleConnection(True)

            Return Nothing
        Catch extime As TimeoutException
            'Reset the channel.
            HandleConnection(True)

            Return Nothing
        Catch excomm As CommunicationException
            'Reset the channel.
            HandleConnection(True)

            Return Nothing
        Catch ex As Exception
            'Any other type of error - client side
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            Return Nothing
        End Try
    End Function

#Region "Tabelas Auxiliares"

#Region "Marca"

    ''' <summary>
    ''' Loads the vehicle brand list for a combo box, copying each service row into a
    ''' VehicleBrandRow column by column.
    ''' </summary>
    Public Function GetVehiclesBrands() As DSHelios.VehicleBrandDataTable
        Try
            'Verifica Status Conexão
            HandleConnection(False)

            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsGetVehiclesBrands(SClass.SessionID)
            LastMsg = Date.Now
            Select Case ri.ID
                Case 0

                    Dim dt As DataTable = ri.DataSet.Tables(0)

                    'Carrega oData para pasar para o combo
                    Dim oData As New DSHelios.VehicleBrandDataTable

                    For Each dr As DataRow In dt.Rows
                        Dim nr As DSHelios.VehicleBrandRow = oData.NewVehicleBrandRow

                        ' Columns are matched by position, not by name: column x of the typed
                        ' table receives column x of the service table. With 2 typed columns and 3
                        ' service columns, the third service column is dropped. If the service
                        ' table has only 1 column, dr(1) throws and the generic handler takes
                        ' over.
                        For x As Integer = 0 To oData.Columns.Count - 1
                            nr(x) = dr(x)
                        Next

                        oData.Rows.Add(nr)
                    Next

                    ' A reply with no rows gives an empty brand table, which leaves the combo with
                    ' no items rather than signalling an error.
                    Return oData
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' The retry happens only after a successful re-authentication. Any failure
                        ' inside the repeated call is handled there and comes back as Nothing.
                        Return GetVehiclesBrands()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch exfault As FaultException
            'Falha ao carregar servico
            'Se retornar erro de conexão temos que destruir o service e tentar uma nova conexão
            HandleConnection(True)

            Return Nothing
        Catch extime As TimeoutException
            'Reset the channel.
            HandleConnection(True)

            Return Nothing
        Catch excomm As CommunicationException
            'Reset the channel.
            HandleConnection(True)

            Return Nothing
        Catch ex As Exception
            'Any other type of error - client side
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            Return Nothing
        End Try
    End Function

#End Region

#Region "Cor"

    ''' <summary>
    ''' Follows the same flow as GetVehiclesBrands for the colour list, filling a
    ''' VehicleColorDataTable.
    ''' </summary>
    Public Function GetVehiclesColors() As DSHelios.VehicleColorDataTable
        Try
            'Verifica Status Conexão
            HandleConnection(False)

            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsGetVehiclesColors(SClass.SessionID)
            LastMsg = Date.Now
            Select Case ri.ID
                Case 0

                    Dim dt As DataTable = ri.DataSet.Tables(0)

                    'Carrega oData para pasar para o combo
                    Dim oData As New DSHelios.VehicleColorDataTable

                    For Each dr As DataRow In dt.Rows
                        Dim nr As DSHelios.VehicleColorRow = oData.NewVehicleColorRow

                        ' The copy is positional, so the VehicleColor schema must follow the
                        ' service's column order. Otherwise values land in the wrong columns, or
                        ' the row rejects a value whose type does not match.
                        For x As Integer = 0 To oData.Columns.Count - 1
                            nr(x) = dr(x)
                        Next

                        oData.Rows.Add(nr)
                    Next

                    Return oData
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' As with brands, the colour list is requested again only after
                        ' ReAuthenticate succeeds.
                        Return GetVehiclesColors()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch exfault As FaultException
            'Falha ao carregar servico
            'Se retornar erro de conexão temos que destruir o service e tentar uma nova conexão
            HandleConnection(True)

            Return Nothing
        Catch extime As TimeoutException
            'Reset the channel.
            HandleConnection(True)

            Return Nothing
        Catch excomm As CommunicationException
            'Reset the channel.
            HandleConnection(True)

            Return Nothing
        Catch ex As Exception
            'Any other type of error - client side
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            Return Nothing
        End Try
    End Function

#End Region

#Region "Combustivel"

    ''' <summary>
    ''' Follows the same flow as the brand and colour loaders, producing a VehicleFuelDataTable.
    ''' </summary>
    Public Function GetVehiclesFuels() As DSHelios.VehicleFuelDataTable
        Try
            'Verifica Status Conexão
            HandleConnection(False)

            Dim ri As HeliosWCF.ReturnInfo = HWS.hwsGetVehiclesFuels(SClass.SessionID)
            LastMsg = Date.Now
            Select Case ri.ID
                Case 0

                    Dim dt As DataTable = ri.DataSet.Tables(0)

                    'Carrega oData para pasar para o combo
                    Dim oData As New DSHelios.VehicleFuelDataTable

                    For Each dr As DataRow In dt.Rows
                        Dim nr As DSHelios.VehicleFuelRow = oData.NewVehicleFuelRow

                        ' The loop bound comes from the typed table, so any column added to
                        ' VehicleFuel must also be supplied by the service at the same position.
                        For x As Integer = 0 To oData.Columns.Count - 1
                            nr(x) = dr(x)
                        Next

                        oData.Rows.Add(nr)
                    Next

                    Return oData
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetVehiclesFuels()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select

        Catch exfault As FaultException
            'Falha ao carregar servico
            'Se retornar erro de conexão temos que destruir o service e tentar uma nova conexão
            HandleConnection(True)

            Return Nothing
        Catch extime As TimeoutException
            'Reset the channel.
            HandleConnection(True)

            Return Nothing
        Catch excomm As CommunicationException
            'Reset the channel.
            HandleConnection(True)

            Return Nothing
        Catch ex As Exception
            'Any other type of error - client side
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            ' As in the other loaders, an index or type error from the positional copy ends here.
            ' The partly filled table is discarded and the caller receives Nothing.
            Return Nothing
        End Try
    End Function

#End Region

#End Region

#End Region

End Class
