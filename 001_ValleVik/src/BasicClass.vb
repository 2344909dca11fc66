''' <summary>
''' Holds an integer ID with a display name and turns a DataTable into a list of such pairs.
''' FillDataTable stores the table that Lista later reads, and Lista takes column 0 as ID and column
''' 1 as Name for each row.
''' </summary>
Public Class BasicClass

    Private _ID As Integer = 0
    Private _Name As String = ""
    Private _dt As DataTable

    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            _ID = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            _Name = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return _Name
    End Function


    Public Sub New()
    End Sub

    Public Sub New(ByVal ID As Integer, ByVal Name As String)
        _ID = ID
        _Name = Name
    End Sub

    ''' <summary>
    ''' Must be called before Lista, which reads _dt.Rows directly.
    ''' </summary>
    Public Sub FillDataTable(ByVal dt As DataTable)
        _dt = dt
    End Sub

    ''' <summary>
    ''' If FirstEmpty is set, item 0 is an empty String, not a BasicClass. Any exception, including
    ''' an unset table, leaves lst unassigned, so Nothing is returned rather than a partial list.
    ''' </summary>
    Public Function Lista(Optional ByVal FirstEmpty As Boolean = True) As ArrayList
        Dim lst As ArrayList
        Dim ent As ArrayList = New ArrayList
        Dim b As BasicClass
        Try
            If FirstEmpty Then
                ent.Add("")
            End If

            For Each dw As DataRow In _dt.Rows
                b = New BasicClass
                b.ID = dw(0)
                b.Name = dw(1)
                ent.Add(b)
            Next

            lst = ent

        Catch ex As Exception
            If ModMain.bShowError Then MessageBox.Show(ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Return lst

    End Function

End Class
