' Wraps remote service calls for unit parameters, unit status, fences and rules, giving callers
' True or a filled typed table on success and False or Nothing on failure. Every method follows
' the same path: HandleConnection runs first, the HWS proxy is called with the current
' SClass.SessionID, LastMsg records the reply time, and the reply's ID decides the outcome. ID 0
' is success. ID 10 raises ShowSystemPanel, calls ReAuthenticate and, if that succeeds, repeats
' the same method with the same arguments. Any other ID is shown in a message box. Network-class
' exceptions go to HandleConnection(True) and all others to ShowErrorWindow. Option Strict Off
' lets the loaders assign untyped DataRow values straight into typed row properties.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Data.SqlClient
Imports System.Device

Imports ValleVik.HeliosWCF

Partial Public Class DataClass

#Region "WCF Client"
#End Region

#Region "WCF Access"
#Region "Requisições"


    ''' <summary>
    ''' Sends one parameter profile for a unit. The service takes every argument as text, so the
    ''' integer, Double and Boolean are converted before the call. Returns True only on reply ID 0.
    ''' </summary>
    Public Function SetUnitParameterProfile(ByVal UnitID As String, _
                                            ByVal ParID As Integer, _
                                            ByVal ParDefault As Double, _
                                            ByVal ParLabel As String, _
                                            ByVal ParVisible As Boolean) As Boolean

        Try

            HandleConnection()

            ' Convert.ToString on the Double follows the current culture, so 2.5 goes out as "2.5"
            ' under an invariant-style culture but as "2,5" under Portuguese (Brazil). ParVisible
            ' becomes "1" or "0", and ParID 42 becomes "42".
            Dim RInfo As ReturnInfo = HWS.hwsSetUnitParameterProfile(SClass.SessionID, UnitID, CStr(ParID), Convert.ToString(ParDefault), ParLabel, IIf(ParVisible, "1", "0"))

            ' LastMsg is set on every reply that arrives, whatever its ID, and before the reply is
            ' judged, so it marks the last contact with the service rather than the last success.
            LastMsg = DateTime.Now

            Select Case RInfo.ID

                Case 0

                    Return True

                Case 10

                    RaiseEvent ShowSystemPanel(RInfo.Description & " Reautenticando...")

                    ' Retries by calling itself with the same arguments, and this repeats for as
                    ' long as the service answers 10 and ReAuthenticate succeeds. If
                    ' ReAuthenticate fails, control leaves the Select and the function ends
                    ' without a Return, which yields the Boolean default False.
                    If ReAuthenticate() = True Then Return SetUnitParameterProfile(UnitID, ParID, ParDefault, ParLabel, ParVisible)

                Case Else


                    ' No Return follows the message box, so an error reply also runs off the end
                    ' of the function and yields False.
                    MessageBox.Show("Erro#: " & RInfo.ID.ToString & vbNewLine & "Descrição: " & RInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)


            End Select


        Catch ex As ServiceModel.FaultException

            ' FaultException derives from CommunicationException, so its clause must stay before
            ' the CommunicationException clause or it could never be reached. All three
            ' network-class failures share this HandleConnection(True) path and return False.
            HandleConnection(True)

            Return False

        Catch ex As ServiceModel.CommunicationException

            HandleConnection(True)

            Return False

        Catch ex As TimeoutException

            HandleConnection(True)

            Return False

        Catch ex As Exception

            ' Any other exception, such as a null reply, is shown with its message and full text
            ' through ShowErrorWindow, and the connection is left alone.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Uses the same request and reply handling as SetUnitParameterProfile and sends the status ID
    ''' as decimal text, for example 3 as "3".
    ''' </summary>
    Public Function SetUnitStatus(ByVal UnitID As String, _
                                  ByVal UnitStatusID As Integer) As Boolean

        Try

            HandleConnection()

            Dim RInfo As ReturnInfo = HWS.hwsSetUnitStatus(SClass.SessionID, UnitID, CStr(UnitStatusID))

            LastMsg = DateTime.Now

            Select Case RInfo.ID

                Case 0

                    Return True

                Case 10

                    RaiseEvent ShowSystemPanel(RInfo.Description & " Reautenticando...")

                    ' As above, a failed ReAuthenticate or an error reply leaves no Return, so the
                    ' result is False.
                    If ReAuthenticate() = True Then Return SetUnitStatus(UnitID, UnitStatusID)

                Case Else


                    MessageBox.Show("Erro#: " & RInfo.ID.ToString & vbNewLine & "Descrição: " & RInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)


            End Select

        Catch ex As ServiceModel.FaultException

            HandleConnection(True)

            Return False

        Catch ex As ServiceModel.CommunicationException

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

