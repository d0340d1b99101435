Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

''' <summary>
''' A panel that paints, in this order: the gradient of its Colors stops inside the (optionally
''' rounded) outline, the border, the image and the text. The image and the text are placed in the
''' content area, which is the panel less ContentPadding, each then less its own padding.
''' </summary>
Public Class TmGradientPanel
    Inherits Panel

#Region "Privates"
    Private colColors As New TmCollection
    Private bGradient As Boolean = True
    Private eGradientMode As LinearGradientMode = LinearGradientMode.Vertical
    Private sngGradientOffset As Single = 1.0!
    Private szGradientSize As Size
    Private eGradientWrapMode As WrapMode = WrapMode.Tile

    Private bBorder As Boolean
    Private clrBorderColor As Color = Color.Black
    Private bRounded As Boolean
    Private eCorners As Corner = Corner.All
    Private iCornerRadius As Integer = 20
    Private pdContent As Padding

    Private imImage As Image
    Private eImagePosition As ImagePosition
    Private bImageScale As Boolean
    Private szImageScaleSize As New Size(100, 100)
    Private szImageSize As New Size(48, 48)
    Private iImageAlpha As Integer = 100
    Private pdImage As Padding
    Private bGrayscale As Boolean

    Private bText As Boolean
    Private strText As String = String.Empty
    Private fntText As Font
    Private clrTextForeColor As Color = Color.Black
    Private eTextPosition As TextPosition
    Private eTextAlignment As TextPosition
    Private pdText As Padding
    Private lblText As New Label
#End Region

    Public Sub New()
        MyBase.New()
        ' The whole surface is drawn in OnPaint, so it is redrawn on resize and double buffered.
        Me.SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or _
                    ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        fntText = Me.Font
        lblText.Name = "lblText"
    End Sub

#Region "Gradient"
    ''' <summary>
    ''' With Content serialization the designer writes one Add per stop.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Colors() As TmCollection
        Get
            Return colColors
        End Get
    End Property

    ''' <summary>
    ''' Off, no fill is painted and the BackColor shows.
    ''' </summary>
    Public Property Gradient() As Boolean
        Get
            Return bGradient
        End Get
        Set(ByVal Value As Boolean)
            bGradient = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property GradientMode() As LinearGradientMode
        Get
            Return eGradientMode
        End Get
        Set(ByVal Value As LinearGradientMode)
            eGradientMode = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Share of the gradient area over which the stops run once (1 = all of it); below 1 the
    ''' gradient repeats by GradientWrapMode. Values of 0 or less are ignored.
    ''' </summary>
    Public Property GradientOffset() As Single
        Get
            Return sngGradientOffset
        End Get
        Set(ByVal Value As Single)
            If Value > 0 Then sngGradientOffset = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Size of the gradient area from the top-left corner; 0,0 is the whole panel.
    ''' </summary>
    Public Property GradientSize() As Size
        Get
            Return szGradientSize
        End Get
        Set(ByVal Value As Size)
            szGradientSize = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property GradientWrapMode() As WrapMode
        Get
            Return eGradientWrapMode
        End Get
        Set(ByVal Value As WrapMode)
            eGradientWrapMode = Value
            Me.Invalidate()
        End Set
    End Property
#End Region

#Region "Borders"
    Public Property Border() As Boolean
        Get
            Return bBorder
        End Get
        Set(ByVal Value As Boolean)
            bBorder = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return clrBorderColor
        End Get
        Set(ByVal Value As Color)
            clrBorderColor = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property Rounded() As Boolean
        Get
            Return bRounded
        End Get
        Set(ByVal Value As Boolean)
            bRounded = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The corners rounded when Rounded is set; the others stay square.
    ''' </summary>
    Public Property Corners() As Corner
        Get
            Return eCorners
        End Get
        Set(ByVal Value As Corner)
            eCorners = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property CornerRadius() As Integer
        Get
            Return iCornerRadius
        End Get
        Set(ByVal Value As Integer)
            iCornerRadius = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property ContentPadding() As Padding
        Get
            Return pdContent
        End Get
        Set(ByVal Value As Padding)
            pdContent = Value
            Me.Invalidate()
        End Set
    End Property
#End Region

#Region "Image"
    Public Property Image() As Image
        Get
            Return imImage
        End Get
        Set(ByVal Value As Image)
            imImage = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property ImagePosition() As ImagePosition
        Get
            Return eImagePosition
        End Get
        Set(ByVal Value As ImagePosition)
            eImagePosition = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' On, the image is fitted (keeping its aspect) into its area and then sized by ImageScaleSize;
    ''' off, it is drawn at ImageSize.
    ''' </summary>
    Public Property ImageScale() As Boolean
        Get
            Return bImageScale
        End Get
        Set(ByVal Value As Boolean)
            bImageScale = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Width and height of the scaled image in percent of the fitted size.
    ''' </summary>
    Public Property ImageScaleSize() As Size
        Get
            Return szImageScaleSize
        End Get
        Set(ByVal Value As Size)
            szImageScaleSize = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property ImageSize() As Size
        Get
            Return szImageSize
        End Get
        Set(ByVal Value As Size)
            szImageSize = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Opacity of the image in percent (100 = opaque).
    ''' </summary>
    Public Property ImageAlpha() As Integer
        Get
            Return iImageAlpha
        End Get
        Set(ByVal Value As Integer)
            iImageAlpha = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property ImagePadding() As Padding
        Get
            Return pdImage
        End Get
        Set(ByVal Value As Padding)
            pdImage = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property Grayscale() As Boolean
        Get
            Return bGrayscale
        End Get
        Set(ByVal Value As Boolean)
            bGrayscale = Value
            Me.Invalidate()
        End Set
    End Property
#End Region

#Region "Text"
    Public Property TextShow() As Boolean
        Get
            Return bText
        End Get
        Set(ByVal Value As Boolean)
            bText = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property TextString() As String
        Get
            Return strText
        End Get
        Set(ByVal Value As String)
            strText = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property TextFont() As Font
        Get
            Return fntText
        End Get
        Set(ByVal Value As Font)
            fntText = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Drawn with its own alpha, so a partly transparent colour gives faded text.
    ''' </summary>
    Public Property TextForeColor() As Color
        Get
            Return clrTextForeColor
        End Get
        Set(ByVal Value As Color)
            clrTextForeColor = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Where the text block sits in its area.
    ''' </summary>
    Public Property TextPosition() As TextPosition
        Get
            Return eTextPosition
        End Get
        Set(ByVal Value As TextPosition)
            eTextPosition = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' How the lines are aligned inside the text block: left, right or centred.
    ''' </summary>
    Public Property TextAlignment() As TextPosition
        Get
            Return eTextAlignment
        End Get
        Set(ByVal Value As TextPosition)
            eTextAlignment = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property TextPadding() As Padding
        Get
            Return pdText
        End Get
        Set(ByVal Value As Padding)
            pdText = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Size of TextString drawn in TextFont.
    ''' </summary>
    Public ReadOnly Property TextSize() As Size
        Get
            Using bmp As New Bitmap(1, 1), Gfx As Graphics = Graphics.FromImage(bmp)
                Return MeasureText(Gfx)
            End Using
        End Get
    End Property

    ''' <summary>
    ''' A label holding the text settings the designers write. It is not placed on the panel; the
    ''' text shown is the Text* properties'.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TextData() As Label
        Get
            Return lblText
        End Get
    End Property
#End Region

#Region "Render"
    ''' <summary>
    ''' Draws the panel at once on its window, outside the paint cycle.
    ''' </summary>
    Public Sub Render()
        Using Gfx As Graphics = Me.CreateGraphics
            Render(Gfx)
        End Using
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Render(e.Graphics)
        MyBase.OnPaint(e)
    End Sub

    Private Sub Render(ByVal Gfx As Graphics)
        Dim rcOutline As New Rectangle(0, 0, Me.ClientSize.Width - 1, Me.ClientSize.Height - 1)
        If rcOutline.Width <= 0 OrElse rcOutline.Height <= 0 Then Exit Sub
        Dim rcContent As Rectangle = Deflate(Me.ClientRectangle, pdContent)

        Gfx.SmoothingMode = SmoothingMode.AntiAlias
        Using path As GraphicsPath = OutlinePath(rcOutline)
            If bGradient AndAlso colColors.Count > 0 Then
                Using br As Brush = GradientBrush(rcOutline)
                    Gfx.FillPath(br, path)
                End Using
            End If
            If bBorder Then
                Using pn As New Pen(clrBorderColor)
                    Gfx.DrawPath(pn, path)
                End Using
            End If
        End Using

        If imImage IsNot Nothing Then RenderImage(Gfx, Deflate(rcContent, pdImage))
        If bText AndAlso Not String.IsNullOrEmpty(strText) Then RenderText(Gfx, Deflate(rcContent, pdText))
    End Sub

    Private Function OutlinePath(ByVal rc As Rectangle) As GraphicsPath
        Dim path As New GraphicsPath
        Dim d As Integer = 0
        If bRounded Then d = Math.Min(2 * iCornerRadius, Math.Min(rc.Width, rc.Height))
        AddCorner(path, Corner.TopLeft, rc.Left, rc.Top, d, 180)
        AddCorner(path, Corner.TopRight, rc.Right, rc.Top, d, 270)
        AddCorner(path, Corner.BottomRight, rc.Right, rc.Bottom, d, 0)
        AddCorner(path, Corner.BottomLeft, rc.Left, rc.Bottom, d, 90)
        path.CloseFigure()
        Return path
    End Function

    ''' <summary>
    ''' Adds the corner at x,y: a quarter arc of diameter d when the corner is rounded, else the
    ''' corner point. The path joins the corners with straight lines.
    ''' </summary>
    Private Sub AddCorner(ByVal path As GraphicsPath, ByVal eCorner As Corner, ByVal x As Integer, ByVal y As Integer, ByVal d As Integer, ByVal StartAngle As Single)
        If d > 0 AndAlso (eCorners And eCorner) = eCorner Then
            ' The arc's square lies inside the outline, reaching from the corner point.
            If eCorner = Corner.TopRight OrElse eCorner = Corner.BottomRight Then x -= d
            If eCorner = Corner.BottomLeft OrElse eCorner = Corner.BottomRight Then y -= d
            path.AddArc(x, y, d, d, StartAngle, 90)
        Else
            path.AddLine(x, y, x, y)
        End If
    End Sub

    Private Function GradientBrush(ByVal rc As Rectangle) As Brush
        Dim sz As SizeF = rc.Size
        If Not szGradientSize.IsEmpty Then sz = szGradientSize
        Dim rcGradient As New RectangleF(rc.Location, New SizeF((sz.Width + 1) * sngGradientOffset, (sz.Height + 1) * sngGradientOffset))
        Dim n As Integer = colColors.Count
        Dim br As New LinearGradientBrush(rcGradient, StopColor(0), StopColor(n - 1), eGradientMode)
        If n > 2 Then
            Dim blend As New ColorBlend(n)
            For i As Integer = 0 To n - 1
                blend.Colors(i) = StopColor(i)
                blend.Positions(i) = CSng(i / (n - 1))
            Next
            br.InterpolationColors = blend
        End If
        br.WrapMode = eGradientWrapMode
        Return br
    End Function

    Private Function StopColor(ByVal Index As Integer) As Color
        Return Color.FromArgb(colColors(Index).Alpha, colColors(Index).Color)
    End Function

    Private Sub RenderImage(ByVal Gfx As Graphics, ByVal rcArea As Rectangle)
        Dim sz As Size = szImageSize
        If bImageScale Then
            Dim f As Double = Math.Min(rcArea.Width / imImage.Width, rcArea.Height / imImage.Height)
            sz = New Size(CInt(imImage.Width * f * szImageScaleSize.Width / 100), CInt(imImage.Height * f * szImageScaleSize.Height / 100))
        End If
        If sz.Width <= 0 OrElse sz.Height <= 0 Then Exit Sub

        Dim cm As New ColorMatrix
        If bGrayscale Then
            ' Each of red, green and blue becomes the luminance of the pixel.
            cm = New ColorMatrix(New Single()() { _
                New Single() {0.3!, 0.3!, 0.3!, 0, 0}, _
                New Single() {0.59!, 0.59!, 0.59!, 0, 0}, _
                New Single() {0.11!, 0.11!, 0.11!, 0, 0}, _
                New Single() {0, 0, 0, 1, 0}, _
                New Single() {0, 0, 0, 0, 1}})
        End If
        cm.Matrix33 = iImageAlpha / 100.0!
        Using ia As New ImageAttributes
            ia.SetColorMatrix(cm)
            Gfx.DrawImage(imImage, Place(rcArea, sz, eImagePosition), 0, 0, imImage.Width, imImage.Height, GraphicsUnit.Pixel, ia)
        End Using
    End Sub

    ''' <summary>
    ''' A disabled panel draws its text faded, at half the colour's opacity.
    ''' </summary>
    Private Sub RenderText(ByVal Gfx As Graphics, ByVal rcArea As Rectangle)
        Dim clrText As Color = clrTextForeColor
        If Not Me.Enabled Then clrText = Color.FromArgb(clrText.A \ 2, clrText)
        Using sf As StringFormat = TextFormat(), br As New SolidBrush(clrText)
            Gfx.DrawString(strText, fntText, br, Place(rcArea, MeasureText(Gfx), eTextPosition), sf)
        End Using
    End Sub

    Private Function MeasureText(ByVal Gfx As Graphics) As Size
        Using sf As StringFormat = TextFormat()
            Return Size.Ceiling(Gfx.MeasureString(strText, fntText, New PointF(0, 0), sf))
        End Using
    End Function

    ''' <summary>
    ''' Trailing spaces count, so spaces at the end of TextString move the text away from the right.
    ''' </summary>
    Private Function TextFormat() As StringFormat
        Dim sf As New StringFormat(StringFormatFlags.MeasureTrailingSpaces)
        sf.LineAlignment = StringAlignment.Center
        Select Case eTextAlignment
            Case TextPosition.Left, TextPosition.TopLeft, TextPosition.BottomLeft
                sf.Alignment = StringAlignment.Near
            Case TextPosition.Right, TextPosition.TopRight, TextPosition.BottomRight
                sf.Alignment = StringAlignment.Far
            Case Else
                sf.Alignment = StringAlignment.Center
        End Select
        Return sf
    End Function

    ''' <summary>
    ''' Places a block of the given size in the area; ImagePosition and TextPosition share their
    ''' values, so Position is either.
    ''' </summary>
    Private Shared Function Place(ByVal rcArea As Rectangle, ByVal sz As Size, ByVal Position As Integer) As Rectangle
        Dim x As Integer = rcArea.Left + (rcArea.Width - sz.Width) \ 2
        Dim y As Integer = rcArea.Top + (rcArea.Height - sz.Height) \ 2
        Select Case Position
            Case ImagePosition.TopLeft, ImagePosition.BottomLeft, ImagePosition.Left
                x = rcArea.Left
            Case ImagePosition.TopRight, ImagePosition.BottomRight, ImagePosition.Right
                x = rcArea.Right - sz.Width
        End Select
        Select Case Position
            Case ImagePosition.TopLeft, ImagePosition.TopRight
                y = rcArea.Top
            Case ImagePosition.BottomLeft, ImagePosition.BottomRight
                y = rcArea.Bottom - sz.Height
        End Select
        Return New Rectangle(New Point(x, y), sz)
    End Function

    Private Shared Function Deflate(ByVal rc As Rectangle, ByVal pd As Padding) As Rectangle
        Return New Rectangle(rc.Left + pd.Left, rc.Top + pd.Top, rc.Width - pd.Horizontal, rc.Height - pd.Vertical)
    End Function
#End Region

End Class
