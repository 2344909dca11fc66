''' <summary>
''' Pairs a delay reason ID with its text, set together through the constructor or one at a time
''' through the properties. ToString returns the text, so the object shows as its reason wherever it
''' is rendered as text.
''' </summary>
Public Class ArrivalDelayReasonClass
    Private _ArrivalDelayReasonID As Integer
    Private _ArrivalDelayReason As String

    Public Property ArrivalDelayReasonID() As Integer
        Get

            Return _ArrivalDelayReasonID

        End Get
        Set(ByVal Value As Integer)

            _ArrivalDelayReasonID = Value

        End Set

    End Property

    Public Property ArrivalDelayReason() As String
        Get

            Return _ArrivalDelayReason

        End Get
        Set(ByVal Value As String)

            _ArrivalDelayReason = Value

        End Set

    End Property

    ''' <summary>
    ''' With no parameterless constructor, every instance must be created with both the ID and the
    ''' text.
    ''' </summary>
    Public Sub New(ByVal ArrivalDelayReasonID As Integer, ByVal ArrivalDelayReason As String)

        Try
            _ArrivalDelayReasonID = ArrivalDelayReasonID
            _ArrivalDelayReason = ArrivalDelayReason
        Catch ex As Exception

        End Try

    End Sub

    Public Overrides Function ToString() As String

        Return _ArrivalDelayReason

    End Function

End Class
