' Wraps calls to the HWS service for reference types and routes, and turns each ReturnInfo reply
' into a result the caller can use. Every method follows the same order: HandleConnection(False),
' the service call with ModMain.SClass.SessionID, a LastMsg timestamp, then a branch on
' ReturnVal.ID. In that branch 0 means success, 10 leads to ReAuthenticate and a recursive retry
' with the same arguments, and any other code shows a message box. Read methods copy the first
' table of the returned DataSet, column by column, into DSHelios typed tables. Failures come back
' as return values (False, Nothing or -1) and not as exceptions, with HandleConnection(True) after
' WCF transport exceptions.
Imports System.ServiceModel
Imports ValleVik.HeliosWCF

Partial Public Class DataClass

#Region "Events"


#End Region

#Region "Declarations"
#End Region

#Region "Accessors"

#End Region

#Region "Public Methods"

#Region "ReferenceType"
    ''' <summary>
    ''' Creates a reference type and returns its new ID in a NewItemStruct. On success ErrID is 0
    ''' and NewID is the first column of the first row of the reply's first table. Every failure
    ''' path sets both fields to -1, so callers can test ErrID against -1. Unlike the other methods
    ''' here, its three WCF exception handlers also show the error window before calling
    ''' HandleConnection(True).
    ''' </summary>
    Public Function NewReferenceType(ByVal Type As String, ByVal Icon As Integer) As NewItemStruct
        Dim NewID As New NewItemStruct
        Dim ReturnVal As ReturnInfo
        Try
            HandleConnection(False)
            ReturnVal = HWS.hwsNewReferenceType(ModMain.SClass.SessionID, Type, Icon)
            ' Stamped only once the call returns without an exception, whatever ReturnVal.ID
            ' holds, so it records the last completed exchange with the service, including error
            ' replies.
            LastMsg = DateTime.Now
            Select Case ReturnVal.ID
                Case 0
                    Dim theData As DataTable = ReturnVal.DataSet.Tables(0)
                    NewID.ErrID = ReturnVal.ID
                    ' Rows(0) expects at least one row on success; an empty table raises an
                    ' exception that lands in the general handler, which shows the error window
                    ' and yields -1/-1.
                    NewID.NewID = theData.Rows(0).Item(0)
                    Return NewID
                Case 10
                    ' Code 10 leads to reauthentication: the panel message is raised,
                    ' ReAuthenticate is tried, and the method calls itself with the same
                    ' arguments, so the retried request reads ModMain.SClass.SessionID again. Each
                    ' retry is a full new call, so another code 10 reply starts another round.
                    RaiseEvent ShowSystemPanel(ReturnVal.Description & " Reautenticando...")
                    ' If ReAuthenticate returns False, the function returns -1/-1 with no message
                    ' shown.
                    If ReAuthenticate() Then
                        Return NewReferenceType(Type, Icon)
                    End If
                    NewID.ErrID = -1
                    NewID.NewID = -1
                    Return NewID
                Case Else
                    MessageBox.Show("Erro#: " & ReturnVal.ID.ToString & ControlChars.CrLf & "Descrição: " & ReturnVal.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    NewID.ErrID = -1
                    NewID.NewID = -1
                    Return NewID
            End Select
        Catch ex As FaultException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            ' HandleConnection(True) runs only for transport-level failures; the general Exception
            ' handler below leaves the connection state untouched.
            HandleConnection(True)
            NewID.ErrID = -1
            NewID.NewID = -1
            Return NewID
        Catch ex As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            NewID.ErrID = -1
            NewID.NewID = -1
            Return NewID
        Catch ex As CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            NewID.ErrID = -1
            NewID.NewID = -1
            Return NewID
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            NewID.ErrID = -1
            NewID.NewID = -1
            Return NewID
        End Try
    End Function
    ''' <summary>
    ''' Deletes the reference type with the given ID and returns True only when the service answers
    ''' 0. Other codes show a message box and return False. Transport exceptions return False
    ''' without any message, after HandleConnection(True).
    ''' </summary>
    Public Function DelReferenceType(ByVal ID As Integer) As Boolean
        Dim ReturnVal As ReturnInfo
        Try
            HandleConnection(False)
            ReturnVal = HWS.hwsDelReferenceType(ModMain.SClass.SessionID, ID)
            LastMsg = DateTime.Now
            Select Case ReturnVal.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(ReturnVal.Description & " Reautenticando...")
                    ' If ReAuthenticate fails, this Case has no Return, so execution leaves the
                    ' Select and the function ends with Boolean's default value, False, and no
                    ' message box.
                    If ReAuthenticate() Then
                        Return DelReferenceType(ID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ReturnVal.ID.ToString & ControlChars.CrLf & "Descrição: " & ReturnVal.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End Select
        Catch ex As FaultException
            ' FaultException derives from CommunicationException, so it has to be caught first; if
            ' placed after the CommunicationException handler, faults would go to that handler
            ' instead.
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
#End Region

#Region "Route"
    ''' <summary>
    ''' Deletes a route by ID under the same result rules as DelReferenceType: True for code 0, and
    ''' False for every other outcome, including a failed reauthentication.
    ''' </summary>
    Public Function DelRoute(ByVal RouteID As Integer) As Boolean
        Dim ReturnVal As ReturnInfo
        Try
            HandleConnection(False)
            ReturnVal = HWS.hwsDelRoute(ModMain.SClass.SessionID, RouteID)
            LastMsg = DateTime.Now
            Select Case ReturnVal.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(ReturnVal.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelRoute(RouteID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ReturnVal.ID.ToString & ControlChars.CrLf & "Descrição: " & ReturnVal.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Returns all routes as a RoutesDataTable that holds only RouteID and Route. Every failure
    ''' gives Nothing, while a successful reply with no rows gives an empty table, so callers must
    ''' check for Nothing before using the result.
    ''' </summary>
    Public Function GetRoutes() As DSHelios.RoutesDataTable
        Dim ReturnVal As ReturnInfo
        Dim returnTable As New DSHelios.RoutesDataTable
        Dim returnRow As DSHelios.RoutesRow
        Dim theRow As DataRow
        Try
            HandleConnection(False)
            ReturnVal = HWS.hwsGetRoutes(ModMain.SClass.SessionID)
            LastMsg = DateTime.Now
            Select Case ReturnVal.ID
                Case 0
                    Dim theData As DataTable = ReturnVal.DataSet.Tables(0)
                    For Each theRow In theData.Rows
                        returnRow = returnTable.NewRoutesRow()
                        returnRow.RouteID = theRow.Item("RouteID")
                        returnRow.Route = theRow.Item("Route")
                        returnTable.Rows.Add(returnRow)
                    Next
                    Return returnTable
                Case 10
                    RaiseEvent ShowSystemPanel(ReturnVal.Description & " Reautenticando...")
                    ' A failed ReAuthenticate drops out of the Select and returns Nothing, the
                    ' default value for a reference return type.
                    If ReAuthenticate() Then
                        Return GetRoutes()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ReturnVal.ID.ToString & ControlChars.CrLf & "Descrição: " & ReturnVal.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Searches routes by name, passes Route to the service unchanged, and maps each returned row
    ''' into a RouteDataTable with the full set of route columns. Matching is left to the service;
    ''' zero matches give an empty table, not Nothing.
    ''' </summary>
    Public Function GetRoutesByName(ByVal Route As String) As DSHelios.RouteDataTable
        Dim ReturnVal As ReturnInfo
        Dim returnTable As New DSHelios.RouteDataTable
        Dim returnRow As DSHelios.RouteRow
        Dim theRow As DataRow
        Try
            HandleConnection(False)
            ReturnVal = HWS.hwsGetRoutesByName(ModMain.SClass.SessionID, Route)
            LastMsg = DateTime.Now
            Select Case ReturnVal.ID
                Case 0
                    Dim theData As DataTable = ReturnVal.DataSet.Tables(0)
                    For Each theRow In theData.Rows
                        returnRow = returnTable.NewRouteRow()
                        returnRow.RouteID = theRow.Item("RouteID")
                        returnRow.Route = theRow.Item("Route")
                        returnRow.Description = theRow.Item("Description")
                        returnRow.CreationDate = theRow.Item("CreationDate")
                        returnRow.Mode = theRow.Item("Mode")
                        ' Here Time goes through ConvertMinToHourMin, while GetRoute copies the
                        ' raw Time value, so callers should not assume both methods fill Time in
                        ' the same form.
                        returnRow.Time = ConvertMinToHourMin(theRow.Item("Time"))
                        returnRow.Size = theRow.Item("Size")
                        returnRow.Length = theRow.Item("Length")
                        returnRow.Coordinates = theRow.Item("Coordinates")
                        returnRow.UserID = theRow.Item("UserID")
                        returnRow.User = theRow.Item("User")
                        returnRow.RiskID = theRow.Item("RiskID")
                        returnRow.Risk = theRow.Item("Risk")
                        returnRow.TypeID = theRow.Item("TypeID")
                        returnRow.Type = theRow.Item("Type")
                        returnTable.Rows.Add(returnRow)
                    Next
                    Return returnTable
                Case 10
                    RaiseEvent ShowSystemPanel(ReturnVal.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetRoutesByName(Route)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ReturnVal.ID.ToString & ControlChars.CrLf & "Descrição: " & ReturnVal.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Fetches one route by ID into a RouteDataTable. The row is copied only when the reply has
    ''' exactly one row. For example, a reply with zero rows and a reply with two rows both return
    ''' an empty table rather than Nothing, so an unknown ID shows up as Rows.Count = 0.
    ''' </summary>
    Public Function GetRoute(ByVal RouteID As Integer) As DSHelios.RouteDataTable
        Dim ReturnVal As ReturnInfo
        Dim returnTable As New DSHelios.RouteDataTable
        Dim returnRow As DSHelios.RouteRow
        Dim theRow As DataRow
        Try
            HandleConnection(False)
            ReturnVal = HWS.hwsGetRoute(ModMain.SClass.SessionID, RouteID)
            LastMsg = DateTime.Now
            Select Case ReturnVal.ID
                Case 0
                    Dim theData As DataTable = ReturnVal.DataSet.Tables(0)
                    ' With any count other than 1 the If is skipped and the empty returnTable is
                    ' still returned on the success path.
                    If theData.Rows.Count = 1 Then
                        theRow = theData.Rows(0)
                        returnRow = returnTable.NewRouteRow()
                        returnRow.RouteID = theRow.Item("RouteID")
                        returnRow.Route = theRow.Item("Route")
                        returnRow.Description = theRow.Item("Description")
                        returnRow.CreationDate = theRow.Item("CreationDate")
                        returnRow.Mode = theRow.Item("Mode")
                        returnRow.Time = theRow.Item("Time")
                        returnRow.Size = theRow.Item("Size")
                        returnRow.Length = theRow.Item("Length")
                        returnRow.Coordinates = theRow.Item("Coordinates")
                        returnRow.UserID = theRow.Item("UserID")
                        returnRow.User = theRow.Item("User")
                        returnRow.RiskID = theRow.Item("RiskID")
                        returnRow.Risk = theRow.Item("Risk")
                        returnRow.TypeID = theRow.Item("TypeID")
                        returnRow.Type = theRow.Item("Type")
                        returnTable.Rows.Add(returnRow)
                    End If
                    Return returnTable
                Case 10
                    RaiseEvent ShowSystemPanel(ReturnVal.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetRoute(RouteID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ReturnVal.ID.ToString & ControlChars.CrLf & "Descrição: " & ReturnVal.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Returns the stops of a route, one RouteItemRow per reply row in the order the service sends
    ''' them, with sequence, timing and distance values.
    ''' </summary>
    Public Function GetRouteItems(ByVal RouteID As Integer) As DSHelios.RouteItemDataTable
        Dim ReturnVal As ReturnInfo
        Dim returnTable As New DSHelios.RouteItemDataTable
        Dim returnRow As DSHelios.RouteItemRow
        Dim theRow As DataRow
        Try
            HandleConnection(False)
            ReturnVal = HWS.hwsGetRouteItems(ModMain.SClass.SessionID, RouteID)
            LastMsg = DateTime.Now
            Select Case ReturnVal.ID
                Case 0
                    Dim theData As DataTable = ReturnVal.DataSet.Tables(0)
                    For Each theRow In theData.Rows
                        returnRow = returnTable.NewRouteItemRow()
                        returnRow.RouteID = theRow.Item("RouteID")
                        returnRow.Route = theRow.Item("Route")
                        returnRow.Sequence = theRow.Item("Sequence")
                        ' ReferenceID can be DBNull for a stop without a reference. Assigning
                        ' DBNull to the typed property would fail the conversion and end in the
                        ' general handler. So both ReferenceID and Reference are left unassigned
                        ' in that case, and Reference is only read when an ID is present.
                        If Not IsDBNull(theRow.Item("ReferenceID")) Then
                            returnRow.ReferenceID = theRow.Item("ReferenceID")
                            returnRow.Reference = theRow.Item("Reference")
                        End If
                        returnRow.ArrivalTime = theRow.Item("ArrivalTime")
                        returnRow.StoppedTime = theRow.Item("StoppedTime")
                        returnRow.DepartureTime = theRow.Item("DepartureTime")
                        returnRow.Distance = theRow.Item("Distance")
                        returnRow.DrivingTime = theRow.Item("DrivingTime")
                        returnTable.Rows.Add(returnRow)
                    Next
                    Return returnTable
                Case 10
                    RaiseEvent ShowSystemPanel(ReturnVal.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return GetRouteItems(RouteID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ReturnVal.ID.ToString & ControlChars.CrLf & "Descrição: " & ReturnVal.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
    ''' Saves a route's fields through hwsSetRoute and returns True on code 0. Every value except
    ''' RouteID arrives as a string and is forwarded exactly as given; this method neither formats
    ''' nor checks values such as Time, Length or RiskID.
    ''' </summary>
    Public Function SetRoute(ByVal RouteID As Integer, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String) As Boolean
        Dim ReturnVal As ReturnInfo
        Try
            HandleConnection(False)
            ReturnVal = HWS.hwsSetRoute(ModMain.SClass.SessionID, RouteID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID)
            LastMsg = DateTime.Now
            Select Case ReturnVal.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(ReturnVal.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        ' The retry forwards all ten arguments in the same order. A parameter
                        ' added to SetRoute must also be added here, or the retried call would
                        ' send different data from the first one.
                        Return SetRoute(RouteID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & ReturnVal.ID.ToString & ControlChars.CrLf & "Descrição: " & ReturnVal.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
            ' Non-transport errors, such as a failed conversion or a UI error, show the error
            ' window and return False without calling HandleConnection(True).
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function
#End Region

#End Region

End Class
