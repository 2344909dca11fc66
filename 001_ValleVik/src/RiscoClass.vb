''' <summary>
''' Represents one risk entry as an ID and a description, and builds lists of them from
''' DClass.GetRisks. Lista copies each RiskRow's RiskID and Risk into a new RiscoClass and collects
''' them in an ArrayList. ToString returns the description, so displaying these objects directly
''' shows the risk text.
''' </summary>
Public Class RiscoClass
    Private _RIS_ID As Integer = 0
    Property RIS_ID() As Integer
        Get
            Return _RIS_ID
        End Get
        Set(ByVal value As Integer)
            If _RIS_ID <> value Then
                _RIS_ID = value
            End If
        End Set
    End Property

    Private _RIS_Risco As String = String.Empty
    Property RIS_Risco() As String
        Get
            Return _RIS_Risco
        End Get
        Set(ByVal value As String)
            If _RIS_Risco <> value Then
                _RIS_Risco = value
            End If
        End Set
    End Property


    Function Lista(Optional ByVal FirstEmpty As Boolean = True) As ArrayList
        Dim objRes As New ArrayList
        Try
            Dim objDataT As DSHelios.RiskDataTable = DClass.GetRisks
            ' When FirstEmpty is True, which is the default, index 0 holds a blank String rather
            ' than a RiscoClass.
            If FirstEmpty = True Then objRes.Add("")

            For Each objRow As DSHelios.RiskRow In objDataT
                Dim objItem As New RiscoClass
                objItem.RIS_ID = objRow.RiskID
                objItem.RIS_Risco = objRow.Risk

                objRes.Add(objItem)
            Next

            ' Skipped on any exception; the Catch returns the list built so far after an optional
            ' error box.
            Return objRes
        Catch Ex As Exception
            If bShowError Then MessageBox.Show(Ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return objRes
        End Try
    End Function

    ''' <summary>
    ''' Reads the backing field directly, which returns the same value as RIS_Risco.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return _RIS_Risco
    End Function
End Class
