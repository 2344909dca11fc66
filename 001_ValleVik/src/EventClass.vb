''' <summary>
''' Plain holder for one tracking event. Every property stores and returns its value unchanged.
''' There is no validation, range check or conversion, and setting one property never changes
''' another.
''' </summary>
Public Class EventClass
    ''' <summary>
    ''' String fields stay Nothing and numeric fields stay zero until their setter runs.
    ''' </summary>
    Private mUnitID As String
    ''' <summary>
    ''' Each private field here backs exactly one public property, and each property reads and
    ''' writes only its own field, so adding a value means adding both the field and the property by
    ''' hand.
    ''' </summary>
    Private mUnitAlias As String
    Private mMsgSource As String
    Private mMsgType As String
    ''' <summary>
    ''' MsgID and EventID are Integer and accept any value from -2147483648 to 2147483647, including
    ''' negatives; a stored zero cannot be told apart from an ID that was never assigned.
    ''' </summary>
    Private mMsgID As Integer
    ''' <summary>
    ''' An unset date reads back as Date.MinValue, the default for Date.
    ''' </summary>
    Private mGPSDate As Date
    ''' <summary>
    ''' ReceivedDate and ReadDate are kept apart from GPSDate, and each date keeps whatever Kind and
    ''' time basis the caller gave it, since nothing here converts between them.
    ''' </summary>
    Private mReceivedDate As Date
    Private mReadDate As Date
    Private mReadUser As String
    Private mEventID As Integer
    Private mEvent As String
    ''' <summary>
    ''' The ID and text pairs for severity, network status and message status are separate fields.
    ''' Nothing keeps an ID matching its text.
    ''' </summary>
    Private mSeverityID As Short
    Private mSeverity As String
    ''' <summary>
    ''' Double also admits NaN and the infinities, which are stored and returned like any other
    ''' value.
    ''' </summary>
    Private mLatitude As Double
    Private mLongitude As Double
    ''' <summary>
    ''' Short holds -32768 to 32767. Assigning an Integer outside that range throws
    ''' OverflowException while Visual Basic overflow checks are on.
    ''' </summary>
    Private mHeading As Short
    Private mSpeed As Short
    Private mAltitude As Short
    ''' <summary>
    ''' A zero here reads the same whether it was assigned or never set, so Satellites equal to 0
    ''' does not show that a value was received.
    ''' </summary>
    Private mSatellites As Short
    Private mIgnition As Short
    ''' <summary>
    ''' Odometer and Odometer2 are independent, and neither is derived from or checked against the
    ''' other.
    ''' </summary>
    Private mOdometer As Double
    Private mOdometer2 As Double
    ''' <summary>
    ''' Inputs, Outputs and Parameters are opaque strings with no parsing or format applied, so any
    ''' structure in them is up to the code that fills and reads them.
    ''' </summary>
    Private mInputs As String
    Private mOutputs As String
    Private mAnalog1 As Double
    Private mAnalog2 As Double
    Private mAddress As String
    Private mParameters As String
    Private mNwkStatusID As Short
    Private mNwkStatus As String
    Private mMsgStatusID As Short
    Private mMsgStatus As String
    ''' <summary>
    ''' Because this is a class, two variables holding the same instance see each other's
    ''' assignments, and a separate copy needs a new instance with every property set again.
    ''' </summary>
    Public Property Address() As String
        Get
            Return mAddress
        End Get
        Set(ByVal Value As String)
            mAddress = Value
        End Set
    End Property
    ''' <summary>
    ''' The setter takes a Short, so any narrowing from a wider type happens in the caller's
    ''' assignment, before this code runs.
    ''' </summary>
    Public Property Altitude() As Short
        Get
            Return mAltitude
        End Get
        Set(ByVal Value As Short)
            mAltitude = Value
        End Set
    End Property
    Public Property Analog1() As Double
        Get
            Return mAnalog1
        End Get
        Set(ByVal Value As Double)
            mAnalog1 = Value
        End Set
    End Property
    Public Property Analog2() As Double
        Get
            Return mAnalog2
        End Get
        Set(ByVal Value As Double)
            mAnalog2 = Value
        End Set
    End Property
    ''' <summary>
    ''' The trailing underscore is needed because Event is a reserved word in Visual Basic.
    ''' </summary>
    Public Property Event_() As String
        Get
            Return mEvent
        End Get
        Set(ByVal Value As String)
            mEvent = Value
        End Set
    End Property
    Public Property EventID() As Integer
        Get
            Return mEventID
        End Get
        Set(ByVal Value As Integer)
            mEventID = Value
        End Set
    End Property
    ''' <summary>
    ''' Date is a structure returned by value, so the caller gets its own copy of the stored date.
    ''' </summary>
    Public Property GPSDate() As Date
        Get
            Return mGPSDate
        End Get
        Set(ByVal Value As Date)
            mGPSDate = Value
        End Set
    End Property
    ''' <summary>
    ''' With Option Strict Off, a Double assigned here is rounded to the nearest even value on ties,
    ''' so 12.5 is stored as 12 and 13.5 as 14.
    ''' </summary>
    Public Property Heading() As Short
        Get
            Return mHeading
        End Get
        Set(ByVal Value As Short)
            mHeading = Value
        End Set
    End Property
    Public Property Ignition() As Short
        Get
            Return mIgnition
        End Get
        Set(ByVal Value As Short)
            mIgnition = Value
        End Set
    End Property
    ''' <summary>
    ''' Strings are immutable, so the stored reference cannot be changed by later assignments the
    ''' caller makes to its own variable.
    ''' </summary>
    Public Property Inputs() As String
        Get
            Return mInputs
        End Get
        Set(ByVal Value As String)
            mInputs = Value
        End Set
    End Property
    ''' <summary>
    ''' Latitude and longitude are stored as given, with no bounds enforced.
    ''' </summary>
    Public Property Latitude() As Double
        Get
            Return mLatitude
        End Get
        Set(ByVal Value As Double)
            mLatitude = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing pairs Longitude with Latitude, so an event can hold one without the other, and the
    ''' unset one reads as 0.
    ''' </summary>
    Public Property Longitude() As Double
        Get
            Return mLongitude
        End Get
        Set(ByVal Value As Double)
            mLongitude = Value
        End Set
    End Property
    Public Property MsgID() As Integer
        Get
            Return mMsgID
        End Get
        Set(ByVal Value As Integer)
            mMsgID = Value
        End Set
    End Property
    Public Property MsgSource() As String
        Get
            Return mMsgSource
        End Get
        Set(ByVal Value As String)
            mMsgSource = Value
        End Set
    End Property
    Public Property MsgStatus() As String
        Get
            Return mMsgStatus
        End Get
        Set(ByVal Value As String)
            mMsgStatus = Value
        End Set
    End Property
    Public Property MsgStatusID() As Short
        Get
            Return mMsgStatusID
        End Get
        Set(ByVal Value As Short)
            mMsgStatusID = Value
        End Set
    End Property
    Public Property MsgType() As String
        Get
            Return mMsgType
        End Get
        Set(ByVal Value As String)
            mMsgType = Value
        End Set
    End Property
    Public Property NwkStatus() As String
        Get
            Return mNwkStatus
        End Get
        Set(ByVal Value As String)
            mNwkStatus = Value
        End Set
    End Property
    Public Property NwkStatusID() As Short
        Get
            Return mNwkStatusID
        End Get
        Set(ByVal Value As Short)
            mNwkStatusID = Value
        End Set
    End Property
    ''' <summary>
    ''' Odometer is a Double, so large readings keep their fractional part, unlike the Short fields.
    ''' </summary>
    Public Property Odometer() As Double
        Get
            Return mOdometer
        End Get
        Set(ByVal Value As Double)
            mOdometer = Value
        End Set
    End Property
    Public Property Odometer2() As Double
        Get
            Return mOdometer2
        End Get
        Set(ByVal Value As Double)
            mOdometer2 = Value
        End Set
    End Property
    Public Property Outputs() As String
        Get
            Return mOutputs
        End Get
        Set(ByVal Value As String)
            mOutputs = Value
        End Set
    End Property
    Public Property Parameters() As String
        Get
            Return mParameters
        End Get
        Set(ByVal Value As String)
            mParameters = Value
        End Set
    End Property
    ''' <summary>
    ''' A ReadDate equal to Date.MinValue is the only sign here that it was never set, and a caller
    ''' can also assign that value on purpose.
    ''' </summary>
    Public Property ReadDate() As Date
        Get
            Return mReadDate
        End Get
        Set(ByVal Value As Date)
            mReadDate = Value
        End Set
    End Property
    ''' <summary>
    ''' ReadUser stays Nothing until assigned, so code reading it must allow for Nothing before
    ''' calling string members on it.
    ''' </summary>
    Public Property ReadUser() As String
        Get
            Return mReadUser
        End Get
        Set(ByVal Value As String)
            mReadUser = Value
        End Set
    End Property
    Public Property ReceivedDate() As Date
        Get
            Return mReceivedDate
        End Get
        Set(ByVal Value As Date)
            mReceivedDate = Value
        End Set
    End Property
    Public Property Satellites() As Short
        Get
            Return mSatellites
        End Get
        Set(ByVal Value As Short)
            mSatellites = Value
        End Set
    End Property
    Public Property Severity() As String
        Get
            Return mSeverity
        End Get
        Set(ByVal Value As String)
            mSeverity = Value
        End Set
    End Property
    Public Property SeverityID() As Short
        Get
            Return mSeverityID
        End Get
        Set(ByVal Value As Short)
            mSeverityID = Value
        End Set
    End Property
    ''' <summary>
    ''' Speed carries no unit in this class, so its scale is set entirely by the code that fills and
    ''' reads it.
    ''' </summary>
    Public Property Speed() As Short
        Get
            Return mSpeed
        End Get
        Set(ByVal Value As Short)
            mSpeed = Value
        End Set
    End Property
    Public Property UnitAlias() As String
        Get
            Return mUnitAlias
        End Get
        Set(ByVal Value As String)
            mUnitAlias = Value
        End Set
    End Property
    ''' <summary>
    ''' UnitID is a String rather than a number, so leading zeros and letters in an identifier are
    ''' kept unchanged.
    ''' </summary>
    Public Property UnitID() As String
        Get
            Return mUnitID
        End Get
        Set(ByVal Value As String)
            mUnitID = Value
        End Set
    End Property
End Class
