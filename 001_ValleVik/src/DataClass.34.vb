' Wraps calls to a remote service client (HWS), each tagged with the current SClass.SessionID, and
' turns the replies into typed-dataset tables or success flags. Every public function follows the
' same path: HandleConnection(False) before the request, then LastMsg is stamped with the local
' time once a reply arrives, then the code branches on the reply code RI.ID. On code 0 a query
' copies the rows of RI.DataSet.Tables(0) column by column into a DSHelios typed table. On code 10
' it raises ShowSystemPanel, calls ReAuthenticate and, if that returns True, repeats the same call
' with the same arguments. Any other code is shown in a message box; WCF communication errors go
' to HandleConnection(True) and any other exception goes to ShowErrorWindow, and in each of these
' cases the function returns Nothing or False.
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.ServiceModel

Imports System.Threading
Imports DevExpress.XtraEditors
Imports ValleVik.BaseControl
Imports ValleVik.CommonFunctions

Partial Public Class DataClass


    ''' <summary>
    ''' Builds the km report from the service result. Nullable columns are copied only when they
    ''' hold a value, so a row without e.g. Odometer keeps that column as DBNull in the typed table
    ''' instead of throwing.
    ''' </summary>
    Public Function GetKmReport() As DSHelios.KmReportDataTable

        Try

            ' False is passed here and True in the connection-error handlers below; the same pair
            ' surrounds every request in this class.
            Me.HandleConnection(False)
            Dim RI = Me.HWS.hwsGetKmReport(SClass.SessionID)

            ' Stamped only after the service has replied, so a call that throws leaves LastMsg at
            ' the time of the previous reply.
            Me.LastMsg = Date.Now

            ' 0 means success, 10 triggers re-authentication, and any other code is treated as a
            ' service-side error whose description is shown to the user.
            Select Case RI.ID

                Case 0
                    Dim DT = RI.DataSet.Tables(0)
                    Dim NewDT As New DSHelios.KmReportDataTable

                    ' The columns read here without an IsDBNull check (RepositoryID through
                    ' Account) must be filled by the service. A DBNull in one of them fails the
                    ' typed property assignment and ends in the general Exception handler, so the
                    ' caller receives Nothing rather than a partial table.
                    For Each DR As DataRow In DT.Rows

                        Dim NewRow = NewDT.NewKmReportRow

                        ' Selected does not come from the service result; it is set to False for
                        ' each row so the column starts out defined.
                        NewRow.Selected = False

                        NewRow.RepositoryID = DR("RepositoryID")
                        NewRow.Repository = DR("Repository")
                        NewRow.Plate = DR("Plate")
                        
                        NewRow.RepositoryTypeID = DR("RepositoryTypeID")
                        NewRow.RepositoryType = DR("RepositoryType")

                        NewRow.AccountID = DR("AccountID")
                        NewRow.Account = DR("Account")

                        ' Each status is copied on its own, so a row can carry e.g. GSMStatus
                        ' while SATStatus and GPSStatus stay null.
                        If Not IsDBNull(DR("GSMStatus")) Then NewRow.GSMStatus = DR("GSMStatus")
                        If Not IsDBNull(DR("SATStatus")) Then NewRow.SATStatus = DR("SATStatus")
                        If Not IsDBNull(DR("GPSStatus")) Then NewRow.GPSStatus = DR("GPSStatus")

                        If Not IsDBNull(DR("GPSDate")) Then NewRow.GPSDate = DR("GPSDate")

                        If Not IsDBNull(DR("Odometer")) Then NewRow.Odometer = DR("Odometer")
                        If Not IsDBNull(DR("Odometer2")) Then NewRow.Odometer2 = DR("Odometer2")

                        ' DriverID and Driver are handled as a pair: Driver is read only when
                        ' DriverID has a value, and a null DriverID leaves both unset.
                        If Not IsDBNull(DR("DriverID")) Then
                            NewRow.DriverID = DR("DriverID")
                            NewRow.Driver = DR("Driver")
                        End If

                        NewDT.Rows.Add(NewRow)

                    Next

                    Return NewDT

                ' The recursive call repeats the whole sequence, including HandleConnection(False)
                ' and a fresh LastMsg stamp, under the renewed session.
                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    ' When ReAuthenticate returns False, nothing is returned here, so execution
                    ' leaves the Select and the Try and the function ends with its default value,
                    ' Nothing. The same holds for each Case 10 branch in this class, where the
                    ' Boolean functions end with False.
                    If ReAuthenticate() Then Return Me.GetKmReport()

                ' The message box blocks until the user closes it, and the function then returns
                ' Nothing. By the return value alone, a caller cannot tell this outcome from a
                ' communication failure.
                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch Fault As FaultException

            ' FaultException derives from CommunicationException, so it is listed first so that
            ' its own handler catches it; all three connection handlers currently act the same
            ' way.
            Me.HandleConnection(True)
            Return Nothing

        Catch Timeout As System.TimeoutException

            Me.HandleConnection(True)
            Return Nothing

        Catch Communication As System.ServiceModel.CommunicationException

            Me.HandleConnection(True)
            Return Nothing

        Catch ex As Exception

            ' Catches everything else, including a reply with no tables (Tables(0) throws) and
            ' cast errors while copying rows. Both the short message and the full exception text
            ' are passed to the window.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Returns the log entries within a date range. The range is sent as UTC strings, so callers
    ''' pass local dates and the conversion happens here.
    ''' </summary>
    Public Function GetUserLogByDate(ByVal StartDateTime As Date, ByVal EndDateTime As Date) As DSHelios.UserLogDataTable

        Try

            Me.HandleConnection(False)
            ' ToUniversalTime shifts a local value by the machine's offset before formatting, e.g.
            ' 14:05:09 local at UTC-3 becomes 17:05:09 and the string ends in "170509". A value
            ' whose Kind is already Utc is left unchanged, and the format has no separators or
            ' zone marker.
            Dim StartDateTimeS = StartDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")
            Dim EndDateTimeS = EndDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")

            Dim RI = Me.HWS.hwsGetUserLogByDate(SClass.SessionID, StartDateTimeS, EndDateTimeS)

            Me.LastMsg = Date.Now

            Select Case RI.ID

                Case 0
                    Dim DT = RI.DataSet.Tables(0)
                    Dim NewDT As New DSHelios.UserLogDataTable

                    For Each DR As DataRow In DT.Rows

                        Dim NewRow = NewDT.NewUserLogRow

                        NewRow.Date = DR("Date")
                        NewRow.Description = DR("Description")
                        NewRow.ID = DR("ID")
                        NewRow.Method = DR("Method")
                        NewRow.MethodID = DR("MethodID")
                        ' ToString turns a DBNull into an empty string, so a missing Parameters
                        ' value yields an empty entry rather than an error. The pipe-separated
                        ' list is split onto lines, e.g. "a=1|b=2" becomes two lines.
                        NewRow.Parameters = DR("Parameters").ToString.Replace("|", vbNewLine)

                        NewDT.Rows.Add(NewRow)

                    Next

                    Return NewDT

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    ' Retries with the original Date arguments rather than the formatted strings,
                    ' so the UTC conversion is done again on the retry.
                    If ReAuthenticate() Then Return Me.GetUserLogByDate(StartDateTime, EndDateTime)

                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch Fault As FaultException

            Me.HandleConnection(True)
            Return Nothing

        Catch Timeout As System.TimeoutException

            Me.HandleConnection(True)
            Return Nothing

        Catch Communication As System.ServiceModel.CommunicationException

            Me.HandleConnection(True)
            Return Nothing

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Same flow and row mapping as GetUserLogByDate, with UserID sent along with the date range.
    ''' </summary>
    Public Function GetUserLogByUser(ByVal StartDateTime As Date, ByVal EndDateTime As Date, ByVal UserID As Integer) As DSHelios.UserLogDataTable

        Try

            Me.HandleConnection(False)
            Dim StartDateTimeS = StartDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")
            Dim EndDateTimeS = EndDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")

            Dim RI = Me.HWS.hwsGetUserLogByUser(SClass.SessionID, StartDateTimeS, EndDateTimeS, UserID)

            Me.LastMsg = Date.Now

            Select Case RI.ID

                Case 0
                    Dim DT = RI.DataSet.Tables(0)
                    Dim NewDT As New DSHelios.UserLogDataTable

                    For Each DR As DataRow In DT.Rows

                        Dim NewRow = NewDT.NewUserLogRow

                        NewRow.Date = DR("Date")
                        NewRow.Description = DR("Description")
                        NewRow.ID = DR("ID")
                        NewRow.Method = DR("Method")
                        NewRow.MethodID = DR("MethodID")
                        NewRow.Parameters = DR("Parameters").ToString.Replace("|", vbNewLine)

                        NewDT.Rows.Add(NewRow)

                    Next

                    Return NewDT

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    ' Only the session changes on retry; the date range and UserID are passed
                    ' through unchanged.
                    If ReAuthenticate() Then Return Me.GetUserLogByUser(StartDateTime, EndDateTime, UserID)

                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch Fault As FaultException

            Me.HandleConnection(True)
            Return Nothing

        Catch Timeout As System.TimeoutException

            Me.HandleConnection(True)
            Return Nothing

        Catch Communication As System.ServiceModel.CommunicationException

            Me.HandleConnection(True)
            Return Nothing

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing

        End Try

    End Function

