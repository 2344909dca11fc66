' Client-side wrappers for remote service calls that save vehicle brands and models, delete
' vehicles, brands and models, and fetch driver records and driver statuses. Every method follows
' the same protocol. It calls HandleConnection, sends the request with SClass.SessionID through
' HWS, and stamps LastMsg. It then branches on ReturnInfo.ID: 0 is success, 10 triggers
' re-authentication and a retry of the same call, and any other code is shown to the user.
' Failures return False or Nothing instead of throwing. Read methods copy the service's untyped
' first table into a fresh DSHelios typed table that the caller receives.
Imports System.ServiceModel
Imports Helios.Modules
Imports ValleVik.HeliosWCF.HeliosServiceClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports System.Math
Imports System.Net.Mail
Imports ValleVik.ModAppSettings
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository


Partial Public Class DataClass

    ''' <summary>
    ''' Saves a brand name under BrandID on the service and returns True only when the service
    ''' answers with code 0. Callers get False for both service errors and transport failures, so
    ''' they cannot tell the two apart from the result.
    ''' </summary>
    Public Function SetVehicleBrand(ByVal BrandID As Integer, ByVal Brand As String) As Boolean
        Try
            ' Runs before every request so the HWS client is ready to use. The catch blocks below
            ' call it again with True after a transport failure.
            HandleConnection()
            Dim RetInfo As HeliosWCF.ReturnInfo = HWS.hwsSetVehicleBrand(SClass.SessionID, BrandID, Brand)
            ' Records the time of the last completed round trip. It is set whatever code came
            ' back, but not when the call throws, because the exception skips this line.
            LastMsg = Date.Now
            Select Case RetInfo.ID
                Case 0
                    Return True
                ' Code 10 is handled as an expired or invalid session. The service's description
                ' is shown on the system panel with a re-authentication notice. If ReAuthenticate
                ' returns False, control leaves the Select without a Return, so the function ends
                ' with its default value of False.
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' Retries with the same arguments, which now use the SessionID refreshed
                        ' by ReAuthenticate. The retry's own result, including another code 10, is
                        ' handled by the same logic.
                        Return SetVehicleBrand(BrandID, Brand)
                    End If
                ' Any other nonzero code is shown in a modal box with the code and the service's
                ' description, then reported as failure. For example, a code of 3 displays "Erro#:
                ' 3" followed by the description.
                Case Else
                    MessageBox.Show("Erro#: " & RetInfo.ID.ToString & vbNewLine & "Descrição: " & RetInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As FaultException
            ' FaultException derives from CommunicationException in WCF, so it must be caught
            ' first. If the order were reversed, this block would be unreachable. All three
            ' transport failures only reset the connection and report failure, with no message to
            ' the user.
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Anything else, such as an error from the proxy itself, is shown in the application's
            ' error window with the message and full stack text, and the call reports failure.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a model name under ModelID within brand BrandID. The result and error handling match
    ''' SetVehicleBrand: True only on code 0.
    ''' </summary>
    Public Function SetVehicleModel(ByVal BrandID As Integer, ByVal ModelID As Integer, ByVal Model As String) As Boolean

        Try
            HandleConnection()
            Dim RetInfo As HeliosWCF.ReturnInfo = HWS.hwsSetVehicleModel(SClass.SessionID, BrandID, ModelID, Model)
            LastMsg = Date.Now
            Select Case RetInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' The retry passes all three original arguments unchanged.
                        Return SetVehicleModel(BrandID, ModelID, Model)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RetInfo.ID.ToString & vbNewLine & "Descrição: " & RetInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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

    ''' <summary>
    ''' Asks the service to delete the vehicle identified by RID. True means the service accepted
    ''' the deletion with code 0. Any other result, or a failed re-authentication, gives False.
    ''' </summary>
    Public Function DelVehicle(ByVal RID As Integer) As Boolean
        Try
            HandleConnection()
            Dim RetInfo As HeliosWCF.ReturnInfo = HWS.hwsDelVehicle(SClass.SessionID, RID)
            LastMsg = Date.Now
            Select Case RetInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelVehicle(RID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RetInfo.ID.ToString & vbNewLine & "Descrição: " & RetInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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

    ''' <summary>
    ''' Deletes a vehicle brand by BrandID. Whether the service refuses while the brand still has
    ''' models is decided on the service side and arrives here as a nonzero code.
    ''' </summary>
    Public Function DelVehicleBrand(ByVal BrandID As Integer) As Boolean
        Try
            HandleConnection()
            Dim RetInfo As HeliosWCF.ReturnInfo = HWS.hwsDelVehicleBrand(SClass.SessionID, BrandID)
            LastMsg = Date.Now
            Select Case RetInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelVehicleBrand(BrandID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RetInfo.ID.ToString & vbNewLine & "Descrição: " & RetInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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

    ''' <summary>
    ''' Deletes one model, identified by both BrandID and ModelID. Both values are sent because a
    ''' model is addressed within its brand.
    ''' </summary>
    Public Function DelVehicleModel(ByVal BrandID As Integer, ByVal ModelID As Integer) As Boolean
        Try
            HandleConnection()
            Dim RetInfo As HeliosWCF.ReturnInfo = HWS.hwsDelVehicleModel(SClass.SessionID, BrandID, ModelID)
            LastMsg = Date.Now
            Select Case RetInfo.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelVehicleModel(BrandID, ModelID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RetInfo.ID.ToString & vbNewLine & "Descrição: " & RetInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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

    ''' <summary>
    ''' Returns every driver as a new DSHelios.DriverDataTable. The result is Nothing on any service
    ''' error or exception. If re-authentication fails, the function falls out of the Select and
    ''' also yields Nothing.
    ''' </summary>
    Public Function GetDrivers() As DSHelios.DriverDataTable
        Try
            HandleConnection()
            Dim RetInfo As HeliosWCF.ReturnInfo = HWS.hwsGetDrivers(SClass.SessionID)
            LastMsg = Date.Now
            Select Case RetInfo.ID
                Case 0
                    ' Only the first table of the returned DataSet is read. If it is missing, or a
                    ' column named below is absent, the exception is caught by the generic handler
                    ' and the method returns Nothing.
                    Dim dt As DataTable = RetInfo.DataSet.Tables(0)
                    Dim Drivers As New DSHelios.DriverDataTable
                    Dim DriverRow As DSHelios.DriverRow
                    For Each dr As DataRow In dt.Rows
                        DriverRow = Drivers.NewDriverRow
                        DriverRow.DriverID = dr("DriverID")
                        DriverRow.Driver = dr("Driver")
                        DriverRow.Address = dr("Address")
                        DriverRow.Region = dr("Region")
                        DriverRow.ZIP = dr("ZIP")
                        DriverRow.Phone = dr("Phone")
                        DriverRow.EMail = dr("EMail")
                        DriverRow.Identification1 = dr("Identification1")
                        DriverRow.Identification2 = dr("Identification2")
                        DriverRow.Identification3 = dr("Identification3")
                        DriverRow.DriverLicense1 = dr("DriverLicense1")
                        DriverRow.DriverLicense2 = dr("DriverLicense2")
                        DriverRow.Category = dr("Category")
                        ' Only Expires and BirthDate are checked for DBNull before copying. When
                        ' null, they are left unset in the typed row instead of being assigned.
                        ' The other plain columns are copied straight across.
                        If Not IsDBNull(dr("Expires")) Then
                            DriverRow.Expires = dr("Expires")
                        End If
                        If Not IsDBNull(dr("BirthDate")) Then
                            DriverRow.BirthDate = dr("BirthDate")
                        End If
                        DriverRow.Note = dr("Note")
                        DriverRow.IButton = dr("IButton")
                        DriverRow.StatusID = dr("StatusID")
                        DriverRow.Status = dr("Status")

                        ' The ID column acts as a guard for its whole group. When CountryID is
                        ' null, Country and CountryCode are not read at all and stay unset. The
                        ' State and City groups below follow the same rule, so a driver with a
                        ' country but no state keeps only the country fields.
                        If Not IsDBNull(dr("CountryID")) Then
                            DriverRow.CountryID = dr("CountryID")
                            DriverRow.Country = dr("Country")
                            DriverRow.CountryCode = dr("CountryCode")
                        End If
                        If Not IsDBNull(dr("StateID")) Then
                            DriverRow.StateID = dr("StateID")
                            DriverRow.State = dr("State")
                            DriverRow.StateCode = dr("StateCode")
                        End If
                        If Not IsDBNull(dr("CityID")) Then
                            DriverRow.CityID = dr("CityID")
                            DriverRow.City = dr("City")
                        End If
                        ' Each copied row is added to the detached typed table, which is created
                        ' fresh on every call.
                        Drivers.Rows.Add(DriverRow)
                    Next
                    Return Drivers

                ' A successful retry returns the retry's table. A failed ReAuthenticate leaves the
                ' function with Nothing.
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetDrivers()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RetInfo.ID.ToString & vbNewLine & "Descrição: " & RetInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Nothing
            End Select
        Catch ex As FaultException
            ' TimeoutException is listed before CommunicationException here. The order is harmless
            ' because the two are unrelated types and share the same handling. FaultException must
            ' still stay ahead of CommunicationException.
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
    ''' Fetches the list of driver statuses as StatusID and Status pairs, copied into a
    ''' DriversStatusDataTable. The same Nothing-on-failure rules as GetDrivers apply.
    ''' </summary>
    Public Function GetDriversStatus() As DSHelios.DriversStatusDataTable
        Try
            HandleConnection()
            Dim RetInfo As HeliosWCF.ReturnInfo = HWS.hwsGetDriversStatus(SClass.SessionID)
            LastMsg = Date.Now
            Select Case RetInfo.ID
                Case 0
                    Dim dt As DataTable = RetInfo.DataSet.Tables(0)
                    Dim Drivers As New DSHelios.DriversStatusDataTable
                    Dim DriverRow As DSHelios.DriversStatusRow
                    For Each dr As DataRow In dt.Rows
                        DriverRow = Drivers.NewDriversStatusRow
                        DriverRow.StatusID = dr("StatusID")
                        DriverRow.Status = dr("Status")
                        Drivers.Rows.Add(DriverRow)
                    Next
                    Return Drivers

                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetDriversStatus()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RetInfo.ID.ToString & vbNewLine & "Descrição: " & RetInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Fetches one driver by DriverID and copies it using the same column rules as GetDrivers. It
    ''' returns a DriverDataTable rather than a single row.
    ''' </summary>
    Public Function GetDriver(DriverID As Integer) As DSHelios.DriverDataTable
        Try
            HandleConnection()
            Dim RetInfo As HeliosWCF.ReturnInfo = HWS.hwsGetDriver(SClass.SessionID, DriverID)
            LastMsg = Date.Now
            Select Case RetInfo.ID
                Case 0
                    Dim dt As DataTable = RetInfo.DataSet.Tables(0)
                    Dim dr As DataRow
                    Dim Drivers As New DSHelios.DriverDataTable
                    Dim DriverRow As DSHelios.DriverRow
                    ' The row is copied only when the service returns exactly one row. With 0
                    ' rows, or with 2 or more, the method returns an empty table rather than
                    ' Nothing. Callers should check Rows.Count to detect a missing driver, and
                    ' treat Nothing as an error.
                    If dt.Rows.Count = 1 Then
                        dr = dt.Rows(0)
                        DriverRow = Drivers.NewDriverRow
                        DriverRow.DriverID = dr("DriverID")
                        DriverRow.Driver = dr("Driver")
                        DriverRow.Address = dr("Address")
                        DriverRow.Region = dr("Region")
                        DriverRow.ZIP = dr("ZIP")
                        DriverRow.Phone = dr("Phone")
                        DriverRow.EMail = dr("EMail")
                        DriverRow.Identification1 = dr("Identification1")
                        DriverRow.Identification2 = dr("Identification2")
                        DriverRow.Identification3 = dr("Identification3")
                        DriverRow.DriverLicense1 = dr("DriverLicense1")
                        DriverRow.DriverLicense2 = dr("DriverLicense2")
                        DriverRow.Category = dr("Category")
                        If Not IsDBNull(dr("Expires")) Then
                            DriverRow.Expires = dr("Expires")
                        End If
                        If Not IsDBNull(dr("BirthDate")) Then
                            DriverRow.BirthDate = dr("BirthDate")
                        End If
                        DriverRow.Note = dr("Note")
                        DriverRow.IButton = dr("IButton")
                        DriverRow.StatusID = dr("StatusID")
                        DriverRow.Status = dr("Status")

                        If Not IsDBNull(dr("CountryID")) Then
                            DriverRow.CountryID = dr("CountryID")
                            DriverRow.Country = dr("Country")
                            DriverRow.CountryCode = dr("CountryCode")
                        End If
                        If Not IsDBNull(dr("StateID")) Then
                            DriverRow.StateID = dr("StateID")
                            DriverRow.State = dr("State")
                            DriverRow.StateCode = dr("StateCode")
                        End If
                        If Not IsDBNull(dr("CityID")) Then
                            DriverRow.CityID = dr("CityID")
                            DriverRow.City = dr("City")
                        End If
                        Drivers.Rows.Add(DriverRow)
                    End If
                    ' The table is returned whether it holds one row or none.
                    Return Drivers
                Case 10
                    RaiseEvent ShowSystemPanel(RetInfo.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' The retry reuses the same DriverID after the session has been refreshed.
                        Return GetDriver(DriverID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & RetInfo.ID.ToString & vbNewLine & "Descrição: " & RetInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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


End Class
