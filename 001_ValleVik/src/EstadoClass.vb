''' <summary>
''' Holds one state record with its ID, name and code, and builds lists of them for a country. Lista
''' gets the rows from DClass.GetStatesByCountry and copies StateID, State and StateCode into a new
''' instance per row. ToString returns the state name, so each instance shows as that name.
''' </summary>
Public Class EstadoClass

    Private _UFB_ID As Integer
    Private _UFB_Estado As String
    Private _UFB_Sigla As String

    Public Sub New()

        _UFB_ID = 0
        _UFB_Estado = String.Empty
        _UFB_Sigla = String.Empty

    End Sub

    Public Property UFB_ID() As Integer
        Get
            ' Assigning to the property name sets the getter's return value, as Return would.
            UFB_ID = _UFB_ID
        End Get
        Set(ByVal value As Integer)
            _UFB_ID = value
        End Set
    End Property
    Public Property UFB_Estado() As String
        Get
            UFB_Estado = _UFB_Estado
        End Get
        Set(ByVal value As String)
            _UFB_Estado = value
        End Set
    End Property
    Public Property UFB_Sigla() As String
        Get
            UFB_Sigla = _UFB_Sigla
        End Get
        Set(ByVal value As String)
            _UFB_Sigla = value
        End Set
    End Property

    ''' <summary>
    ''' Lists the states of country PAI_ID. If FirstEmpty is set, item 0 is a String, not an
    ''' EstadoClass. On any failure, including a load error, the list built so far is returned
    ''' rather than Nothing.
    ''' </summary>
    Public Function Lista(ByVal PAI_ID As Integer, Optional ByVal FirstEmpty As Boolean = True) As ArrayList

        Dim lst As ArrayList
        Dim ent As ArrayList = New ArrayList
        Dim dt As DSHelios.StateDataTable
        Dim s As EstadoClass

        Try

            dt = DClass.GetStatesByCountry(PAI_ID)

            If FirstEmpty Then
                ent.Add("")
            End If

            For Each dw As DSHelios.StateRow In dt
                s = New EstadoClass
                s.UFB_ID = dw.StateID
                s.UFB_Estado = dw.State
                s.UFB_Sigla = dw.StateCode
                ent.Add(s)
            Next

            lst = ent

        Catch ex As Exception
            If ModMain.bShowError Then MessageBox.Show(ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Assigning here makes the catch path return what was added before the failure. If the
            ' lookup itself fails, that is an empty list, because the leading String is added only
            ' after the lookup.
            lst = ent
        End Try
        Return lst

    End Function

    Public Overrides Function ToString() As String
        Return Me.UFB_Estado
    End Function

End Class
