''' <summary>
''' Carries a System.Threading.Timer together with an integer interval that defaults to 1000. Both
''' properties store and return values unchanged, without validation, and the timer stays Nothing
''' until assigned.
''' </summary>
Public Class TimerStateClass
    Private mTmr As System.Threading.Timer
    Private mInterval As Integer = 1000
    Public Property Tmr As System.Threading.Timer
        Get
            Return mTmr
        End Get
        Set(ByVal value As System.Threading.Timer)
            mTmr = value
        End Set
    End Property
    Public Property Interval As Integer
        Get
            Return mInterval
        End Get
        Set(ByVal value As Integer)
            mInterval = value
        End Set
    End Property

End Class
