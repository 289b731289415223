' Stands in for the DevComponents date input (DevComponents.Editors.DateTimeAdv.DateTimeInput):
' a box showing the date in the chosen format, typed into or picked from a drop-down calendar;
' its value may also be empty (Date.MinValue, shown blank, Text "").
Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Namespace DevComponents.Editors.DateTimeAdv

    ' Look-only settings of the drop-down calendar.
    Public Class MonthCalendarSettings
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New ElementStyle
        ''' <summary>
        ''' CalendarDimensions, DisplayMonth, ClearButtonVisible and TodayButtonVisible change
        ''' nothing. CalendarView always shows one month from the current value, offers today at its
        ''' foot and has no clear button. DotNetBar sizes the calendar by its dimensions and shows
        ''' each button only when its setting is on.
        ''' </summary>
        Public Property CalendarDimensions As Size
        Public Property DisplayMonth As Date
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
    End Class

    Public Class DateTimeInput
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event ValueChanged As EventHandler

        Private Const ArrowWidth As Integer = 17
        Private ReadOnly _box As New TextBox With {.BorderStyle = BorderStyle.None}
        Private ReadOnly _calendar As New CalendarView
        Private ReadOnly _popup As New ToolStripDropDown With {.Padding = Padding.Empty}
        Private _value As Date = Date.Today
        Private _empty As Boolean = True
        Private _format As eDateTimePickerFormat
        Private _customFormat As String = ""
        Private _minDate As Date = DateTimePicker.MinimumDateTime
        Private _maxDate As Date = DateTimePicker.MaximumDateTime
        Private _alignment As eHorizontalAlignment

        ''' <summary>
        ''' BackgroundStyle and Style are not read here; OnPaint always draws a dark single-line
        ''' border, whereas DotNetBar draws the border and background that BackgroundStyle
        ''' describes.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public ReadOnly Property MonthCalendar As New MonthCalendarSettings
        Public Property Style As eDotNetBarStyle
        Public Property AllowEmptyState As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            SetStyle(ControlStyles.Selectable, False) ' tabbing goes to the box inside
            BackColor = SystemColors.Window
            Controls.Add(_box)
            _popup.Items.Add(New ToolStripControlHost(_calendar) With {.Padding = Padding.Empty, .Margin = Padding.Empty})
            ButtonDropDown.Changed = Sub()
                                         PerformLayout()
                                         Invalidate()
                                     End Sub
            AddHandler _calendar.DateChosen, Sub(d As Date)
                                                  _popup.Close()
                                                  Value = d.Date + If(_empty, TimeSpan.Zero, _value.TimeOfDay)
                                                  _box.Focus()
                                              End Sub
            AddHandler _box.Leave, Sub() TakeTyped()
            AddHandler _box.KeyDown, AddressOf BoxKeyDown
            ShowValue()
        End Sub

        ' Date.MinValue empties the input where AllowEmptyState; other values are kept within
        ' MinDate and MaxDate.
        Public Property Value As Date
            Get
                Return If(_empty, Date.MinValue, _value)
            End Get
            Set(value As Date)
                Dim wasEmpty As Boolean = _empty
                Dim old As Date = _value
                _empty = (value = Date.MinValue AndAlso AllowEmptyState)
                If Not _empty Then _value = If(value < _minDate, _minDate, If(value > _maxDate, _maxDate, value))
                ShowValue()
                If _empty <> wasEmpty OrElse (Not _empty AndAlso _value <> old) Then OnValueChanged(EventArgs.Empty)
            End Set
        End Property

        Public Property MinDate As Date
            Get
                Return _minDate
            End Get
            Set(value As Date)
                _minDate = value
                If Not _empty AndAlso _value < value Then Me.Value = value
            End Set
        End Property

        Public Property MaxDate As Date
            Get
                Return _maxDate
            End Get
            Set(value As Date)
                _maxDate = value
                If Not _empty AndAlso _value > value Then Me.Value = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(_empty, "", _value.ToString(Pattern()))
            End Get
            Set(value As String)
                Me.Value = If(value = "", Date.MinValue, CDate(value))
            End Set
        End Property

        Public Property Format As eDateTimePickerFormat
            Get
                Return _format
            End Get
            Set(value As eDateTimePickerFormat)
                _format = value
                ShowValue()
            End Set
        End Property

        Public Property CustomFormat As String
            Get
                Return _customFormat
            End Get
            Set(value As String)
                _customFormat = value
                ShowValue()
            End Set
        End Property

        Public Property InputHorizontalAlignment As eHorizontalAlignment
            Get
                Return _alignment
            End Get
            Set(value As eHorizontalAlignment)
                _alignment = value
                _box.TextAlign = If(value = eHorizontalAlignment.Center, HorizontalAlignment.Center,
                                    If(value = eHorizontalAlignment.Right, HorizontalAlignment.Right, HorizontalAlignment.Left))
            End Set
        End Property

        Public Property IsPopupCalendarOpen As Boolean
            Get
                Return _popup.Visible
            End Get
            Set(value As Boolean)
                If value = _popup.Visible Then Return
                If value Then
                    _calendar.ShowMonth(If(_empty, Date.Today, _value))
                    _popup.Show(Me, New Point(0, Height))
                Else
                    _popup.Close()
                End If
            End Set
        End Property

        Protected Overridable Sub OnValueChanged(e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Private Function Pattern() As String
            Dim f As Globalization.DateTimeFormatInfo = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            Select Case _format
                Case eDateTimePickerFormat.Long : Return f.LongDatePattern
                Case eDateTimePickerFormat.Time : Return f.LongTimePattern
                Case eDateTimePickerFormat.Custom : Return If(_customFormat = "", f.ShortDatePattern, _customFormat)
                Case Else : Return f.ShortDatePattern
            End Select
        End Function

        Private Sub ShowValue()
            _box.Text = Text
        End Sub

        ' A typed date is taken when it can be read; an emptied box empties the value where allowed;
        ' anything else puts the value back.
        Private Sub TakeTyped()
            ' Input here is free text, read as a whole when the box is left or Enter is pressed,
            ' whereas DotNetBar edits the date one part at a time.
            Dim typed As String = _box.Text.Trim()
            Dim d As Date
            If typed = Text Then Return
            If typed = "" AndAlso AllowEmptyState Then
                Value = Date.MinValue
            ElseIf Date.TryParseExact(typed, Pattern(), Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, d) OrElse Date.TryParse(typed, d) Then
                Value = d
            End If
            ShowValue()
        End Sub

        Private Sub BoxKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyData = Keys.Enter Then TakeTyped()
            OnKeyDown(e)
        End Sub

        ' The drop-down's shortcut key opens the calendar.
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If ButtonDropDown.Shortcut <> eShortcut.None AndAlso keyData = CType(ButtonDropDown.Shortcut, Keys) Then
                IsPopupCalendarOpen = True
                Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            _box.Focus()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim right As Integer = If(ButtonDropDown.Visible, ArrowWidth, 0)
            _box.SetBounds(3, Math.Max(1, (Height - _box.Height) \ 2), Math.Max(1, Width - right - 5), _box.Height)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            _box.BackColor = If(Enabled, BackColor, SystemColors.Control)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not Enabled Then e.Graphics.Clear(SystemColors.Control)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            If Not ButtonDropDown.Visible Then Return
            Dim x As Integer = Width - ArrowWidth
            e.Graphics.FillRectangle(SystemBrushes.Control, x, 1, ArrowWidth - 1, Height - 2)
            e.Graphics.DrawLine(SystemPens.ControlDark, x, 1, x, Height - 2)
            Dim cx As Integer = x + ArrowWidth \ 2, cy As Integer = Height \ 2
            e.Graphics.FillPolygon(If(Enabled, SystemBrushes.ControlText, SystemBrushes.GrayText),
                                   {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left AndAlso ButtonDropDown.Visible AndAlso e.X >= Width - ArrowWidth Then
                IsPopupCalendarOpen = Not IsPopupCalendarOpen
            End If
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _popup.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ' The drop-down month: arrows to change month, a 6-week grid to click a day, and today's date
    ' at the bottom to click for today.
    Friend Class CalendarView
        Inherits Control

        Public Event DateChosen(d As Date)

        Private Const CellW As Integer = 28, CellH As Integer = 20
        Private _month As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Private _selected As Date = Date.Today

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            Size = New Size(CellW * 7, CellH * 9)
            BackColor = SystemColors.Window
        End Sub

        Friend Sub ShowMonth(d As Date)
            _selected = d.Date
            _month = New Date(d.Year, d.Month, 1)
            Invalidate()
        End Sub

        Private Function FirstCell() As Date
            Return _month.AddDays(-CInt(_month.DayOfWeek))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim center As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine
            Dim names As String() = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.AbbreviatedDayNames
            g.FillRectangle(SystemBrushes.ActiveCaption, 0, 0, Width, CellH)
            TextRenderer.DrawText(g, "◀", Font, New Rectangle(0, 0, CellW, CellH), SystemColors.ActiveCaptionText, center)
            TextRenderer.DrawText(g, _month.ToString("Y"), Font, New Rectangle(CellW, 0, Width - 2 * CellW, CellH), SystemColors.ActiveCaptionText, center)
            TextRenderer.DrawText(g, "▶", Font, New Rectangle(Width - CellW, 0, CellW, CellH), SystemColors.ActiveCaptionText, center)
            For c As Integer = 0 To 6
                TextRenderer.DrawText(g, names(c), Font, New Rectangle(c * CellW, CellH, CellW, CellH), SystemColors.GrayText, center)
            Next
            Dim day As Date = FirstCell()
            For i As Integer = 0 To 41
                Dim r As New Rectangle((i Mod 7) * CellW, (i \ 7 + 2) * CellH, CellW, CellH)
                If day = _selected Then g.FillRectangle(SystemBrushes.Highlight, r)
                If day = Date.Today Then g.DrawRectangle(Pens.Red, r.X, r.Y, r.Width - 1, r.Height - 1)
                Dim fore As Color = If(day = _selected, SystemColors.HighlightText, If(day.Month = _month.Month, SystemColors.WindowText, SystemColors.GrayText))
                TextRenderer.DrawText(g, day.Day.ToString(), Font, r, fore, center)
                day = day.AddDays(1)
            Next
            TextRenderer.DrawText(g, Date.Today.ToShortDateString(), Font, New Rectangle(0, CellH * 8, Width, CellH), SystemColors.WindowText, center)
            g.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim row As Integer = e.Y \ CellH
            If row = 0 AndAlso e.X < CellW Then
                _month = _month.AddMonths(-1)
            ElseIf row = 0 AndAlso e.X >= Width - CellW Then
                _month = _month.AddMonths(1)
            ElseIf row >= 2 AndAlso row <= 7 Then
                RaiseEvent DateChosen(FirstCell().AddDays((row - 2) * 7 + Math.Min(6, e.X \ CellW)))
            ElseIf row = 8 Then
                RaiseEvent DateChosen(Date.Today)
            End If
            Invalidate()
        End Sub
    End Class

End Namespace
