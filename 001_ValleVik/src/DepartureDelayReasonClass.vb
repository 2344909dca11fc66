''' <summary>
''' Pairs an integer ID with a delay reason text, both set by the constructor and changeable through
''' the properties without any checks. ToString returns only the reason text, so converting an
''' instance to a string shows that text instead of the type name, or Nothing when the reason is
''' Nothing.
''' </summary>
Public Class DepartureDelayReasonClass

    Private _DepartureDelayReasonID As Integer
    Public Property DepartureDelayReasonID() As Integer
        Get
            Return _DepartureDelayReasonID
        End Get
        Set(ByVal value As Integer)
            _DepartureDelayReasonID = value
        End Set
    End Property

    Private _DepartureDelayReason As String
    Public Property DepartureDelayReason() As String
        Get
            Return _DepartureDelayReason
        End Get
        Set(ByVal value As String)
            _DepartureDelayReason = value
        End Set
    End Property

    Public Sub New(ByVal DepartureDelayReasonID As Integer, ByVal DepartureDelayReason As String)
        _DepartureDelayReasonID = DepartureDelayReasonID
        _DepartureDelayReason = DepartureDelayReason
    End Sub

    Public Overrides Function ToString() As String
        Return _DepartureDelayReason
    End Function
End Class
