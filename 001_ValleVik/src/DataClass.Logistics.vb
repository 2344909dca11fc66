' Runs the logistics calls to the HWS web service for DataClass and turns the replies into typed
' tables or creation results. Each method calls HandleConnection first, passes SClass.SessionID to
' the service, and then branches on the returned ID. ID 0 copies the DataSet rows into DSTimeLine,
' DSHelios or NewItemStruct values. ID 10 raises ShowSystemPanel, calls ReAuthenticate and retries
' the same call with the same arguments. Any other ID shows a message box. On failure the getters
' return Nothing and the two create methods return -1 in both struct fields, so callers must check
' for these before using the result.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports ValleVik.ModFunctions
Imports ValleVik.ModMain
Imports ValleVik.HeliosWCF
Imports System.Linq

Partial Public Class DataClass

  ''' <summary>
  ''' The reply must hold two tables: Tables(0) with one row per schedule and Tables(1) with the
  ''' schedule items. StartDate and EndDate go to the service as given, with no parsing or checks
  ''' here.
  ''' </summary>
  Function GetSchedulesByInterval(ByVal StartDate As String, ByVal EndDate As String) As DSTimeLine
    Dim newDS As DSTimeLine
    Try
      HandleConnection()
      Dim ri = HWS.hwsGetSchedulesByInterval(SClass.SessionID, StartDate, EndDate)

      Select Case ri.ID
        Case 0
          Dim ds = ri.DataSet
          Dim dt = ds.Tables(0)
          Dim dt2 = ds.Tables(1)
          newDS = New DSTimeLine
          ' If there are no schedule rows, the item table is never read, even if it has rows. The
          ' result is then an empty DSTimeLine, not Nothing.
          If dt.Rows.Count > 0 Then
            For Each dr As DataRow In dt.Rows
              Dim nr = newDS.Schedule.NewScheduleRow
              nr.Length = CType(dr("Length"), Integer)
              ' Progress and TaskNumber do not come from the service. Every row gets the text "0"
              ' for both.
              nr.Progress = CType(0, String)
              nr.Route = CType(dr("Route"), String)
              ' RouteID is the only schedule column that may be DBNull. A DBNull in any other cast
              ' column throws InvalidCastException, which the general handler reports, and the
              ' method returns Nothing.
              If Not IsDBNull(dr("RouteID")) Then
                nr.RouteID = CType(dr("RouteID"), String)
              End If
              nr.ScheduleID = CType(dr("ScheduleID"), Integer)
              nr.Size = CType(dr("Size"), Integer)
              nr.TaskNumber = "0"
              nr.Time = CType(dr("Time"), String)
              nr.Type = CType(dr("Type"), String)
              nr.TypeID = CType(dr("TypeID"), Integer)
              nr.RepositoryID = CType(dr("RepositoryID"), Integer)
              nr.Repository = CType(dr("Repository"), String)
              newDS.Schedule.AddScheduleRow(nr)
            Next

            ' Item rows are linked to schedules only by their own ScheduleID value. No code here
            ' checks that a matching schedule row was added.
            For Each dr As DataRow In dt2.Rows
              Dim nr = newDS.ScheduleItem.NewScheduleItemRow
              ' Fixed arrival and departure times are required and pass through
              ' ConvertScheduleDateTime. Their Real counterparts are set only when present, so a
              ' DBNull leaves that column unset.
              nr.FixedArrivalTime = ConvertScheduleDateTime(CType(dr("FixedArrivalTime"), Date))
              If Not IsDBNull(dr("RealArrivalTime")) Then
                nr.RealArrivalTime = ConvertScheduleDateTime(CType(dr("RealArrivalTime"), Date))
              End If
              ' Stopped times come from the service as whole minutes and are converted by
              ' ConvertMinToHourMin. For example, a value of 90 is handed over as the integer 90.
              nr.FixedStoppedTime = ConvertMinToHourMin(CType(dr("FixedStoppedTime"), Integer))
              If Not IsDBNull(dr("RealStoppedTime")) Then
                nr.RealStoppedTime = ConvertMinToHourMin(CType(dr("RealStoppedTime"), Integer))
              End If
              nr.FixedDepartureTime = ConvertScheduleDateTime(CType(dr("FixedDepartureTime"), Date))
              If Not IsDBNull(dr("RealDepartureTime")) Then
                nr.RealDepartureTime = ConvertScheduleDateTime(CType(dr("RealDepartureTime"), Date))
              End If
              nr.Reference = CType(dr("Reference"), String)
              nr.ReferenceID = CType(dr("ReferenceID"), Integer)
              nr.ScheduleID = CType(dr("ScheduleID"), Integer)
              nr.SequenceID = CType(dr("SequenceID"), Integer)
              nr.Sequence = CType(dr("Sequence"), Integer)
              nr.Latitude = CType(dr("Latitude"), Double)
              nr.Longitude = CType(dr("Longitude"), Double)
              nr.Distance = CType(dr("Distance"), Integer)
              nr.DrivingTime = CType(dr("DrivingTime"), Integer)
              nr.ArrivalDelayReasonID = CType(dr("ArrivalDelayReasonID"), Integer)
              nr.ArrivalDelayReason = CType(dr("ArrivalDelayReason"), String)
              nr.DepartureDelayReasonID = CType(dr("DepartureDelayReasonID"), Integer)
              nr.DepartureDelayReason = CType(dr("DepartureDelayReason"), String)
              ' Arrival and departure status always start at 0 here, whatever the service holds.
              nr.ArrivalStatus = 0
              nr.DepartureStatus = 0
              newDS.ScheduleItem.AddScheduleItemRow(nr)
            Next
          End If
          Return newDS
        ' A reply of 10 starts the re-authenticate-and-retry path. Each retry is a full new
        ' service call and a recursive call. If ReAuthenticate returns False, control leaves the
        ' Select and the function ends, so VB returns Nothing.
        Case 10
          RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
          If ReAuthenticate() Then
            Return GetSchedulesByInterval(StartDate, EndDate)
          End If
        Case Else
          MessageBox.Show(String.Format("Erro#: {0}{1}Descrição: {2}", ri.ID, vbCrLf, ri.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
          Return Nothing
      End Select

    Catch ex As FaultException
      ' The three transport handlers (fault, timeout, communication) only call
      ' HandleConnection(True) and return Nothing, with no dialog. FaultException derives from
      ' CommunicationException, so it is caught by the earlier clause, but all three act the same.
      HandleConnection(True)
      Return Nothing
    Catch ex As TimeoutException
      HandleConnection(True)
      Return Nothing
    Catch ex As CommunicationException
      HandleConnection(True)
      Return Nothing
    Catch ex As Exception
      ' Every other exception is handled here, including bad casts from the reply rows. It shows
      ' the error window and leaves the connection as it is.
      ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
      Return Nothing
    End Try
  End Function

  ''' <summary>
  ''' Fetches a single schedule item by ScheduleID and Sequence. A row is copied only when exactly
  ''' one comes back. Zero or several rows give an empty table rather than Nothing.
  ''' </summary>
  Function GetScheduleItem(ByVal ScheduleID As Integer, ByVal Sequence As Integer) As DSTimeLine.ScheduleItemDataTable
    Try
      HandleConnection()
      Dim ri = HWS.hwsGetScheduleItem(SClass.SessionID, ScheduleID, Sequence)

      Select Case ri.ID
        Case 0
          Dim dt = ri.DataSet.Tables(0)
          Dim newDT = New DSTimeLine.ScheduleItemDataTable
          If dt.Rows.Count = 1 Then
            Dim dr = dt.Rows(0)
            Dim nr = newDT.NewScheduleItemRow
            ' This mapping mirrors the item loop in GetSchedulesByInterval, with two differences:
            ' it does not set Sequence, and it also reads SequenceStatus. A change to one mapping
            ' may need the same change in the other.
            nr.FixedArrivalTime = ConvertScheduleDateTime(CType(dr("FixedArrivalTime"), Date))
            If Not IsDBNull(dr("RealArrivalTime")) Then
              nr.RealArrivalTime = ConvertScheduleDateTime(CType(dr("RealArrivalTime"), Date))
            End If
            nr.FixedStoppedTime = ConvertMinToHourMin(CType(dr("FixedStoppedTime"), Integer))
            If Not IsDBNull(dr("RealStoppedTime")) Then
              nr.RealStoppedTime = ConvertMinToHourMin(CType(dr("RealStoppedTime"), Integer))
            End If
            nr.FixedDepartureTime = ConvertScheduleDateTime(CType(dr("FixedDepartureTime"), Date))
            If Not IsDBNull(dr("RealDepartureTime")) Then
              nr.RealDepartureTime = ConvertScheduleDateTime(CType(dr("RealDepartureTime"), Date))
            End If
            nr.Latitude = CType(dr("Latitude"), Double)
            nr.Longitude = CType(dr("Longitude"), Double)
            nr.Reference = CType(dr("Reference"), String)
            nr.ReferenceID = CType(dr("ReferenceID"), Integer)
            nr.ScheduleID = CType(dr("ScheduleID"), Integer)
            nr.SequenceID = CType(dr("SequenceID"), Integer)
            nr.Distance = CType(dr("Distance"), Integer)
            nr.DrivingTime = CType(dr("DrivingTime"), Integer)
            nr.ArrivalDelayReasonID = CType(dr("ArrivalDelayReasonID"), Integer)
            nr.ArrivalDelayReason = CType(dr("ArrivalDelayReason"), String)
            nr.DepartureDelayReasonID = CType(dr("DepartureDelayReasonID"), Integer)
            nr.DepartureDelayReason = CType(dr("DepartureDelayReason"), String)
            nr.ArrivalStatus = 0
            nr.DepartureStatus = 0
            ' SequenceStatus is cast with no DBNull check. A null value lands in the general
            ' handler, and the method returns Nothing.
            nr.SequenceStatus = CType(dr("SequenceStatus"), Integer)
            newDT.Rows.Add(nr)
          End If
          Return newDT
        ' The retry has the same behaviour as in GetSchedulesByInterval. A failed
        ' re-authentication falls through and returns Nothing.
        Case 10
          RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
          If ReAuthenticate() Then
            Return GetScheduleItem(ScheduleID, Sequence)
          End If
        Case Else
          MessageBox.Show(String.Format("Erro#: {0}{1}Descrição: {2}", ri.ID, vbCrLf, ri.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
  ''' Unlike the single-row getters, this copies every returned row, with no count check. An empty
  ''' reply gives an empty table.
  ''' </summary>
  Function GetEmbeddedRoutes() As DSHelios.LogisticsEmbeddedRoutesDataTable
    Try
      HandleConnection()
      Dim ri = HWS.hwsGetEmbeddedRoutes(SClass.SessionID)

      Select Case ri.ID
        Case 0
          Dim dt = ri.DataSet.Tables(0)
          Dim newDT = New DSHelios.LogisticsEmbeddedRoutesDataTable
          For Each dr As DataRow In dt.Rows
            Dim newRow = newDT.NewLogisticsEmbeddedRoutesRow
            newRow.UnitID = CType(dr("UnitID"), String)
            newRow.RepositoryID = CType(dr("RepositoryID"), Integer)
            newRow.Repository = CType(dr("Repository"), String)
            ' RouteID is an Integer here, but a String in the Schedule table. Values move between
            ' the two only through conversion.
            newRow.RouteID = CType(dr("RouteID"), Integer)
            newRow.Route = CType(dr("Route"), String)
            newRow.Description = CType(dr("Description"), String)
            ' Date and every other column are cast without a DBNull check. A single null in any
            ' row discards the whole result through the general handler.
            newRow.Date = CType(dr("Date"), Date)
            newRow.UserID = CType(dr("UserID"), Integer)
            newRow.User = CType(dr("User"), String)
            newDT.Rows.Add(newRow)
          Next
          Return newDT
        Case 10
          RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
          If ReAuthenticate() Then
            Return GetEmbeddedRoutes()
          End If
        Case Else
          ' Builds the same error text as the String.Format calls elsewhere, but by concatenation.
          MessageBox.Show("Erro#: " & ri.ID.ToString & vbCrLf & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
  ''' Speed figures for one unit over a time range. Only a reply with exactly one row fills the
  ''' table, so callers should test Rows.Count before reading row 0.
  ''' </summary>
  Function GetSpeedLimits(ByVal UnitID As String, ByVal DateTimeStart As String, ByVal DateTimeEnd As String) As DSHelios.SpeedLimitsDataTable
    Try
      HandleConnection()
      Dim ri = HWS.hwsGetSpeedLimits(SClass.SessionID, UnitID, DateTimeStart, DateTimeEnd)

      Select Case ri.ID
        Case 0
          Dim dt = ri.DataSet.Tables(0)
          Dim newDT = New DSHelios.SpeedLimitsDataTable
          If dt.Rows.Count = 1 Then
            Dim dr = dt.Rows(0)
            Dim sl = newDT.NewSpeedLimitsRow
            ' All five values are cast to Integer. A fractional average from the service is
            ' rounded by CType, for example 47.5 becomes 48 (banker's rounding).
            sl.MinSpeed = CType(dr("MinSpeed"), Integer)
            sl.MaxSpeed = CType(dr("MaxSpeed"), Integer)
            sl.AvgSpeed = CType(dr("AvgSpeed"), Integer)
            sl.MinLimit = CType(dr("MinLimit"), Integer)
            sl.MaxLimit = CType(dr("MaxLimit"), Integer)
            newDT.Rows.Add(sl)
          End If
          Return newDT
        Case 10
          RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
          If ReAuthenticate() Then
            Return GetSpeedLimits(UnitID, DateTimeStart, DateTimeEnd)
          End If
        Case Else
          MessageBox.Show("Erro#: " & ri.ID.ToString & vbCrLf & "Descrição: " & ri.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
  ''' Creates a schedule and reports the result through NewItemStruct instead of Nothing. On success
  ''' ErrID is 0 and NewID holds the new ScheduleID, for example ErrID 0 and NewID 512. On any
  ''' failure both fields are -1.
  ''' </summary>
  Function NewSchedule(ByVal RepositoryID As Integer, ByVal RouteID As Integer, ByVal Route As String, ByVal StartDate As String, ByVal EndDate As String, ByVal WeekDays As String) As DataClass.NewItemStruct
    Dim newItem As New NewItemStruct
    Try
      HandleConnection()
      Dim ri = HWS.hwsNewSchedule(SClass.SessionID, RepositoryID, RouteID, Route, StartDate, EndDate, WeekDays)

      Select Case ri.ID
        Case 0
          Dim dt = ri.DataSet.Tables(0)
          newItem.ErrID = ri.ID
          ' Reads the ScheduleID from the first row. An empty reply table throws here and is
          ' caught by the general handler, which yields -1/-1.
          newItem.NewID = CType(dt.Rows(0)("ScheduleID"), Integer)
          Return newItem
        Case 10
          RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
          If ReAuthenticate() Then
            Return NewSchedule(RepositoryID, RouteID, Route, StartDate, EndDate, WeekDays)
          End If
          ' Reached only when ReAuthenticate returns False. Without these lines the method would
          ' return a default struct with ErrID 0, which callers would read as success.
          newItem.ErrID = -1
          newItem.NewID = -1
          Return newItem
        Case Else
          MessageBox.Show(String.Format("Erro#: {0}{1}Descrição: {2}", ri.ID, vbCrLf, ri.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
          newItem.ErrID = -1
          newItem.NewID = -1
          Return newItem
      End Select
    Catch ex As FaultException
      ' Unlike the getters, the create methods show the error window for transport failures before
      ' resetting the connection. The user therefore sees why nothing was created.
      ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
      HandleConnection(True)
      newItem.ErrID = -1
      newItem.NewID = -1
      Return newItem
    Catch ex As TimeoutException
      ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
      HandleConnection(True)
      newItem.ErrID = -1
      newItem.NewID = -1
      Return newItem
    Catch ex As CommunicationException
      ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
      HandleConnection(True)
      newItem.ErrID = -1
      newItem.NewID = -1
      Return newItem
    Catch ex As Exception
      ' Non-transport errors are reported but skip HandleConnection(True), so the connection state
      ' is left unchanged.
      ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
      newItem.ErrID = -1
      newItem.NewID = -1
      Return newItem
    End Try
  End Function

  ''' <summary>
  ''' Creates a schedule header and follows the same protocol as NewSchedule. It returns the new
  ''' ScheduleID on success and -1/-1 in both fields otherwise.
  ''' </summary>
  Function NewScheduleHeader(ByVal TypeID As Integer, ByVal RepositoryID As Integer, ByVal Route As String, ByVal ScheduleDate As String) As DataClass.NewItemStruct
    Dim newItem As New NewItemStruct
    ' ri is declared outside the Try block, unlike the other methods. It is read only inside the
    ' Try, so this does not change behaviour.
    Dim ri As ReturnInfo
    Try
      HandleConnection()
      ri = HWS.hwsNewScheduleHeader(SClass.SessionID, TypeID, RepositoryID, Route, ScheduleDate)

      Select Case ri.ID
        Case 0
          Dim dt = ri.DataSet.Tables(0)
          newItem.ErrID = ri.ID
          ' As in NewSchedule, the new ID comes from the first row of Tables(0). A missing row
          ' ends in the general handler.
          newItem.NewID = CType(dt.Rows(0)("ScheduleID"), Integer)
          Return newItem
        Case 10
          RaiseEvent ShowSystemPanel(ri.Description + " Reautenticando...")
          If ReAuthenticate() Then
            Return NewScheduleHeader(TypeID, RepositoryID, Route, ScheduleDate)
          End If
          ' Covers a failed re-authentication. Setting -1 explicitly keeps the caller from
          ' mistaking the default ErrID of 0 for success.
          newItem.ErrID = -1
          newItem.NewID = -1
          Return newItem
        Case Else
          MessageBox.Show(String.Format("Erro#: {0}{1}Descrição: {2}", ri.ID, vbCrLf, ri.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
          newItem.ErrID = -1
          newItem.NewID = -1
          Return newItem

      End Select
    Catch ex As FaultException
      ' A transport failure here means the header may or may not have been created on the server
      ' side. The method reports -1 either way.
      ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
      HandleConnection(True)
      newItem.ErrID = -1
      newItem.NewID = -1
      Return newItem
    Catch ex As TimeoutException
      ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
      HandleConnection(True)
      newItem.ErrID = -1
      newItem.NewID = -1
      Return newItem
    Catch ex As CommunicationException
      ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
      HandleConnection(True)
      newItem.ErrID = -1
      newItem.NewID = -1
      Return newItem
    Catch ex As Exception
      ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
      newItem.ErrID = -1
      newItem.NewID = -1
      Return newItem
    End Try
  End Function

End Class
