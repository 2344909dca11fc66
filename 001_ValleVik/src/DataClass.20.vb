' Wraps a set of Helios web service calls that create routes and route stops and fetch telemetry
' data, and turns each service reply into either a small status value or a typed DSHelios table.
' Every method follows the same sequence: HandleConnection(False), a call on HWS carrying
' SClass.SessionID, a LastMsg timestamp, and a Select on the reply ID. ID 0 means success, and the
' reply's first DataSet table is read. ID 10 raises ShowSystemPanel, calls ReAuthenticate and,
' when that returns True, repeats the same call with the same arguments; any other ID shows a
' MessageBox with the code and description. Failures reach callers as -1 or Nothing rather than as
' exceptions.
Imports ValleVik.HeliosWCF
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.ServiceModel
Imports System.Math
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Core.Primitive
Imports DevExpress.LookAndFeel

Partial Public Class DataClass

    ''' <summary>
    ''' Creates a route on the service and returns the new RouteID in NewID with ErrID 0, or -1 in
    ''' both fields on any failure. All arguments pass through unchanged as strings, so the
    ''' formatting of numbers, times and coordinates is left to the caller and the service.
    ''' </summary>
    Public Function NewRoute(ByVal [Route] As String, ByVal [Description] As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String) As NewItemStruct
        ' A is filled in on each branch below, and every exit path assigns both ErrID and NewID
        ' before Return A.
        Dim A As NewItemStruct
        Try
            HandleConnection(False)
            ' The call runs before LastMsg is set, so if it throws, LastMsg keeps the time of the
            ' previous reply.
            Dim E = HWS.hwsNewRoute(SClass.SessionID, [Route], [Description], Mode, Time, Size, Length, Coordinates, RiskID, TypeID)
            ' LastMsg is stamped whenever the service answers, whatever the reply ID, so it
            ' records contact with the service rather than success.
            LastMsg = Date.Now
            Select Case E.ID
                Case 0
                    ' E.DataSet is read only on ID 0. Other IDs use just ID and Description.
                    Dim tbl As DataTable = E.DataSet.Tables(0)
                    Dim tmp As New NewItemStruct
                    tmp.ErrID = E.ID
                    ' Only the first row of the first table is read. If the reply holds no rows,
                    ' Rows(0) throws and the general Exception handler below returns -1 in both
                    ' fields.
                    tmp.NewID = CInt(tbl.Rows(0)("RouteID"))
                    A = tmp
                ' Re-authenticates and then calls the method again with the same arguments.
                ' Each further ID 10 recurses again as long as ReAuthenticate succeeds. If it
                ' fails, A is returned with the -1 markers.
                Case 10 : RaiseEvent ShowSystemPanel(E.Description & " Reautenticando...") : If ReAuthenticate() Then A = NewRoute([Route], [Description], Mode, Time, Size, Length, Coordinates, RiskID, TypeID) Else A.ErrID = -1 : A.NewID = -1
                Case Else
                    ' The service error is already shown to the user here, so callers only need to
                    ' test for ErrID = -1.
                    MessageBox.Show("Erro#: " & E.ID.ToString & ControlChars.NewLine & "Descrição: " & E.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    A.ErrID = -1
                    A.NewID = -1
            End Select
        Catch ex As FaultException
            ' FaultException is caught before CommunicationException because it derives from it.
            ' The three channel handlers differ only by type: each reports the error, calls
            ' HandleConnection(True) and returns -1 markers.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            A.ErrID = -1
            A.NewID = -1
        Catch exa As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, exa.Message, exa.ToString)
            HandleConnection(True)
            A.ErrID = -1
            A.NewID = -1
        Catch exb As CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, exb.Message, exb.ToString)
            HandleConnection(True)
            A.ErrID = -1
            A.NewID = -1
        Catch ex As Exception
            ' Any other exception, such as a failed cast or a missing RouteID column, is reported
            ' but does not call HandleConnection(True).
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            A.ErrID = -1
            A.NewID = -1
        End Try
        Return A
    End Function

    ''' <summary>
    ''' Adds one stop to an existing route and returns 0 on success or -1 on any failure. Unlike
    ''' NewRoute, it reads nothing from the reply's DataSet. A single Exception handler covers every
    ''' error, so HandleConnection(True) runs for channel faults and for any other exception alike.
    ''' </summary>
    Public Function NewRouteItem(ByVal RouteID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal StoppedTime As String, ByVal DepartureTime As String, ByVal Distance As String, ByVal DrivingTime As String) As Integer
        Try
            HandleConnection(False)
            Dim E = HWS.hwsNewRouteItem(SClass.SessionID, RouteID, Sequence, ReferenceID, ArrivalTime, StoppedTime, DepartureTime, Distance, DrivingTime)
            LastMsg = Date.Now
            Select Case E.ID
                Case 0
                    ' E.ID is 0 on this branch, so success is reported as 0.
                    Return E.ID
                ' Re-authentication retries with identical arguments and returns the retried
                ' result. Each further ID 10 recurses again while ReAuthenticate keeps succeeding,
                ' and a failed ReAuthenticate returns -1.
                Case 10 : RaiseEvent ShowSystemPanel(E.Description & " Reautenticando...") : If ReAuthenticate() Then Return NewRouteItem(RouteID, Sequence, ReferenceID, ArrivalTime, StoppedTime, DepartureTime, Distance, DrivingTime) Else Return -1
                Case Else
                    MessageBox.Show("Erro#: " & E.ID.ToString & ControlChars.NewLine & "Descrição: " & E.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return -1
            End Select
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Returns the telemetry records of one driver between two instants as a typed
    ''' TelemetryDataTable. Returns Nothing when the service reports an error or the call fails.
    ''' </summary>
    Public Function GetTelemetryByDriver(ByVal [DriverID] As Integer, ByVal [StartDate] As Date, ByVal [EndDate] As Date) As DSHelios.TelemetryDataTable
        Try
            HandleConnection(False)
            ' Both bounds are converted to UTC before formatting, so the service receives the same
            ' instant whatever the local time zone. The format yields 14 digits ordered year,
            ' month, day, hour, minute and second, with hours on a 24-hour clock.
            Dim startD As String = [StartDate].ToUniversalTime.ToString("yyyyMMddHHmmss")
            Dim endD As String = [EndDate].ToUniversalTime.ToString("yyyyMMddHHmmss")
            ' CStr turns the driver ID into its decimal text; for example, 42 becomes "42".
            Dim result = HWS.hwsGetTelemetryByDriver(SClass.SessionID, CStr([DriverID]), startD, endD)
            LastMsg = Date.Now
            Select Case result.ID
                Case 0
                    ' Only Tables(0) of the reply is read. A reply without any table throws here
                    ' and ends in the general Exception handler.
                    Dim tbl As DataTable = result.DataSet.Tables(0)
                    Dim tmpTable As New DSHelios.TelemetryDataTable
                    Dim tmpRow As DSHelios.TelemetryRow
                    Dim tmp As DataRow
                    ' Each reply row is copied column by column into a new typed row. CInt,
                    ' CShort, CDbl, CDate and CStr throw on DBNull or a missing column, so a
                    ' single incomplete row ends the whole call in the general Exception handler,
                    ' which returns Nothing instead of a partial table.
                    For Each tmp In tbl.Rows
                        tmpRow = tmpTable.NewTelemetryRow
                        tmpRow.GPSDate = CDate(tmp("GPSDate"))
                        tmpRow.Field1 = CInt(tmp("Field1"))
                        tmpRow.Field10 = CInt(tmp("Field10"))
                        tmpRow.Field11 = CInt(tmp("Field11"))
                        tmpRow.Field12 = CInt(tmp("Field12"))
                        tmpRow.Field13 = CInt(tmp("Field13"))
                        tmpRow.Field14 = CInt(tmp("Field14"))
                        tmpRow.Field15 = CInt(tmp("Field15"))
                        tmpRow.Field16 = CInt(tmp("Field16"))
                        tmpRow.Field17 = CInt(tmp("Field17"))
                        tmpRow.Field18 = CInt(tmp("Field18"))
                        tmpRow.Field19 = CInt(tmp("Field19"))
                        tmpRow.Field2 = CInt(tmp("Field2"))
                        tmpRow.Field20 = CInt(tmp("Field20"))
                        tmpRow.Field21 = CInt(tmp("Field21"))
                        tmpRow.Field22 = CInt(tmp("Field22"))
                        tmpRow.Field23 = CInt(tmp("Field23"))
                        tmpRow.Field24 = CInt(tmp("Field24"))
                        tmpRow.Field25 = CInt(tmp("Field25"))
                        tmpRow.Field26 = CInt(tmp("Field26"))
                        tmpRow.Field27 = CInt(tmp("Field27"))
                        tmpRow.Field28 = CInt(tmp("Field28"))
                        tmpRow.Field29 = CInt(tmp("Field29"))
                        tmpRow.Field3 = CInt(tmp("Field3"))
                        tmpRow.Field30 = CInt(tmp("Field30"))
                        tmpRow.Field31 = CInt(tmp("Field31"))
                        tmpRow.Field32 = CInt(tmp("Field32"))
                        tmpRow.Field33 = CInt(tmp("Field33"))
                        tmpRow.Field34 = CInt(tmp("Field34"))
                        tmpRow.Field35 = CInt(tmp("Field35"))
                        tmpRow.Field36 = CInt(tmp("Field36"))
                        tmpRow.Field37 = CInt(tmp("Field37"))
                        tmpRow.Field38 = CInt(tmp("Field38"))
                        tmpRow.Field4 = CInt(tmp("Field4"))
                        tmpRow.Field5 = CInt(tmp("Field5"))
                        tmpRow.Field6 = CInt(tmp("Field6"))
                        tmpRow.Field7 = CInt(tmp("Field7"))
                        tmpRow.Field8 = CInt(tmp("Field8"))
                        tmpRow.Field9 = CInt(tmp("Field9"))
                        ' Heading and Speed are narrowed to Short. A value outside -32768 to 32767
                        ' raises an OverflowException, which is handled like any other conversion
                        ' failure.
                        tmpRow.Heading = CShort(tmp("Heading"))
                        tmpRow.Hourmeter = CInt(tmp("Hourmeter"))
                        tmpRow.RepositoryID = CInt(tmp("RepositoryID"))
                        tmpRow.Repository = CStr(tmp("Repository"))
                        tmpRow.IButton = CStr(tmp("IButton"))
                        ' Latitude and Longitude keep full Double precision. If the column holds
                        ' text, CDbl parses it using the current culture's number format.
                        tmpRow.Latitude = CDbl(tmp("Latitude"))
                        tmpRow.Longitude = CDbl(tmp("Longitude"))
                        tmpRow.Module = CStr(tmp("Module"))
                        tmpRow.MsgID = CInt(tmp("MsgID"))
                        tmpRow.Odometer = CInt(tmp("Odometer"))
                        tmpRow.Speed = CShort(tmp("Speed"))
                        ' Rows.Add is what makes the row part of the table; NewTelemetryRow alone
                        ' only creates a detached row with the table's schema.
                        tmpTable.Rows.Add(tmpRow)
                    Next
                    Return tmpTable
                ' If ReAuthenticate returns False, nothing on this line returns a value. Control
                ' leaves the Select, and the function ends with its default value, Nothing.
                Case 10 : RaiseEvent ShowSystemPanel(result.Description & " Reautenticando...") : If ReAuthenticate() Then Return GetTelemetryByDriver([DriverID], [StartDate], [EndDate])
                Case Else
                    MessageBox.Show("Erro#: " & result.ID.ToString & ControlChars.NewLine & "Descrição: " & result.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As FaultException
            ' Channel errors here only call HandleConnection(True) and return Nothing, with no
            ' error window. From the return value alone, a caller sees the same result as for a
            ' service error.
            HandleConnection(True)
            Return Nothing
        Catch exa As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch exb As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Non-channel exceptions, including the conversion failures described above, are shown
            ' to the user and return Nothing without calling HandleConnection(True).
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns one comparison row per reply row for the period, each with Field1 to Field20, a
    ''' rating and a total, or Nothing on failure. No driver filter is sent, so the rows depend only
    ''' on the session and the two bounds, which are converted as in GetTelemetryByDriver.
    ''' </summary>
    Public Function GetTelemetryComparison(ByVal [StartDate] As Date, ByVal [EndDate] As Date) As DSHelios.TelemetryComparisonDataTable
        Try
            HandleConnection(False)
            Dim startD As String = [StartDate].ToUniversalTime.ToString("yyyyMMddHHmmss")
            Dim endD As String = [EndDate].ToUniversalTime.ToString("yyyyMMddHHmmss")
            Dim result = HWS.hwsGetTelemetryComparison(SClass.SessionID, startD, endD)
            LastMsg = Date.Now
            Select Case result.ID
                Case 0
                    Dim tbl As DataTable = result.DataSet.Tables(0)
                    Dim tmpTable As New DSHelios.TelemetryComparisonDataTable
                    Dim tmpRow As DSHelios.TelemetryComparisonRow
                    Dim tmp As DataRow
                    ' As in GetTelemetryByDriver, a DBNull or missing column in any row discards
                    ' the whole result through the general Exception handler.
                    For Each tmp In tbl.Rows
                        tmpRow = tmpTable.NewTelemetryComparisonRow
                        tmpRow.Driver = CStr(tmp("Driver"))
                        tmpRow.DriverID = CInt(tmp("DriverID"))
                        tmpRow.Field1 = CInt(tmp("Field1"))
                        tmpRow.Field10 = CInt(tmp("Field10"))
                        tmpRow.Field11 = CInt(tmp("Field11"))
                        tmpRow.Field12 = CInt(tmp("Field12"))
                        tmpRow.Field13 = CInt(tmp("Field13"))
                        tmpRow.Field14 = CInt(tmp("Field14"))
                        tmpRow.Field15 = CInt(tmp("Field15"))
                        tmpRow.Field16 = CInt(tmp("Field16"))
                        tmpRow.Field17 = CInt(tmp("Field17"))
                        tmpRow.Field18 = CInt(tmp("Field18"))
                        tmpRow.Field19 = CInt(tmp("Field19"))
                        tmpRow.Field2 = CInt(tmp("Field2"))
                        tmpRow.Field20 = CInt(tmp("Field20"))
                        tmpRow.Field3 = CInt(tmp("Field3"))
                        tmpRow.Field4 = CInt(tmp("Field4"))
                        tmpRow.Field5 = CInt(tmp("Field5"))
                        tmpRow.Field6 = CInt(tmp("Field6"))
                        tmpRow.Field7 = CInt(tmp("Field7"))
                        tmpRow.Field8 = CInt(tmp("Field8"))
                        tmpRow.Field9 = CInt(tmp("Field9"))
                        tmpRow.RatingID = CInt(tmp("RatingID"))
                        tmpRow.Rating = CStr(tmp("Rating"))
                        tmpRow.Total = CInt(tmp("Total"))
                        tmpTable.Rows.Add(tmpRow)
                    Next
                    Return tmpTable
                ' As in GetTelemetryByDriver, a failed ReAuthenticate falls out of the Select and
                ' returns Nothing.
                Case 10 : RaiseEvent ShowSystemPanel(result.Description & " Reautenticando...") : If ReAuthenticate() Then Return GetTelemetryComparison([StartDate], [EndDate])
                Case Else
                    MessageBox.Show("Erro#: " & result.ID.ToString & ControlChars.NewLine & "Descrição: " & result.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch exa As TimeoutException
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
    ''' Fetches three limit values and their names as a TelemetryLimitsDataTable holding at most one
    ''' row.
    ''' </summary>
    Public Function GetTelemetryLimits() As DSHelios.TelemetryLimitsDataTable
        Try
            HandleConnection(False)
            Dim result = HWS.hwsGetTelemetryLimits(SClass.SessionID)
            LastMsg = Date.Now
            Select Case result.ID
                Case 0
                    Dim tbl As DataTable = result.DataSet.Tables(0)
                    Dim tmpTable As DSHelios.TelemetryLimitsDataTable = New DSHelios.TelemetryLimitsDataTable
                    Dim tmpRow As DSHelios.TelemetryLimitsRow
                    Dim tmp As DataRow
                    ' The row is copied only when the reply holds exactly one row. With zero or
                    ' several rows, an empty table is returned, which callers must tell apart from
                    ' Nothing, the error result.
                    If tbl.Rows.Count = 1 Then
                        tmp = tbl.Rows(0)
                        tmpRow = tmpTable.NewTelemetryLimitsRow
                        tmpRow.Limit1 = CInt(tmp("Limit1"))
                        tmpRow.Limit2 = CInt(tmp("Limit2"))
                        tmpRow.Limit3 = CInt(tmp("Limit3"))
                        tmpRow.Name1 = CStr(tmp("Name1"))
                        tmpRow.Name2 = CStr(tmp("Name2"))
                        tmpRow.Name3 = CStr(tmp("Name3"))
                        tmpTable.Rows.Add(tmpRow)
                    End If
                    Return tmpTable
                ' A failed ReAuthenticate falls through to Nothing here too, while the recursive
                ' call returns whatever the retried request yields.
                Case 10 : RaiseEvent ShowSystemPanel(result.Description & " Reautenticando...") : If ReAuthenticate() Then Return GetTelemetryLimits()
                Case Else
                    MessageBox.Show("Erro#: " & result.ID.ToString & ControlChars.NewLine & "Descrição: " & result.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch exa As TimeoutException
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
    ''' Fetches twenty Par values for a brand and model pair. Both IDs are sent as decimal text; for
    ''' example, BrandID 3 and ModelID 17 become "3" and "17".
    ''' </summary>
    Public Function GetTelemetryWeight(ByVal BrandID As Integer, ByVal ModelID As Integer) As DSHelios.TelemetryWeightDataTable
        Try
            HandleConnection(False)
            Dim result = HWS.hwsGetTelemetryWeight(SClass.SessionID, CStr(BrandID), CStr(ModelID))
            LastMsg = Date.Now
            Select Case result.ID
                Case 0
                    Dim tbl As DataTable = result.DataSet.Tables(0)
                    Dim tmpTable As DSHelios.TelemetryWeightDataTable = New DSHelios.TelemetryWeightDataTable
                    Dim tmpRow As DSHelios.TelemetryWeightRow
                    Dim tmp As DataRow
                    ' The same one-row rule as in GetTelemetryLimits applies: anything other than
                    ' exactly one row gives an empty table rather than Nothing.
                    If tbl.Rows.Count = 1 Then
                        tmp = tbl.Rows(0)
                        tmpRow = tmpTable.NewTelemetryWeightRow
                        tmpRow.Par1 = CInt(tmp("Par1"))
                        tmpRow.Par2 = CInt(tmp("Par2"))
                        tmpRow.Par3 = CInt(tmp("Par3"))
                        tmpRow.Par4 = CInt(tmp("Par4"))
                        tmpRow.Par5 = CInt(tmp("Par5"))
                        tmpRow.Par6 = CInt(tmp("Par6"))
                        tmpRow.Par7 = CInt(tmp("Par7"))
                        tmpRow.Par8 = CInt(tmp("Par8"))
                        tmpRow.Par9 = CInt(tmp("Par9"))
                        tmpRow.Par10 = CInt(tmp("Par10"))
                        tmpRow.Par11 = CInt(tmp("Par11"))
                        tmpRow.Par12 = CInt(tmp("Par12"))
                        tmpRow.Par13 = CInt(tmp("Par13"))
                        tmpRow.Par14 = CInt(tmp("Par14"))
                        tmpRow.Par15 = CInt(tmp("Par15"))
                        tmpRow.Par16 = CInt(tmp("Par16"))
                        tmpRow.Par17 = CInt(tmp("Par17"))
                        tmpRow.Par18 = CInt(tmp("Par18"))
                        tmpRow.Par19 = CInt(tmp("Par19"))
                        tmpRow.Par20 = CInt(tmp("Par20"))
                        tmpTable.Rows.Add(tmpRow)
                    End If
                    Return tmpTable
                ' A failed ReAuthenticate also ends in Nothing here, while any error ID other than
                ' 10 shows a MessageBox before returning Nothing.
                Case 10 : RaiseEvent ShowSystemPanel(result.Description & " Reautenticando...") : If ReAuthenticate() Then Return GetTelemetryWeight(BrandID, ModelID)
                Case Else
                    MessageBox.Show("Erro#: " & result.ID.ToString & ControlChars.NewLine & "Descrição: " & result.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As FaultException
            HandleConnection(True)
            Return Nothing
        Catch exa As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' A failed cast on any Par column ends here, so the caller receives Nothing rather
            ' than a table with default values.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function
End Class
