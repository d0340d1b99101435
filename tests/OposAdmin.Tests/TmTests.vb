Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Windows.Forms.Design
Imports OposAdmin

Public Class TmTests
    ''' <summary>
    ''' Win32 mouse message numbers, which Send passes straight to a control's WndProc.
    ''' </summary>
    Private Const WM_LBUTTONDOWN As Integer = &H201
    Private Const WM_LBUTTONUP As Integer = &H202
    Private Const WM_RBUTTONDOWN As Integer = &H204
    Private Const WM_RBUTTONUP As Integer = &H205

    <Fact>
    Public Sub GradientButtonPressInvertsTheStopsAndReleaseRestoresThemAndClicks()
        FreshRegistry()
        Using f As New Form, b As New TmGradientButton
            b.GradientTopColor = Color.White
            b.GradientMiddleColor = Color.DarkGray
            b.GradientBottomColor = Color.LightGray
            Dim clicks As Integer = 0
            AddHandler b.Click, Sub() clicks += 1
            f.Controls.Add(b)
            f.Show()
            Pump(100)
            b.TextShow = True ' with no text set: nothing to draw
            b.Render()
            ' Pressing reverses the order of the three stops and turns on grayscale; releasing
            ' restores both and raises a single Click.
            Send(b.uxGradPanel, WM_LBUTTONDOWN)
            Assert.Equal({Color.LightGray, Color.DarkGray, Color.White}, StopsOf(b.uxGradPanel))
            Assert.True(b.uxGradPanel.Grayscale)
            Send(b.uxGradPanel, WM_LBUTTONUP)
            Assert.Equal({Color.White, Color.DarkGray, Color.LightGray}, StopsOf(b.uxGradPanel))
            Assert.False(b.uxGradPanel.Grayscale)
            Assert.Equal(1, clicks)
            ' A right-button release, or a left one off the button, raises no Click.
            Send(b.uxGradPanel, WM_RBUTTONDOWN)
            Send(b.uxGradPanel, WM_RBUTTONUP)
            Send(b.uxGradPanel, WM_LBUTTONDOWN)
            ' The release lands 20 pixels past the right edge, outside the button, so the press
            ' ends without a Click.
            Send(b.uxGradPanel, WM_LBUTTONUP, b.Width + 20)
            Assert.Equal(1, clicks)
            ' A symmetric gradient moves its middle colour to the edges instead.
            b.GradientBottomColor = Color.White
            Send(b.uxGradPanel, WM_LBUTTONDOWN)
            ' When the top and bottom stops match, reversing them would change nothing, so the
            ' press shows the middle colour at both ends and the edge colour in the middle.
            Assert.Equal({Color.DarkGray, Color.White, Color.DarkGray}, StopsOf(b.uxGradPanel))
        End Using
    End Sub

    <Fact>
    Public Sub GradientButtonHighlightsOnEnterAndRestoresOnLeaveAfterADoubleEnter()
        FreshRegistry()
        Using f As New Form, b As New TmGradientButton
            b.TextForeColor = Color.Black
            b.BoarderColor = Color.Gray
            b.HighlightColor = Color.Blue
            f.Controls.Add(b)
            f.Show()
            Pump(100)
            ' Mono raises the enter on the panel (passed on to the button) and on the button itself.
            Raise(b.uxGradPanel, "OnMouseEnter")
            Raise(b, "OnMouseEnter")
            ' The panel and the button each raise an enter, so two enters arrive for one leave;
            ' the single leave must still bring back the original colours, not the highlight.
            Assert.Equal(Color.Blue, b.uxGradPanel.TextForeColor)
            Assert.Equal(Color.Blue, b.uxGradPanel.BorderColor)
            Raise(b.uxGradPanel, "OnMouseLeave")
            Assert.Equal(Color.Black, b.uxGradPanel.TextForeColor)
            Assert.Equal(Color.Gray, b.uxGradPanel.BorderColor)
        End Using
    End Sub

    <Fact>
    Public Sub DisabledGradientButtonLooksDisabledAndRaisesNoClickUntilEnabled()
        FreshRegistry()
        Using f As New Form, b As New TmGradientButton
            b.GradientTopColor = Color.White
            b.GradientMiddleColor = Color.DarkGray
            b.GradientBottomColor = Color.LightGray
            b.TextForeColor = Color.Navy
            Dim clicks As Integer = 0
            AddHandler b.Click, Sub() clicks += 1
            f.Controls.Add(b)
            f.Show()
            Pump(100)
            b.Enabled = False
            Assert.False(b.uxGradPanel.Enabled)
            ' ToArgb compares colour values only, because Color equality also compares the name
            ' and known-colour state.
            Assert.Equal(Color.Navy.ToArgb(), b.uxGradPanel.TextForeColor.ToArgb())
            Assert.True(b.uxGradPanel.Grayscale)
            Assert.Equal(50, b.uxGradPanel.ImageAlpha)
            ' A disabled panel passes no input on; the clicks reach the button itself.
            Send(b, WM_LBUTTONDOWN)
            Send(b, WM_LBUTTONUP)
            Assert.Equal(0, clicks)
            ' The first stop is still White, so the disabled button showed no pressed, reversed
            ' gradient.
            Assert.Equal(Color.White, b.uxGradPanel.Colors(0).Color)
            b.Enabled = True
            Assert.False(b.uxGradPanel.Grayscale)
            Send(b.uxGradPanel, WM_LBUTTONDOWN)
            Send(b.uxGradPanel, WM_LBUTTONUP)
            Assert.Equal(1, clicks)
        End Using
    End Sub

    <Fact>
    Public Sub TransButtonRaisesClickFromItsInnerButtonAndShowsThePressedColours()
        FreshRegistry()
        Using f As New Form, b As New TmTransButton
            Dim clicks As Integer = 0
            AddHandler b.Click, Sub() clicks += 1
            f.Controls.Add(b)
            f.Show()
            Pump(100)
            ' The press and release go to the inner button, and the outer control must raise its
            ' own Click from them.
            Send(b.uxBaseButton, WM_LBUTTONDOWN)
            Assert.Equal(Color.White, b.BorderColor)
            Assert.Equal(Color.LightGray, b.Colors(1).Color)
            Send(b.uxBaseButton, WM_LBUTTONUP)
            Assert.Equal(SystemColors.ActiveBorder, b.BorderColor)
            Assert.Equal(1, clicks)
        End Using
    End Sub

    <Fact>
    Public Sub GradientPanelPaintsItsStopsFromTopToBottom()
        FreshRegistry()
        Using p As New TmGradientPanel With {.Size = New Size(40, 100)}
            For Each c As Color In {Color.Red, Color.Lime, Color.Blue}
                ' Each stop's Parent is set to the panel that holds it.
                p.Colors.Add(New TmColorWithAlpha With {.Color = c, .Parent = p})
            Next
            Using bmp As New Bitmap(40, 100)
                p.DrawToBitmap(bmp, New Rectangle(0, 0, 40, 100))
                ' The pixels are sampled near the top, middle and bottom, and loose thresholds
                ' allow for the blend between stops.
                Dim top As Color = bmp.GetPixel(20, 1), middle As Color = bmp.GetPixel(20, 50), bottom As Color = bmp.GetPixel(20, 98)
                Assert.True(top.R > 200 AndAlso top.G < 30 AndAlso top.B < 30, top.ToString())
                Assert.True(middle.G > 200 AndAlso middle.R < 30 AndAlso middle.B < 30, middle.ToString())
                Assert.True(bottom.B > 200 AndAlso bottom.R < 30 AndAlso bottom.G < 30, bottom.ToString())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PropertyEditorsKeepTheNewValueOnOkAndTheOldOnCancel()
        FreshRegistry()
        Using b As New TmGradientButton
            b.ToolTipText = "old"
            Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(b)("ToolTipText")
            Dim editor As UITypeEditor = CType(pd.GetEditor(GetType(UITypeEditor)), UITypeEditor)
            Dim ctx As New EditorContext With {.Instance = b, .PropertyDescriptor = pd}
            ' A modal style means EditValue blocks in ShowDialog, which is why OnDialog answers
            ' the dialog from a timer.
            Assert.Equal(UITypeEditorEditStyle.Modal, editor.GetEditStyle(ctx))
            Dim value As Object = Nothing
            OnDialog(Of TmPropertyTextForm)(Sub(tf)
                                                tf.txtInput.Text = "new"
                                                tf._bntCancel.PerformClick()
                                            End Sub, Sub() value = editor.EditValue(ctx, ctx, b.ToolTipText))
            ' Cancel makes EditValue return the value it was given, even though the text box was
            ' changed to "new".
            Assert.Equal("old", value)
            OnDialog(Of TmPropertyTextForm)(Sub(tf)
                                                tf.txtInput.Text = "new"
                                                tf._bntOK.PerformClick()
                                            End Sub, Sub() value = editor.EditValue(ctx, ctx, b.ToolTipText))
            ' EditValue only returns the value; it is written to the button through the
            ' descriptor.
            pd.SetValue(b, value)
            Assert.Equal("new", b.ToolTipText)
        End Using

        ' The grid form edits an object value; a cancel leaves it as it was.
        Dim h As New Holder
        Dim formEditor As New TmPropertyFormEditor
        Dim hctx As New EditorContext With {.Instance = h, .PropertyDescriptor = TypeDescriptor.GetProperties(h)("Value")}
        ' One run per button: after Cancel the returned Setting keeps Number 1, and after OK it
        ' carries 5.
        For Each cancel As Boolean In {True, False}
            Dim edited As Object = Nothing
            OnDialog(Of TmPropertyGridForm)(Sub(gf)
                                                CType(gf.PropertyGrid.SelectedObject, Setting).Number = 5
                                                If cancel Then gf._bntCancel.PerformClick() Else gf._bntOK.PerformClick()
                                            End Sub, Sub() edited = formEditor.EditValue(hctx, hctx, h.Value))
            Assert.Equal(If(cancel, 1, 5), CType(edited, Setting).Number)
            ' The held Setting stays at 1 in both runs, so the grid's edit never reaches the
            ' object passed in.
            Assert.Equal(1, h.Value.Number)
        Next
    End Sub

    ''' <summary>
    ''' Clone returns a shallow MemberwiseClone copy; with a single Integer property, that copy is
    ''' fully independent of the original.
    ''' </summary>
    Public Class Setting
        Implements ICloneable
        Public Property Number As Integer

        Public Function Clone() As Object Implements ICloneable.Clone
            Return MemberwiseClone()
        End Function
    End Class

    Public Class Holder
        Public Property Value As New Setting With {.Number = 1}
    End Class

    ''' <summary>
    ''' Reads the stop colours in order, from the top stop to the bottom one.
    ''' </summary>
    Private Shared Function StopsOf(ByVal p As TmGradientPanel) As Color()
        Return Enumerable.Range(0, p.Colors.Count).Select(Function(i) p.Colors(i).Color).ToArray()
    End Function

    ''' <summary>Passes a mouse-button message at the control's middle (or at x on that line) through its window procedure, as a click does.</summary>
    Private Shared Sub Send(ByVal c As Control, ByVal msg As Integer, Optional ByVal x As Integer = -1)
        ' lParam carries y in the high 16 bits and x in the low ones; for a 100 × 30 control this
        ' gives (15 << 16) Or 50 = 983090.
        Dim xy As Integer = (c.Height \ 2) << 16 Or If(x < 0, c.Width \ 2, x)
        ' wParam holds the button-down flag (1 for left, 2 for right) and is 0 on a release, when
        ' no button is held.
        Dim m As Message = Message.Create(c.Handle, msg, New IntPtr(If(msg = WM_LBUTTONDOWN, 1, If(msg = WM_RBUTTONDOWN, 2, 0))), New IntPtr(xy))
        ' WndProc is protected, so reflection calls it directly, skipping the message queue; Pump
        ' then lets any follow-up messages run.
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {m})
        Pump(20)
    End Sub

    Private Shared Sub Raise(ByVal c As Control, ByVal onEvent As String)
        ' The named On-method is protected and is called by reflection with empty event arguments,
        ' as if the event had occurred.
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>What a PropertyGrid gives an editor: the property's context and the dialog service.</summary>
    Private Class EditorContext
        Implements ITypeDescriptorContext, IWindowsFormsEditorService

        Public Property Instance As Object Implements ITypeDescriptorContext.Instance
        Public Property PropertyDescriptor As PropertyDescriptor Implements ITypeDescriptorContext.PropertyDescriptor

        Public ReadOnly Property Container As IContainer Implements ITypeDescriptorContext.Container
            Get
                ' There is no design-time container, so an editor that asks for one receives
                ' Nothing.
                Return Nothing
            End Get
        End Property

        Public Function GetService(ByVal serviceType As Type) As Object Implements IServiceProvider.GetService
            ' The context serves itself as the editor service and returns Nothing for any other
            ' service.
            If serviceType Is GetType(IWindowsFormsEditorService) Then Return Me
            Return Nothing
        End Function

        Public Function ShowDialog(ByVal dialog As Form) As DialogResult Implements IWindowsFormsEditorService.ShowDialog
            ' Shows the editor's dialog modally, so the call does not return until OnDialog's
            ' timer closes the dialog.
            Return dialog.ShowDialog()
        End Function

        ''' <summary>
        ''' Drop-down editing is not used by these tests, so both drop-down members do nothing.
        ''' </summary>
        Public Sub DropDownControl(ByVal control As Control) Implements IWindowsFormsEditorService.DropDownControl
        End Sub

        Public Sub CloseDropDown() Implements IWindowsFormsEditorService.CloseDropDown
        End Sub

        Public Function OnComponentChanging() As Boolean Implements ITypeDescriptorContext.OnComponentChanging
            ' Returning True allows the editor to go ahead with the change.
            Return True
        End Function

        Public Sub OnComponentChanged() Implements ITypeDescriptorContext.OnComponentChanged
        End Sub
    End Class
End Class
