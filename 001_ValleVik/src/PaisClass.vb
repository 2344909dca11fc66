' Loads the country list into an ArrayList of PaisClass objects, each holding an ID, a name and a
' code copied from one row of the table returned by DClass.GetCountries. Lista creates a fresh
' instance for every row rather than filling the one it is called on. ToString returns the name,
' so each item shows as its name wherever it is turned into text.
#Region "Imports"

Imports System.Windows.Forms

#End Region ' Imports

Public Class PaisClass

#Region "Declarações"

    Private _PAI_ID As Integer = 0
    Private _PAI_Pais As String = String.Empty
    Private _PAI_Sigla As String = String.Empty

#End Region 'Declarações


#Region "Properties"
    Public Property PAI_ID() As Integer
        Get
            Return _PAI_ID
        End Get
        Set(ByVal value As Integer)
            _PAI_ID = value
        End Set
    End Property
    Public Property PAI_Pais() As String
        Get
            Return _PAI_Pais
        End Get
        Set(ByVal value As String)
            _PAI_Pais = value
        End Set
    End Property
    Public Property PAI_Sigla() As String
        Get
            Return _PAI_Sigla
        End Get
        Set(ByVal value As String)
            _PAI_Sigla = value
        End Set
    End Property

#End Region 'Properties

#Region "Métodos Públicos"
    ''' <summary>
    ''' The returned ArrayList can mix types: with FirstEmpty left at True, index 0 holds an empty
    ''' String and the countries follow, so three rows give Count 4 and callers must check an item's
    ''' type before casting it to PaisClass.
    ''' </summary>
    Public Function Lista(Optional ByVal FirstEmpty As Boolean = True) As ArrayList

        Dim Paises As New ArrayList()

        Try

            If FirstEmpty Then
                Paises.Add("")
            End If

            ' Get datatable
            Dim dt As DSHelios.CountryDataTable = DClass.GetCountries()

            ' Loop through each row and Add Item to ArrayList
            For Each dRow As DSHelios.CountryRow In dt
                Dim c As New PaisClass
                c.PAI_ID = dRow.CountryID
                c.PAI_Pais = dRow.Country
                c.PAI_Sigla = dRow.CountryCode
                Paises.Add(c)
            Next

            Return Paises

        Catch ex As Exception
            ' On failure the caller gets the list built so far (possibly partial) rather than
            ' Nothing.
            If bShowError Then
                MessageBox.Show(ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            Return Paises
        End Try

    End Function

    Public Overrides Function ToString() As String
        Return PAI_Pais
    End Function

#End Region 'Métodos Públicos
End Class
