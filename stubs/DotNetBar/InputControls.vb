' Stands in for the DevComponents DotNetBar input and progress controls (TextBoxX, ComboBoxEx,
' CheckBoxX, RichTextBoxEx, ProgressBarX, CircularProgress), built on Windows Forms.
Namespace DevComponents.DotNetBar.Controls

    ' A text box with up to two buttons of its own at its right end (raising ButtonCustomClick and
    ' ButtonCustom2Click) and a grey watermark text shown while it is empty and not focused.
    Public Class TextBoxX
        Inherits TextBox

        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler

        Private ReadOnly _watermark As New Label With {.Dock = DockStyle.Fill, .ForeColor = SystemColors.GrayText, .Visible = False}
        Private ReadOnly _button1 As New ButtonX With {.Dock = DockStyle.Right, .Width = 22, .Visible = False, .TabStop = False, .Cursor = Cursors.Default}
        Private ReadOnly _button2 As New ButtonX With {.Dock = DockStyle.Right, .Width = 22, .Visible = False, .TabStop = False, .Cursor = Cursors.Default}

        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New InputButtonSettings
        Public Property PreventEnterBeep As Boolean
        ''' <summary>
        ''' WatermarkBehavior is only stored. UpdateParts hides the watermark as soon as the box has
        ''' text or focus, whatever this holds, whereas the library uses this setting to choose when
        ''' the watermark goes.
        ''' </summary>
        Public Property WatermarkBehavior As eWatermarkBehavior

        Public Sub New()
            ' The watermark is added first so that it fills what the buttons leave.
            Controls.Add(_watermark)
            Controls.Add(_button2)
            Controls.Add(_button1)
            ButtonCustom.Changed = AddressOf UpdateParts
            ButtonCustom2.Changed = AddressOf UpdateParts
            AddHandler _button1.Click, Sub() RaiseEvent ButtonCustomClick(Me, EventArgs.Empty)
            AddHandler _button2.Click, Sub() RaiseEvent ButtonCustom2Click(Me, EventArgs.Empty)
            AddHandler _watermark.MouseDown, Sub() Focus()
        End Sub

        Public Property WatermarkText As String
            Get
                Return _watermark.Text
            End Get
            Set(value As String)
                _watermark.Text = value
                UpdateParts()
            End Set
        End Property

        Public Property WatermarkColor As Color
            Get
                Return _watermark.ForeColor
            End Get
            Set(value As Color)
                _watermark.ForeColor = value
            End Set
        End Property

        Private Sub UpdateParts()
            If _watermark Is Nothing Then Return ' called by the base constructor
            ' With no Text, the button shows "…", and ButtonCustom.Symbol is never drawn here,
            ' unlike the library, whose input buttons draw their symbol.
            _button1.Text = If(ButtonCustom.Text <> "", ButtonCustom.Text, "…")
            _button1.Width = Math.Max(22, TextRenderer.MeasureText(_button1.Text, Font).Width + 6)
            _button1.Visible = ButtonCustom.Visible
            _button2.Text = If(ButtonCustom2.Text <> "", ButtonCustom2.Text, "…")
            _button2.Width = Math.Max(22, TextRenderer.MeasureText(_button2.Text, Font).Width + 6)
            _button2.Visible = ButtonCustom2.Visible
            _watermark.Visible = WatermarkText <> "" AndAlso Text = "" AndAlso Not Focused
            _watermark.BackColor = BackColor
            _watermark.Font = Font
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            UpdateParts()
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            UpdateParts()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            UpdateParts()
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            UpdateParts()
        End Sub

        ' Enter does not beep when PreventEnterBeep is set.
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If PreventEnterBeep AndAlso e.KeyChar = ChrW(13) AndAlso Not Multiline Then e.Handled = True
        End Sub
    End Class

    ' A combo box that draws its own items (the forms make it owner-drawn): the item text, the
    ' DropDownColumns side by side in the list, and WatermarkText while nothing is chosen.
    Public Class ComboBoxEx
        Inherits ComboBox

        ''' <summary>
        ''' Style is only stored, and OnDrawItem never reads it, whereas the library draws the box
        ''' in the chosen style.
        ''' </summary>
        Public Property Style As eDotNetBarStyle
        Public Property WatermarkText As String = ""
        Public Property DropDownColumns As String = ""
        ''' <summary>
        ''' DropDownColumnsHeaders is only stored, and OnDrawItem draws no header row, unlike the
        ''' library, which can show column headers above the drop-down list.
        ''' </summary>
        Public Property DropDownColumnsHeaders As String = ""

        ' Mono's combo box takes the text of an item that code picks (by Text or SelectedIndex)
        ' without raising TextChanged; the control raises it, before SelectedIndexChanged.
        Private _raisedText As String = ""
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            _raisedText = Text
            MyBase.OnTextChanged(e)
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Text <> _raisedText Then OnTextChanged(EventArgs.Empty)
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            Dim selected As Boolean = (e.State And DrawItemState.Selected) <> 0
            Dim fore As Color = If(selected, SystemColors.HighlightText, If(Enabled, ForeColor, SystemColors.GrayText))
            Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
            If e.Index < 0 OrElse e.Index >= Items.Count Then
                TextRenderer.DrawText(e.Graphics, WatermarkText, Font, e.Bounds, SystemColors.GrayText, flags)
            ElseIf DropDownColumns <> "" AndAlso (e.State And DrawItemState.ComboBoxEdit) = 0 Then
                Dim columns As String() = DropDownColumns.Split(","c)
                Dim w As Integer = e.Bounds.Width \ columns.Length
                For i As Integer = 0 To columns.Length - 1
                    Dim value As Object = FilterItemOnProperty(Items(e.Index), columns(i).Trim())
                    TextRenderer.DrawText(e.Graphics, Convert.ToString(value), Font,
                                          New Rectangle(e.Bounds.X + i * w, e.Bounds.Y, w, e.Bounds.Height), fore, flags)
                Next
            Else
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, fore, flags)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class CheckBoxX
        Inherits CheckBox

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

    Public Class RichTextBoxEx
        Inherits RichTextBox

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property Border As New ElementStyle
        Public Property PreventEnterBeep As Boolean

        ' Nothing clears the box. Mono reads the \par that closes a document as a line break of
        ' its own; the rich edit control takes it for the final paragraph mark, which is no text.
        Public Shadows Property Rtf As String
            Get
                Return MyBase.Rtf
            End Get
            Set(value As String)
                If value Is Nothing Then
                    Clear()
                Else
                    MyBase.Rtf = value
                    If Text.EndsWith(vbLf) Then [Select](TextLength - 1, 1) : SelectedText = ""
                End If
            End Set
        End Property
    End Class

    ' A bar filled to Value percent, with Text written over it when TextVisible.
    Public Class ProgressBarX
        Inherits Control

        Private _value As Integer

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TextVisible As Boolean

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                ' Out-of-range values are clamped rather than rejected, and this stub has no
                ' Minimum or Maximum, so Value is always a percentage; the library's ProgressBarX
                ' has Minimum and Maximum properties. For example, setting 150 stores 100 and
                ' setting -5 stores 0.
                _value = Math.Max(0, Math.Min(100, value))
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.Clear(SystemColors.Window)
            e.Graphics.FillRectangle(Brushes.LimeGreen, 0, 0, (Width - 1) * _value \ 100, Height - 1)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            If TextVisible Then TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ' A turning arc drawn in ProgressColor while IsRunning.
    Public Class CircularProgress
        Inherits Control

        Private ReadOnly _timer As New Timer With {.Interval = 80}
        Private _angle As Integer

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ProgressColor As Color = Color.DarkSlateGray
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            AddHandler _timer.Tick, Sub()
                                        _angle = (_angle + 30) Mod 360
                                        Invalidate()
                                    End Sub
        End Sub

        Public Property IsRunning As Boolean
            Get
                Return _timer.Enabled
            End Get
            Set(value As Boolean)
                _timer.Enabled = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not IsRunning Then Return
            Dim size As Integer = Math.Min(Width, Height) - 8
            If size <= 0 Then Return
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using p As New Pen(ProgressColor, Math.Max(2, size \ 8))
                e.Graphics.DrawArc(p, (Width - size) \ 2, (Height - size) \ 2, size, size, _angle, 270)
            End Using
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