#Region "Cameras"

#Region "Unit Cameras"

    ''' <summary>
    ''' Removes one camera identified by the UnitID string and the CameraID number. The result is
    ''' only a success flag; any reason for failure is shown to the user rather than returned.
    ''' </summary>
    Public Function DelUnitCamera(ByVal UnitID As String, ByVal CameraID As Integer) As Boolean

        Try

            Me.HandleConnection(False)
            Dim RI = Me.HWS.hwsDelUnitCamera(SClass.SessionID, UnitID, CameraID)

            Me.LastMsg = Date.Now

            ' No rows are read for this call; only the reply code matters.
            Select Case RI.ID

                Case 0
                    Return True

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return Me.DelUnitCamera(UnitID, CameraID)

                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False

            End Select

        Catch Fault As FaultException

            ' Here CommunicationException comes before TimeoutException. The two types are
            ' unrelated, so the order of those two handlers does not change which one runs.
            Me.HandleConnection(True)
            Return False

        Catch Communication As System.ServiceModel.CommunicationException

            Me.HandleConnection(True)
            Return False

        Catch Timeout As System.TimeoutException

            Me.HandleConnection(True)
            Return False

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Lists the cameras attached to one unit and maps the service's CamID column to the table's ID
    ''' column.
    ''' </summary>
    Public Function GetUnitCameras(ByVal UnitID As String) As DSHelios.UnitCamerasDataTable

        Try

            Me.HandleConnection(False)
            Dim RI = Me.HWS.hwsGetUnitCameras(SClass.SessionID, UnitID)

            Me.LastMsg = Date.Now

            Select Case RI.ID

                Case 0
                    Dim DT = RI.DataSet.Tables(0)
                    Dim ndt As New DSHelios.UnitCamerasDataTable

                    For Each dr As DataRow In DT.Rows

                        Dim nr = ndt.NewUnitCamerasRow

                        ' Name and Url are copied without a null check, so each camera row from
                        ' the service needs both values.
                        nr.ID = dr("CamID")
                        nr.Name = dr("Name")
                        nr.Url = dr("Url")

                        ndt.Rows.Add(nr)

                    Next

                    Return ndt

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return Me.GetUnitCameras(UnitID)

                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch Fault As FaultException

            Me.HandleConnection(True)
            Return Nothing

        Catch Timeout As System.TimeoutException

            Me.HandleConnection(True)
            Return Nothing

        Catch Communication As System.ServiceModel.CommunicationException

            Me.HandleConnection(True)
            Return Nothing

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Lists the cameras for a repository and keeps UnitID so each row can be traced back to its
    ''' unit, which GetUnitCameras does not carry.
    ''' </summary>
    Public Function GetRepositoryCameras(ByVal RepositoryID As Integer) As DSHelios.RepositoryCamerasDataTable

        Try

            Me.HandleConnection(False)
            Dim RI = Me.HWS.hwsGetRepositoryCameras(SClass.SessionID, RepositoryID)

            Me.LastMsg = Date.Now

            Select Case RI.ID

                Case 0
                    Dim DT = RI.DataSet.Tables(0)
                    Dim ndt As New DSHelios.RepositoryCamerasDataTable

                    For Each dr As DataRow In DT.Rows

                        Dim nr = ndt.NewRepositoryCamerasRow

                        nr.UnitID = dr("UnitID")
                        nr.CamID = dr("CamID")
                        nr.Name = dr("Name")
                        nr.Url = dr("Url")

                        ndt.Rows.Add(nr)

                    Next

                    Return ndt

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return Me.GetRepositoryCameras(RepositoryID)

                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch Fault As FaultException

            Me.HandleConnection(True)
            Return Nothing

        Catch Timeout As System.TimeoutException

            Me.HandleConnection(True)
            Return Nothing

        Catch Communication As System.ServiceModel.CommunicationException

            Me.HandleConnection(True)
            Return Nothing

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Returns the service's rows in the UnitsList table shape. All five copied columns are read
    ''' without null checks, so each must be filled.
    ''' </summary>
    Public Function GetRepositoriesWithCameras() As DSHelios.UnitsListDataTable

        Try

            Me.HandleConnection(False)
            Dim RI = Me.HWS.hwsGetRepositoriesWithCameras(SClass.SessionID)

            Me.LastMsg = Date.Now

            Select Case RI.ID

                Case 0
                    Dim DT = RI.DataSet.Tables(0)
                    Dim NDT As New DSHelios.UnitsListDataTable

                    For Each DR As DataRow In DT.Rows

                        Dim NR = NDT.NewUnitsListRow

                        NR.Account = DR("Account")
                        NR.AccountID = DR("AccountID")
                        NR.Repository = DR("Repository")
                        NR.RepositoryID = DR("RepositoryID")
                        NR.UnitID = DR("UnitID")

                        NDT.Rows.Add(NR)

                    Next

                    Return NDT

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return Me.GetRepositoriesWithCameras()

                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing

            End Select

        Catch Fault As FaultException

            Me.HandleConnection(True)
            Return Nothing

        Catch Timeout As System.TimeoutException

            Me.HandleConnection(True)
            Return Nothing

        Catch Communication As System.ServiceModel.CommunicationException

            Me.HandleConnection(True)
            Return Nothing

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Registers a camera under a unit with the caller-chosen CameraID, display Name and Url. Like
    ''' DelUnitCamera, it reports only success or failure.
    ''' </summary>
    Public Function NewUnitCamera(ByVal UnitID As String, ByVal CameraID As Integer, ByVal Name As String, ByVal Url As String) As Boolean

        Try

            Me.HandleConnection(False)
            Dim RI = Me.HWS.hwsNewUnitCamera(SClass.SessionID, UnitID, CameraID, Name, Url)

            Me.LastMsg = Date.Now

            Select Case RI.ID

                Case 0

                    Return True

                Case 10
                    RaiseEvent ShowSystemPanel(RI.Description & " Reautenticando...")
                    ' All four arguments are sent again unchanged after re-authentication.
                    If ReAuthenticate() Then Return Me.NewUnitCamera(UnitID, CameraID, Name, Url)

                Case Else
                    MessageBox.Show("Erro#: " & RI.ID.ToString & vbNewLine & "Descrição: " & RI.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' To the caller, this False looks the same as the False from the connection
                    ' handlers and from the general handler; the message box or error window is
                    ' the only place the reason appears.
                    Return False

            End Select

        Catch Fault As FaultException

            Me.HandleConnection(True)
            Return False

        Catch Communication As System.ServiceModel.CommunicationException

            Me.HandleConnection(True)
            Return False

        Catch Timeout As System.TimeoutException

            Me.HandleConnection(True)
            Return False

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False

        End Try

    End Function
   
#End Region

#End Region


End Class
