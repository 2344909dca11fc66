''' <summary>
''' Defines two plain property bags, one describing an action and one a condition, whose properties
''' read and write their backing fields with no checks or conversions.
''' </summary>
Public Class SystemRuleActionSubmit
    Private m_ActionID As Integer
    Private m_CommandID As Integer
    ''' <summary>
    ''' The integer fields start at 0, but the String fields start as Nothing, so reading UnitID or
    ''' Parameter before setting them gives Nothing, not "".
    ''' </summary>
    Private m_UnitID As String
    Private m_Parameter As String

    Public Property ActionID() As Integer
        Get
            Return m_ActionID
        End Get
        Set(ByVal value As Integer)
            m_ActionID = value
        End Set
    End Property

    Public Property CommandID() As Integer
        Get
            Return m_CommandID
        End Get
        Set(ByVal value As Integer)
            m_CommandID = value
        End Set
    End Property

    Public Property UnitID() As String
        Get
            Return m_UnitID
        End Get
        Set(ByVal value As String)
            m_UnitID = value
        End Set
    End Property

    Public Property Parameter() As String
        Get
            Return m_Parameter
        End Get
        Set(ByVal value As String)
            m_Parameter = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the comparison as an integer code in Operator, with String operands in Value and Value2;
''' nothing here ties a code to how many values it uses.
''' </summary>
Public Class SystemRuleConditionSubmit
    Private m_ConditionID As Integer
    Private m_ParameterID As Integer
    Private m_Operator As Integer
    Private m_Value As String
    Private m_Value2 As String

    Public Property ConditionID() As Integer
        Get
            Return m_ConditionID
        End Get
        Set(ByVal value As Integer)
            m_ConditionID = value
        End Set
    End Property

    Public Property ParameterID() As Integer
        Get
            Return m_ParameterID
        End Get
        Set(ByVal value As Integer)
            m_ParameterID = value
        End Set
    End Property

    ''' <summary>
    ''' Bracketed because Operator is a reserved word in Visual Basic; callers still write
    ''' obj.Operator.
    ''' </summary>
    Public Property [Operator]() As Integer
        Get
            Return m_Operator
        End Get
        Set(ByVal value As Integer)
            m_Operator = value
        End Set
    End Property

    Public Property Value() As String
        Get
            Return m_Value
        End Get
        Set(ByVal value As String)
            m_Value = value
        End Set
    End Property

    Public Property Value2() As String
        Get
            Return m_Value2
        End Get
        Set(ByVal value As String)
            m_Value2 = value
        End Set
    End Property
End Class
