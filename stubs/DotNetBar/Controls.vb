' Stands in for the DevComponents DotNetBar form, message box, label, button and panel
' (OfficeForm, MessageBoxEx, LabelX, ButtonX, PanelEx), built on their Windows Forms counterparts.
Namespace DevComponents.DotNetBar

    Public Class OfficeForm
        Inherits Form

        ''' <summary>
        ''' Stored only: the form draws as a plain Windows Forms form whatever its value, whereas
        ''' the DotNetBar form extends the glass effect over the form when this is set.
        ''' </summary>
        Public Property EnableGlass As Boolean = True

        ' Mono leaves the other windows disabled when a modal form is disposed while it shows;
        ' closing it first ends its modal loop as Windows does.
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso Modal AndAlso Visible Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class MessageBoxEx
        Private Sub New()
        End Sub

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon,
                                    Optional defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
            Dim Typing As New NoTyping
            ' Mono leaves no control focused when the box closes, and without a window manager no
            ' window is activated again: the control that had the focus gets it back, as on Windows.
            Dim Focused As Control = Application.OpenForms.Cast(Of Control).FirstOrDefault(Function(f) f.ContainsFocus)
            While Focused IsNot Nothing AndAlso Not Focused.Focused
                Focused = Focused.Controls.Cast(Of Control).FirstOrDefault(Function(c) c.ContainsFocus)
            End While
            Application.AddMessageFilter(Typing)
            Try
                Return MessageBox.Show(Form.ActiveForm, text, caption, buttons, icon, defaultButton)
            Finally
                Application.RemoveMessageFilter(Typing)
                If Focused IsNot Nothing AndAlso Not Focused.IsDisposed Then Focused.Focus()
            End Try
        End Function

        ' Mono's message box throws on some typed letters ("i") and ends the program; a typed
        ' character means nothing to a message box, so none reaches it while it shows.
        Private Class NoTyping
            Implements IMessageFilter
            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                Return m.Msg = &H102 AndAlso m.WParam.ToInt64() >= 32
            End Function
        End Class
    End Class

    Public Class LabelX
        Inherits Label

        Private _hAlign As StringAlignment = StringAlignment.Near
        Private _vAlign As StringAlignment = StringAlignment.Center

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' Symbol, SymbolSize and WordWrap are stored only and change nothing drawn. LabelX draws
        ''' the symbol and keeps its text on one line unless WordWrap is set.
        ''' </summary>
        Public Property Symbol As String = ""
        Public Property SymbolSize As Single
        Public Property WordWrap As Boolean

        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
        End Sub

        Public Property TextAlignment As StringAlignment
            Get
                Return _hAlign
            End Get
            Set(value As StringAlignment)
                _hAlign = value
                Align()
            End Set
        End Property

        Public Property TextLineAlignment As StringAlignment
            Get
                Return _vAlign
            End Get
            Set(value As StringAlignment)
                _vAlign = value
                Align()
            End Set
        End Property

        Public Property FontBold As Boolean
            Get
                Return Font.Bold
            End Get
            Set(value As Boolean)
                Font = New Font(Font, If(value, Font.Style Or FontStyle.Bold, Font.Style And Not FontStyle.Bold))
            End Set
        End Property

        ' ContentAlignment holds one bit per cell of a 3x3 grid, four bits a row.
        Private Sub Align()
            TextAlign = CType(1 << (CInt(_vAlign) * 4 + CInt(_hAlign)), ContentAlignment)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            BackgroundStyle.PaintBorders(e.Graphics, ClientRectangle)
        End Sub
    End Class

    ' A button; with SubItems it has a drop-down arrow at its right end whose menu entries raise
    ' the items' Click. A click elsewhere on the button raises its own Click.
    Public Class ButtonX
        Inherits Button

        Private ReadOnly _menu As New ContextMenuStrip
        Private _menuClick As Boolean
        Private _pressed As Boolean
        Private _hot As Boolean

        Public ReadOnly Property SubItems As New SubItemsCollection
        Public Property SubItemsExpandWidth As Integer = 14
        ''' <summary>
        ''' ColorTable through SymbolColor are stored only. OnPaint below uses fixed orange hues and
        ''' system colours, whereas ButtonX draws with its colour table, style, shape and symbol.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Shape As RoundRectangleShapeDescriptor
        Public Property Symbol As String = ""
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public Property SymbolColor As Color

        Public Sub New()
            SubItems.Owner = Me
        End Sub

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _pressed = e.Button = MouseButtons.Left
            _menuClick = _pressed AndAlso SubItems.Count > 0 AndAlso e.X >= Width - SubItemsExpandWidth
            Invalidate()
            If _menuClick Then ShowSubItems()
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _pressed = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            _hot = True
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            _hot = False
            _pressed = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If _menuClick Then
                _menuClick = False
                Return
            End If
            MyBase.OnClick(e)
        End Sub

        Private Sub ShowSubItems()
            _menu.Items.Clear()
            For Each item As BaseItem In SubItems
                If Not item.Visible Then Continue For
                Dim entry As BaseItem = item
                If entry.BeginGroup AndAlso _menu.Items.Count > 0 Then _menu.Items.Add(New ToolStripSeparator)
                AddHandler _menu.Items.Add(entry.Text).Click, Sub() entry.PerformClick()
            Next
            _menu.Show(Me, New Point(0, Height))
        End Sub

        ' Drawn here rather than by the base button, whose padding cuts off two-line captions.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim back As Color = If(_pressed, Color.FromArgb(255, 200, 120), If(_hot, Color.FromArgb(255, 235, 180), SystemColors.Control))
            g.Clear(back)
            g.DrawRectangle(If(Focused, SystemPens.Highlight, SystemPens.ControlDark), 0, 0, Width - 1, Height - 1)
            Dim area As New Rectangle(2, 1, Width - 4, Height - 2)
            If SubItems.Count > 0 Then
                Dim x As Integer = Width - SubItemsExpandWidth
                Dim cx As Integer = x + SubItemsExpandWidth \ 2, cy As Integer = Height \ 2
                g.DrawLine(SystemPens.ControlDark, x, 4, x, Height - 5)
                Using b As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                    g.FillPolygon(b, {New Point(cx - 3, cy - 1), New Point(cx + 4, cy - 1), New Point(cx, cy + 3)})
                End Using
                area.Width = x - 3
            End If
            TextRenderer.DrawText(g, Text, Font, area, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _menu.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ' A panel that paints its Style: background, border and its own text.
    Public Class PanelEx
        Inherits Panel

        Public ReadOnly Property Style As New ItemStyle
        ''' <summary>
        ''' CanvasColor, ColorSchemeStyle and DisabledBackColor are stored only. OnPaintBackground
        ''' paints the Style colours even when the panel is disabled, whereas PanelEx uses
        ''' DisabledBackColor then.
        ''' </summary>
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Dim c1 As Color = Style.BackColor1.Value
            Dim c2 As Color = Style.BackColor2.Value
            If c1.IsEmpty OrElse c1.A = 0 OrElse ClientSize.Width = 0 OrElse ClientSize.Height = 0 Then
                MyBase.OnPaintBackground(e)
            ElseIf c2.IsEmpty Then
                Using b As New SolidBrush(c1)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            Else
                Using b As New Drawing2D.LinearGradientBrush(ClientRectangle, c1, c2, Style.GradientAngle)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Style.Border = eBorderType.SingleLine Then
                Using p As New Pen(If(Style.BorderColor.Value.IsEmpty, SystemColors.ControlDark, Style.BorderColor.Value))
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            If Text = "" Then Return
            Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak
            If Style.Alignment = StringAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
            If Style.Alignment = StringAlignment.Far Then flags = flags Or TextFormatFlags.Right
            Dim fore As Color = Style.ForeColor.Value
            TextRenderer.DrawText(e.Graphics, Text, If(Style.Font, Font), ClientRectangle,
                                  If(Enabled, If(fore.IsEmpty, ForeColor, fore), SystemColors.GrayText), flags)
        End Sub
    End Class

End Namespace
