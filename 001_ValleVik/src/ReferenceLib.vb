' Holds one reference record, with type, position and area fields, and loads lists of these
' records by type. GetReferencesByType copies each row returned by DClass.GetReferencesByType into
' a new ReferenceLib. It collects them in the References list of the instance it is called on, so
' that instance acts as the loader and its list as the result. ToString returns the reference name
' so records display by name.
#Region "Imports"

Imports System.Drawing
Imports System.Collections.Generic
Imports System.Windows.Forms

#End Region ' Imports

Public Class ReferenceLib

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

    ''' <summary>
    ''' Every call of GetReferencesByType on this instance empties, refills and returns this same
    ''' list, so a list obtained earlier changes when the method runs again; records created by the
    ''' loop each get their own empty list.
    ''' </summary>
    Public References As New List(Of ReferenceLib)

#End Region ' Declarações


#Region "Properties"
    Public Property RFT_ID() As Integer
        Get
            Return _RFT_ID
        End Get
        Set(ByVal value As Integer)
            ' An equal value is simply skipped, which gives the same result as a plain assignment;
            ' no event or flag is raised either way.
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
            ' VB's <> treats Nothing as equal to "", so assigning Nothing while the field holds ""
            ' leaves it "" rather than Nothing.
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
    ''' Stored as Single, about seven significant digits, so a row value such as 38.7223456 is kept
    ''' as roughly 38.72235.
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
    ''' TypeID is untyped and passed straight to DClass.GetReferencesByType. Because References is
    ''' cleared first, a failure in the data call returns an empty list, and a failure partway
    ''' through the loop returns only the rows copied before it.
    ''' </summary>
    Public Function GetReferencesByType(ByVal TypeID) As List(Of ReferenceLib)
        Try
            Dim Ref As ReferenceLib

            References.Clear()

            ' Get datatable
            Dim dt As DSHelios.ReferenceDataTable = DClass.GetReferencesByType(TypeID)

            For Each dRow As DSHelios.ReferenceRow In dt
                Ref = New ReferenceLib

                Ref.REF_AreaTipo = dRow.AreaType
                Ref.REF_ID = dRow.ReferenceID
                Ref.REF_Latitude = dRow.Latitude
                Ref.REF_Longitude = dRow.Longitude
                Ref.REF_Poligono = dRow.Polygon
                Ref.REF_Raio = dRow.Radius
                Ref.REF_Referencia = dRow.Reference
                Ref.RFT_ID = dRow.TypeID
                Ref.RFT_Tipo = dRow.Type
                Ref.RFT_Icone = dRow.Icon
                Ref.RIS_ID = dRow.RiskID

                References.Add(Ref)
            Next

            Return References
        Catch ex As Exception
            ' The message box appears only when bShowError is set; in both cases the method
            ' returns normally instead of rethrowing.
            If bShowError Then
                MessageBox.Show(ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            Return References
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
