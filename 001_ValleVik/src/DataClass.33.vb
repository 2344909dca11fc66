' Wraps the web service's fuel-supply and fuel-consumption operations as blocking calls, each
' following the same sequence: HandleConnection(False), a Begin/End pair on HWS waited on
' synchronously, then LastMsg stamped with the reply time. Replies are dispatched on ri.ID: 0 is
' success, 10 raises ShowSystemPanel and, if ReAuthenticate succeeds, re-runs the same method with
' the same arguments, and any other code shows a message box. Successful rows from the service's
' first table are copied field by field into typed DSHelios tables. Fault, communication and
' timeout exceptions go to HandleConnection(True); anything else opens the error window.
Imports vb = Microsoft.VisualBasic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Data.SqlClient
Imports System.ServiceModel

Imports Google.KML

Partial Public Class DataClass

#Region "Fuel Consumption"

    ''' <summary>
    ''' Deletes the supply record FSID on the service and returns True only when the reply code is
    ''' 0; any other code or any caught exception yields False.
    ''' </summary>
    Public Function DelFuelSupply(ByVal FSID As Integer) As Boolean

        Try
            'Update HWS connection and state
            HandleConnection(False)
            'Async call
            Dim ar As System.IAsyncResult = HWS.BeginhwsDelFuelSupply(SClass.SessionID, FSID, Nothing, Nothing)
            ' Blocks the calling thread with no timeout until the service replies, so the
            ' Begin/End pair behaves as a synchronous call; the End call then returns the reply or
            ' throws.
            ar.AsyncWaitHandle.WaitOne()
            'Get result
            Dim ri = HWS.EndhwsDelFuelSupply(ar)
            'If succeeded, exception otherwise, optional
            LastMsg = Now
            ' Code 0 is success and 10 asks for reauthentication; every other code is shown to the
            ' user with its description.
            Select Case ri.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    ' The retry is a recursive call, so a further code 10 starts another
                    ' reauthentication round; if ReAuthenticate returns False, control falls out
                    ' of the Select and the function ends with its default value, False.
                    If ReAuthenticate() Then Return DelFuelSupply(FSID)
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As FaultException
            ' FaultException derives from CommunicationException, so it must come before it to be
            ' reached; all three network-side cases pass True to HandleConnection, the opposite of
            ' the False passed before the call.
            HandleConnection(True)
            Return False
        Catch ex As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As System.Exception
            ' Catches everything else, including errors thrown by the End call itself, and reports
            ' it through the error window instead of HandleConnection.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the consumption rows for an interval as a new FuelConsumptionDataTable, or Nothing
    ''' on an error code, an exception, or a failed reauthentication.
    ''' </summary>
    Public Function GetFuelConsumption(ByVal StartDateTime As Date, ByVal EndDateTime As Date) As DSHelios.FuelConsumptionDataTable

        Try
            'Update HWS connection and state
            HandleConnection(False)
            'Converted time
            Dim StartDateTimeUTC As String = StartDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")
            ' Both bounds go out as UTC in a fixed 14-digit form; for example, a local time of
            ' 15:30:05 at UTC-3 ends in the digits 183005, and the date part can roll over when
            ' the shift crosses midnight.
            Dim EndDateTimeUTC As String = EndDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")
            Dim ar As System.IAsyncResult = HWS.BeginhwsGetFuelConsumption(SClass.SessionID, StartDateTimeUTC, EndDateTimeUTC, Nothing, Nothing)
            ar.AsyncWaitHandle.WaitOne()
            'Get result
            Dim ri = HWS.EndhwsGetFuelConsumption(ar)
            'If succeeded, exception otherwise, optional
            LastMsg = Now
            Select Case ri.ID
                Case 0
                    'DataSet
                    Dim HWSdataTable As DataTable = ri.DataSet.Tables(0)
                    ' A fresh table is built on every call, so callers never share rows between
                    ' results.
                    Dim localDTO As New DSHelios.FuelConsumptionDataTable
                    'Local DataTable
                    For Each dr As DataRow In HWSdataTable.Rows
                        Dim localrow As DSHelios.FuelConsumptionRow = localDTO.NewFuelConsumptionRow
                        ' A DBNull or unconvertible value in any column makes these conversions
                        ' throw InvalidCastException, which lands in the final catch and returns
                        ' Nothing rather than a partial table.
                        localrow.Consumption = CDbl(dr("Consumption"))
                        localrow.Cost = CDec(dr("Cost"))
                        localrow.Kilometers = CInt(dr("Kilometers"))
                        localrow.Liters = CDbl(dr("Liters"))
                        localrow.Repository = CStr(dr("Repository"))
                        localrow.RepositoryID = CInt(dr("RepositoryID"))
                        localDTO.Rows.Add(localrow)
                    Next
                    Return localDTO
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    ' If reauthentication fails, execution leaves the Select with no Return and
                    ' the function yields Nothing.
                    If ReAuthenticate() Then Return GetFuelConsumption(StartDateTime, EndDateTime)
                Case Else
                    MessageBox.Show(String.Format("Erro#: {0}{1}Descrição: {2}", ri.ID, vbNewLine, ri.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Fetches one supply record by FSID and returns it as a FuelSupplyDataTable holding at most
    ''' one row.
    ''' </summary>
    Public Function GetFuelSupply(ByVal FSID As Integer) As DSHelios.FuelSupplyDataTable

        Try
            'Update HWS connection and state
            HandleConnection(False)
            Dim ar As System.IAsyncResult = HWS.BeginhwsGetFuelSupply(SClass.SessionID, FSID, Nothing, Nothing)
            ar.AsyncWaitHandle.WaitOne()
            'Get result
            Dim ri = HWS.EndhwsGetFuelSupply(ar)
            'If succeeded, exception otherwise, optional
            LastMsg = Now
            Select Case ri.ID
                Case 0
                    'DataSet
                    Dim HWSdataTable As DataTable = ri.DataSet.Tables(0)
                    Dim HWSdataRow As DataRow
                    Dim ldt As New DSHelios.FuelSupplyDataTable
                    ' A row is copied only when the service returns exactly one; zero rows or
                    ' several rows leave the table empty.
                    If HWSdataTable.Rows.Count = 1 Then
                        HWSdataRow = HWSdataTable.Rows(0)
                        'Local DataTable
                        Dim localRow As DSHelios.FuelSupplyRow = ldt.NewFuelSupplyRow
                        localRow.FSDate = CDate(HWSdataRow("FSDate"))
                        localRow.FSID = CInt(HWSdataRow("FSID"))
                        localRow.FSLiters = CDbl(HWSdataRow("FSLiters"))
                        localRow.FSOdometer = CInt(HWSdataRow("FSOdometer"))
                        localRow.FSOrigin = CStr(HWSdataRow("FSOrigin"))
                        localRow.FSTimestamp = CDate(HWSdataRow("FSTimestamp"))
                        localRow.FSValue = CDec(HWSdataRow("FSValue"))
                        localRow.Repository = CStr(HWSdataRow("Repository"))
                        localRow.RepositoryID = CInt(HWSdataRow("RepositoryID"))
                        localRow.User = CStr(HWSdataRow("User"))
                        localRow.UserID = CInt(HWSdataRow("UserID"))
                        ldt.Rows.Add(localRow)
                    End If
                    ' An empty table here means success with no single match, which callers can
                    ' tell apart from the Nothing returned on errors.
                    Return ldt
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return GetFuelSupply(FSID)
                Case Else
                    MessageBox.Show(String.Format("Erro#: {0}{1}Descrição: {2}", ri.ID, vbNewLine, ri.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Returns all supply records whose dates fall in the interval, with the bounds converted to
    ''' UTC in the same way as GetFuelConsumption.
    ''' </summary>
    Public Function GetFuelSupplyByInterval(ByVal StartDateTime As Date, ByVal EndDateTime As Date) As DSHelios.FuelSupplyDataTable

        Try
            'Update HWS connection and state
            HandleConnection(False)
            'Converted time
            Dim StartDateTimeUTC As String = StartDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")
            Dim EndDateTimeUTC As String = EndDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")
            'Async call
            Dim ar As System.IAsyncResult = HWS.BeginhwsGetFuelSupplyByInterval(SClass.SessionID, StartDateTimeUTC, EndDateTimeUTC, Nothing, Nothing)
            ' Waits without a timeout; a hung service keeps the caller blocked here.
            ar.AsyncWaitHandle.WaitOne()
            'Get result
            Dim ri = HWS.EndhwsGetFuelSupplyByInterval(ar)
            'If succeeded, exception otherwise, optional
            LastMsg = Now
            Select Case ri.ID
                Case 0
                    'DataSet
                    Dim HWSdataTable As DataTable = ri.DataSet.Tables(0)
                    Dim localDTO As New DSHelios.FuelSupplyDataTable
                    'Local DataTable
                    For Each dr As DataRow In HWSdataTable.Rows
                        Dim localrow As DSHelios.FuelSupplyRow = localDTO.NewFuelSupplyRow
                        ' Each of the eleven columns is copied with the same mapping as
                        ' GetFuelSupply, so a schema change on the service must be reflected in
                        ' all three supply readers.
                        localrow.FSDate = CDate(dr("FSDate"))
                        localrow.FSID = CInt(dr("FSID"))
                        localrow.FSLiters = CDbl(dr("FSLiters"))
                        localrow.FSOdometer = CInt(dr("FSOdometer"))
                        localrow.FSOrigin = CStr(dr("FSOrigin"))
                        localrow.FSTimestamp = CDate(dr("FSTimestamp"))
                        localrow.FSValue = CDec(dr("FSValue"))
                        localrow.Repository = CStr(dr("Repository"))
                        localrow.RepositoryID = CInt(dr("RepositoryID"))
                        localrow.User = CStr(dr("User"))
                        localrow.UserID = CInt(dr("UserID"))
                        localDTO.Rows.Add(localrow)
                    Next
                    Return localDTO
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    ' Retries with the original local-time arguments, so the UTC conversion is
                    ' redone on the new attempt.
                    If ReAuthenticate() Then Return GetFuelSupplyByInterval(StartDateTime, EndDateTime)
                Case Else
                    MessageBox.Show(String.Format("Erro#: {0}{1}Descrição: {2}", ri.ID, vbNewLine, ri.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Like GetFuelSupplyByInterval but filtered by repository; the service takes the repository ID
    ''' as a string.
    ''' </summary>
    Public Function GetFuelSupplyByRepository(ByVal RepositoryID As Integer, ByVal StartDateTime As Date, ByVal EndDateTime As Date) As DSHelios.FuelSupplyDataTable

        Try
            'Update HWS connection and state
            HandleConnection(False)
            ' Integer.ToString gives plain digits, for example 42 becomes "42".
            Dim dRepID As String = RepositoryID.ToString
            'Converted time
            Dim dStart As String = StartDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")
            Dim dEnd As String = EndDateTime.ToUniversalTime.ToString("yyyyMMddHHmmss")
            'Async call
            Dim ar As System.IAsyncResult = HWS.BeginhwsGetFuelSupplyByRepository(SClass.SessionID, dRepID, dStart, dEnd, Nothing, Nothing)
            ar.AsyncWaitHandle.WaitOne()
            'Get result
            Dim ri = HWS.EndhwsGetFuelSupplyByRepository(ar)
            'If succeeded, exception otherwise, optional
            LastMsg = Now
            Select Case ri.ID
                Case 0
                    'DataSet
                    Dim HWSdataTable As DataTable = ri.DataSet.Tables(0)
                    Dim localDTO As New DSHelios.FuelSupplyDataTable
                    'Local DataTable
                    For Each dr As DataRow In HWSdataTable.Rows
                        Dim localrow As DSHelios.FuelSupplyRow = localDTO.NewFuelSupplyRow
                        localrow.FSDate = CDate(dr("FSDate"))
                        localrow.FSID = CInt(dr("FSID"))
                        localrow.FSLiters = CDbl(dr("FSLiters"))
                        localrow.FSOdometer = CInt(dr("FSOdometer"))
                        localrow.FSOrigin = CStr(dr("FSOrigin"))
                        localrow.FSTimestamp = CDate(dr("FSTimestamp"))
                        localrow.FSValue = CDec(dr("FSValue"))
                        localrow.Repository = CStr(dr("Repository"))
                        localrow.RepositoryID = CInt(dr("RepositoryID"))
                        localrow.User = CStr(dr("User"))
                        localrow.UserID = CInt(dr("UserID"))
                        localDTO.Rows.Add(localrow)
                    Next
                    Return localDTO
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    ' On a failed reauthentication the function falls through and returns Nothing.
                    If ReAuthenticate() Then Return GetFuelSupplyByRepository(RepositoryID, StartDateTime, EndDateTime)
                Case Else
                    MessageBox.Show(String.Format("Erro#: {0}{1}Descrição: {2}", ri.ID, vbNewLine, ri.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Creates a supply record and returns the service's new ID in nStruct; on success ErrID is 0,
    ''' and on any failure both ErrID and NewID are -1.
    ''' </summary>
    Public Function NewFuelSupply(ByVal FSDate As Date, ByVal FSOdometer As Integer, ByVal FSLiters As Double, ByVal FSValue As Decimal, ByVal FSOrigin As String, ByVal RepositoryID As Integer) As NewItemStruct

        'Local variables
        Dim nStruct As NewItemStruct
        Try
            'Update HWS connection and state
            HandleConnection(False)
            'Get ID
            Dim sRepositoryID As String = RepositoryID.ToString
            'Converted time
            Dim sFSDate As String = FSDate.ToUniversalTime.ToString("yyyyMMddHHmmss")
            ' These ToString calls use the current culture, so 12.5 liters is sent as "12,5" under
            ' a culture with a comma decimal separator and as "12.5" under one with a point.
            Dim sFSLiters As String = FSLiters.ToString()
            Dim sFSOdometer As String = FSOdometer.ToString()
            Dim sFSValue As String = FSValue.ToString()
            'Async call
            Dim ar As System.IAsyncResult = HWS.BeginhwsNewFuelSupply(SClass.SessionID, sFSDate, sFSOdometer, sFSLiters, sFSValue, FSOrigin, sRepositoryID, Nothing, Nothing)
            ' Blocks until the service answers the creation request.
            ar.AsyncWaitHandle.WaitOne()
            'Get result
            Dim ri = HWS.EndhwsNewFuelSupply(ar)
            'If succeeded, exception otherwise, optional
            LastMsg = Now
            Select Case ri.ID
                Case 0
                    'DataSet
                    Dim ldt As DataTable = ri.DataSet.Tables(0)
                    ' ri.ID is 0 in this branch, so ErrID is always 0 on success.
                    nStruct.ErrID = ri.ID
                    ' The new ID is read from the first cell of the first row; an empty table
                    ' throws here and is reported through the final catch with -1 values.
                    nStruct.NewID = CInt(ldt.Rows(0).Item(0))
                    Return nStruct
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    If ReAuthenticate() Then Return NewFuelSupply(FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID)
                    ' Unlike the Boolean methods, a failed reauthentication is turned into
                    ' explicit -1 values instead of a default return.
                    nStruct.ErrID = -1
                    nStruct.NewID = -1
                    Return nStruct
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    nStruct.ErrID = -1
                    nStruct.NewID = -1
                    Return nStruct
            End Select
        Catch ex As FaultException
            HandleConnection(True)
            nStruct.ErrID = -1
            nStruct.NewID = -1
            Return nStruct
        Catch ex As CommunicationException
            HandleConnection(True)
            nStruct.ErrID = -1
            nStruct.NewID = -1
            Return nStruct
        Catch ex As TimeoutException
            HandleConnection(True)
            nStruct.ErrID = -1
            nStruct.NewID = -1
            Return nStruct
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            nStruct.ErrID = -1
            nStruct.NewID = -1
            Return nStruct
        End Try
    End Function

    ''' <summary>
    ''' Updates record FSID with new values, encoding the arguments exactly as NewFuelSupply does,
    ''' and returns True only on reply code 0.
    ''' </summary>
    Public Function SetFuelSupply(ByVal FSID As Integer, ByVal FSDate As Date, ByVal FSOdometer As Integer, ByVal FSLiters As Double, ByVal FSValue As Decimal, ByVal FSOrigin As String, ByVal RepositoryID As Integer) As Boolean

        Try
            'Update HWS connection and state
            HandleConnection(False)
            'Get ID
            Dim sFSID As String = FSID.ToString
            Dim sRepositoryID As String = RepositoryID.ToString
            'Converted time
            Dim sFSDate As String = FSDate.ToUniversalTime.ToString("yyyyMMddHHmmss")
            Dim sFSLiters As String = FSLiters.ToString()
            Dim sFSOdometer As String = FSOdometer.ToString()
            Dim sFSValue As String = FSValue.ToString()
            'Async call
            Dim ar As System.IAsyncResult = HWS.BeginhwsSetFuelSupply(SClass.SessionID, sFSID, sFSDate, sFSOdometer, sFSLiters, sFSValue, FSOrigin, sRepositoryID, Nothing, Nothing)
            ' Waits without a timeout for the update reply.
            ar.AsyncWaitHandle.WaitOne()
            'Get result
            Dim ri = HWS.EndhwsSetFuelSupply(ar)
            'If succeeded, exception otherwise, optional
            LastMsg = Now
            Select Case ri.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(ri.Description & " Reautenticando...")
                    ' The retry re-encodes all arguments; if ReAuthenticate fails, the function
                    ' ends with the default False.
                    If ReAuthenticate() Then Return SetFuelSupply(FSID, FSDate, FSOdometer, FSLiters, FSValue, FSOrigin, RepositoryID)
                Case Else
                    MessageBox.Show("Erro#: " & ri.ID.ToString & vbNewLine & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
            ' Any exception not caught above, including one from the End call, is shown in the
            ' error window and reported as False.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function

#End Region

End Class
