''' <summary>
''' Status codes start at 1; no value is defined for 0.
''' </summary>
Public Class OposCoin

    Public Const CoinStatusOk As Integer = 1         'Media is available.
    Public Const CoinStatusEmpty As Integer = 2         'No media is present.
    Public Const CoinStatusNearempty As Integer = 3         'Media is running low.
    Public Const CoinStatusJam As Integer = 4         'Media is jammed.

End Class
