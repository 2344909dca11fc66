''' <summary>
''' Represents one municipality as an ID and a name, and builds lists of municipalities for a state
''' ID. Lista fetches rows from DClass.GetCitiesByState, copies each row's CityID and City into a
''' new MunicipioClass, and collects them in an ArrayList. ToString returns the name, so code that
''' displays these objects directly shows readable text.
''' </summary>
Public Class MunicipioClass
    Private _MUN_ID As Integer = 0
    Property MUN_ID() As Integer
        Get
            Return _MUN_ID
        End Get
        Set(value As Integer)
            _MUN_ID = value
        End Set
    End Property
    Private _MUN_Municipio As String = String.Empty
    Property MUN_Municipio() As String
        Get
            Return _MUN_Municipio
        End Get
        Set(value As String)
            _MUN_Municipio = value
        End Set
    End Property

    Function Lista(ByVal UFB_ID As Integer, Optional ByVal FirstEmpty As Boolean = True) As ArrayList
        Dim objRes As New ArrayList
        Try
            Dim objDataT As DSHelios.CityDataTable = DClass.GetCitiesByState(UFB_ID)

            ' With FirstEmpty at its default True, a blank String goes in at index 0 and the
            ' MunicipioClass items start at index 1, so callers that cast items must skip that
            ' entry.
            If FirstEmpty = True Then objRes.Add("")

            For Each objRow As DSHelios.CityRow In objDataT
                Dim objItem As New MunicipioClass
                objItem.MUN_ID = objRow.CityID
                objItem.MUN_Municipio = objRow.City

                objRes.Add(objItem)
            Next

            ' On any failure the Catch returns the list built so far rather than Nothing.
            Lista = objRes
        Catch Ex As Exception
            If bShowError Then MessageBox.Show(Ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Lista = objRes
        End Try

    End Function
    Public Overrides Function ToString() As String
        Return MUN_Municipio
    End Function
End Class
