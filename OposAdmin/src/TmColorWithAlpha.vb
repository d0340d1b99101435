Imports System.ComponentModel

''' <summary>
''' One stop of a TmGradientPanel gradient: a colour and its opacity (Alpha, 0 to 255, replaces the
''' colour's own alpha when painted). Parent is the control that paints the stop; changing the
''' colour or the alpha repaints it. The designers create the stops as components and add them to
''' the panel's Colors.
''' </summary>
Public Class TmColorWithAlpha
    Inherits Component

    Private clrColor As Color = System.Drawing.Color.White
    Private iAlpha As Integer = 255
    Private ctlParent As Control

    Public Property Color() As Color
        Get
            Return clrColor
        End Get
        Set(ByVal Value As Color)
            clrColor = Value
            RepaintParent()
        End Set
    End Property

    Public Property Alpha() As Integer
        Get
            Return iAlpha
        End Get
        Set(ByVal Value As Integer)
            iAlpha = Value
            RepaintParent()
        End Set
    End Property

    Public Property Parent() As Control
        Get
            Return ctlParent
        End Get
        Set(ByVal Value As Control)
            ctlParent = Value
            RepaintParent()
        End Set
    End Property

    Private Sub RepaintParent()
        If ctlParent IsNot Nothing Then ctlParent.Invalidate()
    End Sub

End Class
