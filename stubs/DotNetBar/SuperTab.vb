' Stands in for the DevComponents DotNetBar tab strip and tab control (SuperTabStrip,
' SuperTabControl, SuperTabControlPanel): tabs drawn in a row, clicked to select, with the
' selected tab's panel shown and SelectedTabChanged raised.
Namespace DevComponents.DotNetBar

    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property NewValue As BaseItem

        Public Sub New(newValue As BaseItem)
            Me.NewValue = newValue
        End Sub
    End Class

    Public Class SuperTabStrip
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)

        Private _selected As SuperTabItem
        Private _pendingIndex As Integer = -1
        Private ReadOnly _bounds As New Dictionary(Of BaseItem, Rectangle)

        Public ReadOnly Property Tabs As New SubItemsCollection
        ''' <summary>
        ''' ControlBox is never laid out or painted by this strip, so its menu and close boxes do
        ''' not appear, unlike the library's strip.
        ''' </summary>
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TabFont As Font
        Public Property SelectedTabFont As Font
        Public Property AutoSelectAttachedControl As Boolean = True
        Public Property ContainerControlProcessDialogKey As Boolean
        ''' <summary>
        ''' ReorderTabsEnabled is only stored, and no tab can be dragged here, whereas the library
        ''' lets the user drag tabs to a new place when it is set.
        ''' </summary>
        Public Property ReorderTabsEnabled As Boolean
        ''' <summary>
        ''' TabCloseButtonHot is only stored, because this strip draws no close buttons on its tabs,
        ''' unlike the library, which shows this image on a tab's close button under the mouse.
        ''' </summary>
        Public Property TabCloseButtonHot As Image

        Public Sub New()
            Tabs.Owner = Me
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property SelectedTab As SuperTabItem
            Get
                If _selected Is Nothing Then SelectPending()
                Return _selected
            End Get
            Set(value As SuperTabItem)
                If value Is _selected Then Return
                _selected = value
                _pendingIndex = -1
                Invalidate()
                OnSelectedTabChanged(New SuperTabStripSelectedTabChangedEventArgs(value))
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return Tabs.IndexOf(SelectedTab)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Tabs.Count AndAlso TypeOf Tabs(value) Is SuperTabItem Then
                    SelectedTab = DirectCast(Tabs(value), SuperTabItem)
                Else
                    ' Set before the tabs are added (as the designer does): taken up once they are.
                    _pendingIndex = value
                End If
            End Set
        End Property

        ' Picks the tab asked for before the tabs were there, else the first tab, without raising
        ' the event (no one chose it).
        Private Sub SelectPending()
            If _pendingIndex >= 0 AndAlso _pendingIndex < Tabs.Count AndAlso TypeOf Tabs(_pendingIndex) Is SuperTabItem Then
                _selected = DirectCast(Tabs(_pendingIndex), SuperTabItem)
            Else
                _selected = Tabs.OfType(Of SuperTabItem)().FirstOrDefault(Function(t) t.Visible)
            End If
            If _selected IsNot Nothing Then _pendingIndex = -1
        End Sub

        Protected Overridable Sub OnSelectedTabChanged(e As SuperTabStripSelectedTabChangedEventArgs)
            RaiseEvent SelectedTabChanged(Me, e)
        End Sub

        ' Places the items in a row: tabs and labels take their text's width, a hosted control keeps
        ' its own width.
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            _bounds.Clear()
            Dim x As Integer = 2
            For Each item As BaseItem In Tabs
                If Not item.Visible Then Continue For
                If item.BeginGroup Then x += 6
                Dim host = TryCast(item, ControlContainerItem)
                If host IsNot Nothing AndAlso host.Control IsNot Nothing Then
                    If host.Control.Parent IsNot Me Then Controls.Add(host.Control)
                    host.Control.Location = New Point(x, Math.Max(0, (Height - host.Control.Height) \ 2))
                    _bounds(item) = host.Control.Bounds
                    x += host.Control.Width + 4
                Else
                    Dim w As Integer = TextRenderer.MeasureText(item.Text, If(SelectedTabFont, Font)).Width + 16
                    _bounds(item) = New Rectangle(x, 2, w, Height - 2)
                    x += w + If(TypeOf item Is SuperTabItem, 1, 4)
                End If
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.Clear(SystemColors.Control)
            g.DrawLine(SystemPens.ControlDark, 0, Height - 1, Width, Height - 1)
            For Each item As BaseItem In Tabs
                Dim r As Rectangle
                If Not item.Visible OrElse Not _bounds.TryGetValue(item, r) OrElse TypeOf item Is ControlContainerItem Then Continue For
                Dim f As Font = If(TabFont, Font)
                If TypeOf item Is SuperTabItem Then
                    If item Is SelectedTab Then
                        g.FillRectangle(SystemBrushes.Window, r)
                        f = If(SelectedTabFont, f)
                    Else
                        g.FillRectangle(SystemBrushes.ControlLight, r)
                    End If
                    g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height)
                End If
                If item.BeginGroup Then g.DrawLine(SystemPens.ControlDark, r.X - 4, r.Y + 2, r.X - 4, r.Bottom - 3)
                TextRenderer.DrawText(g, item.Text, f, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            For Each pair In _bounds
                If pair.Value.Contains(e.Location) Then
                    Dim tab = TryCast(pair.Key, SuperTabItem)
                    If tab IsNot Nothing Then SelectedTab = tab
                    pair.Key.PerformClick()
                    Return
                End If
            Next
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' A tab strip on top of the panels; the selected tab's panel is the one shown.
    Public Class SuperTabControl
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)

        Private ReadOnly _strip As New SuperTabStrip With {.Dock = DockStyle.Top, .Height = 26}

        Public Sub New()
            Controls.Add(_strip)
            AddHandler _strip.SelectedTabChanged, Sub(s, e)
                                                      ShowSelectedPanel()
                                                      RaiseEvent SelectedTabChanged(Me, e)
                                                  End Sub
        End Sub

        Public ReadOnly Property Tabs As SubItemsCollection
            Get
                Return _strip.Tabs
            End Get
        End Property

        Public ReadOnly Property ControlBox As SuperTabControlBox
            Get
                Return _strip.ControlBox
            End Get
        End Property

        Public Property SelectedTab As SuperTabItem
            Get
                Return _strip.SelectedTab
            End Get
            Set(value As SuperTabItem)
                _strip.SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return _strip.SelectedTabIndex
            End Get
            Set(value As Integer)
                _strip.SelectedTabIndex = value
                ShowSelectedPanel()
            End Set
        End Property

        Public Property TabFont As Font
            Get
                Return _strip.TabFont
            End Get
            Set(value As Font)
                _strip.TabFont = value
            End Set
        End Property

        Public Property SelectedTabFont As Font
            Get
                Return _strip.SelectedTabFont
            End Get
            Set(value As Font)
                _strip.SelectedTabFont = value
            End Set
        End Property

        Public Property ReorderTabsEnabled As Boolean
        ''' <summary>
        ''' TabStyle is only stored, and every strip is painted the same way, whereas the library
        ''' draws the tabs in the chosen style.
        ''' </summary>
        Public Property TabStyle As eSuperTabStyle

        ' The strip is docked first so that the filling panels take the room below it.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot _strip Then
                _strip.SendToBack()
                ShowSelectedPanel()
            End If
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ShowSelectedPanel()
        End Sub

        Friend Sub ShowSelectedPanel()
            Dim tab As SuperTabItem = _strip.SelectedTab
            For Each c As Control In Controls
                Dim panel = TryCast(c, SuperTabControlPanel)
                If panel Is Nothing Then Continue For
                panel.Visible = tab IsNot Nothing AndAlso (panel.TabItem Is tab OrElse tab.AttachedControl Is panel)
            Next
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel

        Private _tabItem As SuperTabItem

        Public Property TabItem As SuperTabItem
            Get
                Return _tabItem
            End Get
            Set(value As SuperTabItem)
                _tabItem = value
                Dim owner = TryCast(Parent, SuperTabControl)
                If owner IsNot Nothing Then owner.ShowSelectedPanel()
            End Set
        End Property
    End Class

End Namespace
