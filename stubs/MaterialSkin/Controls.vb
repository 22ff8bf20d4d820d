' Stand-in for the MaterialSkin library's controls (not served by any registry here): each is a
' plain Windows Forms control or form doing its real work, with only the members the program uses.
Imports System.ComponentModel

Namespace MaterialSkin.Controls

    Public Class MaterialForm
        Inherits Form

        Public Enum FormStyles
            ActionBar_None
            ActionBar_48
        End Enum

        Private _style As FormStyles = FormStyles.ActionBar_None

        Public Sub New()
            MaterialSkinManager.Instance.AddForm(Me)
            DoubleBuffered = True
        End Sub

        <Browsable(False)>
        Public ReadOnly Property SkinManager As MaterialSkinManager
            Get
                Return MaterialSkinManager.Instance
            End Get
        End Property

        ' The title bar painted at the top of the client area: 24 px, or 48 with an action bar.
        Public Property FormStyle As FormStyles
            Get
                Return _style
            End Get
            Set(value As FormStyles)
                _style = value
                Invalidate()
            End Set
        End Property

        ' The forms are laid out for their host's fonts, which Mono's fonts don't measure like, so the
        ' designed sizes are kept: a form's AutoScaleMode is taken and not applied.
        Public Shadows Property AutoScaleMode As AutoScaleMode

        ''' <summary>
        ''' Sizable is only stored in this stub, and resizing follows the Form's own border style.
        ''' MaterialSkin's MaterialForm is borderless and lets the user resize it only when Sizable
        ''' is set.
        ''' </summary>
        Public Property Sizable As Boolean = True
        ''' <summary>
        ''' The drawer properties are only stored here and nothing is drawn from them, unlike
        ''' MaterialSkin, whose MaterialForm builds a navigation drawer from the tabs of
        ''' DrawerTabControl.
        ''' </summary>
        Public Property DrawerTabControl As MaterialTabControl
        Public Property DrawerAutoHide As Boolean
        Public Property DrawerHighlightWithAccent As Boolean
        Public Property DrawerIndicatorWidth As Integer
        Public Property DrawerIsOpen As Boolean
        Public Property DrawerShowIconsWhenHidden As Boolean
        Public Property DrawerWidth As Integer

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim scheme = SkinManager.ColorScheme
            Dim height = If(_style = FormStyles.ActionBar_48, 48, 24)
            Using back As New SolidBrush(scheme.PrimaryColor), fore As New SolidBrush(scheme.TextColor)
                e.Graphics.FillRectangle(back, 0, 0, ClientSize.Width, height)
                e.Graphics.DrawString(Text, Font, fore, New RectangleF(12, 0, ClientSize.Width - 12, height),
                                      New StringFormat With {.LineAlignment = StringAlignment.Center})
            End Using
        End Sub
    End Class

    Public Class MaterialLabel
        Inherits Label

        Private _fontType As MaterialSkinManager.fontType = MaterialSkinManager.fontType.Subtitle1

        ''' <summary>
        ''' Depth and MouseState, here and on the other controls, are plain stored values that the
        ''' painting never reads. MaterialSkin's controls use MouseState to paint hover and press
        ''' effects.
        ''' </summary>
        Public Property Depth As Integer
        Public Property MouseState As MouseState
        Public Property HighEmphasis As Boolean
        Public Property UseAccent As Boolean

        Public Property FontType As MaterialSkinManager.fontType
            Get
                Return _fontType
            End Get
            Set(value As MaterialSkinManager.fontType)
                _fontType = value
                Font = MaterialSkinManager.FontFor(value)
            End Set
        End Property
    End Class

    Public Class MaterialButton
        Inherits Button

        Public Enum CharacterCasingEnum
            Normal
        End Enum

        Public Enum MaterialButtonDensity
            [Default]
        End Enum

        Public Enum MaterialButtonType
            Contained
        End Enum

        Private _icon As Image

        Public Property CharacterCasing As CharacterCasingEnum
        Public Property Density As MaterialButtonDensity
        Public Property Depth As Integer
        Public Property HighEmphasis As Boolean
        Public Property MouseState As MouseState
        Public Property NoAccentTextColor As Color
        Public Property Type As MaterialButtonType
        Public Property UseAccentColor As Boolean

        ' The icon shows beside the text.
        Public Property Icon As Image
            Get
                Return _icon
            End Get
            Set(value As Image)
                _icon = value
                Image = value
                ImageAlign = ContentAlignment.MiddleLeft
                TextImageRelation = TextImageRelation.ImageBeforeText
            End Set
        End Property
    End Class

    Public Class MaterialCheckbox
        Inherits CheckBox

        Public Property Depth As Integer
        Public Property MouseState As MouseState
        Public Property MouseLocation As Point
        ''' <summary>
        ''' Ripple is only stored, and no click animation is drawn, unlike MaterialSkin's checkbox.
        ''' </summary>
        Public Property Ripple As Boolean

        ' A read-only box ignores clicks.
        Public Property [ReadOnly] As Boolean

        Protected Overrides Sub OnClick(e As EventArgs)
            If Not [ReadOnly] Then MyBase.OnClick(e)
        End Sub
    End Class

    Public Class MaterialSwitch
        Inherits MaterialCheckbox
    End Class

    Public Class MaterialComboBox
        Inherits ComboBox

        Private _startIndex As Integer = -1

        Public Property AutoResize As Boolean
        Public Property Depth As Integer
        Public Property Hint As String = ""
        Public Property MouseState As MouseState
        Public Property UseAccent As Boolean
        Public Property UseTallSize As Boolean

        ' Selects that item when the list holds it.
        Public Property StartIndex As Integer
            Get
                Return _startIndex
            End Get
            Set(value As Integer)
                _startIndex = value
                If value >= 0 AndAlso value < Items.Count Then SelectedIndex = value
            End Set
        End Property

        ' The designer sets owner drawing: draw each item's text.
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds,
                                      If((e.State And DrawItemState.Selected) <> 0, SystemColors.HighlightText, Color.Black),
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
            MyBase.OnDrawItem(e)
        End Sub

        ' Every item is one line of ItemHeight (from the font, or as the designer sets it): Mono's drop-down
        ' list sizes and scrolls itself by ItemHeight, so measured rows of another height would be cut off.
        Protected Overrides Sub OnMeasureItem(e As MeasureItemEventArgs)
            e.ItemHeight = ItemHeight
            MyBase.OnMeasureItem(e)
        End Sub
    End Class

    Public Class MaterialTextBox2
        Inherits TextBox

        Private ReadOnly hintLabel As New Label With {.ForeColor = Color.Gray, .AutoSize = True, .Location = New Point(1, 1)}

        Public Sub New()
            Controls.Add(hintLabel)
            AddHandler hintLabel.Click, Sub() Focus()
        End Sub

        Public Property AnimateReadOnly As Boolean
        Public Property Depth As Integer
        Public Property LeadingIcon As Image
        Public Property TrailingIcon As Image
        Public Property LeaveOnEnterKey As Boolean
        Public Property MouseState As MouseState
        Public Property PrefixSuffixText As String
        Public Property UseTallSize As Boolean

        ' Shown in the box while it is empty.
        Public Property Hint As String
            Get
                Return hintLabel.Text
            End Get
            Set(value As String)
                hintLabel.Text = value
                hintLabel.Visible = Text = "" AndAlso value <> ""
            End Set
        End Property

        Public Property isFocused As Boolean
            Get
                Return Focused
            End Get
            Set(value As Boolean)
                If value Then Focus()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            hintLabel.Visible = Text = "" AndAlso hintLabel.Text <> ""
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    ' A RichTextBox: under Mono a TextBox moves its caret to the start when it
    ' first gets the focus, so text added at the caret after a Focus() would land at the top.
    Public Class MaterialMultiLineTextBox
        Inherits RichTextBox

        Public Sub New()
            Multiline = True
            ScrollBars = RichTextBoxScrollBars.Vertical
        End Sub

        Public Property Depth As Integer
        Public Property MouseState As MouseState
    End Class

    Public Class MaterialCard
        Inherits Panel

        Public Property Depth As Integer
        Public Property MouseState As MouseState

        ''' <summary>
        ''' The card is drawn as a flat one-pixel border, without the rounded shadowed surface
        ''' MaterialSkin paints.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Color.Gainsboro, ButtonBorderStyle.Solid)
        End Sub
    End Class

    Public Class MaterialDivider
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property Depth As Integer
        Public Property MouseState As MouseState
    End Class

    ' A horizontal slider whose Value runs 0 to 100; pressing or dragging sets it before MouseMove
    ' and MouseUp are raised.
    Public Class MaterialSlider
        Inherits Control

        Private _value As Integer

        Public Sub New()
            DoubleBuffered = True
            Height = 40
        End Sub

        Public Property Depth As Integer
        Public Property MouseState As MouseState
        Public Property ShowValue As Boolean = True

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                _value = Math.Max(0, Math.Min(100, v))
                Invalidate()
            End Set
        End Property

        Private Sub Track(x As Integer)
            Value = CInt(Math.Round((x - 8) * 100 / Math.Max(1, Width - 16)))
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then Track(e.X)
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then Track(e.X)
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then Track(e.X)
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim accent = MaterialSkinManager.Instance.ColorScheme.PrimaryColor
            Dim y = Height \ 2
            Dim x = 8 + CInt((Width - 16) * _value / 100)
            Using p As New Pen(Color.Silver, 2), a As New SolidBrush(accent)
                e.Graphics.DrawLine(p, 8, y, Width - 8, y)
                e.Graphics.FillRectangle(a, 8, y - 1, x - 8, 3)
                e.Graphics.FillEllipse(a, x - 7, y - 7, 14, 14)
                If ShowValue Then e.Graphics.DrawString(CStr(_value), Font, Brushes.Black, x - 8, 0)
            End Using
        End Sub
    End Class

    ' Shows its pages' tabs, so every page can be reached.
    Public Class MaterialTabControl
        Inherits TabControl

        Public Property Depth As Integer
        Public Property MouseState As MouseState
    End Class

    ' A modal message box: the title, the text and its buttons; OK or Cancel as the user chooses.
    Public Class MaterialDialog
        Inherits MaterialForm

        Public Sub New(owner As Form, title As String, text As String, okText As String, showCancel As Boolean, cancelText As String)
            Me.Text = title
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            ShowInTaskbar = False
            Font = If(owner IsNot Nothing, owner.Font, Font)
            Dim body As New Label With {.Text = text, .Location = New Point(16, 40)}
            Controls.Add(body)
            ' Sized for the text wrapped within 380 px: Mono's AutoSize doesn't wrap a line without blanks.
            body.Size = body.GetPreferredSize(New Size(380, 0))
            Dim ok As New Button With {.Text = okText, .DialogResult = DialogResult.OK, .AutoSize = True}
            Controls.Add(ok)
            AcceptButton = ok
            Dim buttons As New List(Of Button) From {ok}
            If showCancel Then
                Dim cancel As New Button With {.Text = cancelText, .DialogResult = DialogResult.Cancel, .AutoSize = True}
                Controls.Add(cancel)
                Me.CancelButton = cancel
                buttons.Add(cancel)
            End If
            Dim width = Math.Max(300, body.Width + 32)
            Dim top = body.Bottom + 20
            Dim right = width - 16
            For Each b In buttons
                b.Location = New Point(right - b.PreferredSize.Width, top)
                right = b.Left - 8
            Next
            ClientSize = New Size(Math.Max(width, width - right + 16), top + ok.PreferredSize.Height + 16)
        End Sub
    End Class

    ' Shows the text on the form and takes it away after the given time.
    Public Class MaterialSnackBar
        Inherits Label

        Private ReadOnly duration As Integer

        Public Sub New(text As String, duration As Integer)
            Me.Text = text
            Me.duration = duration
            AutoSize = True
            Padding = New Padding(12, 8, 12, 8)
            BackColor = Color.FromArgb(50, 50, 50)
            ForeColor = Color.White
        End Sub

        Public Overloads Sub Show(owner As Form)
            If owner.InvokeRequired Then
                owner.BeginInvoke(New Action(Of Form)(AddressOf Show), owner)
                Return
            End If
            owner.Controls.Add(Me)
            Location = New Point(Math.Max(0, (owner.ClientSize.Width - PreferredSize.Width) \ 2), owner.ClientSize.Height - PreferredSize.Height - 16)
            BringToFront()
            Dim timer As New Timer With {.Interval = Math.Max(1, duration)}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       owner.Controls.Remove(Me)
                                       Dispose()
                                   End Sub
            timer.Start()
        End Sub
    End Class
End Namespace
