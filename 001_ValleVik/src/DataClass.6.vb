' Wraps a set of service calls about units and protocol profiles. Two of them read a unit's
' configuration or parameter profile into typed DSHelios tables; the rest create units or save
' domain, command, event and parameter profile settings and return a Boolean. Every method runs
' the same sequence: HandleConnection(False), a call through HWS with SClass.SessionID, a LastMsg
' timestamp, then a switch on the returned ID. ID 0 is success; ID 10 raises ShowSystemPanel and,
' if ReAuthenticate returns True, calls the same method again with the same arguments; any other
' ID is shown in a warning box. WCF fault, timeout and communication exceptions go to
' HandleConnection(True), everything else goes to ShowErrorWindow, and every exception thrown
' inside the Try is caught, so callers see failure only as Nothing or False.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports ValleVik.My.Resources
Imports ValleVik.HeliosWCF
Imports System.ServiceModel

Partial Public Class DataClass

#Region "Unidades"

    ''' <summary>
    ''' Builds one UnitConfigRow for each row of the first table in the returned DataSet, copying
    ''' eleven columns by name, and returns Nothing on every error path, including a failed
    ''' re-authentication.
    ''' </summary>
    Public Function GetUnitConfig(ByVal UnitID As String) As DSHelios.UnitConfigDataTable

        Try
            ' Runs before every request, including each retry that re-enters the method after
            ' re-authentication.
            Me.HandleConnection(False)

            ' SClass.SessionID is read at call time, so a retry sends whatever value it holds at
            ' that moment.
            Dim RTN = HWS.hwsGetUnitConfig(SClass.SessionID, UnitID)
            ' Set only once the service has answered, whatever the ID turns out to be; an
            ' exception from the call skips it.
            LastMsg = DateTime.Now
            Select Case RTN.ID
                Case 0
                    ' Only the first table is read, and a DataSet with no tables throws here and
                    ' ends in the generic catch.
                    Dim dtiInfo As DataTable = RTN.DataSet.Tables(0)

                    Dim dtCnf As New DSHelios.UnitConfigDataTable
                    Dim drCnf As DSHelios.UnitConfigRow
                    ' An empty table yields an empty UnitConfigDataTable rather than Nothing, so a
                    ' caller can tell "no rows" apart from an error.
                    For Each r As DataRow In dtiInfo.Rows
                        drCnf = dtCnf.NewUnitConfigRow
                        ' Each column is read by name into a typed property, so a missing column
                        ' or a DBNull value throws; the generic catch then returns Nothing and the
                        ' rows copied so far are discarded.
                        drCnf.CategoryID = r("CategoryID")
                        drCnf.Category = r("Category")
                        drCnf.ParameterID = r("ParameterID")
                        drCnf.Parameter = r("Parameter")
                        drCnf.Description = r("Description")
                        drCnf.Type = r("Type")
                        drCnf.Minimum = r("Minimum")
                        drCnf.Maximum = r("Maximum")
                        drCnf.Default = r("Default")
                        drCnf.Attribute = r("Attribute")
                        drCnf.Value = r("Value")
                        dtCnf.Rows.Add(drCnf)
                    Next

                    Return dtCnf
                Case 10
                    ' The server's description is shown together with the re-authentication notice
                    ' before ReAuthenticate is tried.
                    RaiseEvent ShowSystemPanel(RTN.Description & " Reautenticando...")

                    ' When ReAuthenticate succeeds, the whole method runs again with the same
                    ' UnitID and its result is returned; when it returns False, control leaves the
                    ' Select without a Return and the function yields Nothing.
                    If ReAuthenticate() = True Then Return GetUnitConfig(UnitID)
                Case Else
                    ' The dialog shows the numeric code and the description, and is modal until
                    ' dismissed; the caller only receives Nothing.
                    MessageBox.Show("Erro#: " & RTN.ID.ToString & vbCrLf & "Descrição: " & RTN.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex1 As FaultException
            ' FaultException derives from CommunicationException, so it has to stay above that
            ' catch to be reached on its own; all three WCF failures share HandleConnection(True)
            ' and return Nothing with no message from this method.
            HandleConnection(True)
            Return Nothing
        Catch ex2 As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex3 As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ' Catches everything else, including the column-mapping errors from the row loop, and
            ' passes both the short message and the full exception text.
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Follows the same flow as GetUnitConfig but copies six columns per row into a
    ''' ParametersProfileDataTable, with Nothing for every failure.
    ''' </summary>
    Public Function GetUnitParametersProfile(ByVal UnitID As String) As DSHelios.ParametersProfileDataTable

        Try
            Me.HandleConnection(False)

            Dim RTN = HWS.hwsGetUnitParametersProfile(SClass.SessionID, UnitID)
            LastMsg = DateTime.Now
            Select Case RTN.ID
                Case 0
                    Dim dtiInfo As DataTable = RTN.DataSet.Tables(0)

                    Dim dtTmp As New DSHelios.ParametersProfileDataTable
                    Dim drTmp As DSHelios.ParametersProfileRow
                    ' Columns are copied by name into typed properties, so a missing column or a
                    ' DBNull value ends in the generic catch with Nothing returned.
                    For Each r As DataRow In dtiInfo.Rows
                        drTmp = dtTmp.NewParametersProfileRow
                        drTmp.ParID = r("ParID")
                        drTmp.Parameter = r("Parameter")
                        drTmp.ParType = r("ParType")
                        drTmp.ParDefault = r("ParDefault")
                        drTmp.ParLabel = r("ParLabel")
                        drTmp.ParVisible = r("ParVisible")
                        dtTmp.Rows.Add(drTmp)
                    Next

                    Return dtTmp
                Case 10
                    RaiseEvent ShowSystemPanel(RTN.Description & " Reautenticando...")

                    ' If ReAuthenticate returns False, execution falls past End Select and the
                    ' function returns Nothing.
                    If ReAuthenticate() = True Then Return GetUnitParametersProfile(UnitID)
                Case Else
                    MessageBox.Show("Erro#: " & RTN.ID.ToString & vbCrLf & "Descrição: " & RTN.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return Nothing
            End Select

        Catch ex1 As FaultException
            HandleConnection(True)
            Return Nothing
        Catch ex2 As TimeoutException
            HandleConnection(True)
            Return Nothing
        Catch ex3 As CommunicationException
            HandleConnection(True)
            Return Nothing
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Returns True only when the service answers ID 0. Every other path gives False, including a
    ''' re-authentication that returns False, which reaches the end of the function and yields the
    ''' Boolean default.
    ''' </summary>
    Public Function NewRepositoryUnit(ByVal RepositoryID As Integer, ByVal UnitID As String) As Boolean

        Try
            Me.HandleConnection(False)

            Dim RTN = HWS.hwsNewRepositoryUnit(SClass.SessionID, RepositoryID, UnitID)
            LastMsg = DateTime.Now
            Select Case RTN.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RTN.Description & " Reautenticando...")

                    ' The retry passes the same RepositoryID and UnitID, so the request is
                    ' repeated exactly under the session as it stands after ReAuthenticate.
                    If ReAuthenticate() = True Then Return NewRepositoryUnit(RepositoryID, UnitID)
                Case Else
                    MessageBox.Show("Erro#: " & RTN.ID.ToString & vbCrLf & "Descrição: " & RTN.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As FaultException
            ' In this method CommunicationException is listed after FaultException and before
            ' TimeoutException; TimeoutException is unrelated to the WCF exception types, so its
            ' position does not change which catch runs.
            HandleConnection(True)
            Return False
        Catch ex2 As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Creates a unit from a domain, a hardware ID, the unit identifier and a status ID, and
    ''' returns True only on ID 0.
    ''' </summary>
    Public Function NewUnit(ByVal DomainID As Integer, ByVal HardwareID As Integer, ByVal UnitID As String, ByVal UnitStatusID As Integer) As Boolean

        Try
            Me.HandleConnection(False)

            Dim RTN = HWS.hwsNewUnit(SClass.SessionID, DomainID, HardwareID, UnitID, UnitStatusID)
            LastMsg = DateTime.Now
            Select Case RTN.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RTN.Description & " Reautenticando...")

                    ' A successful re-authentication repeats the call with all four original
                    ' arguments.
                    If ReAuthenticate() = True Then Return NewUnit(DomainID, HardwareID, UnitID, UnitStatusID)

                    ' Reached when ReAuthenticate returns False; it gives the same False that the
                    ' other Boolean methods reach implicitly.
                    Return False
                Case Else
                    MessageBox.Show("Erro#: " & RTN.ID.ToString & vbCrLf & "Descrição: " & RTN.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As FaultException
            HandleConnection(True)
            Return False
        Catch ex2 As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Saves the label and visibility of one command in a protocol profile, keyed by ProtocolID and
    ''' CmdID.
    ''' </summary>
    Public Function SetProtocolCommandProfile(ByVal ProtocolID As Integer, ByVal CmdID As Integer, ByVal CmdLabel As String, ByVal CmdVisible As Boolean) As Boolean

        Try
            Me.HandleConnection(False)

            ' The Boolean is sent as the string "1" or "0". IIf evaluates both branches and
            ' returns Object, which has no effect here because both branches are literals.
            Dim RTN = HWS.hwsSetProtocolCommandProfile(SClass.SessionID, ProtocolID, CmdID, CmdLabel, IIf(CmdVisible, "1", "0"))
            LastMsg = DateTime.Now
            Select Case RTN.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RTN.Description & " Reautenticando...")

                    ' The retry passes the original Boolean, so the "1"/"0" conversion is simply
                    ' done again.
                    If ReAuthenticate() = True Then Return SetProtocolCommandProfile(ProtocolID, CmdID, CmdLabel, CmdVisible)
                Case Else
                    MessageBox.Show("Erro#: " & RTN.ID.ToString & vbCrLf & "Descrição: " & RTN.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As FaultException
            HandleConnection(True)
            Return False
        Catch ex2 As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Saves the severity and label of one event in a protocol profile, keyed by ProtocolID and
    ''' EventID.
    ''' </summary>
    Public Function SetProtocolEventProfile(ByVal ProtocolID As Integer, ByVal EventID As Integer, ByVal SeverityID As Integer,
                                            ByVal EventLabel As String) As Boolean

        Try
            Me.HandleConnection(False)

            ' The four values are forwarded as given, with the session ID first, as in every other
            ' call in this class.
            Dim RTN = HWS.hwsSetProtocolEventProfile(SClass.SessionID, ProtocolID, EventID, SeverityID, EventLabel)
            LastMsg = DateTime.Now
            Select Case RTN.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RTN.Description & " Reautenticando...")

                    If ReAuthenticate() = True Then Return SetProtocolEventProfile(ProtocolID, EventID, SeverityID, EventLabel)
                Case Else
                    MessageBox.Show("Erro#: " & RTN.ID.ToString & vbCrLf & "Descrição: " & RTN.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As FaultException
            HandleConnection(True)
            Return False
        Catch ex2 As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Saves the default value, label and visibility of one parameter in a protocol profile, keyed
    ''' by ProtocolID and ParID.
    ''' </summary>
    Public Function SetProtocolParameterProfile(ByVal ProtocolID As Integer, ByVal ParID As Integer, ByVal ParDefault As Double,
                                                ByVal ParLabel As String, ByVal ParVisible As Boolean) As Boolean
        Try
            Me.HandleConnection(False)

            ' Convert.ToString formats ParDefault with the current culture, so 2.5 is sent as
            ' "2,5" under a culture that uses a comma separator. ParVisible becomes "1" or "0", as
            ' in the command profile methods.
            Dim RTN = HWS.hwsSetProtocolParameterProfile(SClass.SessionID, ProtocolID, ParID, Convert.ToString(ParDefault), ParLabel, IIf(ParVisible, "1", "0"))
            LastMsg = DateTime.Now
            Select Case RTN.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RTN.Description & " Reautenticando...")

                    ' The retry converts the original Double again, so it produces the same
                    ' culture-dependent text.
                    If ReAuthenticate() = True Then Return SetProtocolParameterProfile(ProtocolID, ParID, ParDefault, ParLabel, ParVisible)
                Case Else
                    MessageBox.Show("Erro#: " & RTN.ID.ToString & vbCrLf & "Descrição: " & RTN.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As FaultException
            HandleConnection(True)
            Return False
        Catch ex2 As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Unit-level counterpart of SetProtocolCommandProfile, keyed by the string UnitID instead of
    ''' an integer ProtocolID, with the same "1"/"0" visibility flag.
    ''' </summary>
    Public Function SetUnitCommandProfile(ByVal UnitID As String, ByVal CmdID As Integer, ByVal CmdLabel As String, ByVal CmdVisible As Boolean) As Boolean
        Try
            Me.HandleConnection(False)

            ' CmdLabel is forwarded unchanged; only the visibility flag is converted before
            ' sending.
            Dim RTN = HWS.hwsSetUnitCommandProfile(SClass.SessionID, UnitID, CmdID, CmdLabel, IIf(CmdVisible, "1", "0"))
            LastMsg = DateTime.Now
            Select Case RTN.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RTN.Description & " Reautenticando...")

                    If ReAuthenticate() = True Then Return SetUnitCommandProfile(UnitID, CmdID, CmdLabel, CmdVisible)
                Case Else
                    MessageBox.Show("Erro#: " & RTN.ID.ToString & vbCrLf & "Descrição: " & RTN.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As FaultException
            HandleConnection(True)
            Return False
        Catch ex2 As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Assigns the unit to DomainID. The parameter order, DomainID before UnitID, is the same order
    ''' used in the service call.
    ''' </summary>
    Public Function SetUnitDomain(ByVal DomainID As Integer, ByVal UnitID As String) As Boolean

        Try
            Me.HandleConnection(False)

            Dim RTN = HWS.hwsSetUnitDomain(SClass.SessionID, DomainID, UnitID)
            LastMsg = DateTime.Now
            Select Case RTN.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RTN.Description & " Reautenticando...")

                    ' If ReAuthenticate fails, the function ends without a Return and the caller
                    ' gets False.
                    If ReAuthenticate() = True Then Return SetUnitDomain(DomainID, UnitID)
                Case Else
                    MessageBox.Show("Erro#: " & RTN.ID.ToString & vbCrLf & "Descrição: " & RTN.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As FaultException
            HandleConnection(True)
            Return False
        Catch ex2 As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Unit-level counterpart of SetProtocolEventProfile, keyed by the string UnitID, with the same
    ''' severity and label arguments.
    ''' </summary>
    Public Function SetUnitEventProfile(ByVal UnitID As String, ByVal EventID As Integer, ByVal SeverityID As Integer,
                                        ByVal EventLabel As String) As Boolean

        Try
            Me.HandleConnection(False)

            ' SeverityID and EventLabel are passed through untouched, and the result is judged
            ' only by RTN.ID.
            Dim RTN = HWS.hwsSetUnitEventProfile(SClass.SessionID, UnitID, EventID, SeverityID, EventLabel)
            LastMsg = DateTime.Now
            Select Case RTN.ID
                Case 0
                    Return True
                Case 10
                    RaiseEvent ShowSystemPanel(RTN.Description & " Reautenticando...")

                    If ReAuthenticate() = True Then Return SetUnitEventProfile(UnitID, EventID, SeverityID, EventLabel)
                Case Else
                    MessageBox.Show("Erro#: " & RTN.ID.ToString & vbCrLf & "Descrição: " & RTN.Description, "Mensagem de erro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
            End Select

        Catch ex1 As FaultException
            HandleConnection(True)
            Return False
        Catch ex2 As CommunicationException
            HandleConnection(True)
            Return False
        Catch ex3 As TimeoutException
            HandleConnection(True)
            Return False
        Catch ex As Exception
            ' Any non-WCF exception, for example one raised while building the request, is
            ' reported through ShowErrorWindow and turned into False.
            ShowErrorWindow(Resource.msgBoxCaptionError, Resource.webservices_exception, ex.Message, ex.ToString)
            Return False
        End Try

    End Function

#End Region

End Class
