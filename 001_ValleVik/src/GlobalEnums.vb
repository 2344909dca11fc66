''' <summary>
''' Shared enumerations for list-column comparison type, comparison sign, gradient direction, corner
''' sets as combinable bit flags, and numeric codes for unit commands, a timeline status and a
''' service command type.
''' </summary>
Public Enum ListViewColumnType
    Text = 1
    Numeric = 2
    [Date] = 3
    AutoDetect = 4
End Enum

Public Enum CompareResult
    FirstIsSmallerThanSecond = -1
    FirstIsEqualToSecond = 0
    FirstIsBiggerThanSecond = 1
End Enum

Public Enum LinearGradientMode
    Horizontal
    Vertical
    ForwardDiagonal
    BackwardDiagonal
    ''' <summary>
    ''' Members have no explicit values, so Horizontal is 0 and None is 4, not 0.
    ''' </summary>
    None
End Enum

<Flags>
Public Enum CornerCurveMode
    None = 0
    TopLeft = 1
    TopRight = 2
    ''' <summary>
    ''' Each combined member is the Or of its corner bits, e.g. TopLeft (1) Or TopRight (2) = 3; All
    ''' (15) sets all four bits.
    ''' </summary>
    TopLeft_TopRight = 3
    BottomLeft = 4
    TopLeft_BottomLeft = 5
    TopRight_BottomLeft = 6
    TopLeft_TopRight_BottomLeft = 7
    BottomRight = 8
    BottomRight_TopLeft = 9
    BottomRight_TopRight = 10
    BottomRight_TopLeft_TopRight = 11
    BottomRight_BottomLeft = 12
    BottomRight_TopLeft_BottomLeft = 13
    BottomRight_TopRight_BottomLeft = 14
    All = 15
End Enum

''' <summary>
''' Commands sent to the units by code (DataClass.NewCommand's CmdID).
''' </summary>
Public Enum CommandID
    SetOdometer = 522
    ResetTripOdometer = 523
End Enum

Public Enum EnumTimeLineStatus
    None = 0
End Enum

Namespace HeliosApi
    Public Enum CommandType
        DelEmbeddedRoute = 1520
    End Enum
End Namespace