#Region "Cercas Virtuais"


    ''' <summary>
    ''' Deletes a fence by ID. Unlike the two methods above, it uses the proxy's Begin/End pair but
    ''' blocks at once, so the caller still waits for the answer. Its error branch returns False
    ''' explicitly.
    ''' </summary>
    Public Function DelSystemFence(ByVal FenceID As Integer) As Boolean

        Dim res As IAsyncResult

        Try

            HandleConnection()

            res = HWS.BeginhwsDelSystemFence(SClass.SessionID, FenceID, Nothing, Nothing)

            ' No callback or state object is passed to Begin, so the wait handle is the only
            ' signal that the call has finished. End must follow, and it rethrows any fault or
            ' timeout from the call so the Catch clauses below still receive it.
            res.AsyncWaitHandle.WaitOne()

            Dim RInfo As ReturnInfo = HWS.EndhwsDelSystemFence(res)

            LastMsg = DateTime.Now

            Select Case RInfo.ID

                Case 0

                    Return True

                Case 10

                    RaiseEvent ShowSystemPanel(RInfo.Description & " Reautenticando...")

                    ' Retries with the same FenceID after re-authentication. If re-authentication
                    ' fails, the function ends with the default False.
                    If ReAuthenticate() = True Then Return DelSystemFence(FenceID)

                Case Else

                    MessageBox.Show("Erro#: " & RInfo.ID.ToString & vbNewLine & "Descrição: " & RInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Return False

            End Select


        Catch ex As ServiceModel.FaultException

            HandleConnection(True)

            Return False

        Catch ex As ServiceModel.CommunicationException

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
    ''' Removes the attribution between a fence and a repository. Both IDs go to the service and are
    ''' passed unchanged to the retry.
    ''' </summary>
    Public Function DelSystemFenceAttribution(ByVal FenceID As Integer, ByVal RepositoryID As Integer) As Boolean

        Dim res As IAsyncResult

        Try

            HandleConnection()

            res = HWS.BeginhwsDelSystemFenceAttribution(SClass.SessionID, FenceID, RepositoryID, Nothing, Nothing)

            res.AsyncWaitHandle.WaitOne()

            Dim RInfo As ReturnInfo = HWS.EndhwsDelSystemFenceAttribution(res)

            LastMsg = DateTime.Now


            Select Case RInfo.ID

                Case 0

                    Return True

                Case 10

                    RaiseEvent ShowSystemPanel(RInfo.Description & " Reautenticando...")

                    If ReAuthenticate() = True Then Return DelSystemFenceAttribution(FenceID, RepositoryID)

                Case Else

                    MessageBox.Show("Erro#: " & RInfo.ID.ToString & vbNewLine & "Descrição: " & RInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Return False

            End Select

        Catch ex As ServiceModel.FaultException

            HandleConnection(True)

            Return False

        Catch ex As ServiceModel.CommunicationException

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


#Region "Regras"
    ''' <summary>
    ''' Deletes a rule using the same blocking Begin/Wait/End sequence and reply handling as
    ''' DelSystemFence.
    ''' </summary>
    Public Function DelSystemRule(ByVal RuleID As Integer) As Boolean

        Dim res As IAsyncResult

        Try

            HandleConnection()

            res = HWS.BeginhwsDelSystemRule(SClass.SessionID, RuleID, Nothing, Nothing)

            res.AsyncWaitHandle.WaitOne()

            Dim RInfo As ReturnInfo = HWS.EndhwsDelSystemRule(res)

            LastMsg = DateTime.Now

            Select Case RInfo.ID

                Case 0

                    Return True

                Case 10

                    RaiseEvent ShowSystemPanel(RInfo.Description & " Reautenticando...")

                    If ReAuthenticate() = True Then Return DelSystemRule(RuleID)

                Case Else

                    MessageBox.Show("Erro#: " & RInfo.ID.ToString & vbNewLine & "Descrição: " & RInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Return False

            End Select


        Catch ex As ServiceModel.FaultException

            HandleConnection(True)

            Return False

        Catch ex As ServiceModel.CommunicationException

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

#End Region


#Region "Consultas"

#Region "Cercas"
    ''' <summary>
    ''' Fetches one fence and copies it into a typed SystemFenceDataTable. Nothing means the call
    ''' failed, while a reply with no rows still returns an empty table, so callers can tell the two
    ''' cases apart.
    ''' </summary>
    Public Function GetSystemFence(ByVal FenceID As Integer) As DSHelios.SystemFenceDataTable

        Dim res As IAsyncResult

        Try

            HandleConnection()

            res = HWS.BeginhwsGetSystemFence(SClass.SessionID, FenceID, Nothing, Nothing)

            res.AsyncWaitHandle.WaitOne()

            Dim RInfo As ReturnInfo = HWS.EndhwsGetSystemFence(res)

            LastMsg = DateTime.Now

            Select Case RInfo.ID

                Case 0

                    ' Only the first table of the reply's DataSet is read. A reply DataSet with no
                    ' tables raises an exception that ends in ShowErrorWindow and a result of
                    ' Nothing.
                    Dim Tb As DataTable = RInfo.DataSet.Tables(0)

                    Dim DT As New DSHelios.SystemFenceDataTable

                    For Each DRow As DataRow In Tb.Rows
                        Dim DSRow As DSHelios.SystemFenceRow = DT.NewSystemFenceRow

                        ' Each column is read by name and converted implicitly to the typed
                        ' property under Option Strict Off. A missing column, or a value that
                        ' won't convert (such as DBNull into a numeric field), throws. The whole
                        ' result then becomes Nothing, and no partial table is returned.
                        DSRow.Account = DRow("Account")
                        DSRow.AccountID = DRow("AccountID")
                        DSRow.Delay = DRow("Delay")
                        DSRow.EMails = DRow("EMails")
                        DSRow.Fence = DRow("Fence")
                        DSRow.FenceID = DRow("FenceID")
                        DSRow.HasDelay = DRow("HasDelay")
                        DSRow.HasEMails = DRow("HasEMails")
                        DSRow.HasTime = DRow("HasTime")
                        DSRow.HasWeekdays = DRow("HasWeekdays")
                        DSRow.ReferenceID = DRow("ReferenceID")
                        DSRow.SeverityID = DRow("SeverityID")
                        DSRow.TimeEnd = DRow("TimeEnd")
                        DSRow.TimeIni = DRow("TimeIni")
                        DSRow.Weekdays = DRow("Weekdays")
                        DSRow.Operator = DRow("Operator")

                        DT.Rows.Add(DSRow)

                    Next

                    Return DT

                Case 10

                    RaiseEvent ShowSystemPanel(RInfo.Description & " Reautenticando...")

                    ' A successful re-authentication returns the result of a fresh call, while a
                    ' failed one ends the function with Nothing.
                    If ReAuthenticate() = True Then Return GetSystemFence(FenceID)

                Case Else

                    MessageBox.Show("Erro#: " & RInfo.ID.ToString & vbNewLine & "Descrição: " & RInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Return Nothing


            End Select

        Catch ex As System.ServiceModel.FaultException

            ' Here the TimeoutException clause sits between the two ServiceModel clauses.
            ' FaultException still comes first, which keeps it reachable.
            HandleConnection(True)

            Return Nothing


        Catch ex As System.TimeoutException

            HandleConnection(True)

            Return Nothing

        Catch ex As System.ServiceModel.CommunicationException

            HandleConnection(True)

            Return Nothing

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            Return Nothing

        End Try

    End Function
    ''' <summary>
    ''' Lists the fences returned for the session with four columns each, copied row by row the same
    ''' way as in GetSystemFence.
    ''' </summary>
    Public Function GetSystemFences() As DSHelios.SystemFencesDataTable

        Dim res As IAsyncResult

        Try

            HandleConnection()

            res = HWS.BeginhwsGetSystemFences(SClass.SessionID, Nothing, Nothing)

            res.AsyncWaitHandle.WaitOne()

            Dim RInfo As ReturnInfo = HWS.EndhwsGetSystemFences(res)

            LastMsg = DateTime.Now

            Select Case RInfo.ID

                Case 0

                    Dim DS As New DataSet
                    Dim Tb As DataTable = RInfo.DataSet.Tables(0)

                    Dim DT As New DSHelios.SystemFencesDataTable

                    ' Rows are added in the order they appear in the reply's first table, so the
                    ' result keeps the service's ordering.
                    For Each DRow As DataRow In Tb.Rows
                        Dim DSRow As DSHelios.SystemFencesRow = DT.NewSystemFencesRow

                        DSRow.FenceID = DRow("FenceID")
                        DSRow.Fence = DRow("Fence")
                        DSRow.AccountID = DRow("AccountID")
                        DSRow.Account = DRow("Account")

                        DT.Rows.Add(DSRow)

                    Next

                    ' An empty fence list returns an empty table, not Nothing.
                    Return DT

                Case 10

                    RaiseEvent ShowSystemPanel(RInfo.Description & " Reautenticando...")

                    If ReAuthenticate() = True Then Return GetSystemFences()

                Case Else

                    MessageBox.Show("Erro#: " & RInfo.ID.ToString & vbNewLine & "Descrição: " & RInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Return Nothing


            End Select

        Catch ex As System.ServiceModel.FaultException

            HandleConnection(True)

            Return Nothing


        Catch ex As System.TimeoutException

            HandleConnection(True)

            Return Nothing

        Catch ex As System.ServiceModel.CommunicationException

            HandleConnection(True)

            Return Nothing

        Catch ex As Exception

            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Lists fence attributions. Each row carries the fence and repository IDs and names plus the
    ''' FAccountID/FAccount and RAccountID/RAccount pairs, all copied by column name.
    ''' </summary>
    Public Function GetSystemFencesAttributions() As DSHelios.SystemFencesAttributionsDataTable

        Dim res As IAsyncResult

        Try

            HandleConnection()

            res = HWS.BeginhwsGetSystemFencesAttributions(SClass.SessionID, Nothing, Nothing)

            res.AsyncWaitHandle.WaitOne()

            Dim RInfo As ReturnInfo = HWS.EndhwsGetSystemFencesAttributions(res)

            LastMsg = DateTime.Now

            Select Case RInfo.ID

                Case 0


                    Dim DS As New DataSet
                    Dim Tb As DataTable = RInfo.DataSet.Tables(0)

                    Dim DT As New DSHelios.SystemFencesAttributionsDataTable

                    For Each DRow As DataRow In Tb.Rows
                        Dim DSRow As DSHelios.SystemFencesAttributionsRow = DT.NewSystemFencesAttributionsRow

                        ' Column names must match the reply exactly. Any mismatch throws into the
                        ' general handler and discards the rows already copied.
                        DSRow.FenceID = DRow("FenceID")
                        DSRow.Fence = DRow("Fence")
                        DSRow.FAccountID = DRow("FAccountID")
                        DSRow.FAccount = DRow("FAccount")
                        DSRow.RepositoryID = DRow("RepositoryID")
                        DSRow.Repository = DRow("Repository")
                        DSRow.RAccountID = DRow("RAccountID")
                        DSRow.RAccount = DRow("RAccount")

                        DT.Rows.Add(DSRow)

                    Next

                    ' An empty attribution list returns an empty table, not Nothing.
                    Return DT


                Case 10

                    RaiseEvent ShowSystemPanel(RInfo.Description & " Reautenticando...")

                    If ReAuthenticate() = True Then Return GetSystemFencesAttributions()

                Case Else

                    ' Unlike SetUnitParameterProfile, this branch returns explicitly, so an error
                    ' reply gives Nothing right after the message box closes.
                    MessageBox.Show("Erro#: " & RInfo.ID.ToString & vbNewLine & "Descrição: " & RInfo.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Return Nothing

            End Select

        Catch ex As System.ServiceModel.FaultException

            HandleConnection(True)

            Return Nothing


        Catch ex As System.TimeoutException

            HandleConnection(True)

            Return Nothing

        Catch ex As System.ServiceModel.CommunicationException

            HandleConnection(True)

            Return Nothing

        Catch ex As Exception

            ' Conversion and data errors from the copy loop also land here, so ShowErrorWindow
            ' covers both service and mapping failures.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)

            Return Nothing

        End Try

        End Function
#End Region

#End Region
#End Region

End Class
