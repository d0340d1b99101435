''' <summary>
''' The inner button of TmTransButton: a TmGradientPanel that, while the left mouse button is held
''' on it, shows its border in OnClickBoarderColor and its middle stop (the second of two) in
''' OnClickMiddleColor, and that passes its clicks on to the control holding it.
''' </summary>
Public Class TmTransButtonBase
    Inherits TmGradientPanel

    Private clrOnClickBoarderColor As Color = Color.White
    Private clrOnClickMiddleColor As Color = Color.LightGray

    ''' <summary>
    ''' The colours replaced while pressed; bPressed tells MouseUp to put them back.
    ''' </summary>
    Private bPressed As Boolean
    Private clrBorderColor As Color
    Private clrMiddleColor As Color

    Public Property OnClickBoarderColor() As Color
        Get
            Return clrOnClickBoarderColor
        End Get
        Set(ByVal Value As Color)
            clrOnClickBoarderColor = Value
        End Set
    End Property

    Public Property OnClickMiddleColor() As Color
        Get
            Return clrOnClickMiddleColor
        End Get
        Set(ByVal Value As Color)
            clrOnClickMiddleColor = Value
        End Set
    End Property

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left AndAlso Not bPressed AndAlso Me.Colors.Count > 0 Then
            bPressed = True
            clrBorderColor = Me.BorderColor
            clrMiddleColor = Me.Colors(Me.Colors.Count \ 2).Color
            Me.BorderColor = clrOnClickBoarderColor
            Me.Colors(Me.Colors.Count \ 2).Color = clrOnClickMiddleColor
        End If
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        If bPressed Then
            bPressed = False
            Me.BorderColor = clrBorderColor
            Me.Colors(Me.Colors.Count \ 2).Color = clrMiddleColor
        End If
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        If Me.Parent IsNot Nothing Then Me.InvokeOnClick(Me.Parent, e)
    End Sub

End Class
