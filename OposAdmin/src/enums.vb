' Declares position and corner enums for layout; Corner gives each single corner its own bit so
' members combine.
Option Strict Off
Option Explicit On
<Flags()> _
Public Enum ImagePosition
    Center
    TopLeft
    TopRight
    BottomLeft
    BottomRight
    Left
    Right
End Enum

<Flags()> _
Public Enum TextPosition
    Center
    TopLeft
    TopRight
    BottomLeft
    BottomRight
    Left
    Right
End Enum

<Flags()> _
Public Enum Corner
    None = 0
    TopLeft = 1
    TopRight = 2
    BottomLeft = 4
    BottomRight = 8
    All = 15

    ''' <summary>
    ''' Each combined value is a sum of corner bits, e.g. TLBR = TopLeft 1 + BottomRight 8 = 9.
    ''' </summary>
    TLBR = 9
    TRBL = 6
    TRBR = 10
    TLBL = 5
    TRTL = 3
    BRBL = 12
    AllxBottomRight = 7
End Enum
