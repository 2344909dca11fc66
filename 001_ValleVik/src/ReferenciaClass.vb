' Holds the same reference fields as ReferenceLib and loads them by type into an ArrayList. Lista
' fetches rows from DClass.GetReferencesByType and puts an empty String first, then one new
' ReferenciaClass per row, leaving the instance it runs on untouched. ToString returns the
' reference name, so the items display by name.
#Region "Imports"

Imports System.Drawing
Imports System.Windows.Forms

#End Region ' Imports

Public Class ReferenciaClass

#Region "Declarações"

    Private _RFT_ID As Integer = 0
    Private _RFT_Tipo As String = ""
    Private _RFT_Icone As Integer = 0

    Private _REF_ID As Integer = 0
    Private _REF_Referencia As String = ""
    Private _REF_AreaTipo As String = ""
    Private _REF_Latitude As Single = 0
    Private _REF_Longitude As Single = 0
    Private _REF_Raio As Integer = 0
    Private _REF_Poligono As String = ""
    Private _RIS_ID As Integer = 0

#End Region ' Declarações


#Region "Properties"
    Public Property RFT_ID() As Integer
        Get
            Return _RFT_ID
        End Get
        Set(ByVal value As Integer)
            If _RFT_ID <> value Then
                _RFT_ID = value
            End If
        End Set
    End Property
    Public Property RFT_Tipo() As String
        Get
            Return _RFT_Tipo
        End Get
        Set(ByVal value As String)
            If _RFT_Tipo <> value Then
                _RFT_Tipo = value
            End If
        End Set
    End Property
    Public Property RFT_Icone() As Integer
        Get
            Return _RFT_Icone
        End Get
        Set(ByVal value As Integer)
            If _RFT_Icone <> value Then
                _RFT_Icone = value
            End If
        End Set
    End Property
    Public Property REF_ID() As Integer
        Get
            Return _REF_ID
        End Get
        Set(ByVal value As Integer)
            If _REF_ID <> value Then
                _REF_ID = value
            End If
        End Set
    End Property
    Public Property REF_Referencia() As String
        Get
            Return _REF_Referencia
        End Get
        Set(ByVal value As String)
            ' VB's <> treats Nothing as equal to "", so setting Nothing while the field holds ""
            ' keeps "".
            If _REF_Referencia <> value Then
                _REF_Referencia = value
            End If
        End Set
    End Property
    Public Property REF_AreaTipo() As String
        Get
            Return _REF_AreaTipo
        End Get
        Set(ByVal value As String)
            If _REF_AreaTipo <> value Then
                _REF_AreaTipo = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Kept as Single, about seven significant digits, so finer row values are rounded when copied
    ''' in.
    ''' </summary>
    Public Property REF_Latitude() As Single
        Get
            Return _REF_Latitude
        End Get
        Set(ByVal value As Single)
            If _REF_Latitude <> value Then
                _REF_Latitude = value
            End If
        End Set
    End Property
    Public Property REF_Longitude() As Single
        Get
            Return _REF_Longitude
        End Get
        Set(ByVal value As Single)
            If _REF_Longitude <> value Then
                _REF_Longitude = value
            End If
        End Set
    End Property
    Public Property REF_Raio() As Integer
        Get
            Return _REF_Raio
        End Get
        Set(ByVal value As Integer)
            If _REF_Raio <> value Then
                _REF_Raio = value
            End If
        End Set
    End Property
    Public Property REF_Poligono() As String
        Get
            Return _REF_Poligono
        End Get
        Set(ByVal value As String)
            ' The polygon is kept as the text from the row; nothing in this class parses or checks
            ' it.
            If _REF_Poligono <> value Then
                _REF_Poligono = value
            End If
        End Set
    End Property
    Public Property RIS_ID() As Integer
        Get
            Return _RIS_ID
        End Get
        Set(ByVal value As Integer)
            If _RIS_ID <> value Then
                _RIS_ID = value
            End If
        End Set
    End Property
#End Region 'Properties

#Region "Métodos"

    ''' <summary>
    ''' Each call builds a new ArrayList, so results returned earlier are not changed by later
    ''' calls, unlike ReferenceLib.GetReferencesByType.
    ''' </summary>
    Public Function Lista(ByVal TypeID) As ArrayList

        Dim referencias As New ArrayList()

        Try
            ' Get datatable
            Dim dt As DSHelios.ReferenceDataTable = DClass.GetReferencesByType(TypeID)

            ' Added only after the table is fetched and with no option to omit it, unlike
            ' PaisClass.Lista; two rows give Count 3, with index 0 the empty String, so callers
            ' need a type check before casting.
            referencias.Add("")
            ' Loop through each row and Add Item to ArrayList
            For Each dRow As DSHelios.ReferenceRow In dt
                Dim c As New ReferenciaClass

                c.REF_AreaTipo = dRow.AreaType
                c.REF_ID = dRow.ReferenceID
                c.REF_Latitude = dRow.Latitude
                c.REF_Longitude = dRow.Longitude
                c.REF_Poligono = dRow.Polygon
                c.REF_Raio = dRow.Radius
                c.REF_Referencia = dRow.Reference
                c.RFT_ID = dRow.TypeID
                c.RFT_Tipo = dRow.Type
                c.RFT_Icone = dRow.Icon
                c.RIS_ID = dRow.RiskID

                referencias.Add(c)
            Next

            Return referencias

        Catch ex As Exception
            ' After an exception the function reaches End Function without a Return, so the caller
            ' gets Nothing rather than the partly built list and must test for it.
            If bShowError Then
                MessageBox.Show(ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

    End Function

#End Region 'Métodos

#Region "Funções Públicas"

    ''' <summary>
    ''' Makes the record appear as its reference name wherever it is converted to text.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return REF_Referencia
    End Function

#End Region 'Funções Públicas
End Class
