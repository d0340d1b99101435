Namespace OposTools

''' <summary>
''' Helper function to retrieve our resources and other helper functions
''' </summary>
Public Class OposManager

    ''' <summary>
    ''' strName must be the full manifest resource name, and only this assembly's resources are
    ''' searched.
    ''' </summary>
    Public Shared Function GetResourceImage(ByVal strName As String) As Bitmap
        Return New Bitmap(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(strName))
    End Function

    ''' <summary>
    ''' Returns only the first run of digits, e.g. "AB12C34" gives "12". No digits gives an empty
    ''' string, and Nothing as input throws.
    ''' </summary>
    Public Shared Function GetModelNumber(ByVal ModelName As String) As String
        Dim strRes As String = String.Empty
        Dim bFound As Boolean = False
        For i As Integer = 0 To ModelName.Length - 1
            If Char.IsNumber(ModelName.Chars(i)) = True Then
                bFound = True
                strRes &= ModelName.Chars(i)
            Else
                ' The first non-digit after a digit ends the search.
                If bFound = True Then
                    bFound = False
                    Exit For
                End If
            End If
        Next
        Return strRes
    End Function

    ' Twips are used in VB6 Design Time for Control Object Placement & Sizing
    ' VB.Net prefers to use pixels for smaller representation on screen.
    ' Saves the front-end code from having to do VB6 to VB.Net conversions.
    ' Most of the current translated UI code is using PPI values, which are Twips.
    Public Shared Function TwipsToPixels(ByVal Twips As Integer) As Integer
        ' CInt rounds halves to even. 1350 twips gives 90 pixels, and 22 twips is 1.47, so 1
        ' pixel.
        Return CInt(Twips / 15)
    End Function

    ''' <summary>
    ''' This is the exact inverse only for multiples of 15 twips; 22 twips becomes 1 pixel, then 15
    ''' twips.
    ''' </summary>
    Public Shared Function PixelsToTwips(ByVal Pixels As Integer) As Integer
        Return Pixels * 15
    End Function

#Region "Centered Location Rectangle properties"

    ''' <summary>
    ''' The result uses the same coordinates as ParentBounds, offset by its X and Y.
    ''' </summary>
    Public Shared Function CenterLocation(ByVal ParentBounds As Rectangle, ByVal MySize As Size) As Point
        'The screen is ONLY 800x600 pixels...min height 600 pixels, actual working screen height is 449 px
        'because of task bar and edit menu.
        Return New Point(0, 0) With {.X = ParentBounds.X + CenterLocationX(ParentBounds.Size, MySize), _
                                     .Y = ParentBounds.Y + CenterLocationY(ParentBounds.Size, MySize)}
    End Function

    ''' <summary>
    ''' The result is relative to the parent's own origin, not the screen.
    ''' </summary>
    Public Shared Function CenterLocation(ByVal ParentSize As Size, ByVal MySize As Size) As Point
        'The screen is ONLY 800x600 pixels...min height 600 pixels, actual working screen height is 449 px
        'because of task bar and edit menu.
        Return New Point(0, 0) With {.X = CenterLocationX(ParentSize, MySize), _
                                     .Y = CenterLocationY(ParentSize, MySize)}
    End Function

    Public Shared Function CenterLocationX(ByVal ParentSize As Size, ByVal MySize As Size) As Integer
        ' Halves round to even: a parent of 800 and a child of 301 give 249.5, so 250. A child
        ' larger than the parent gets a negative offset.
        Return CInt((ParentSize.Width - MySize.Width) / 2)
    End Function

    Public Shared Function CenterLocationY(ByVal ParentSize As Size, ByVal MySize As Size) As Integer
        Return CInt((ParentSize.Height - MySize.Height) / 2)
    End Function

    Public Shared Function CenterLocationX(ByVal ParentRegion As Rectangle, ByVal MySize As Size) As Integer
        Return CInt((ParentRegion.Width - MySize.Width) / 2)
    End Function

    Public Shared Function CenterLocationY(ByVal ParentRegion As Rectangle, ByVal MySize As Size) As Integer
        Return CInt((ParentRegion.Height - MySize.Height) / 2)
    End Function

#End Region 'Centered Location Rectangle properties

End Class

End Namespace
