''' <summary>
''' Holds one account as an ID and name pair, and builds lists of such pairs from the table returned
''' by DClass.GetAccounts. Lista copies each row's AccountID and Account into a fresh instance and
''' collects them in an ArrayList in table order. ToString returns the name, so code that shows the
''' object as text displays the account name. Both fields start as 0 and an empty string.
''' </summary>
Public Class AccountClass
    Private _AccountID As Integer = 0
    Private _Account As String = ""

    Public Property AccountID() As Integer
        Get

            Return _AccountID

        End Get
        Set(value As Integer)

            If _AccountID <> value Then

                _AccountID = value

            End If

        End Set
    End Property

    Public Property Account() As String
        Get

            Return _Account

        End Get
        Set(value As String)

            If _Account <> value Then

                _Account = value

            End If

        End Set
    End Property

    Public Function Lista(ByVal TypeID As Object) As ArrayList
        Dim myList As New ArrayList
        Dim Accounts As DSHelios.AccountDataTable

        Try
            Accounts = DClass.GetAccounts()

            For Each row As DSHelios.AccountRow In Accounts
                Dim Conta As New AccountClass

                Conta.AccountID = row.AccountID
                Conta.Account = row.Account

                myList.Add(Conta)

            Next row

            Return myList

        Catch ex As Exception
            ' Any failure while loading or copying rows is shown only when bShowError is set, and
            ' is otherwise swallowed.
            If bShowError Then MessageBox.Show(ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        ' Reached only after an exception, so callers get Nothing rather than a partial list and
        ' must check for it.
        Return Nothing
    End Function

    Public Overrides Function ToString() As String

        Return _Account

    End Function

    Public Sub New()

    End Sub

    Public Sub New(ID As Integer, Conta As String)
        _AccountID = ID
        _Account = Conta
    End Sub

End Class
