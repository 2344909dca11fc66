''' <summary>
''' Represents a reference type with an ID, a name and an icon number, and builds lists of them from
''' DClass.GetReferencesTypes. Lista wraps each ReferenceTypeRow in a new ReferenciaTipoClass,
''' copying TypeID, Type and Icon, and collects them in an ArrayList. ToString returns the type name
''' for display.
''' </summary>
Public Class ReferenciaTipoClass
    Private _RFT_ID As Integer = 0
    Property RFT_ID() As Integer
        Get
            Return _RFT_ID
        End Get
        Set(ByVal value As Integer)
            ' The setter writes only when the value differs, and nothing else happens on a change,
            ' so the effect is the same as a plain assignment.
            If _RFT_ID <> value Then
                _RFT_ID = value
            End If
        End Set
    End Property

    Private _RFT_Tipo As String = String.Empty
    Property RFT_Tipo() As String
        Get
            Return _RFT_Tipo
        End Get
        Set(ByVal value As String)
            If _RFT_Tipo <> value Then
                _RFT_Tipo = value
            End If
        End Set
    End Property

    Private _RFT_Icone As Integer = 0
    Property RFT_Icone() As Integer
        Get
            Return _RFT_Icone
        End Get
        Set(ByVal value As Integer)
            If _RFT_Icone <> value Then
                _RFT_Icone = value
            End If
        End Set
    End Property

    Function Lista(Optional ByVal FirstEmpty As Boolean = True) As ArrayList
        Dim objRes As New ArrayList
        Try
            Dim objDataT As DSHelios.ReferenceTypeDataTable = DClass.GetReferencesTypes
            ' A blank String is added first unless FirstEmpty is False, which shifts every real
            ' item up by one index.
            If FirstEmpty = True Then objRes.Add("")

            For Each objRow As DSHelios.ReferenceTypeRow In objDataT
                Dim objItem As New ReferenciaTipoClass
                objItem.RFT_ID = objRow.TypeID
                objItem.RFT_Tipo = objRow.Type
                ' The icon is stored as the raw integer from the row, with no range check here.
                objItem.RFT_Icone = objRow.Icon

                objRes.Add(objItem)
            Next

            ' An exception skips this return; the Catch returns the list built so far. The message
            ' box appears only when bShowError is True.
            Return objRes
        Catch Ex As Exception
            If bShowError Then MessageBox.Show(Ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return objRes
        End Try
    End Function

    ''' <summary>
    ''' Returns the type name, which is String.Empty for an object whose RFT_Tipo was never set.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return RFT_Tipo
    End Function
End Class
