''' <summary>
''' A user control that shows a link label over a three-stop gradient panel and exposes its text,
''' colors and tooltip as designer properties in the ".TmLogo" category. Mouse enter and mouse up
''' call RenderPosColors, which only turns on a red panel border. Mouse leave and mouse down call
''' RenderNegColors, which reapplies the stored colors and removes the border. Left-button presses
''' and releases, and all enters and leaves, on the label are forwarded to the control's own
''' handlers, so the label and the rest of the control share one look.
''' </summary>
Public Class TmLogoControl
    ''' <summary>
    ''' Backing values for the color properties; RenderNegColors copies them onto the panel stops
    ''' and the label.
    ''' </summary>
    Dim clrForeColorText As Color = Color.Red
    Dim clrBackColorBoarder As Color = Color.Silver
    Dim clrBackColorMiddle As Color = Color.White

    <System.ComponentModel.Category(".TmLogo")> _
    Public Property Company() As String
        Get
            Return uxLogoLink.Text
        End Get
        Set(ByVal Value As String)
            uxLogoLink.Text = Value
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category(".TmLogo")> _
    Public Property ForeColorText() As Color
        Get
            Return clrForeColorText
        End Get
        Set(ByVal Value As Color)
            clrForeColorText = Value
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category(".TmLogo")> _
    Public Property BackColorBoarder() As Color
        Get
            Return clrBackColorBoarder
        End Get
        Set(ByVal Value As Color)
            clrBackColorBoarder = Value
            ' Stops 0 and 2 are the outer edges and stop 1 is the middle, so the panel must hold
            ' at least three color stops.
            uxGradPanel.Colors(0).Color = clrBackColorBoarder
            uxGradPanel.Colors(2).Color = clrBackColorBoarder
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category(".TmLogo")> _
    Public Property BackColorMiddle() As Color
        Get
            Return clrBackColorMiddle
        End Get
        Set(ByVal Value As Color)
            clrBackColorMiddle = Value
            uxGradPanel.Colors(1).Color = clrBackColorMiddle
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category(".TmLogo")> _
    <System.ComponentModel.Editor(GetType(TmPropertyTextEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property ToolTipText() As String
        Get
            ' Reads only the control's own tooltip, which the setter keeps equal to the label's
            ' and panel's.
            Return uxToolTip.GetToolTip(Me)
        End Get
        Set(ByVal Value As String)
            ' Set on all three so the text shows wherever the pointer rests.
            uxToolTip.SetToolTip(Me, Value)
            uxToolTip.SetToolTip(uxLogoLink, Value)
            uxToolTip.SetToolTip(uxGradPanel, Value)
        End Set
    End Property

    ''' <summary>
    ''' Leaves the gradient colors and the label color as they are and only adds the red border.
    ''' </summary>
    Private Sub RenderPosColors()
        uxGradPanel.Border = True
        uxGradPanel.BorderColor = Color.Red

        uxGradPanel.Invalidate()
        uxLogoLink.Invalidate()
    End Sub

    Private Sub RenderNegColors()
        uxGradPanel.Colors(0).Color = BackColorBoarder
        uxGradPanel.Colors(1).Color = BackColorMiddle
        uxGradPanel.Colors(2).Color = BackColorBoarder
        ' ForeColorText reaches the label only here, so a new text color appears after the next
        ' leave or mouse down.
        uxLogoLink.ForeColor = ForeColorText
        uxGradPanel.Border = False

        uxGradPanel.Invalidate()
        uxLogoLink.Invalidate()
    End Sub

    Private Sub Me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        RenderNegColors()
    End Sub

    Private Sub Me_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        RenderPosColors()
    End Sub

    Private Sub Me_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        RenderPosColors()
    End Sub

    Private Sub Me_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        RenderNegColors()
    End Sub

    Private Sub Controls_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        uxLogoLink.MouseDown
        ' Other buttons are not forwarded and leave the look unchanged.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.OnMouseDown(e)
        End If
    End Sub

    Private Sub Controls_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        uxLogoLink.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.OnMouseUp(e)
            ' A left-button release over the label also raises the control's Click.
            If uxLogoLink.ClientRectangle.Contains(e.Location) Then Me.OnClick(e)
        End If
    End Sub

    ''' <summary>
    ''' Forwarding the label's enter raises the control's MouseEnter, so the border is shown while
    ''' the pointer is over the label.
    ''' </summary>
    Private Sub Controls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        uxLogoLink.MouseEnter
        Me.OnMouseEnter(e)
    End Sub

    ''' <summary>
    ''' Forwarding the label's leave raises the control's MouseLeave, which runs RenderNegColors.
    ''' </summary>
    Private Sub Controls_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        uxLogoLink.MouseLeave
        Me.OnMouseLeave(e)
    End Sub
End Class
