' Wraps repository-group calls to the HWS web service, each passing SClass.SessionID and following
' one pattern: HandleConnection(False) before the call, LastMsg stamped once a reply arrives, then
' a dispatch on the reply ID. ID 0 is success. ID 10 raises ShowSystemPanel, signs in again and
' retries. Any other ID shows a message box. Transport exceptions call HandleConnection(True). The
' enums, delegates and NewItemStruct declared alongside give these pieces shared types.
Imports System.ServiceModel

Partial Public Class DataClass
#Region "Enumerated Types"
    ''' <summary>
    ''' Values run from 1 to 18 with no member for 0, so a default Category value has no name.
    ''' </summary>
    Public Enum Category
        Identificacao = 1
        Sensores = 2
        Atuadores = 3
        Serial = 4
        Rastreamento = 5
        Armazenamento = 6
        GSM = 7
        Rede = 8
        SMS = 9
        Voz = 10
        Controle_de_Energia = 11
        Terminal = 12
        Logistica = 13
        Regras = 14
        Sistema = 15
        USB = 16
        Telemetria = 17
        Video = 18
    End Enum
    ' Reply codes of ReturnInfo.ID under the names the DataClass pieces read them by: 0 success,
    ' 10 session to sign in again.
    Public Enum ReturnID
        OK = 0
        ExpiredSession = 10
    End Enum
    ''' <summary>
    ''' ReturnCode and Tables.ErrorsReturn repeat the reply values 0 and 10 under other names, while
    ''' the methods below compare mResult.ID against the literal numbers.
    ''' </summary>
    Public Enum ReturnCode
        Success = 0
        ReAuthenticate = 10
    End Enum
    Public Class Tables
        Public Enum ErrorsReturn
            NoError = 0
            DatabaseConnectionProblems = 10
        End Enum
    End Class
#End Region
#Region "Delegates"
    Public Delegate Sub NewAlertReceivedEventHandler(ByVal ds As DSAlerts)
    Public Delegate Sub NewCommandReceivedEventHandler(ByVal dr As DSHelios.CommandsRow)
    Public Delegate Sub NewEventReceivedEventHandler(ByVal dr As DSHelios.EventsRow)
    Public Delegate Sub ReconnectedEventHandler()
    Public Delegate Sub ReconnectingEventHandler(ByVal msg As String)
    Public Delegate Sub ShowSystemPanelEventHandler(ByVal value As String)
#End Region

#Region "Variables"
    ''' <summary>
    ''' NewRepositoryGroup returns this with ErrID 0 and the new key in NewID on success, and both
    ''' set to -1 on any failure.
    ''' </summary>
    Public Structure NewItemStruct
        Dim ErrID As Integer
        Dim NewID As Integer
    End Structure

#End Region

    'NEW Functions
    Public Function SetRepositoryGroup(GroupID As String, Group As String, Icon As String, Notes As String, TimeZoneID As String) As Boolean
        Try
            HandleConnection(False)
            Dim mResult = HWS.hwsSetRepositoryGroup(SClass.SessionID, GroupID, Group, Icon, Notes, TimeZoneID)
            LastMsg = DateTime.Now
            ' For ID 10 the method raises ShowSystemPanel with the description plus "
            ' Reautenticando...", then calls ReAuthenticate and, if that succeeds, calls itself
            ' with the same arguments. If ReAuthenticate returns False, control leaves the Select
            ' with no Return, so the function yields the Boolean default False.
            Select Case mResult.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(mResult.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return SetRepositoryGroup(GroupID, Group, Icon, Notes, TimeZoneID)
                    End If
                Case Else
                    ' Any other ID, for example 3, shows "Erro#: 3", a new line and the
                    ' description in a warning box, then returns False.
                    MessageBox.Show(String.Concat("Erro#: ", mResult.ID.ToString(), vbNewLine, "Descrição: ", mResult.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex As FaultException
            HandleConnection(True)
            Return False
        Catch cex As CommunicationException
            HandleConnection(True)
            Return False
        Catch tex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Remaining exceptions go to ShowErrorWindow with the short message and the full text,
            ' and HandleConnection is not called.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function
    Public Function DelRepositoryGroup(GroupID As Integer) As Boolean
        Try
            HandleConnection(False)
            Dim mResult = HWS.hwsDelRepositoryGroup(SClass.SessionID, GroupID)
            LastMsg = DateTime.Now
            ' Uses the same reply handling as SetRepositoryGroup, including the implicit False
            ' after a failed re-authentication.
            Select Case mResult.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(mResult.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return DelRepositoryGroup(GroupID)
                    End If
                Case Else
                    MessageBox.Show(String.Concat("Erro#: ", mResult.ID.ToString(), vbNewLine, "Descrição: ", mResult.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select
        Catch ex As FaultException
            HandleConnection(True)
            Return False
        Catch cex As CommunicationException
            HandleConnection(True)
            Return False
        Catch tex As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try
    End Function
    Public Function NewRepositoryGroup(Group As String, Icon As String, Notes As String, TimeZoneID As String) As NewItemStruct
        Dim msgError As NewItemStruct
        Try
            HandleConnection(False)
            Dim mResult = HWS.hwsNewRepositoryGroup(SClass.SessionID, Group, Icon, Notes, TimeZoneID)
            LastMsg = DateTime.Now
            Select Case mResult.ID
                Case 0
                    ' On success the first returned table must hold a row with a RepositoryGroupID
                    ' column. If that table is empty, the index error reaches the general handler
                    ' and the caller gets -1/-1.
                    Dim dt = mResult.DataSet.Tables(0)
                    msgError.ErrID = mResult.ID
                    msgError.NewID = CInt(dt.Rows(0).Item("RepositoryGroupID"))
                    Return msgError
                Case 10
                    RaiseEvent ShowSystemPanel(mResult.Description & " Reautenticando...")
                    If ReAuthenticate() Then
                        Return NewRepositoryGroup(Group, Icon, Notes, TimeZoneID)
                    End If
                    ' Unlike the Boolean methods, a failed re-authentication here returns -1/-1
                    ' explicitly.
                    msgError.ErrID = -1
                    msgError.NewID = -1
                    Return msgError
                Case Else
                    MessageBox.Show(String.Concat("Erro#: ", mResult.ID.ToString(), vbNewLine, "Descrição: ", mResult.Description), "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    msgError.ErrID = -1
                    msgError.NewID = -1
                    Return msgError
            End Select
        Catch ex As FaultException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            HandleConnection(True)
            msgError.ErrID = -1
            msgError.NewID = -1
            Return msgError
        Catch tex As TimeoutException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, tex.Message, tex.ToString)
            HandleConnection(True)
            msgError.ErrID = -1
            msgError.NewID = -1
            Return msgError
        Catch cex As CommunicationException
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, cex.Message, cex.ToString)
            HandleConnection(True)
            msgError.ErrID = -1
            msgError.NewID = -1
            Return msgError
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            msgError.ErrID = -1
            msgError.NewID = -1
            Return msgError
        End Try
    End Function


#Region "Events"
#End Region

#Region "Proprieties and Localization"
#End Region
End Class
