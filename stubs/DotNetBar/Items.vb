' Stands in for the DevComponents DotNetBar items: the entries that a ButtonX drops down and that a
' tab strip shows (tabs, labels, hosted controls). They are components, not controls; the control
' that holds them draws and lays them out.
Namespace DevComponents.DotNetBar

    Public Class BaseItem
        Inherits System.ComponentModel.Component

        Public Event Click As EventHandler

        ' The control showing this item; told to lay out and repaint when the item changes.
        Friend Owner As Control
        Private _text As String = ""
        Private _visible As Boolean = True

        Public Property Name As String = ""
        Public Property GlobalItem As Boolean
        Public Property BeginGroup As Boolean
        Public ReadOnly Property SubItems As New SubItemsCollection

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Protected Sub Changed()
            If Owner IsNot Nothing Then
                Owner.PerformLayout()
                Owner.Invalidate()
            End If
        End Sub
    End Class

    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)

        Friend Owner As Control

        Public Sub AddRange(items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then
                item.Owner = Owner
                Owner.PerformLayout()
                Owner.Invalidate()
            End If
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    ' An item that shows a control in the strip at the item's place.
    Public Class ControlContainerItem
        Inherits BaseItem

        Private _control As Control

        Public Property AllowItemResize As Boolean = True
        Public Property MenuVisibility As eMenuVisibility

        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                Changed()
            End Set
        End Property
    End Class

    ' A text box shown as an item; its box's mouse and focus events are passed on.
    Public Class TextBoxItem
        Inherits ControlContainerItem

        Public Event MouseUp As MouseEventHandler
        Public Event GotFocus As EventHandler
        Public Event LostFocus As EventHandler

        Public ReadOnly Property TextBox As New TextBox

        Public Sub New()
            Control = TextBox
            AddHandler TextBox.MouseUp, Sub(s, e) RaiseEvent MouseUp(s, e)
            AddHandler TextBox.GotFocus, Sub(s, e) RaiseEvent GotFocus(s, e)
            AddHandler TextBox.LostFocus, Sub(s, e) RaiseEvent LostFocus(s, e)
        End Sub
    End Class

    Public Class SuperTabItem
        Inherits BaseItem

        ' The panel shown while this tab is selected.
        Public Property AttachedControl As Control
    End Class

    ' The menu and close boxes at the end of a tab strip.
    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property MenuBox As New ButtonItem
        Public ReadOnly Property CloseBox As New ButtonItem
    End Class

End Namespace
