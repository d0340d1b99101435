' A button built on a gradient panel: each appearance property keeps its own copy of the value,
' passes it to uxGradPanel and repaints, and the panel does the drawing. Mouse events from the
' panel are passed on to the control's own handlers. Those handlers switch between normal, hover,
' pressed and disabled looks by changing text and border colours, gradient order, image grayscale
' and alpha, and the cursor. The saved original colours and bHighlighted are shared by the enter,
' leave and disable paths, so an enter must come before its leave for the colours to come back.
' Render wraps the panel's drawing in the bUpdating flag, which stops nested renders and repaints.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Drawing2D
Imports System.Drawing

Public Class TmGradientButton
#Region "Privates"
    ''' <summary>
    ''' While Render runs this is True, so a nested Render returns at once and every setter that
    ''' checks it skips Invalidate.
    ''' </summary>
    Private bUpdating As Boolean

    ''' <summary>
    ''' The text fields hold the values last set through the properties, and the getters return them
    ''' rather than asking the panel; font and fore colour have no field here and are always read
    ''' from the panel.
    ''' </summary>
    Private bText As Boolean
    Private strText As String
    Private eTextPosition As TextPosition
    Private eTextAlignment As TextPosition
    Private pdText As Padding

    ''' <summary>
    ''' The cursor last set through MouseCursor; the disabled MouseDown paths apply it again.
    ''' </summary>
    Private mcMouseCursor As Cursor
    Private pdContent As Padding
    ''' <summary>
    ''' Read only by the mouse handlers, to pick the wait cursor over No while disabled and over
    ''' Arrow on leave.
    ''' </summary>
    Private bUseWaitCursor As Boolean
    ''' <summary>
    ''' Starts True. Because Enabled is declared Overloads, setting it changes only this flag and
    ''' the panel's Enabled, not the Enabled inherited from Control, so the control's own mouse
    ''' handlers keep running while it is disabled.
    ''' </summary>
    Private bEnabled As Boolean = True

    ''' <summary>
    ''' The gradient fields hold the panel's colour stops: InitGradientColors reads them from the
    ''' panel, and the setters and the Render*Colors methods write them back.
    ''' </summary>
    Private clrBoarderColor As Color
    Private clrGradientTopColor As Color
    Private clrGradientMiddleColor As Color
    Private clrGradientBottomColor As Color
    Private clrHighlightColor As Color

    ''' <summary>
    ''' szImageSize is stored and repaints but, unlike the other image fields, is not passed to the
    ''' panel.
    ''' </summary>
    Private imImage As Image
    Private eImagePosition As ImagePosition
    Private bImageScale As Boolean
    Private szImageScaleSize As Size
    Private szImageSize As Size
    Private iImageAlpha As Integer
    Private pdImage As Padding
    Private bGrayscale As Boolean

    ''' <summary>
    ''' Colours captured by the last MouseEnter while enabled, or on disabling outside a hover.
    ''' MouseLeave and the disabled branches restore from them; before either they hold Color.Empty.
    ''' </summary>
    Private OriginalForeColor As Color
    Private OriginalBorderColor As Color
    ''' <summary>
    ''' True from an enabled MouseEnter to the next MouseLeave. The control can get its own enter and
    ''' leave besides those passed on from the panel (Mono raises both, and a disabled panel passes
    ''' none on), so only the first enter saves the colours and only a leave after it restores them.
    ''' </summary>
    Private bHighlighted As Boolean

    Private ImageRegion As Rectangle
    Private TextRegion As Rectangle
#End Region


#Region "Private Functions"

    ''' <summary>
    ''' Pressed look: reverses the gradient. Two stops become bottom, top; three become bottom,
    ''' middle, top, and any other stop count leaves the panel as it is.
    ''' </summary>
    Private Sub RenderNegColors()
        If (Me.uxGradPanel.Colors.Count = 2) Then
            Me.uxGradPanel.Colors.Item(0).Color = clrGradientBottomColor
            Me.uxGradPanel.Colors.Item(1).Color = clrGradientTopColor
        ElseIf (Me.uxGradPanel.Colors.Count = 3) Then
            ' Reversing a gradient whose top and bottom match would change nothing. With top =
            ' bottom = White and middle = Blue it gives Blue, White, Blue instead of White, Blue,
            ' White.
            If (Me.clrGradientTopColor = Me.clrGradientBottomColor) Then
                Me.uxGradPanel.Colors.Item(0).Color = clrGradientMiddleColor
                Me.uxGradPanel.Colors.Item(1).Color = clrGradientTopColor
                Me.uxGradPanel.Colors.Item(2).Color = clrGradientMiddleColor
            Else
                Me.uxGradPanel.Colors.Item(0).Color = clrGradientBottomColor
                Me.uxGradPanel.Colors.Item(1).Color = clrGradientMiddleColor
                Me.uxGradPanel.Colors.Item(2).Color = clrGradientTopColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts the stops back in top-to-bottom order after RenderNegColors; MouseUp calls it. Any stop
    ''' count other than 2 or 3 is left alone.
    ''' </summary>
    Private Sub RenderPosColors()
        If (Me.uxGradPanel.Colors.Count = 2) Then
            Me.uxGradPanel.Colors.Item(0).Color = clrGradientTopColor
            Me.uxGradPanel.Colors.Item(1).Color = clrGradientBottomColor
        ElseIf (Me.uxGradPanel.Colors.Count = 3) Then
            Me.uxGradPanel.Colors.Item(0).Color = clrGradientTopColor
            Me.uxGradPanel.Colors.Item(1).Color = clrGradientMiddleColor
            Me.uxGradPanel.Colors.Item(2).Color = clrGradientBottomColor
        End If
    End Sub

    ''' <summary>
    ''' Writes all cached colours to the panel after any one of them is set, so setting a colour
    ''' while the gradient is reversed also restores the normal order. With two stops the middle
    ''' colour is not written, so it has no visible effect.
    ''' </summary>
    Private Sub UpdateGradientColors()
        If (Me.uxGradPanel.Colors.Count = 2) Then
            Me.uxGradPanel.Colors.Item(0).Color = clrGradientTopColor
            Me.uxGradPanel.Colors.Item(1).Color = clrGradientBottomColor
        ElseIf (Me.uxGradPanel.Colors.Count = 3) Then
            Me.uxGradPanel.Colors.Item(0).Color = clrGradientTopColor
            Me.uxGradPanel.Colors.Item(1).Color = clrGradientMiddleColor
            Me.uxGradPanel.Colors.Item(2).Color = clrGradientBottomColor
        End If
    End Sub

    ''' <summary>
    ''' Reads the panel's stops into the cache. With two stops the middle takes the second stop, so
    ''' it equals the bottom; with any other count the cache keeps its old values.
    ''' </summary>
    Private Sub InitGradientColors()
        If (Me.uxGradPanel.Colors.Count = 2) Then
            clrGradientTopColor = Me.uxGradPanel.Colors.Item(0).Color
            clrGradientMiddleColor = Me.uxGradPanel.Colors.Item(1).Color
            clrGradientBottomColor = Me.uxGradPanel.Colors.Item(1).Color
        ElseIf (Me.uxGradPanel.Colors.Count = 3) Then
            clrGradientTopColor = Me.uxGradPanel.Colors.Item(0).Color
            clrGradientMiddleColor = Me.uxGradPanel.Colors.Item(1).Color
            clrGradientBottomColor = Me.uxGradPanel.Colors.Item(2).Color
        End If
    End Sub

    ''' <summary>
    ''' Disabled and pressed look. FromArgb(255, c) keeps the RGB of the saved colours and makes
    ''' them opaque, and the image alpha becomes 50, half the 100 that RenderPosImage sets.
    ''' </summary>
    Private Sub RenderNegImage()
        Grayscale = True
        ImageAlpha = 50
        TextForeColor = Color.FromArgb(255, OriginalForeColor)
        BoarderColor = Color.FromArgb(255, OriginalBorderColor)
    End Sub

    ''' <summary>
    ''' Restores only the image; text and border colours are set again by MouseUp or MouseLeave.
    ''' </summary>
    Private Sub RenderPosImage()
        Grayscale = False
        ImageAlpha = 100
    End Sub

#End Region

#Region "Publics"

#Region "Text"
    ''' <summary>
    ''' The setters below follow one pattern: store the value, forward it to the panel, and
    ''' invalidate unless a render is in progress.
    ''' </summary>
    <CategoryAttribute(".TmText")> _
    <Description("Enable to show text on the control")> _
    Public Property TextShow() As Boolean
        Get
            Return bText
        End Get
        Set(ByVal Value As Boolean)
            bText = Value
            Me.uxGradPanel.TextShow = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property


    <CategoryAttribute(".TmText")> _
    <Description("Set the text to be displayed on the control")> _
    Public Property TextString() As String
        Get
            Return strText
        End Get
        Set(ByVal Value As String)
            strText = Value
            Me.uxGradPanel.TextString = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The tip is set on both the control and the panel so it shows over either one; the getter
    ''' reads only the control's entry.
    ''' </summary>
    <CategoryAttribute(".TmText")> _
    <Editor(GetType(TmPropertyTextEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    <Description("Set the text to be displayed when a cursor hovers over the control")> _
    Public Property ToolTipText() As String
        Get
            Return Me.uxToolTip.GetToolTip(Me)
        End Get
        Set(ByVal value As String)
            Me.uxToolTip.SetToolTip(Me, value)
            Me.uxToolTip.SetToolTip(Me.uxGradPanel, value)
        End Set
    End Property


    ''' <summary>
    ''' Has no field here, so after TmCustom replaces the panel it returns the new panel's font.
    ''' </summary>
    <CategoryAttribute(".TmText")> _
    <Description("Set the font to used to display the text on the control")> _
    Public Property TextFont() As Font
        Get
            Return Me.uxGradPanel.TextFont
        End Get
        Set(ByVal Value As Font)
            Me.uxGradPanel.TextFont = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property


    ''' <summary>
    ''' The mouse handlers and RenderNegImage change the text colour through this property, so the
    ''' value it returns depends on the hover and press state.
    ''' </summary>
    <CategoryAttribute(".TmText")> _
    <Description("Set the fore color to used to display the text on the control")> _
    Public Property TextForeColor() As Color
        Get
            Return Me.uxGradPanel.TextForeColor
        End Get
        Set(ByVal Value As Color)
            Me.uxGradPanel.TextForeColor = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

    <CategoryAttribute(".TmText")> _
    <Description("Set the position of the text relative to the control")> _
    Public Property TextPosition() As TextPosition
        Get
            Return eTextPosition
        End Get
        Set(ByVal Value As TextPosition)
            eTextPosition = Value
            Me.uxGradPanel.TextPosition = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

    <CategoryAttribute(".TmText")> _
    <Description("Set the alignment of the textrelative to the text position")> _
    Public Property TextAlignment() As TextPosition
        Get
            Return eTextAlignment
        End Get
        Set(ByVal Value As TextPosition)
            eTextAlignment = Value
            Me.uxGradPanel.TextAlignment = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property


    <CategoryAttribute(".TmText")> _
    <Description("Set the amount of space between the text position and the control boarder")> _
    Public Property TextPadding() As Padding
        Get
            Return pdText
        End Get
        Set(ByVal Value As Padding)
            pdText = Value
            Me.uxGradPanel.TextPadding = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property


    ''' <summary>
    ''' Read straight from the panel; it is private, so it does not appear in the property grid.
    ''' </summary>
    <CategoryAttribute(".TmText")> _
    Private ReadOnly Property TextSize() As Size
        Get
            Return Me.uxGradPanel.TextSize
        End Get
    End Property

#End Region

#Region "Content"

    ''' <summary>
    ''' Sets the same cursor on the control and on the panel so both show it, and keeps the value
    ''' for the disabled MouseDown paths.
    ''' </summary>
    <CategoryAttribute(".TmContent")> _
    <Description("Set the amount of space between the control content and its boarder")> _
    Private Property MouseCursor() As Cursor
        Get
            Return mcMouseCursor
        End Get
        Set(ByVal value As Cursor)
            mcMouseCursor = value
            Me.Cursor = value
            Me.uxGradPanel.Cursor = value
        End Set
    End Property

    ''' <summary>
    ''' Not forwarded to the panel, and unlike the other setters it invalidates even while bUpdating
    ''' is set.
    ''' </summary>
    <CategoryAttribute(".TmContent")> _
    <Description("Set the amount of space between the control content and its boarder")> _
    Public Property ContentPadding() As Padding
        Get
            Return pdContent
        End Get
        Set(ByVal Value As Padding)
            pdContent = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Only stores the flag; the cursor changes at the next enter, move, up or leave.
    ''' </summary>
    <CategoryAttribute(".TmContent")> _
    <Description("Enable to use wait cursor while the controls is clicked")> _
    Public Property UseWaitCursor() As Boolean
        Get
            Return bUseWaitCursor
        End Get
        Set(ByVal value As Boolean)
            If bUseWaitCursor <> value Then
                bUseWaitCursor = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Changes only when the value differs, so setting it twice does not capture the colours again.
    ''' </summary>
    <CategoryAttribute(".TmContent")> _
    <Description("Enable to allow access to the control otherwise disables the access by the user")> _
    Public Overloads Property Enabled() As Boolean
        Get
            Return bEnabled
        End Get
        Set(ByVal value As Boolean)
            If bEnabled <> value Then
                bEnabled = value
                Me.uxGradPanel.Enabled = value

                ' Re-enabling restores only the image; text and border keep the opaque saved
                ' colours until the next hover or release.
                If value Then
                    RenderPosImage()
                Else
                    ' Outside a hover the current colours are the ones RenderNegImage restores.
                    If Not bHighlighted Then
                        OriginalForeColor = TextForeColor
                        OriginalBorderColor = BoarderColor
                    End If
                    RenderNegImage()
                End If
                Me.Invalidate()
            End If
        End Set
    End Property

#End Region

#Region "Gradient"

    ''' <summary>
    ''' Assigning a new panel reads the gradient cache from it. The handlers declared with Handles
    ''' uxGradPanel follow the new panel, but the cached text and image values are not pushed to it.
    ''' </summary>
    <CategoryAttribute(".TmGradient")> _
    <Description("Set the custom properties of the control")> _
    <System.ComponentModel.EditorAttribute(GetType(TmPropertyGridEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property TmCustom() As TmGradientPanel
        Get
            Return Me.uxGradPanel
        End Get
        Set(ByVal Value As TmGradientPanel)
            Me.uxGradPanel = Value
            InitGradientColors()
            Me.Invalidate()
        End Set
    End Property


    ''' <summary>
    ''' Stored here and passed to the panel's BorderColor; the hover, press and disable paths all
    ''' write through this property.
    ''' </summary>
    <CategoryAttribute(".TmGradient")> _
    <Description("Set the color of the control boarder")> _
    Public Property BoarderColor() As Color
        Get
            Return clrBoarderColor
        End Get
        Set(ByVal Value As Color)
            clrBoarderColor = Value
            Me.uxGradPanel.BorderColor = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property


    ''' <summary>
    ''' Each gradient setter rewrites every stop through UpdateGradientColors, not just its own.
    ''' </summary>
    <CategoryAttribute(".TmGradient")> _
    <Description("Set the color of top portion of the control background")> _
    Public Property GradientTopColor() As Color
        Get
            Return clrGradientTopColor
        End Get
        Set(ByVal Value As Color)
            clrGradientTopColor = Value
            UpdateGradientColors()
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property


    <CategoryAttribute(".TmGradient")> _
    <Description("Set the color of middle portion of the control background")> _
    Public Property GradientMiddleColor() As Color
        Get
            Return clrGradientMiddleColor
        End Get
        Set(ByVal Value As Color)
            clrGradientMiddleColor = Value
            UpdateGradientColors()
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property


    <CategoryAttribute(".TmGradient")> _
    <Description("Set the color of botom portion of the control background")> _
    Public Property GradientBottomColor() As Color
        Get
            Return clrGradientBottomColor
        End Get
        Set(ByVal Value As Color)
            clrGradientBottomColor = Value
            UpdateGradientColors()
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Not forwarded and not repainted; it is read at the next enabled MouseEnter and MouseUp.
    ''' </summary>
    <CategoryAttribute(".TmGradient")> _
    <Description("Set the color used to update text/boarder color when a cursor hovers over the control")> _
    Public Property HighlightColor() As Color
        Get
            Return clrHighlightColor
        End Get
        Set(ByVal Value As Color)
            clrHighlightColor = Value
        End Set
    End Property

#End Region

#Region "Image"
    ''' <summary>
    ''' Render draws the image step only when this is not Nothing.
    ''' </summary>
    <CategoryAttribute(".TmImage")> _
    <Description("Set the image to be displayed on the control")> _
    Public Property Image() As Image
        Get
            Return imImage
        End Get
        Set(ByVal Value As Image)
            imImage = Value
            Me.uxGradPanel.Image = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

    <CategoryAttribute(".TmImage")> _
    <Description("Set the position of image on the control")> _
    Public Property ImagePosition() As ImagePosition
        Get
            Return eImagePosition
        End Get
        Set(ByVal Value As ImagePosition)
            eImagePosition = Value
            Me.uxGradPanel.ImagePosition = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

    <CategoryAttribute(".TmImage")> _
    <Description("Enable to scale the image displayed on the control")> _
    Public Property ImageScale() As Boolean
        Get
            Return bImageScale
        End Get
        Set(ByVal Value As Boolean)
            bImageScale = Value
            Me.uxGradPanel.ImageScale = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The hover handlers set it to 100x100 on enter and 90x90 on leave, replacing any value set at
    ''' design time.
    ''' </summary>
    Public Property ImageScaleSize() As Size
        Get
            Return szImageScaleSize
        End Get
        Set(ByVal Value As Size)
            szImageScaleSize = Value
            Me.uxGradPanel.ImageScaleSize = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property


    <CategoryAttribute(".TmImage")> _
    <Description("Set the size of the image on the control")> _
    Public Property ImageSize() As Size
        Get
            Return szImageSize
        End Get
        Set(ByVal Value As Size)
            szImageSize = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Passed to the panel unchecked; RenderNegImage sets it to 50 and RenderPosImage to 100.
    ''' </summary>
    <CategoryAttribute(".TmImage")> _
    <Description("Set the transparency of the image displayed on the control")> _
    Public Property ImageAlpha() As Integer
        Get
            Return iImageAlpha
        End Get
        Set(ByVal Value As Integer)
            iImageAlpha = Value
            Me.uxGradPanel.ImageAlpha = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

    <CategoryAttribute(".TmImage")> _
    <Description("Set the amount of space between the image position and the control boarder")> _
    Public Property ImagePadding() As Padding
        Get
            Return pdImage
        End Get
        Set(ByVal Value As Padding)
            pdImage = Value
            Me.uxGradPanel.ImagePadding = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Private; only RenderNegImage and RenderPosImage switch it.
    ''' </summary>
    <CategoryAttribute(".TmImage")> _
    <Description("Enable to render the image in gray scale colors only")> _
    Private Property Grayscale() As Boolean
        Get
            Return bGrayscale
        End Get
        Set(ByVal Value As Boolean)
            bGrayscale = Value
            Me.uxGradPanel.Grayscale = Value
            If Not bUpdating Then Me.Invalidate()
        End Set
    End Property

#End Region

#End Region

#Region "Mouse"

    ''' <summary>
    ''' Me.Enabled here is the Overloads property, so these branches follow bEnabled. Pressing gives
    ''' reversed gradient, grayscale image, saved colours and a wait cursor.
    ''' </summary>
    Private Sub Me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If Me.Enabled Then
            TextForeColor = Color.FromArgb(85, OriginalForeColor)
            BoarderColor = Color.FromArgb(255, OriginalBorderColor)
            RenderNegImage()
            RenderNegColors()
            MouseCursor = Cursors.WaitCursor
        Else
            ' While disabled, only the stored cursor is applied again, so a press shows the No or
            ' wait cursor from the last enter or move.
            Me.Cursor = MouseCursor
        End If
    End Sub

    ''' <summary>
    ''' An enabled release brings back the hover look: highlight colours, full image, normal
    ''' gradient order and the hand cursor, since the pointer is expected to still be over the
    ''' button.
    ''' </summary>
    Private Sub Me_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If Me.Enabled Then
            TextForeColor = Color.FromArgb(255, HighlightColor)
            BoarderColor = Color.FromArgb(255, HighlightColor)
            RenderPosImage()
            RenderPosColors()
            MouseCursor = Cursors.Hand
        Else
            ' While disabled, the saved colours are made opaque and the cursor is chosen by
            ' UseWaitCursor.
            TextForeColor = Color.FromArgb(255, OriginalForeColor)
            BoarderColor = Color.FromArgb(255, OriginalBorderColor)
            If Me.UseWaitCursor Then
                MouseCursor = Cursors.WaitCursor
            Else
                MouseCursor = Cursors.No
            End If
        End If
    End Sub

    Private Sub Me_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseEnter
        ' Without this guard, a second enter would save the highlight as the original. With
        ' original Black and highlight Red, the first enter saves Black and shows Red; a second
        ' would save Red, and the leave would restore Red.
        If bHighlighted Then Exit Sub
        If Me.Enabled Then
            bHighlighted = True
            OriginalForeColor = TextForeColor
            OriginalBorderColor = BoarderColor
            TextForeColor = HighlightColor
            BoarderColor = HighlightColor
            ' Enlarges the image scale for the hover; MouseLeave sets it back to 90x90.
            ImageScaleSize = (New System.Drawing.Size(100, 100))


            MouseCursor = Cursors.Hand
        Else
            ' A disabled enter leaves bHighlighted False, so the matching leave does not touch the
            ' colours.
            If Me.UseWaitCursor Then
                MouseCursor = Cursors.WaitCursor
            Else
                MouseCursor = Cursors.No
            End If
        End If
    End Sub

    Private Sub Me_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseLeave
        ' Restores after a highlighting enter, so text and border return to the saved colours even
        ' if the button was disabled while hovered.
        If bHighlighted Then
            TextForeColor = OriginalForeColor
            BoarderColor = OriginalBorderColor
        End If
        ' Cleared on every leave so the next enabled enter captures the colours again.
        bHighlighted = False
        ImageScaleSize = (New System.Drawing.Size(90, 90))

        ' Sets Me.Cursor directly, not MouseCursor, so the panel and the stored cursor keep their
        ' last value until the next enter or move.
        If Me.UseWaitCursor Then
            Me.Cursor = Cursors.WaitCursor
        Else
            Me.Cursor = Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' Setting the cursor on every move means a change to Enabled shows without leaving and
    ''' re-entering.
    ''' </summary>
    Private Sub Me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If Me.Enabled Then
            MouseCursor = Cursors.Hand
        Else
            If Me.UseWaitCursor Then
                MouseCursor = Cursors.WaitCursor
            Else
                MouseCursor = Cursors.No
            End If
        End If

    End Sub
#End Region

#Region "Controls"

    ''' <summary>
    ''' Calling OnMouseEnter raises the control's own MouseEnter, so Me_MouseEnter runs for the
    ''' panel too; the same holds for leave and move below.
    ''' </summary>
    Private Sub Controls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxGradPanel.MouseEnter
        Me.OnMouseEnter(e)

    End Sub

    Private Sub Controls_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxGradPanel.MouseLeave
        Me.OnMouseLeave(e)
    End Sub

    ''' <summary>
    ''' The arguments are passed on unchanged, so the location is in the panel's coordinates, not
    ''' the control's.
    ''' </summary>
    Private Sub Controls_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uxGradPanel.MouseMove
        Me.OnMouseMove(e)
    End Sub

    ''' <summary>
    ''' While disabled, a press on the panel is not passed on; the stored cursor is applied again
    ''' instead.
    ''' </summary>
    Private Sub Controls_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uxGradPanel.MouseDown
        If Me.Enabled Then
            Me.OnMouseDown(e)
        Else
            Me.Cursor = MouseCursor
        End If
    End Sub

    Private Sub Controls_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uxGradPanel.MouseUp
        If Me.Enabled Then
            ' Click is raised here from the panel's MouseUp, so a disabled button never raises
            ' Click through the panel; only a left-button release over the panel clicks.
            Me.OnMouseUp(e)
            ' e.Location is relative to the panel, so it is checked against the panel's
            ' ClientRectangle; releasing after dragging off the panel does not click.
            If e.Button = MouseButtons.Left AndAlso uxGradPanel.ClientRectangle.Contains(e.Location) Then Me.OnClick(e)
        End If
    End Sub

    ''' <summary>
    ''' While the panel is disabled the pointer input reaches the control itself, whose own clicks
    ''' would raise Click; a disabled button raises none.
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        If Me.Enabled Then MyBase.OnClick(e)
    End Sub

#End Region


    ''' <summary>
    ''' Creates its own Graphics from the control and disposes it once the overload returns.
    ''' </summary>
    Public Overloads Sub Render()
        Dim Gfx As Graphics = Me.CreateGraphics
        Render(Gfx)
        Gfx.Dispose()
    End Sub

    ''' <summary>
    ''' The flag is set for the whole pass, so the Render* steps run once even if something during
    ''' them calls Render again.
    ''' </summary>
    Public Overloads Sub Render(ByRef Gfx As Graphics)
        If Not bUpdating Then
            bUpdating = True
            Me.RenderBackground()
            If Me.Image IsNot Nothing Then Me.RenderImage()
            ' Text is drawn only when shown and neither Nothing nor empty.
            If Me.TextShow AndAlso Not String.IsNullOrEmpty(Me.TextString) Then Me.RenderText()
            bUpdating = False
        End If
    End Sub


    Private Sub RenderBackground()
        ' All background drawing is done by the panel's own Render.
        Me.uxGradPanel.Render()
    End Sub

    Private Sub RenderText()
        If Me.TextShow = False Then Exit Sub
        If Me.TextString.Equals(String.Empty) Then Exit Sub
    End Sub

    Private Sub RenderImage()
        If Me.Image Is Nothing Then Exit Sub
    End Sub

    ''' <summary>
    ''' Passes the paint Graphics to Render, so painting is held back by the same bUpdating guard.
    ''' </summary>
    Private Sub Me_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Me.Render(e.Graphics)
    End Sub

End Class
