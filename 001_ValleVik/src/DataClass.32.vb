' Client-side wrappers around the HWS service for macro texts, user messages, repository notes,
' exception records and schedule statistics. Every method follows one sequence: it calls
' HandleConnection(False), calls the service with SClass.SessionID, stamps LastMsg, then branches
' on ReturnInfo.ID. ID 0 copies the first table of the returned DataSet into a typed DSHelios
' table, or returns True or a new ID. ID 10 raises ShowSystemPanel and calls ReAuthenticate, then
' runs the same method again with the same arguments. Other IDs go to a message box, and thrown
' WCF exceptions call HandleConnection(True), so callers must treat Nothing, False or -1 as
' failure.
Option Explicit On
Option Strict On

Imports System.ServiceModel
Imports System.Windows.Forms
Imports Microsoft.Threading.Tasks
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports ValleVik.HeliosWCF
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data
Imports System.IO.File

Partial Public Class DataClass

    ''' ======================= Proxy ========================================

    ''' ======================= Variaveis ====================================

    '============================ Eventos ======================================

 ''' =============== MACROS ===================
    Function GetMacroTx(ByVal MacroTxID As Integer) As DSHelios.MacroTxtDataTable
        ' Fetches one macro text by ID and returns it as a typed MacroTxt table. The ID goes to
        ' the service as its string form, so 7 is sent as "7". Every failure path returns Nothing.
        ' A successful call can still return an empty table.
        Try

            ' Each request here starts with this call passing False. The WCF catch blocks below
            ' pass True once a request has failed.
            HandleConnection(False)

            Dim retInfo As ReturnInfo = HWS.hwsGetMacroTx(SClass.SessionID, CStr(MacroTxID))
            ' This line runs only after the service call returns, whatever ID the reply carries.
            ' If the call throws, the line is skipped, so LastMsg keeps the time of the last reply
            ' actually received.
            LastMsg = System.DateTime.Now
            ' ReturnInfo.ID drives the outcome. 0 is success, 10 asks for re-authentication, and
            ' any other value is shown to the user as an error.
            Select Case retInfo.ID
                Case 0 'SUCCESS
                    Dim dt As DataTable = retInfo.DataSet.Tables(0)
                    Dim dr As DataRow
                    Dim MacroTx As New DSHelios.MacroTxtDataTable
                    Dim r As DSHelios.MacroTxtRow
                    ' Exactly one row is required. With 0 rows, or with 2 or more, nothing is
                    ' copied and the empty table is still returned. Callers must therefore check
                    ' Rows.Count, not just Nothing.
                    If dt.Rows.Count = 1 Then
                        dr = dt.Rows(0)
                        r = MacroTx.NewMacroTxtRow()
                        ' CInt and CStr throw on a DBNull or non-convertible column value. That
                        ' exception lands in the generic Exception catch, which shows the error
                        ' window and returns Nothing.
                        r.MacroTxID = CInt(dr("MacroTxID"))
                        r.MacroTx = CStr(dr("MacroTx"))
                        MacroTx.Rows.Add(r)
                    End If
                    Return MacroTx
                Case 10
                    ' The UI receives the service's own description with " Reautenticando..."
                    ' appended, so the user sees why the session is being renewed.
                    RaiseEvent ShowSystemPanel(retInfo.Description & " Reautenticando...")
                    ' After a successful ReAuthenticate, the whole method runs again from the top,
                    ' including HandleConnection and the ID check, so another 10 starts another
                    ' round. If ReAuthenticate returns False, control leaves the Select and Try
                    ' and reaches End Function, returning the default Nothing.
                    If ReAuthenticate() = True Then
                        Return GetMacroTx(MacroTxID)
                    End If
                Case Else
                    ' The box puts the code and description on two lines; ID 3, for example, shows
                    ' as "Erro#: 3" followed by the description. The method then returns Nothing,
                    ' so the caller gets no detail beyond what the user saw.
                    MessageBox.Show("Erro#: " & retInfo.ID.ToString & vbCrLf & "Descrição: " & retInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select
        Catch ex As FaultException
            ' FaultException derives from CommunicationException, so its catch must stay above the
            ' CommunicationException catch to be reached. All three WCF failures return Nothing
            ' without showing anything to the user.
            HandleConnection(True)
            Return Nothing
        Catch ex As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Non-WCF exceptions are reported through ShowErrorWindow with the message and full
            ' text. This includes conversion or column errors while copying rows. These failures
            ' do not call HandleConnection(True).
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Follows the same flow as GetMacroTx but takes no ID and copies every row of the first
    ''' returned table. An empty service result therefore yields an empty table, not Nothing.
    ''' </summary>
    Function GetMacrosTx() As DSHelios.MacroTxtDataTable
        Try

            HandleConnection(False)

            Dim retInfo As ReturnInfo = HWS.hwsGetMacrosTx(SClass.SessionID)
            LastMsg = System.DateTime.Now
            Select Case retInfo.ID
                Case 0 'SUCCESS
                    Dim dt As DataTable = retInfo.DataSet.Tables(0)
                    Dim MacroTx As New DSHelios.MacroTxtDataTable
                    Dim r As DSHelios.MacroTxtRow
                    ' Rows are added in the order the service returned them. Nothing is sorted or
                    ' de-duplicated here, so a repeated MacroTxID appears twice.
                    For Each dr As DataRow In dt.Rows
                        r = MacroTx.NewMacroTxtRow()
                        r.MacroTxID = CInt(dr("MacroTxID"))
                        r.MacroTx = CStr(dr("MacroTx"))
                        MacroTx.Rows.Add(r)
                    Next

                    Return MacroTx
                Case 10
                    RaiseEvent ShowSystemPanel(retInfo.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' The retry re-enters GetMacrosTx from the top. If ReAuthenticate returns
                        ' False, the method falls through to End Function and returns Nothing.
                        Return GetMacrosTx()
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & retInfo.ID.ToString & vbCrLf & "Descrição: " & retInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
    ''' Creates a macro text on the server and returns its new ID in a NewItemStruct. Unlike the
    ''' other methods, failure here is signalled by ErrID and NewID both set to -1. Every exception,
    ''' WCF or not, is also shown through ShowErrorWindow.
    ''' </summary>
    Function NewMacroTx(ByVal MacroTx As String) As NewItemStruct
        Try
            HandleConnection(False)
            Dim retInfo As ReturnInfo = HWS.hwsNewMacroTx(SClass.SessionID, MacroTx)
            LastMsg = System.DateTime.Now
            Select Case retInfo.ID
                Case 0 'SUCCESS
                    Dim dt As DataTable = retInfo.DataSet.Tables(0)
                    ' Used without arguments, NewMacroTx is the function's implicit return
                    ' variable, filled field by field. ErrID is 0 here because this branch only
                    ' runs for ID 0.
                    With NewMacroTx
                        .ErrID = retInfo.ID
                        ' The new ID is read from the first row of the first table. If that table
                        ' is empty, Rows(0) throws, and the generic catch turns this into ErrID -1
                        ' and NewID -1.
                        .NewID = CInt(dt.Rows(0)("MacroTxID"))
                    End With
                    Return NewMacroTx
                Case 10
                    RaiseEvent ShowSystemPanel(retInfo.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' Used with an argument, NewMacroTx is a recursive call rather than the
                        ' return variable. Whatever struct the retry produces, success or -1, is
                        ' returned unchanged.
                        Return NewMacroTx(MacroTx)
                    End If
                    ' This point is reached only when ReAuthenticate returns False, so the caller
                    ' gets the same -1 pair as for any other failure.
                    With NewMacroTx
                        .ErrID = -1
                        .NewID = -1
                    End With
                    Return NewMacroTx
                Case Else
                    MessageBox.Show("Erro#: " & retInfo.ID.ToString & vbCrLf & "Descrição: " & retInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    With NewMacroTx
                        .ErrID = -1
                        .NewID = -1
                    End With
                    Return NewMacroTx
            End Select
        Catch ex As FaultException
            ' Here the error window is shown before HandleConnection(True), so a WCF failure is
            ' both reported to the user and handled. The other methods' WCF catches stay silent.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            With NewMacroTx
                .ErrID = -1
                .NewID = -1
            End With
            Return NewMacroTx
        Catch ex As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            With NewMacroTx
                .ErrID = -1
                .NewID = -1
            End With
            Return NewMacroTx
        Catch ex As CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            With NewMacroTx
                .ErrID = -1
                .NewID = -1
            End With
            Return NewMacroTx
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            With NewMacroTx
                .ErrID = -1
                .NewID = -1
            End With
            Return NewMacroTx
        End Try
    End Function

    ''' <summary>
    ''' Updates the text of an existing macro and returns True only when the service answers 0. The
    ''' ID is taken as a string and passed through unchanged, with no numeric check.
    ''' </summary>
    Function SetMacroTx(ByVal MacroTxID As String, ByVal MacroTx As String) As Boolean
        Try
            HandleConnection(False)
            Dim retInfo As ReturnInfo = HWS.hwsSetMacroTx(SClass.SessionID, MacroTxID, MacroTx)
            LastMsg = System.DateTime.Now
            Select Case retInfo.ID
                Case 0 'SUCCESS
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(retInfo.Description & " Reautenticando...")
                    ' If ReAuthenticate returns False, control reaches End Function and the
                    ' Boolean default False is returned.
                    If ReAuthenticate() = True Then
                        Return SetMacroTx(MacroTxID, MacroTx)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & retInfo.ID.ToString & vbCrLf & "Descrição: " & retInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex As FaultException
            ' In this method the catches run Fault, Communication, Timeout. Fault must still come
            ' before Communication because it is a subclass. Each returns False with no message.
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

    ''' =============== Mensagens Usuário ===================

    Function GetMessagesTx(ByVal DateTimeStart As String, ByVal DateTimeEnd As String, ByVal RepositoryID As Integer) As DSHelios.MessagesTxDataTable
        ' Lists user messages for one repository between two date-time bounds. The bounds are
        ' passed as strings exactly as given, so the service decides their format and whether they
        ' are inclusive. Each returned row is copied into a typed MessagesTx row.
        Try

            HandleConnection(False)

            Dim retInfo As ReturnInfo = HWS.hwsGetMessagesTx(SClass.SessionID, DateTimeStart, DateTimeEnd, CStr(RepositoryID))
            LastMsg = System.DateTime.Now
            Select Case retInfo.ID
                Case 0 'SUCCESS
                    Dim dt As DataTable = retInfo.DataSet.Tables(0)
                    Dim MessagesTx As New DSHelios.MessagesTxDataTable
                    Dim r As DSHelios.MessagesTxRow
                    For Each dr As DataRow In dt.Rows
                        r = MessagesTx.NewMessagesTxRow()
                        ' All eight columns must be present and non-null. A missing column or a
                        ' DBNull value throws, and that ends in the generic catch, which returns
                        ' Nothing and discards rows already copied.
                        r.MsgID = CInt(dr("MsgID"))
                        ' CDate passes a DateTime value through as is; a string value is parsed
                        ' under the current culture's rules.
                        r.Date = CDate(dr("Date"))
                        r.Source = CStr(dr("Source"))
                        r.MessageTx = CStr(dr("MessageTx"))
                        r.UserID = CInt(dr("UserID"))
                        r.User = CStr(dr("User"))
                        r.StatusID = CInt(dr("StatusID"))
                        r.Status = CStr(dr("Status"))
                        MessagesTx.Rows.Add(r)
                    Next

                    Return MessagesTx
                Case 10
                    RaiseEvent ShowSystemPanel(retInfo.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        Return GetMessagesTx(DateTimeStart, DateTimeEnd, RepositoryID)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & retInfo.ID.ToString & vbCrLf & "Descrição: " & retInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
    ''' Stores a note against a repository, sending RepositoryID as its string form, so 12 is sent
    ''' as "12". True means the service answered 0. Every other outcome is False, including failed
    ''' re-authentication.
    ''' </summary>
    Function SetRepositoryNote(ByVal RepositoryID As Integer, ByVal Note As String) As Boolean
        Try
            HandleConnection(False)
            Dim retInfo As ReturnInfo = HWS.hwsSetRepositoryNote(SClass.SessionID, CStr(RepositoryID), Note)
            LastMsg = System.DateTime.Now
            Select Case retInfo.ID
                Case 0 'SUCCESS
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(retInfo.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        Return SetRepositoryNote(RepositoryID, Note)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & retInfo.ID.ToString & vbCrLf & "Descrição: " & retInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
    ''' Records an exception on the server, passing the four text fields through unchanged, and
    ''' returns True on ID 0. Failures here can still end in a message box or ShowErrorWindow.
    ''' Calling this from an error handler can therefore put more UI in front of the user.
    ''' </summary>
    Function NewException(ByVal Source As String, ByVal Description As String, ByVal Message As String, ByVal Details As String) As Boolean
        Try
            HandleConnection(False)
            Dim retInfo As ReturnInfo = HWS.hwsNewException(SClass.SessionID, Source, Description, Message, Details)
            LastMsg = System.DateTime.Now
            Select Case retInfo.ID
                Case 0 'SUCCESS
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(retInfo.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        ' On this path the method returns whatever the re-issued call
                        ' returns.
                        Return NewException(Source, Description, Message, Details)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & retInfo.ID.ToString & vbCrLf & "Descrição: " & retInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
    ''' Returns per-month schedule counts for one year, mapping the service columns Month and Qty to
    ''' MONTH and QTY. Only months the service includes get a row. A month without a row is not
    ''' filled with zero here.
    ''' </summary>
    Function GetSchedulesStatYear(ByVal Ano As Integer) As DSHelios.ScheduleStatYearDataTable
        Try

            HandleConnection(False)

            Dim retInfo As ReturnInfo = HWS.hwsGetSchedulesStatisticsYear(SClass.SessionID, CStr(Ano))
            LastMsg = System.DateTime.Now
            Select Case retInfo.ID
                Case 0 'SUCCESS
                    Dim dt As DataTable = retInfo.DataSet.Tables(0)
                    Dim ScheduleStatYear As New DSHelios.ScheduleStatYearDataTable
                    Dim r As DSHelios.ScheduleStatYearRow
                    For Each dr As DataRow In dt.Rows
                        r = ScheduleStatYear.NewScheduleStatYearRow()
                        ' Month is copied as returned; nothing keeps it within 1 to 12.
                        r.MONTH = CInt(dr("Month"))
                        r.QTY = CInt(dr("Qty"))
                        ScheduleStatYear.Rows.Add(r)
                    Next

                    Return ScheduleStatYear
                Case 10
                    RaiseEvent ShowSystemPanel(retInfo.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        Return GetSchedulesStatYear(Ano)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & retInfo.ID.ToString & vbCrLf & "Descrição: " & retInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
    ''' Returns per-day counts for one month of one year. Both numbers are sent as strings without
    ''' padding; Mes 4, for example, is sent as "4". Nothing checks Mes against 1 to 12 before the
    ''' call.
    ''' </summary>
    Function GetSchedulesStatMonth(ByVal Ano As Integer, ByVal Mes As Integer) As DSHelios.ScheduleStatMonthDataTable
        Try

            HandleConnection(False)

            Dim retInfo As ReturnInfo = HWS.hwsGetSchedulesStatisticsMonth(SClass.SessionID, CStr(Ano), CStr(Mes))
            LastMsg = System.DateTime.Now
            Select Case retInfo.ID
                Case 0 'SUCCESS
                    Dim dt As DataTable = retInfo.DataSet.Tables(0)
                    Dim ScheduleStatYear As New DSHelios.ScheduleStatMonthDataTable
                    Dim r As DSHelios.ScheduleStatMonthRow
                    For Each dr As DataRow In dt.Rows
                        r = ScheduleStatYear.NewScheduleStatMonthRow()
                        ' Each row keeps the service's day number and count. Rows are neither
                        ' sorted by DAY nor padded for days the service leaves out.
                        r.DAY = CInt(dr("Day"))
                        r.QTY = CInt(dr("Qty"))
                        ScheduleStatYear.Rows.Add(r)
                    Next

                    Return ScheduleStatYear
                Case 10
                    RaiseEvent ShowSystemPanel(retInfo.Description & " Reautenticando...")
                    If ReAuthenticate() = True Then
                        Return GetSchedulesStatMonth(Ano, Mes)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & retInfo.ID.ToString & vbCrLf & "Descrição: " & retInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
    ''' Same as GetSchedulesStatMonth for one route: one output row per day of the month with its count.
    ''' </summary>
    Function GetSchedulesStatisticsRoute(ByVal RouteID As Integer, ByVal Ano As Integer, ByVal Mes As Integer) As DSHelios.ScheduleStatRouteDataTable
        Try

            HandleConnection(False)

            ' Route, year and month are all sent as strings, following the session ID.
            Dim retInfo As ReturnInfo = HWS.hwsGetSchedulesStatisticsRoute(SClass.SessionID, CStr(RouteID), CStr(Ano), CStr(Mes))
            LastMsg = System.DateTime.Now
            Select Case retInfo.ID
                Case 0 'SUCCESS
                    Dim dt As DataTable = retInfo.DataSet.Tables(0)
                    Dim ScheduleStatRoute As New DSHelios.ScheduleStatRouteDataTable
                    Dim r As DSHelios.ScheduleStatRouteRow
                    ' This loop copies rows in service order and does not fill in days the service
                    ' omits, so the table may have fewer rows than the month has days.
                    For Each dr As DataRow In dt.Rows
                        r = ScheduleStatRoute.NewScheduleStatRouteRow()
                        r.DAY = CInt(dr("Day"))
                        r.QTY = CInt(dr("Qty"))
                        ScheduleStatRoute.Rows.Add(r)
                    Next

                    Return ScheduleStatRoute
                Case 10
                    RaiseEvent ShowSystemPanel(retInfo.Description & " Reautenticando...")
                    ' The retry repeats the request with the same route, year and month. If
                    ' ReAuthenticate returns False, the method falls through to End Function and
                    ' returns Nothing.
                    If ReAuthenticate() = True Then
                        Return GetSchedulesStatisticsRoute(RouteID, Ano, Mes)
                    End If
                Case Else
                    MessageBox.Show("Erro#: " & retInfo.ID.ToString & vbCrLf & "Descrição: " & retInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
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
            ' Here, as in the other read methods, only non-WCF exceptions reach the user. The
            ' message text and the full exception text both go to ShowErrorWindow.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try
    End Function

End Class
