' Wraps an inner button control, uxBaseButton, and re-exposes its appearance settings as
' properties of this control so they can be set in the designer. Every getter reads straight from
' uxBaseButton and every setter writes to it, so uxBaseButton holds all of the state and this
' class keeps no copy of its own. Each setter then calls Invalidate so the control is redrawn with
' the new setting. Colors is the one member without a setter. The properties are grouped by
' Category into content, image, border and text sections.
#Region "Imports"

Imports System.ComponentModel
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.ComponentModel.Design
Imports System

#End Region

Public Class TmTransButton

#Region "Button stuff"

    ''' <summary>
    ''' The leading dot in each category name sorts these groups ahead of the letter-named standard
    ''' categories when the property grid lists properties by category.
    ''' </summary>
    <Category(".TmContent")> _
    Public Property Gradient() As Boolean
        Get
            Return Me.uxBaseButton.Gradient
        End Get
        Set(ByVal value As Boolean)
            Me.uxBaseButton.Gradient = value
            ' Invalidate runs after the assignment so the repaint it queues sees the new value,
            ' and every setter below keeps this write-then-invalidate order.
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmContent")> _
    Public Property GradientMode() As LinearGradientMode
        Get
            Return Me.uxBaseButton.GradientMode
        End Get
        Set(ByVal value As LinearGradientMode)
            Me.uxBaseButton.GradientMode = value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Padding is a structure, so the getter hands back a copy. To change one side, a caller must
    ''' assign a whole new Padding, and that assignment is what routes the change through this
    ''' setter and its Invalidate call.
    ''' </summary>
    <Category(".TmContent")> _
    Public Property ContentPadding() As Padding
        Get
            Return Me.uxBaseButton.ContentPadding
        End Get
        Set(ByVal value As Padding)
            Me.uxBaseButton.ContentPadding = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmContent")> _
    Public Property GradientSize() As Size
        Get
            Return Me.uxBaseButton.GradientSize
        End Get
        Set(ByVal value As Size)
            Me.uxBaseButton.GradientSize = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmContent")> _
    Public Property GradientWrapMode() As WrapMode
        Get
            Return Me.uxBaseButton.GradientWrapMode
        End Get
        Set(ByVal value As WrapMode)
            Me.uxBaseButton.GradientWrapMode = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmContent")> _
    Public Property GradientOffset() As Single
        Get
            Return Me.uxBaseButton.GradientOffset
        End Get
        Set(ByVal value As Single)
            Me.uxBaseButton.GradientOffset = value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Content serialization makes the designer emit code that adds items to the existing
    ''' collection returned here rather than assigning a new one, which is why the property can stay
    ''' read-only. Edits to the collection pass through no setter in this class, so nothing here
    ''' invalidates after them.
    ''' </summary>
    <Category(".TmContent"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Colors() As TmCollection
        Get
            Return Me.uxBaseButton.Colors
        End Get
    End Property

    <Category(".TmImage")> _
    Public Property Image() As Image
        Get
            Return Me.uxBaseButton.Image
        End Get
        Set(ByVal value As Image)
            Me.uxBaseButton.Image = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmImage")> _
    Public Property ImagePosition() As ImagePosition
        Get
            Return Me.uxBaseButton.ImagePosition
        End Get
        Set(ByVal value As ImagePosition)
            Me.uxBaseButton.ImagePosition = value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Unlike its neighbours, this property has no Category attribute, so the property grid places
    ''' it in its default group rather than under .TmImage.
    ''' </summary>
    Public Property ImageScale() As Boolean
        Get
            Return Me.uxBaseButton.ImageScale
        End Get
        Set(ByVal value As Boolean)
            Me.uxBaseButton.ImageScale = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmImage")> _
    Public Property ImageSize() As Size
        Get
            Return Me.uxBaseButton.ImageSize
        End Get
        Set(ByVal value As Size)
            Me.uxBaseButton.ImageSize = value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The integer is forwarded unchanged, since this wrapper checks no range of its own. For
    ''' example, a value of 300 reaches uxBaseButton.ImageAlpha as 300, and any limit is up to
    ''' uxBaseButton.
    ''' </summary>
    <Category(".TmImage")> _
    Public Property ImageAlpha() As Integer
        Get
            Return uxBaseButton.ImageAlpha
        End Get
        Set(ByVal value As Integer)
            Me.uxBaseButton.ImageAlpha = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmImage")> _
    Public Property ImagePadding() As Padding
        Get
            Return Me.uxBaseButton.ImagePadding
        End Get
        Set(ByVal value As Padding)
            Me.uxBaseButton.ImagePadding = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmImage")> _
    Public Property Grayscale() As Boolean
        Get
            Return Me.uxBaseButton.Grayscale
        End Get
        Set(ByVal value As Boolean)
            Me.uxBaseButton.Grayscale = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmBorders")> _
    Public Property Rounded() As Boolean
        Get
            Return Me.uxBaseButton.Rounded
        End Get
        Set(ByVal value As Boolean)
            Me.uxBaseButton.Rounded = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmBorders")> _
    Public Property Corners() As OposAdmin.Corner
        Get
            Return Me.uxBaseButton.Corners
        End Get
        Set(ByVal value As OposAdmin.Corner)
            Me.uxBaseButton.Corners = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmBorders")> _
    Public Property BorderColor() As Color
        Get
            Return Me.uxBaseButton.BorderColor
        End Get
        Set(ByVal value As Color)
            Me.uxBaseButton.BorderColor = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmBorders")> _
    Public Property Border() As Boolean
        Get
            Return Me.uxBaseButton.Border
        End Get
        Set(ByVal value As Boolean)
            Me.uxBaseButton.Border = value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Rounded, Corners and CornerRadius are stored as separate values on uxBaseButton; setting one
    ''' here does not change the others.
    ''' </summary>
    <Category(".TmBorders")> _
    Public Property CornerRadius() As Integer
        Get
            Return Me.uxBaseButton.CornerRadius
        End Get
        Set(ByVal value As Integer)
            Me.uxBaseButton.CornerRadius = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmText")> _
    Public Property TextShow() As Boolean
        Get
            Return Me.uxBaseButton.TextShow
        End Get
        Set(ByVal value As Boolean)
            Me.uxBaseButton.TextShow = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmText")> _
    Public Property TextString() As String
        Get
            ' The string is passed through as given, including Nothing or an empty string. The
            ' separate TextShow flag is not changed by assigning text.
            Return Me.uxBaseButton.TextString
        End Get
        Set(ByVal value As String)
            Me.uxBaseButton.TextString = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmText")> _
    Public Property TextFont() As Font
        Get
            Return Me.uxBaseButton.TextFont
        End Get
        Set(ByVal value As Font)
            ' The Font reference is handed to uxBaseButton as is, and nothing in this class
            ' disposes it.
            Me.uxBaseButton.TextFont = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmText")> _
    Public Property TextForeColor() As Color
        Get
            Return Me.uxBaseButton.TextForeColor
        End Get
        Set(ByVal value As Color)
            Me.uxBaseButton.TextForeColor = value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Content serialization tells the designer to write out the members of the object the getter
    ''' returns rather than assign it as a whole. An assignment made at run time still goes through
    ''' this setter and repaints.
    ''' </summary>
    <Category(".TmText"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Property TextPosition() As TextPosition
        Get
            Return Me.uxBaseButton.TextPosition
        End Get
        Set(ByVal value As TextPosition)
            Me.uxBaseButton.TextPosition = value
            Me.Invalidate()
        End Set
    End Property

    <Category(".TmText")> _
    Public Property TextPadding() As Padding
        Get
            Return Me.uxBaseButton.TextPadding
        End Get
        Set(ByVal value As Padding)
            Me.uxBaseButton.TextPadding = value
            Me.Invalidate()
        End Set
    End Property
#End Region

End Class
