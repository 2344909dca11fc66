''' <summary>
''' Holds one time zone entry as an integer ID, a name and an integer offset. The three-argument
''' constructor sets all three at once; the empty constructor leaves them at 0, an empty string and
''' 0 until the properties are set.
''' </summary>
Public Class TimeZonesClass
    Private _TimeZoneID As Integer = 0
    Private _TimeZone As String = ""
    Private _TimeZoneOffset As Integer = 0
    Public Property TimeZoneID() As Integer
        Get
            Return _TimeZoneID
        End Get
        Set(ByVal value As Integer)
            If Not _TimeZoneID = value Then
                _TimeZoneID = value
            End If
        End Set
    End Property
    Public Property TimeZone() As String
        Get
            Return _TimeZone
        End Get
        Set(ByVal value As String)
            If Not _TimeZone = value Then
                _TimeZone = value
            End If
        End Set
    End Property
    Public Property TimeZoneOffset() As Integer
        Get
            Return _TimeZoneOffset
        End Get
        Set(ByVal value As Integer)
            If Not _TimeZoneOffset = value Then
                _TimeZoneOffset = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Returns the name, so any code that turns the object into text shows the time zone name, or
    ''' an empty string if it was never set.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me._TimeZone
    End Function
    Public Sub New()
    End Sub
    Public Sub New(ByVal ID As Integer, ByVal TZ As String, ByVal Offset As Integer)
        Me._TimeZoneID = ID
        Me._TimeZone = TZ
        Me._TimeZoneOffset = Offset
    End Sub
End Class
